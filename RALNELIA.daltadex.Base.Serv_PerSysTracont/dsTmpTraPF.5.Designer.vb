Partial Public Class dsTmpTraPF
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X802RERow
        Inherits Global.System.Data.DataRow
        
        Public Property X802_S25_c4Imp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_S25_c4ImpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RE.X802_S25_c4ImpColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_S25_c4ImpColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_S26_c1Num() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_S26_c1NumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802RE.X802_S26_c1NumColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_S26_c1NumColumn) = Left(value, 3)
                End If
            End Set
        End Property
        
        Public Property X802_S26_c2Imp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_S26_c2ImpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RE.X802_S26_c2ImpColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_S26_c2ImpColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_S26_c3Num() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_S26_c3NumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802RE.X802_S26_c3NumColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_S26_c3NumColumn) = Left(value, 3)
                End If
            End Set
        End Property
        
        Public Property X802_S26_c4Imp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_S26_c4ImpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RE.X802_S26_c4ImpColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_S26_c4ImpColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_Filler04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_Filler04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RE.X802_Filler04Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_Filler04Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_Filler05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_Filler05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RE.X802_Filler05Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_Filler05Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_EsenteIva() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_EsenteIvaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                If (value = False) Then
                    Me(Me.dtX802RE.X802_EsenteIvaColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_EsenteIvaColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_VolAff() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_VolAffColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RE.X802_VolAffColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_VolAffColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_AltreOp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_AltreOpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RE.X802_AltreOpColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_AltreOpColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_G17_StudiB() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_G17_StudiBColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RE.X802_G17_StudiBColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_G17_StudiBColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_Iva() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_IvaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RE.X802_IvaColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_IvaColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_SplitPayment() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_SplitPaymentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RE.X802_SplitPaymentColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_SplitPaymentColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_IvaDiCuiAnniPrec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_IvaDiCuiAnniPrecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RE.X802_IvaDiCuiAnniPrecColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_IvaDiCuiAnniPrecColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_IvaDiCuiAnnoCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_IvaDiCuiAnnoCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RE.X802_IvaDiCuiAnnoCorrColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_IvaDiCuiAnnoCorrColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_G19_StudiC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_G19_StudiCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RE.X802_G19_StudiCColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_G19_StudiCColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_AltraIva() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_AltraIvaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RE.X802_AltraIvaColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_AltraIvaColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_Filler06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_Filler06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RE.X802_Filler06Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_Filler06Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_H_ValBeniStr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_H_ValBeniStrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RE.X802_H_ValBeniStrColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_H_ValBeniStrColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_Filler07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_Filler07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RE.X802_Filler07Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_Filler07Column) = value
                End If
            End Set
        End Property
        
    End Class
    
End Class
