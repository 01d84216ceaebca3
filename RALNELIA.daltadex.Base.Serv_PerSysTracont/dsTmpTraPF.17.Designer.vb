Option Strict Off
Option Explicit On

Partial Public Class dsTmpTraPF
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X804RFRow
        Inherits Global.System.Data.DataRow
        
        Public Property X804_S103AttFinNoImm() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_S103AttFinNoImmColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_S103AttFinNoImmColumn) = Global.System.Convert.DBNull
                    Return
                End If
                Me(Me.dtX804RF.X804_S103AttFinNoImmColumn) = value
            End Set
        End Property
        
        Public Property X804_S104DispLiq() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_S104DispLiqColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_S104DispLiqColumn) = Global.System.Convert.DBNull
                    Return
                End If
                Me(Me.dtX804RF.X804_S104DispLiqColumn) = value
            End Set
        End Property
        
        Public Property X804_S105RatRiscAtt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_S105RatRiscAttColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_S105RatRiscAttColumn) = Global.System.Convert.DBNull
                    Return
                End If
                Me(Me.dtX804RF.X804_S105RatRiscAttColumn) = value
            End Set
        End Property
        
        Public Property X804_RipSalIni() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_RipSalIniColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX804RF.X804_RipSalIniColumn) = Global.System.Convert.DBNull
                    Return
                End If
                Me(Me.dtX804RF.X804_RipSalIniColumn) = value
            End Set
        End Property
        
        Public Property X804_S107_c1PNIniz() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_S107_c1PNInizColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_S107_c1PNInizColumn) = Global.System.Convert.DBNull
                    Return
                End If
                Me(Me.dtX804RF.X804_S107_c1PNInizColumn) = value
            End Set
        End Property
        
        Public Property X804_PNDaContab() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_PNDaContabColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_PNDaContabColumn) = Global.System.Convert.DBNull
                    Return
                End If
                Me(Me.dtX804RF.X804_PNDaContabColumn) = value
            End Set
        End Property
        
        Public Property X804_S108FdoRisc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_S108FdoRiscColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_S108FdoRiscColumn) = Global.System.Convert.DBNull
                    Return
                End If
                Me(Me.dtX804RF.X804_S108FdoRiscColumn) = value
            End Set
        End Property
        
        Public Property X804_S109TFR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_S109TFRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_S109TFRColumn) = Global.System.Convert.DBNull
                    Return
                End If
                Me(Me.dtX804RF.X804_S109TFRColumn) = value
            End Set
        End Property
        
        Public Property X804_S110DebEntro12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_S110DebEntro12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_S110DebEntro12Column) = Global.System.Convert.DBNull
                    Return
                End If
                Me(Me.dtX804RF.X804_S110DebEntro12Column) = value
            End Set
        End Property
        
        Public Property X804_S111DebOltre12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_S111DebOltre12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_S111DebOltre12Column) = Global.System.Convert.DBNull
                    Return
                End If
                Me(Me.dtX804RF.X804_S111DebOltre12Column) = value
            End Set
        End Property
        
        Public Property X804_S112DebFor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_S112DebForColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_S112DebForColumn) = Global.System.Convert.DBNull
                    Return
                End If
                Me(Me.dtX804RF.X804_S112DebForColumn) = value
            End Set
        End Property
        
        Public Property X804_S113AltriDeb() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_S113AltriDebColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_S113AltriDebColumn) = Global.System.Convert.DBNull
                    Return
                End If
                Me(Me.dtX804RF.X804_S113AltriDebColumn) = value
            End Set
        End Property
        
        Public Property X804_S114RatRiscPass() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_S114RatRiscPassColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_S114RatRiscPassColumn) = Global.System.Convert.DBNull
                    Return
                End If
                Me(Me.dtX804RF.X804_S114RatRiscPassColumn) = value
            End Set
        End Property
        
        Public Property X804_S116Ric() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_S116RicColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_S116RicColumn) = Global.System.Convert.DBNull
                    Return
                End If
                Me(Me.dtX804RF.X804_S116RicColumn) = value
            End Set
        End Property
        
        Public Property X804_S117_c1CostiDip() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_S117_c1CostiDipColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_S117_c1CostiDipColumn) = Global.System.Convert.DBNull
                    Return
                End If
                Me(Me.dtX804RF.X804_S117_c1CostiDipColumn) = value
            End Set
        End Property
        
        Public Property X804_S117_c2Costi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_S117_c2CostiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_S117_c2CostiColumn) = Global.System.Convert.DBNull
                    Return
                End If
                Me(Me.dtX804RF.X804_S117_c2CostiColumn) = value
            End Set
        End Property
        
        Public Property X804_S118_c2Minusv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_S118_c2MinusvColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_S118_c2MinusvColumn) = Global.System.Convert.DBNull
                    Return
                End If
                Me(Me.dtX804RF.X804_S118_c2MinusvColumn) = value
            End Set
        End Property
        
        Public Property X804_S119_c2Minusv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_S119_c2MinusvColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_S119_c2MinusvColumn) = Global.System.Convert.DBNull
                    Return
                End If
                Me(Me.dtX804RF.X804_S119_c2MinusvColumn) = value
            End Set
        End Property
        
        Public Property X804_S119_c4Minusv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_S119_c4MinusvColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_S119_c4MinusvColumn) = Global.System.Convert.DBNull
                    Return
                End If
                Me(Me.dtX804RF.X804_S119_c4MinusvColumn) = value
            End Set
        End Property
        
        Public Property X804_S119_c5Divid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_S119_c5DividColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_S119_c5DividColumn) = Global.System.Convert.DBNull
                    Return
                End If
                Me(Me.dtX804RF.X804_S119_c5DividColumn) = value
            End Set
        End Property
        
        Public Property X804_TraVariazione() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_TraVariazioneColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX804RF.X804_TraVariazioneColumn) = Global.System.Convert.DBNull
                    Return
                End If
                Me(Me.dtX804RF.X804_TraVariazioneColumn) = value
            End Set
        End Property
        
        Public Property X804_S120VarCritVal() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_S120VarCritValColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX804RF.X804_S120VarCritValColumn) = Global.System.Convert.DBNull
                    Return
                End If
                Me(Me.dtX804RF.X804_S120VarCritValColumn) = value
            End Set
        End Property
        
        Public Property X804_TotaleErog() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_TotaleErogColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_TotaleErogColumn) = Global.System.Convert.DBNull
                    Return
                End If
                Me(Me.dtX804RF.X804_TotaleErogColumn) = value
            End Set
        End Property
        
        Public Property X804_ErogLibLettA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_ErogLibLettAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_ErogLibLettAColumn) = Global.System.Convert.DBNull
                    Return
                End If
                Me(Me.dtX804RF.X804_ErogLibLettAColumn) = value
            End Set
        End Property
        
        Public Property X804_ErogLibLettB() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_ErogLibLettBColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_ErogLibLettBColumn) = Global.System.Convert.DBNull
                    Return
                End If
                Me(Me.dtX804RF.X804_ErogLibLettBColumn) = value
            End Set
        End Property
        
        Public Property X804_ErogLibLettD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_ErogLibLettDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_ErogLibLettDColumn) = Global.System.Convert.DBNull
                    Return
                End If
                Me(Me.dtX804RF.X804_ErogLibLettDColumn) = value
            End Set
        End Property
        
        Public Property X804_ErogLibLettG() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_ErogLibLettGColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_ErogLibLettGColumn) = Global.System.Convert.DBNull
                    Return
                End If
                Me(Me.dtX804RF.X804_ErogLibLettGColumn) = value
            End Set
        End Property
        
        Public Property X804_ErogLibLettH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_ErogLibLettHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_ErogLibLettHColumn) = Global.System.Convert.DBNull
                    Return
                End If
                Me(Me.dtX804RF.X804_ErogLibLettHColumn) = value
            End Set
        End Property
        
        Public Property X804_ErogLibLettO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_ErogLibLettOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_ErogLibLettOColumn) = Global.System.Convert.DBNull
                    Return
                End If
                Me(Me.dtX804RF.X804_ErogLibLettOColumn) = value
            End Set
        End Property
        
        Public Property X804_ErogLibLettO_ter() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_ErogLibLettO_terColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_ErogLibLettO_terColumn) = Global.System.Convert.DBNull
                    Return
                End If
                Me(Me.dtX804RF.X804_ErogLibLettO_terColumn) = value
            End Set
        End Property
        
        Public Property X804_ErogLibLettDed() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_ErogLibLettDedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_ErogLibLettDedColumn) = Global.System.Convert.DBNull
                    Return
                End If
                Me(Me.dtX804RF.X804_ErogLibLettDedColumn) = value
            End Set
        End Property
        
        Public Property X804_Ricavi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_RicaviColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_RicaviColumn) = Global.System.Convert.DBNull
                    Return
                End If
                Me(Me.dtX804RF.X804_RicaviColumn) = value
            End Set
        End Property
        
        Public Property X804_RicaviLettF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_RicaviLettFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_RicaviLettFColumn) = Global.System.Convert.DBNull
                    Return
                End If
                Me(Me.dtX804RF.X804_RicaviLettFColumn) = value
            End Set
        End Property
        
        Public Property X804_AltriProvRic() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_AltriProvRicColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX804RF.X804_AltriProvRicColumn) = Global.System.Convert.DBNull
                    Return
                End If
                Me(Me.dtX804RF.X804_AltriProvRicColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
