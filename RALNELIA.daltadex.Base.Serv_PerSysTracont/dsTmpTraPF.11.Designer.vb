Option Strict Off
Option Explicit On

Partial Public Class dsTmpTraPF
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X803RGRow
        Inherits System.Data.DataRow
        
        Public Property X803_AV_CreAltriC1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_AV_CreAltriC1Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_AV_CreAltriC1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_AV_CreAltriC1Column) = value
                End If
            End Set
        End Property
        
        Public Property X803_G35c5Man() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_G35c5ManColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_G35c5ManColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_G35c5ManColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_AV_RitC1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_AV_RitC1Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_AV_RitC1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_AV_RitC1Column) = value
                End If
            End Set
        End Property
        
        Public Property X803_AV_EccTrasC1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_AV_EccTrasC1Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_AV_EccTrasC1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_AV_EccTrasC1Column) = value
                End If
            End Set
        End Property
        
        Public Property X803_AV_AccTrasC1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_AV_AccTrasC1Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_AV_AccTrasC1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_AV_AccTrasC1Column) = value
                End If
            End Set
        End Property
        
        Public Property X803_AV_ImpEstereC1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_AV_ImpEstereC1Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_AV_ImpEstereC1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_AV_ImpEstereC1Column) = value
                End If
            End Set
        End Property
        
        Public Property X803_InsusRimanenze() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_InsusRimanenzeColumn),Boolean)
                Catch e As System.InvalidCastException
                    Return CType(False,Boolean)
                End Try
            End Get
            Set
                If (value = False) Then
                    Me(Me.dtX803RG.X803_InsusRimanenzeColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_InsusRimanenzeColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_RimFinaliArt92() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_RimFinaliArt92Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_RimFinaliArt92Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_RimFinaliArt92Column) = value
                End If
            End Set
        End Property
        
        Public Property X803_RimFinaliArt93() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_RimFinaliArt93Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_RimFinaliArt93Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_RimFinaliArt93Column) = value
                End If
            End Set
        End Property
        
        Public Property X803_RimFinaliArt94() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_RimFinaliArt94Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_RimFinaliArt94Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_RimFinaliArt94Column) = value
                End If
            End Set
        End Property
        
        Public Property X803_RimFinAggi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_RimFinAggiColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_RimFinAggiColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_RimFinAggiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_Filler04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_Filler04Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_Filler04Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_Filler04Column) = value
                End If
            End Set
        End Property
        
        Public Property X803_S25_c1Num() As String
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_S25_c1NumColumn),String)
                Catch e As System.InvalidCastException
                    Return CType("",String)
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX803RG.X803_S25_c1NumColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_S25_c1NumColumn) = Left(value,3)
                End If
            End Set
        End Property
        
        Public Property X803_S25_c2Imp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_S25_c2ImpColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_S25_c2ImpColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_S25_c2ImpColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_S25_c3Num() As String
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_S25_c3NumColumn),String)
                Catch e As System.InvalidCastException
                    Return CType("",String)
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX803RG.X803_S25_c3NumColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_S25_c3NumColumn) = Left(value,3)
                End If
            End Set
        End Property
        
        Public Property X803_S25_c4Imp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_S25_c4ImpColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_S25_c4ImpColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_S25_c4ImpColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_S26_c1Num() As String
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_S26_c1NumColumn),String)
                Catch e As System.InvalidCastException
                    Return CType("",String)
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX803RG.X803_S26_c1NumColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_S26_c1NumColumn) = Left(value,3)
                End If
            End Set
        End Property
        
        Public Property X803_S26_c2Imp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_S26_c2ImpColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_S26_c2ImpColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_S26_c2ImpColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_S26_c3Num() As String
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_S26_c3NumColumn),String)
                Catch e As System.InvalidCastException
                    Return CType("",String)
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX803RG.X803_S26_c3NumColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_S26_c3NumColumn) = Left(value,3)
                End If
            End Set
        End Property
        
        Public Property X803_S26_c4Imp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_S26_c4ImpColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_S26_c4ImpColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_S26_c4ImpColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_SpNewCostEsPrec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_SpNewCostEsPrecColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_SpNewCostEsPrecColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_SpNewCostEsPrecColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_SpNewCostEsCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_SpNewCostEsCorrColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_SpNewCostEsCorrColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_SpNewCostEsCorrColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_S32PossessoDoc() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_S32PossessoDocColumn),Boolean)
                Catch e As System.InvalidCastException
                    Return CType(False,Boolean)
                End Try
            End Get
            Set
                If (value = False) Then
                    Me(Me.dtX803RG.X803_S32PossessoDocColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_S32PossessoDocColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_S32CompPositivi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_S32CompPositiviColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_S32CompPositiviColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_S32CompPositiviColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_S32CompNegativi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_S32CompNegativiColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_S32CompNegativiColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_S32CompNegativiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_S40TotRit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_S40TotRitColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_S40TotRitColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_S40TotRitColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_S118_c2Minusv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_S118_c2MinusvColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_S118_c2MinusvColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_S118_c2MinusvColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_S119_c2Minusv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_S119_c2MinusvColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_S119_c2MinusvColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_S119_c2MinusvColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_S119_c4Minusv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_S119_c4MinusvColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_S119_c4MinusvColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_S119_c4MinusvColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_S119_c5Divid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_S119_c5DividColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_S119_c5DividColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_S119_c5DividColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_TraVariazione() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_TraVariazioneColumn),Boolean)
                Catch e As System.InvalidCastException
                    Return CType(False,Boolean)
                End Try
            End Get
            Set
                If (value = False) Then
                    Me(Me.dtX803RG.X803_TraVariazioneColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_TraVariazioneColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_S120VarCritVal() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_S120VarCritValColumn),Boolean)
                Catch e As System.InvalidCastException
                    Return CType(False,Boolean)
                End Try
            End Get
            Set
                If (value = False) Then
                    Me(Me.dtX803RG.X803_S120VarCritValColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_S120VarCritValColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_TotaleErog() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_TotaleErogColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_TotaleErogColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_TotaleErogColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_ErogLibLettA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_ErogLibLettAColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_ErogLibLettAColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_ErogLibLettAColumn) = value
                End If
            End Set
        End Property
        
    End Class
    
End Class
