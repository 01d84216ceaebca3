Partial Public Class dsTmpTraPF
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X802RERow
        Inherits Global.System.Data.DataRow
        
        Private dtX802RE As X802REDataTable
        
        Public Property X802_ComAt() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_ComAtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802RE.X802_ComAtColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_ComAtColumn) = Left(value, 28)
                End If
            End Set
        End Property
        
        Public Property X802_IndAt() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_IndAtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802RE.X802_IndAtColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_IndAtColumn) = Left(value, 30)
                End If
            End Set
        End Property
        
        Public Property X802_CapAt() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_CapAtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802RE.X802_CapAtColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_CapAtColumn) = Left(value, 5)
                End If
            End Set
        End Property
        
        Public Property X802_ProAt() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_ProAtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802RE.X802_ProAtColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_ProAtColumn) = Left(value, 2)
                End If
            End Set
        End Property
        
        Public Property X802_DatCessAtt() As Date
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_DatCessAttColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Return New Date(1, 1, 1)
                End Try
            End Get
            Set
                If (value = New Date(1, 1, 1)) Then
                    Me(Me.dtX802RE.X802_DatCessAttColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_DatCessAttColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_ContrMin() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_ContrMinColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                If (value = False) Then
                    Me(Me.dtX802RE.X802_ContrMinColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_ContrMinColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_E2Red() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_E2RedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RE.X802_E2RedColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_E2RedColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_E2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_E2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RE.X802_E2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_E2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_E3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_E3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RE.X802_E3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_E3Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_E4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_E4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RE.X802_E4Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_E4Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_E5Altro() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_E5AltroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RE.X802_E5AltroColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_E5AltroColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_E7QuoteAmm() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_E7QuoteAmmColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RE.X802_E7QuoteAmmColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_E7QuoteAmmColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_Filler01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_Filler01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RE.X802_Filler01Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_Filler01Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_Filler02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_Filler02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RE.X802_Filler02Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_Filler02Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_E7Magg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_E7MaggColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RE.X802_E7MaggColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_E7MaggColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_E7Magg_29() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_E7Magg_29Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RE.X802_E7Magg_29Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_E7Magg_29Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_E8Oneri() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_E8OneriColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RE.X802_E8OneriColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_E8OneriColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_E8Magg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_E8MaggColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RE.X802_E8MaggColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_E8MaggColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_E8Magg_29() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_E8Magg_29Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RE.X802_E8Magg_29Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_E8Magg_29Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_E9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_E9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RE.X802_E9Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_E9Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_E10AltreSpe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_E10AltreSpeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RE.X802_E10AltreSpeColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_E10AltreSpeColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_E10DiCuiBeni() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_E10DiCuiBeniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RE.X802_E10DiCuiBeniColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_E10DiCuiBeniColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_E11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_E11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RE.X802_E11Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_E11Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_E11CoCoCo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_E11CoCoCoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RE.X802_E11CoCoCoColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_E11CoCoCoColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_Filler08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_Filler08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RE.X802_Filler08Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_Filler08Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_E12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_E12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RE.X802_E12Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_E12Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_Filler09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_Filler09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RE.X802_Filler09Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_Filler09Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_E13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_E13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RE.X802_E13Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_E13Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_E14() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_E14Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RE.X802_E14Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_E14Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_E15Altre() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_E15AltreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RE.X802_E15AltreColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_E15AltreColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_E15SpeseAdd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_E15SpeseAddColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RE.X802_E15SpeseAddColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_E15SpeseAddColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_E16DiCui() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_E16DiCuiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RE.X802_E16DiCuiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_E16DiCuiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_E16Altre() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_E16AltreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RE.X802_E16AltreColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_E16AltreColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_E17DiCui() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_E17DiCuiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RE.X802_E17DiCuiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_E17DiCuiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_E17AltreSpeForm() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RE.X802_E17AltreSpeFormColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RE.X802_E17AltreSpeFormColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_E17AltreSpeFormColumn) = value
                End If
            End Set
        End Property
        
    End Class
    
End Class
