Partial Public Class dsTmpTraPF
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class X804RFRow
        Inherits Global.System.Data.DataRow

        Public Property X804_VarAumVal58 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_VarAumVal58Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = New Decimal()) Then
                    Me(Me.dtX804RF.X804_VarAumVal58Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarAumVal58Column) = value
                End If
            End Set
        End Property

        Public Property X804_VarAumVal59 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_VarAumVal59Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = New Decimal()) Then
                    Me(Me.dtX804RF.X804_VarAumVal59Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarAumVal59Column) = value
                End If
            End Set
        End Property

        Public Property X804_UtiPar As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_UtiParColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = New Decimal()) Then
                    Me(Me.dtX804RF.X804_UtiParColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_UtiParColumn) = value
                End If
            End Set
        End Property

        Public Property X804_UtiTraspUnico As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_UtiTraspUnicoColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = New Decimal()) Then
                    Me(Me.dtX804RF.X804_UtiTraspUnicoColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_UtiTraspUnicoColumn) = value
                End If
            End Set
        End Property

        Public Property X804_ProvImmNoStrum As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_ProvImmNoStrumColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = New Decimal()) Then
                    Me(Me.dtX804RF.X804_ProvImmNoStrumColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_ProvImmNoStrumColumn) = value
                End If
            End Set
        End Property

        Public Property X804_Util95c6 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_Util95c6Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = New Decimal()) Then
                    Me(Me.dtX804RF.X804_Util95c6Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_Util95c6Column) = value
                End If
            End Set
        End Property

        Public Property X804_AltreSpeseDim As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_AltreSpeseDimColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = New Decimal()) Then
                    Me(Me.dtX804RF.X804_AltreSpeseDimColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_AltreSpeseDimColumn) = value
                End If
            End Set
        End Property

        Public Property X804_ProvNoCompAltro As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_ProvNoCompAltroColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = New Decimal()) Then
                    Me(Me.dtX804RF.X804_ProvNoCompAltroColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_ProvNoCompAltroColumn) = value
                End If
            End Set
        End Property

        Public Property X804_DiffCambiDim As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_DiffCambiDimColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = New Decimal()) Then
                    Me(Me.dtX804RF.X804_DiffCambiDimColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_DiffCambiDimColumn) = value
                End If
            End Set
        End Property

        Public Property X804_PlusvPartEs_DivSucc As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_PlusvPartEs_DivSuccColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = New Decimal()) Then
                    Me(Me.dtX804RF.X804_PlusvPartEs_DivSuccColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_PlusvPartEs_DivSuccColumn) = value
                End If
            End Set
        End Property

        Public Property X804_PlusvPartEs_BlackLis As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_PlusvPartEs_BlackLisColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = New Decimal()) Then
                    Me(Me.dtX804RF.X804_PlusvPartEs_BlackLisColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_PlusvPartEs_BlackLisColumn) = value
                End If
            End Set
        End Property

        Public Property X804_DivIncassati As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_DivIncassatiColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = New Decimal()) Then
                    Me(Me.dtX804RF.X804_DivIncassatiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_DivIncassatiColumn) = value
                End If
            End Set
        End Property

        Public Property X804_DivEsclusi_DivSucc As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_DivEsclusi_DivSuccColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = New Decimal()) Then
                    Me(Me.dtX804RF.X804_DivEsclusi_DivSuccColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_DivEsclusi_DivSuccColumn) = value
                End If
            End Set
        End Property

        Public Property X804_DivInc_BlackList As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_DivInc_BlackListColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = New Decimal()) Then
                    Me(Me.dtX804RF.X804_DivInc_BlackListColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_DivInc_BlackListColumn) = value
                End If
            End Set
        End Property

        Public Property X804_DivEscl_BlackList As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_DivEscl_BlackListColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = New Decimal()) Then
                    Me(Me.dtX804RF.X804_DivEscl_BlackListColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_DivEscl_BlackListColumn) = value
                End If
            End Set
        End Property

        Public Property X804_BonusCapEsente As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_BonusCapEsenteColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = New Decimal()) Then
                    Me(Me.dtX804RF.X804_BonusCapEsenteColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_BonusCapEsenteColumn) = value
                End If
            End Set
        End Property

        Public Property X804_PatentBox_c2 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_PatentBox_c2Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = New Decimal()) Then
                    Me(Me.dtX804RF.X804_PatentBox_c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_PatentBox_c2Column) = value
                End If
            End Set
        End Property

        Public Property X804_EsNaviPescaC5 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_EsNaviPescaC5Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = New Decimal()) Then
                    Me(Me.dtX804RF.X804_EsNaviPescaC5Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_EsNaviPescaC5Column) = value
                End If
            End Set
        End Property

        Public Property X804_C10AltriCompNeg_PF As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_C10AltriCompNeg_PFColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = New Decimal()) Then
                    Me(Me.dtX804RF.X804_C10AltriCompNeg_PFColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_C10AltriCompNeg_PFColumn) = value
                End If
            End Set
        End Property

        Public Property X804_BILANCI_Ric85 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_BILANCI_Ric85Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = New Decimal()) Then
                    Me(Me.dtX804RF.X804_BILANCI_Ric85Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_BILANCI_Ric85Column) = value
                End If
            End Set
        End Property

        Public Property X804_ImuVersata As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_ImuVersataColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = New Decimal()) Then
                    Me(Me.dtX804RF.X804_ImuVersataColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_ImuVersataColumn) = value
                End If
            End Set
        End Property

        Public Property X804_DedForfAut As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_DedForfAutColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = New Decimal()) Then
                    Me(Me.dtX804RF.X804_DedForfAutColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_DedForfAutColumn) = value
                End If
            End Set
        End Property

        Public Property X804_DedAutoRegione As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_DedAutoRegioneColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = New Decimal()) Then
                    Me(Me.dtX804RF.X804_DedAutoRegioneColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_DedAutoRegioneColumn) = value
                End If
            End Set
        End Property

        Public Property X804_VarDivSucc99 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_VarDivSucc99Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = New Decimal()) Then
                    Me(Me.dtX804RF.X804_VarDivSucc99Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarDivSucc99Column) = value
                End If
            End Set
        End Property

        Public Property X804_CreImp99 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_CreImp99Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = New Decimal()) Then
                    Me(Me.dtX804RF.X804_CreImp99Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_CreImp99Column) = value
                End If
            End Set
        End Property

        Public Property X804_ImpIndirEsPrec As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_ImpIndirEsPrecColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = New Decimal()) Then
                    Me(Me.dtX804RF.X804_ImpIndirEsPrecColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_ImpIndirEsPrecColumn) = value
                End If
            End Set
        End Property

        Public Property X804_CostiEsPrec As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_CostiEsPrecColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = New Decimal()) Then
                    Me(Me.dtX804RF.X804_CostiEsPrecColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_CostiEsPrecColumn) = value
                End If
            End Set
        End Property

        Public Property X804_QuoLeaseBk_04 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_QuoLeaseBk_04Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = New Decimal()) Then
                    Me(Me.dtX804RF.X804_QuoLeaseBk_04Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_QuoLeaseBk_04Column) = value
                End If
            End Set
        End Property

        Public Property X804_VarDimVal01 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_VarDimVal01Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = New Decimal()) Then
                    Me(Me.dtX804RF.X804_VarDimVal01Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarDimVal01Column) = value
                End If
            End Set
        End Property

        Public Property X804_VarDimVal03 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_VarDimVal03Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = New Decimal()) Then
                    Me(Me.dtX804RF.X804_VarDimVal03Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarDimVal03Column) = value
                End If
            End Set
        End Property

        Public Property X804_VarDimVal04 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_VarDimVal04Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = New Decimal()) Then
                    Me(Me.dtX804RF.X804_VarDimVal04Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarDimVal04Column) = value
                End If
            End Set
        End Property

        Public Property X804_VarDimVal05 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_VarDimVal05Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = New Decimal()) Then
                    Me(Me.dtX804RF.X804_VarDimVal05Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarDimVal05Column) = value
                End If
            End Set
        End Property

        Public Property X804_VarDimVal14 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_VarDimVal14Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = New Decimal()) Then
                    Me(Me.dtX804RF.X804_VarDimVal14Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarDimVal14Column) = value
                End If
            End Set
        End Property

        Public Property X804_VarDimVal15 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_VarDimVal15Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = New Decimal()) Then
                    Me(Me.dtX804RF.X804_VarDimVal15Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarDimVal15Column) = value
                End If
            End Set
        End Property

    End Class

End Class
