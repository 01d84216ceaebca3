Partial Public Class dsTraIMP_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _IMP_072Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dtIMP_072 As _IMP_072DataTable

        Public Property PlusvAut() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.PlusvAutColumn), dtIMP_072.PlusvAutColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dtIMP_072.PlusvAutColumn), value, dtIMP_072.PlusvAutColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PlusvAut(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.PlusvAutColumn), dtIMP_072.PlusvAutColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ContrAut() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.ContrAutColumn), dtIMP_072.ContrAutColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dtIMP_072.ContrAutColumn), value, dtIMP_072.ContrAutColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ContrAut(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.ContrAutColumn), dtIMP_072.ContrAutColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property RJ15_flag() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dtIMP_072.RJ15_flagColumn), dtIMP_072.RJ15_flagColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me.Item(Me.dtIMP_072.RJ15_flagColumn), value, dtIMP_072.RJ15_flagColumn.ColumnName)
            End Set
        End Property
        Public Property TonnageTax() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.TonnageTaxColumn), dtIMP_072.TonnageTaxColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dtIMP_072.TonnageTaxColumn), value, dtIMP_072.TonnageTaxColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TonnageTax(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.TonnageTaxColumn), dtIMP_072.TonnageTaxColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property SocAgr1093() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.SocAgr1093Column), dtIMP_072.SocAgr1093Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dtIMP_072.SocAgr1093Column), value, dtIMP_072.SocAgr1093Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SocAgr1093(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.SocAgr1093Column), dtIMP_072.SocAgr1093Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property SocAgr1094() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.SocAgr1094Column), dtIMP_072.SocAgr1094Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dtIMP_072.SocAgr1094Column), value, dtIMP_072.SocAgr1094Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SocAgr1094(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.SocAgr1094Column), dtIMP_072.SocAgr1094Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CorrIVA() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.CorrIVAColumn), dtIMP_072.CorrIVAColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dtIMP_072.CorrIVAColumn), value, dtIMP_072.CorrIVAColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CorrIVA(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.CorrIVAColumn), dtIMP_072.CorrIVAColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property RedDetTOT() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.RedDetTOTColumn), dtIMP_072.RedDetTOTColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dtIMP_072.RedDetTOTColumn), value, dtIMP_072.RedDetTOTColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RedDetTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.RedDetTOTColumn), dtIMP_072.RedDetTOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ReddTerreni() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.ReddTerreniColumn), dtIMP_072.ReddTerreniColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dtIMP_072.ReddTerreniColumn), value, dtIMP_072.ReddTerreniColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddTerreni(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.ReddTerreniColumn), dtIMP_072.ReddTerreniColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ReddFabb() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.ReddFabbColumn), dtIMP_072.ReddFabbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dtIMP_072.ReddFabbColumn), value, dtIMP_072.ReddFabbColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddFabb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.ReddFabbColumn), dtIMP_072.ReddFabbColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TerrFabbr_Flag() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dtIMP_072.TerrFabbr_FlagColumn), dtIMP_072.TerrFabbr_FlagColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me.Item(Me.dtIMP_072.TerrFabbr_FlagColumn), value, dtIMP_072.TerrFabbr_FlagColumn.ColumnName)
            End Set
        End Property
        Public Property ReddImmobiliTOT() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.ReddImmobiliTOTColumn), dtIMP_072.ReddImmobiliTOTColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dtIMP_072.ReddImmobiliTOTColumn), value, dtIMP_072.ReddImmobiliTOTColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddImmobiliTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.ReddImmobiliTOTColumn), dtIMP_072.ReddImmobiliTOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property SpeImmobili() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.SpeImmobiliColumn), dtIMP_072.SpeImmobiliColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dtIMP_072.SpeImmobiliColumn), value, dtIMP_072.SpeImmobiliColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeImmobili(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.SpeImmobiliColumn), dtIMP_072.SpeImmobiliColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property RicAltro() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.RicAltroColumn), dtIMP_072.RicAltroColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dtIMP_072.RicAltroColumn), value, dtIMP_072.RicAltroColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RicAltro(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.RicAltroColumn), dtIMP_072.RicAltroColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property AdegParStudi() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.AdegParStudiColumn), dtIMP_072.AdegParStudiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dtIMP_072.AdegParStudiColumn), value, dtIMP_072.AdegParStudiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AdegParStudi(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.AdegParStudiColumn), dtIMP_072.AdegParStudiColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property RicNoAnnotati() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.RicNoAnnotatiColumn), dtIMP_072.RicNoAnnotatiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dtIMP_072.RicNoAnnotatiColumn), value, dtIMP_072.RicNoAnnotatiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RicNoAnnotati(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.RicNoAnnotatiColumn), dtIMP_072.RicNoAnnotatiColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Rim92_92b_93_94() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.Rim92_92b_93_94Column), dtIMP_072.Rim92_92b_93_94Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dtIMP_072.Rim92_92b_93_94Column), value, dtIMP_072.Rim92_92b_93_94Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Rim92_92b_93_94(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.Rim92_92b_93_94Column), dtIMP_072.Rim92_92b_93_94Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CompAmmNoCorr() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.CompAmmNoCorrColumn), dtIMP_072.CompAmmNoCorrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dtIMP_072.CompAmmNoCorrColumn), value, dtIMP_072.CompAmmNoCorrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CompAmmNoCorr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.CompAmmNoCorrColumn), dtIMP_072.CompAmmNoCorrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property AltriInt() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.AltriIntColumn), dtIMP_072.AltriIntColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dtIMP_072.AltriIntColumn), value, dtIMP_072.AltriIntColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AltriInt(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.AltriIntColumn), dtIMP_072.AltriIntColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property FlagArt96() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dtIMP_072.FlagArt96Column), dtIMP_072.FlagArt96Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me.Item(Me.dtIMP_072.FlagArt96Column), value, dtIMP_072.FlagArt96Column.ColumnName)
            End Set
        End Property
        Public Property IntArt_96_61() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.IntArt_96_61Column), dtIMP_072.IntArt_96_61Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dtIMP_072.IntArt_96_61Column), value, dtIMP_072.IntArt_96_61Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IntArt_96_61(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.IntArt_96_61Column), dtIMP_072.IntArt_96_61Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property IntTOT() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.IntTOTColumn), dtIMP_072.IntTOTColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dtIMP_072.IntTOTColumn), value, dtIMP_072.IntTOTColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IntTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.IntTOTColumn), dtIMP_072.IntTOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property AltreImpInd() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.AltreImpIndColumn), dtIMP_072.AltreImpIndColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dtIMP_072.AltreImpIndColumn), value, dtIMP_072.AltreImpIndColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AltreImpInd(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.AltreImpIndColumn), dtIMP_072.AltreImpIndColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
