Option Strict Off
Option Explicit On

Partial Public Class dsTmpTraPF
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X804RFRow
        Inherits Global.System.Data.DataRow
        
        Public Property X804_VarDimVal24() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_VarDimVal24Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX804RF.X804_VarDimVal24Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarDimVal24Column) = value
                End If
            End Set
        End Property
        
        Public Property X804_VarDimVal25() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_VarDimVal25Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX804RF.X804_VarDimVal25Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarDimVal25Column) = value
                End If
            End Set
        End Property
        
        Public Property X804_VarDimVal31() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_VarDimVal31Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX804RF.X804_VarDimVal31Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarDimVal31Column) = value
                End If
            End Set
        End Property
        
        Public Property X804_VarDimVal32() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_VarDimVal32Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX804RF.X804_VarDimVal32Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarDimVal32Column) = value
                End If
            End Set
        End Property
        
        Public Property X804_VarDimVal34() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_VarDimVal34Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX804RF.X804_VarDimVal34Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarDimVal34Column) = value
                End If
            End Set
        End Property
        
        Public Property X804_VarDimVal40() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_VarDimVal40Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX804RF.X804_VarDimVal40Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarDimVal40Column) = value
                End If
            End Set
        End Property
        
        Public Property X804_VarDimVal47() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_VarDimVal47Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX804RF.X804_VarDimVal47Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarDimVal47Column) = value
                End If
            End Set
        End Property
        
        Public Property X804_VarDimVal50() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_VarDimVal50Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX804RF.X804_VarDimVal50Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarDimVal50Column) = value
                End If
            End Set
        End Property
        
        Public Property X804_VarDimVal53() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_VarDimVal53Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX804RF.X804_VarDimVal53Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarDimVal53Column) = value
                End If
            End Set
        End Property
        
        Public Property X804_Filler12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_Filler12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX804RF.X804_Filler12Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_Filler12Column) = value
                End If
            End Set
        End Property
        
        Public Property X804_VarDimVal55() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_VarDimVal55Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX804RF.X804_VarDimVal55Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarDimVal55Column) = value
                End If
            End Set
        End Property
        
        Public Property X804_VarDimVal56() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_VarDimVal56Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX804RF.X804_VarDimVal56Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarDimVal56Column) = value
                End If
            End Set
        End Property
        
        Public Property X804_VarDimVal57() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_VarDimVal57Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX804RF.X804_VarDimVal57Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarDimVal57Column) = value
                End If
            End Set
        End Property
        
        Public Property X804_VarDimVal58() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_VarDimVal58Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX804RF.X804_VarDimVal58Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarDimVal58Column) = value
                End If
            End Set
        End Property
        
        Public Property X804_VarDimVal59() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_VarDimVal59Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX804RF.X804_VarDimVal59Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarDimVal59Column) = value
                End If
            End Set
        End Property
        
        Public Property X804_VarDimVal60() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_VarDimVal60Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX804RF.X804_VarDimVal60Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarDimVal60Column) = value
                End If
            End Set
        End Property
        
        Public Property X804_VarDimVal61() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_VarDimVal61Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX804RF.X804_VarDimVal61Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarDimVal61Column) = value
                End If
            End Set
        End Property
        
        Public Property X804_VarDimVal62() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_VarDimVal62Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX804RF.X804_VarDimVal62Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarDimVal62Column) = value
                End If
            End Set
        End Property
        
        Public Property X804_VarDimVal63() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_VarDimVal63Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX804RF.X804_VarDimVal63Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarDimVal63Column) = value
                End If
            End Set
        End Property
        
        Public Property X804_Filler13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_Filler13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX804RF.X804_Filler13Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_Filler13Column) = value
                End If
            End Set
        End Property
        
        Public Property X804_VarDimVal67() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_VarDimVal67Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX804RF.X804_VarDimVal67Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarDimVal67Column) = value
                End If
            End Set
        End Property
        
        Public Property X804_VarDimVal68() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_VarDimVal68Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX804RF.X804_VarDimVal68Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarDimVal68Column) = value
                End If
            End Set
        End Property
        
        Public Property X804_VarDimVal69() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_VarDimVal69Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX804RF.X804_VarDimVal69Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarDimVal69Column) = value
                End If
            End Set
        End Property
        
        Public Property X804_ReddPart_c1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_ReddPart_c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX804RF.X804_ReddPart_c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_ReddPart_c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X804_PerdPart_c1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_PerdPart_c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX804RF.X804_PerdPart_c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_PerdPart_c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X804_ProvEse_c1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_ProvEse_c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX804RF.X804_ProvEse_c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_ProvEse_c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X804_AV_CreFondC1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_AV_CreFondC1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX804RF.X804_AV_CreFondC1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_AV_CreFondC1Column) = value
                End If
            End Set
        End Property
        
        Public Property X804_AV_CreEsteroC1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_AV_CreEsteroC1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX804RF.X804_AV_CreEsteroC1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_AV_CreEsteroC1Column) = value
                End If
            End Set
        End Property
        
        Public Property X804_AV_CreAltriC1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_AV_CreAltriC1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX804RF.X804_AV_CreAltriC1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_AV_CreAltriC1Column) = value
                End If
            End Set
        End Property
        
        Public Property X804_F52c5Man() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_F52c5ManColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX804RF.X804_F52c5ManColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_F52c5ManColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_AV_RitC1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_AV_RitC1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX804RF.X804_AV_RitC1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_AV_RitC1Column) = value
                End If
            End Set
        End Property
        
        Public Property X804_AV_EccTrasC1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_AV_EccTrasC1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX804RF.X804_AV_EccTrasC1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_AV_EccTrasC1Column) = value
                End If
            End Set
        End Property
        
        Public Property X804_AV_AccTrasC1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_AV_AccTrasC1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX804RF.X804_AV_AccTrasC1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_AV_AccTrasC1Column) = value
                End If
            End Set
        End Property
        
        Public Property X804_AV_ImpEstereC1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_AV_ImpEstereC1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX804RF.X804_AV_ImpEstereC1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_AV_ImpEstereC1Column) = value
                End If
            End Set
        End Property
        
    End Class
    
End Class
