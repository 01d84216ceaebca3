Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTmpTraPF
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class X803RGRow
        Inherits Global.System.Data.DataRow

        Public Property X803_RivGiornaliCanc() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX803RG.X803_RivGiornaliCancColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX803RG.X803_RivGiornaliCancColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_RivGiornaliCancColumn) = value
                End If
            End Set
        End Property

        Public Property X803_SpPromozionali() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX803RG.X803_SpPromozionaliColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX803RG.X803_SpPromozionaliColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_SpPromozionaliColumn) = value
                End If
            End Set
        End Property

        Public Property X803_CompNegTrasf() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX803RG.X803_CompNegTrasfColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX803RG.X803_CompNegTrasfColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_CompNegTrasfColumn) = value
                End If
            End Set
        End Property

        Public Property X803_MinConvProd() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX803RG.X803_MinConvProdColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX803RG.X803_MinConvProdColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_MinConvProdColumn) = value
                End If
            End Set
        End Property

        Public Property X803_ImposteTasse() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX803RG.X803_ImposteTasseColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX803RG.X803_ImposteTasseColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_ImposteTasseColumn) = value
                End If
            End Set
        End Property

        Public Property X803_OneriDivGest() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX803RG.X803_OneriDivGestColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX803RG.X803_OneriDivGestColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_OneriDivGestColumn) = value
                End If
            End Set
        End Property

        Public Property X803_AltriCompNeg() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX803RG.X803_AltriCompNegColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX803RG.X803_AltriCompNegColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_AltriCompNegColumn) = value
                End If
            End Set
        End Property

        Public Property X803_VarDimVal02() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX803RG.X803_VarDimVal02Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX803RG.X803_VarDimVal02Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_VarDimVal02Column) = value
                End If
            End Set
        End Property

        Public Property X803_VarDimVal04() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX803RG.X803_VarDimVal04Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX803RG.X803_VarDimVal04Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_VarDimVal04Column) = value
                End If
            End Set
        End Property

        Public Property X803_VarDimVal06() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX803RG.X803_VarDimVal06Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX803RG.X803_VarDimVal06Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_VarDimVal06Column) = value
                End If
            End Set
        End Property

        Public Property X803_VarDimVal12() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX803RG.X803_VarDimVal12Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX803RG.X803_VarDimVal12Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_VarDimVal12Column) = value
                End If
            End Set
        End Property

        Public Property X803_VarDimVal20() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX803RG.X803_VarDimVal20Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX803RG.X803_VarDimVal20Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_VarDimVal20Column) = value
                End If
            End Set
        End Property

        Public Property X803_VarDimVal22() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX803RG.X803_VarDimVal22Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX803RG.X803_VarDimVal22Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_VarDimVal22Column) = value
                End If
            End Set
        End Property

        Public Property X803_ImuDed() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX803RG.X803_ImuDedColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX803RG.X803_ImuDedColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_ImuDedColumn) = value
                End If
            End Set
        End Property

        Public Property X803_VarDimVal26() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX803RG.X803_VarDimVal26Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX803RG.X803_VarDimVal26Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_VarDimVal26Column) = value
                End If
            End Set
        End Property

        Public Property X803_VarDimVal27() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX803RG.X803_VarDimVal27Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX803RG.X803_VarDimVal27Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_VarDimVal27Column) = value
                End If
            End Set
        End Property

        Public Property X803_VarDimVal28() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX803RG.X803_VarDimVal28Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX803RG.X803_VarDimVal28Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_VarDimVal28Column) = value
                End If
            End Set
        End Property

        Public Property X803_VarDimVal29() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX803RG.X803_VarDimVal29Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX803RG.X803_VarDimVal29Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_VarDimVal29Column) = value
                End If
            End Set
        End Property

        Public Property X803_Filler15() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX803RG.X803_Filler15Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX803RG.X803_Filler15Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_Filler15Column) = value
                End If
            End Set
        End Property

        Public Property X803_Filler16() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX803RG.X803_Filler16Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX803RG.X803_Filler16Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_Filler16Column) = value
                End If
            End Set
        End Property

        Public Property X803_VarDimVal34() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX803RG.X803_VarDimVal34Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX803RG.X803_VarDimVal34Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_VarDimVal34Column) = value
                End If
            End Set
        End Property

        Public Property X803_VarDimVal35() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX803RG.X803_VarDimVal35Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX803RG.X803_VarDimVal35Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_VarDimVal35Column) = value
                End If
            End Set
        End Property

        Public Property X803_VarDimVal36() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX803RG.X803_VarDimVal36Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX803RG.X803_VarDimVal36Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_VarDimVal36Column) = value
                End If
            End Set
        End Property

        Public Property X803_VarDimVal37() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX803RG.X803_VarDimVal37Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX803RG.X803_VarDimVal37Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_VarDimVal37Column) = value
                End If
            End Set
        End Property

        Public Property X803_VarDimVal38() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX803RG.X803_VarDimVal38Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX803RG.X803_VarDimVal38Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_VarDimVal38Column) = value
                End If
            End Set
        End Property

        Public Property X803_BonusCap() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX803RG.X803_BonusCapColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX803RG.X803_BonusCapColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_BonusCapColumn) = value
                End If
            End Set
        End Property

        Public Property X803_PatentBox_c2() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX803RG.X803_PatentBox_c2Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX803RG.X803_PatentBox_c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_PatentBox_c2Column) = value
                End If
            End Set
        End Property

        Public Property X803_EsNaviPescaC3() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX803RG.X803_EsNaviPescaC3Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX803RG.X803_EsNaviPescaC3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_EsNaviPescaC3Column) = value
                End If
            End Set
        End Property

        Public Property X803_ReddPart_c1() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX803RG.X803_ReddPart_c1Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX803RG.X803_ReddPart_c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_ReddPart_c1Column) = value
                End If
            End Set
        End Property

        Public Property X803_PerdPart_c1() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX803RG.X803_PerdPart_c1Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX803RG.X803_PerdPart_c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_PerdPart_c1Column) = value
                End If
            End Set
        End Property

        Public Property X803_ProvEse_c1() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX803RG.X803_ProvEse_c1Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX803RG.X803_ProvEse_c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_ProvEse_c1Column) = value
                End If
            End Set
        End Property

        Public Property X803_PlusvAziendaTit() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX803RG.X803_PlusvAziendaTitColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX803RG.X803_PlusvAziendaTitColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_PlusvAziendaTitColumn) = value
                End If
            End Set
        End Property

        Public Property X803_AV_CreFondC1() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX803RG.X803_AV_CreFondC1Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX803RG.X803_AV_CreFondC1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_AV_CreFondC1Column) = value
                End If
            End Set
        End Property

        Public Property X803_AV_CreEsteroC1() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX803RG.X803_AV_CreEsteroC1Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX803RG.X803_AV_CreEsteroC1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_AV_CreEsteroC1Column) = value
                End If
            End Set
        End Property

    End Class

End Class
