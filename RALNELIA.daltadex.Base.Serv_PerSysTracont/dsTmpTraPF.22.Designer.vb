Option Strict Off
Option Explicit On

Partial Public Class dsTmpTraPF
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X813AccRow
        Inherits Global.System.Data.DataRow
        
        Private dtX813Acc As X813AccDataTable
        
        Public Property X813_Filler04 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813Acc.X813_Filler04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813Acc.X813_Filler04Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_Filler04Column) = value
                End If
            End Set
        End Property
        
        Public Property X813_Filler05 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813Acc.X813_Filler05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813Acc.X813_Filler05Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_Filler05Column) = value
                End If
            End Set
        End Property
        
        Public Property X813_Filler06 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813Acc.X813_Filler06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813Acc.X813_Filler06Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_Filler06Column) = value
                End If
            End Set
        End Property
        
        Public Property X813_Filler07 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813Acc.X813_Filler07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813Acc.X813_Filler07Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_Filler07Column) = value
                End If
            End Set
        End Property
        
        Public Property X813_Filler08 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813Acc.X813_Filler08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813Acc.X813_Filler08Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_Filler08Column) = value
                End If
            End Set
        End Property
        
        Public Property X813_IVS_Old_IRata As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813Acc.X813_IVS_Old_IRataColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813Acc.X813_IVS_Old_IRataColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_IVS_Old_IRataColumn) = value
                End If
            End Set
        End Property
        
        Public Property X813_IVS_Old_IIRata As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813Acc.X813_IVS_Old_IIRataColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813Acc.X813_IVS_Old_IIRataColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_IVS_Old_IIRataColumn) = value
                End If
            End Set
        End Property
        
        Public Property X813_CredAnnoPrecF24 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813Acc.X813_CredAnnoPrecF24Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813Acc.X813_CredAnnoPrecF24Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_CredAnnoPrecF24Column) = value
                End If
            End Set
        End Property
        
        Public Property X813_Old_CrePrecComp As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813Acc.X813_Old_CrePrecCompColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813Acc.X813_Old_CrePrecCompColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_Old_CrePrecCompColumn) = value
                End If
            End Set
        End Property
        
        Public Property X813_CLP_R1_IAcc As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813Acc.X813_CLP_R1_IAccColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813Acc.X813_CLP_R1_IAccColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_CLP_R1_IAccColumn) = value
                End If
            End Set
        End Property
        
        Public Property X813_CLP_R1_IIAcc As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813Acc.X813_CLP_R1_IIAccColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813Acc.X813_CLP_R1_IIAccColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_CLP_R1_IIAccColumn) = value
                End If
            End Set
        End Property
        
        Public Property X813_EccVerF24 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813Acc.X813_EccVerF24Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813Acc.X813_EccVerF24Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_EccVerF24Column) = value
                End If
            End Set
        End Property
        
        Public Property X813_IAcc_LM As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813Acc.X813_IAcc_LMColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813Acc.X813_IAcc_LMColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_IAcc_LMColumn) = value
                End If
            End Set
        End Property
        
        Public Property X813_IIAcc_LM As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813Acc.X813_IIAcc_LMColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813Acc.X813_IIAcc_LMColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_IIAcc_LMColumn) = value
                End If
            End Set
        End Property
        
        Public Property X813_LM44 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813Acc.X813_LM44Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813Acc.X813_LM44Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_LM44Column) = value
                End If
            End Set
        End Property
        
        Public Property X813_Q49IAccdovuto As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813Acc.X813_Q49IAccdovutoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813Acc.X813_Q49IAccdovutoColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_Q49IAccdovutoColumn) = value
                End If
            End Set
        End Property
        
        Public Property X813_Q49IIAccdovuto As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813Acc.X813_Q49IIAccdovutoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813Acc.X813_Q49IIAccdovutoColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_Q49IIAccdovutoColumn) = value
                End If
            End Set
        End Property
        
        Public Property X813_Q49EccF24 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813Acc.X813_Q49EccF24Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813Acc.X813_Q49EccF24Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_Q49EccF24Column) = value
                End If
            End Set
        End Property
        
        Public Property X813_M18IAccDov As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813Acc.X813_M18IAccDovColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813Acc.X813_M18IAccDovColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_M18IAccDovColumn) = value
                End If
            End Set
        End Property
        
        Public Property X813_M18IIAccDov As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813Acc.X813_M18IIAccDovColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813Acc.X813_M18IIAccDovColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_M18IIAccDovColumn) = value
                End If
            End Set
        End Property
        
        Public Property X813_M18c3 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813Acc.X813_M18c3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813Acc.X813_M18c3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_M18c3Column) = value
                End If
            End Set
        End Property
        
        Public Property X813_W6IAccDov As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813Acc.X813_W6IAccDovColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813Acc.X813_W6IAccDovColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_W6IAccDovColumn) = value
                End If
            End Set
        End Property
        
        Public Property X813_W6IIAccDov As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813Acc.X813_W6IIAccDovColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813Acc.X813_W6IIAccDovColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_W6IIAccDovColumn) = value
                End If
            End Set
        End Property
        
        Public Property X813_W6EccComF24 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813Acc.X813_W6EccComF24Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813Acc.X813_W6EccComF24Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_W6EccComF24Column) = value
                End If
            End Set
        End Property
        
        Public Property X813_W7IAccDov As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813Acc.X813_W7IAccDovColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813Acc.X813_W7IAccDovColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_W7IAccDovColumn) = value
                End If
            End Set
        End Property
        
        Public Property X813_W7IIAccDov As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813Acc.X813_W7IIAccDovColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813Acc.X813_W7IIAccDovColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_W7IIAccDovColumn) = value
                End If
            End Set
        End Property
        
        Public Property X813_W7EccComF24 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813Acc.X813_W7EccComF24Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813Acc.X813_W7EccComF24Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_W7EccComF24Column) = value
                End If
            End Set
        End Property
        
        Public Property X813_V5 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813Acc.X813_V5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813Acc.X813_V5Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_V5Column) = value
                End If
            End Set
        End Property
        
        Public Property X813_CR7DiCui As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813Acc.X813_CR7DiCuiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813Acc.X813_CR7DiCuiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_CR7DiCuiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X813_CR9DiCui As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813Acc.X813_CR9DiCuiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813Acc.X813_CR9DiCuiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_CR9DiCuiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X813_CR12DiCuiF24 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813Acc.X813_CR12DiCuiF24Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813Acc.X813_CR12DiCuiF24Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_CR12DiCuiF24Column) = value
                End If
            End Set
        End Property
        
        Public Property X813_Filler01 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813Acc.X813_Filler01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813Acc.X813_Filler01Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_Filler01Column) = value
                End If
            End Set
        End Property
        
        Public Property X813_CR16DiCui As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813Acc.X813_CR16DiCuiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813Acc.X813_CR16DiCuiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_CR16DiCuiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X813_CR17DiCui As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813Acc.X813_CR17DiCuiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813Acc.X813_CR17DiCuiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_CR17DiCuiColumn) = value
                End If
            End Set
        End Property
        
    End Class
    
End Class
