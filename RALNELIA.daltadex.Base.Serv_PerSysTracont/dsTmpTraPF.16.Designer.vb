Partial Public Class dsTmpTraPF
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X804RFRow
        Inherits Global.System.Data.DataRow
        
        Public Property X804_S25_c1Num() As String
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_S25_c1NumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX804RF.X804_S25_c1NumColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_S25_c1NumColumn) = Left(value, 3)
                End If
            End Set
        End Property
        
        Public Property X804_S25_c2Imp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_S25_c2ImpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_S25_c2ImpColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_S25_c2ImpColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_S25_c3Num() As String
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_S25_c3NumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX804RF.X804_S25_c3NumColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_S25_c3NumColumn) = Left(value, 3)
                End If
            End Set
        End Property
        
        Public Property X804_S25_c4Imp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_S25_c4ImpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_S25_c4ImpColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_S25_c4ImpColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_S26_c1Num() As String
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_S26_c1NumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX804RF.X804_S26_c1NumColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_S26_c1NumColumn) = Left(value, 3)
                End If
            End Set
        End Property
        
        Public Property X804_S26_c2Imp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_S26_c2ImpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_S26_c2ImpColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_S26_c2ImpColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_S26_c3Num() As String
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_S26_c3NumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX804RF.X804_S26_c3NumColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_S26_c3NumColumn) = Left(value, 3)
                End If
            End Set
        End Property
        
        Public Property X804_S26_c4Imp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_S26_c4ImpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_S26_c4ImpColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_S26_c4ImpColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_SpNewCostEsPrec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_SpNewCostEsPrecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_SpNewCostEsPrecColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_SpNewCostEsPrecColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_SpNewCostEsCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_SpNewCostEsCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_SpNewCostEsCorrColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_SpNewCostEsCorrColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_S32PossessoDoc() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_S32PossessoDocColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX804RF.X804_S32PossessoDocColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_S32PossessoDocColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_S32CompPositivi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_S32CompPositiviColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_S32CompPositiviColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_S32CompPositiviColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_S32CompNegativi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_S32CompNegativiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_S32CompNegativiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_S32CompNegativiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_S40TotRit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_S40TotRitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_S40TotRitColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_S40TotRitColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_RipSvalEsPrec() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_RipSvalEsPrecColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX804RF.X804_RipSvalEsPrecColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_RipSvalEsPrecColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_CR_AmmCompC1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_CR_AmmCompC1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_CR_AmmCompC1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_CR_AmmCompC1Column) = value
                End If
            End Set
        End Property
        
        Public Property X804_CR_SvalC1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_CR_SvalC1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_CR_SvalC1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_CR_SvalC1Column) = value
                End If
            End Set
        End Property
        
        Public Property X804_CR_RivCreC1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_CR_RivCreC1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_CR_RivCreC1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_CR_RivCreC1Column) = value
                End If
            End Set
        End Property
        
        Public Property X804_CR_RisFinC1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_CR_RisFinC1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_CR_RisFinC1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_CR_RisFinC1Column) = value
                End If
            End Set
        End Property
        
        Public Property X804_CR_ValoreC1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_CR_ValoreC1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_CR_ValoreC1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_CR_ValoreC1Column) = value
                End If
            End Set
        End Property
        
        Public Property X804_CR_AmmCompC2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_CR_AmmCompC2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_CR_AmmCompC2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_CR_AmmCompC2Column) = value
                End If
            End Set
        End Property
        
        Public Property X804_CR_ValoreC2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_CR_ValoreC2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_CR_ValoreC2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_CR_ValoreC2Column) = value
                End If
            End Set
        End Property
        
        Public Property X804_PerditaCrediti_Bil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_PerditaCrediti_BilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_PerditaCrediti_BilColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_PerditaCrediti_BilColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_UtilFondo_Bil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_UtilFondo_BilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_UtilFondo_BilColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_UtilFondo_BilColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_PerdNoRil_Bil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_PerdNoRil_BilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_PerdNoRil_BilColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_PerdNoRil_BilColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_PerditaCrediti_Fis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_PerditaCrediti_FisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_PerditaCrediti_FisColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_PerditaCrediti_FisColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_PerdNoRil_Fis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_PerdNoRil_FisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_PerdNoRil_FisColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_PerdNoRil_FisColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_S97ImmImmat() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_S97ImmImmatColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_S97ImmImmatColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_S97ImmImmatColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_S98_c1FdoAmmort() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_S98_c1FdoAmmortColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_S98_c1FdoAmmortColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_S98_c1FdoAmmortColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_S98_c2ImmMat() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_S98_c2ImmMatColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_S98_c2ImmMatColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_S98_c2ImmMatColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_S99ImmFin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_S99ImmFinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_S99ImmFinColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_S99ImmFinColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_S100Rimanenze() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_S100RimanenzeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_S100RimanenzeColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_S100RimanenzeColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_S101CrClienti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_S101CrClientiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_S101CrClientiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_S101CrClientiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_S102AltriCred() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_S102AltriCredColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_S102AltriCredColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_S102AltriCredColumn) = value
                End If
            End Set
        End Property
        
    End Class
    
End Class
