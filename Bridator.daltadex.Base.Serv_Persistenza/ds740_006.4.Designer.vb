Partial Public Class ds740_006
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_006Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt740_006 As _740_006DataTable
        
        Public Property ReddAgriturismo() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.ReddAgriturismoColumn), Me.dt740_006.ReddAgriturismoColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_006.ReddAgriturismoColumn), value, Me.dt740_006.ReddAgriturismoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddAgriturismo(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.ReddAgriturismoColumn), Me.dt740_006.ReddAgriturismoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddImmobiliTOT() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.ReddImmobiliTOTColumn), Me.dt740_006.ReddImmobiliTOTColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_006.ReddImmobiliTOTColumn), value, Me.dt740_006.ReddImmobiliTOTColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddImmobiliTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.ReddImmobiliTOTColumn), Me.dt740_006.ReddImmobiliTOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SpeImmobili() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.SpeImmobiliColumn), Me.dt740_006.SpeImmobiliColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_006.SpeImmobiliColumn), value, Me.dt740_006.SpeImmobiliColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpeImmobili(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.SpeImmobiliColumn), Me.dt740_006.SpeImmobiliColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AdegParStudi() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.AdegParStudiColumn), Me.dt740_006.AdegParStudiColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_006.AdegParStudiColumn), value, Me.dt740_006.AdegParStudiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AdegParStudi(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.AdegParStudiColumn), Me.dt740_006.AdegParStudiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RicAltro() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.RicAltroColumn), Me.dt740_006.RicAltroColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_006.RicAltroColumn), value, Me.dt740_006.RicAltroColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RicAltro(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.RicAltroColumn), Me.dt740_006.RicAltroColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RicNoAnnotati() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.RicNoAnnotatiColumn), Me.dt740_006.RicNoAnnotatiColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_006.RicNoAnnotatiColumn), value, Me.dt740_006.RicNoAnnotatiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RicNoAnnotati(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.RicNoAnnotatiColumn), Me.dt740_006.RicNoAnnotatiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Rim92_92b_93_94() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.Rim92_92b_93_94Column), Me.dt740_006.Rim92_92b_93_94Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_006.Rim92_92b_93_94Column), value, Me.dt740_006.Rim92_92b_93_94Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Rim92_92b_93_94(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.Rim92_92b_93_94Column), Me.dt740_006.Rim92_92b_93_94Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CompAmmNoCorr() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.CompAmmNoCorrColumn), Me.dt740_006.CompAmmNoCorrColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_006.CompAmmNoCorrColumn), value, Me.dt740_006.CompAmmNoCorrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CompAmmNoCorr(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.CompAmmNoCorrColumn), Me.dt740_006.CompAmmNoCorrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IntArt_96_61() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.IntArt_96_61Column), Me.dt740_006.IntArt_96_61Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_006.IntArt_96_61Column), value, Me.dt740_006.IntArt_96_61Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IntArt_96_61(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.IntArt_96_61Column), Me.dt740_006.IntArt_96_61Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AltriInt() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.AltriIntColumn), Me.dt740_006.AltriIntColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_006.AltriIntColumn), value, Me.dt740_006.AltriIntColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AltriInt(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.AltriIntColumn), Me.dt740_006.AltriIntColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IntTOT() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.IntTOTColumn), Me.dt740_006.IntTOTColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_006.IntTOTColumn), value, Me.dt740_006.IntTOTColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IntTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.IntTOTColumn), Me.dt740_006.IntTOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpDiffEsPrec() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.ImpDiffEsPrecColumn), Me.dt740_006.ImpDiffEsPrecColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_006.ImpDiffEsPrecColumn), value, Me.dt740_006.ImpDiffEsPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpDiffEsPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.ImpDiffEsPrecColumn), Me.dt740_006.ImpDiffEsPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AltreImpInd() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.AltreImpIndColumn), Me.dt740_006.AltreImpIndColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_006.AltreImpIndColumn), value, Me.dt740_006.AltreImpIndColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AltreImpInd(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.AltreImpIndColumn), Me.dt740_006.AltreImpIndColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpIndedTOT() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.ImpIndedTOTColumn), Me.dt740_006.ImpIndedTOTColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_006.ImpIndedTOTColumn), value, Me.dt740_006.ImpIndedTOTColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpIndedTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.ImpIndedTOTColumn), Me.dt740_006.ImpIndedTOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property OneriInded() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.OneriIndedColumn), Me.dt740_006.OneriIndedColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_006.OneriIndedColumn), value, Me.dt740_006.OneriIndedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property OneriInded(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.OneriIndedColumn), Me.dt740_006.OneriIndedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property OneriDedRedd() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.OneriDedReddColumn), Me.dt740_006.OneriDedReddColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_006.OneriDedReddColumn), value, Me.dt740_006.OneriDedReddColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property OneriDedRedd(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.OneriDedReddColumn), Me.dt740_006.OneriDedReddColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Oneri_c1() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.Oneri_c1Column), Me.dt740_006.Oneri_c1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_006.Oneri_c1Column), value, Me.dt740_006.Oneri_c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Oneri_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.Oneri_c1Column), Me.dt740_006.Oneri_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property OneriAltro() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.OneriAltroColumn), Me.dt740_006.OneriAltroColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_006.OneriAltroColumn), value, Me.dt740_006.OneriAltroColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property OneriAltro(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.OneriAltroColumn), Me.dt740_006.OneriAltroColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property OneriTOT() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.OneriTOTColumn), Me.dt740_006.OneriTOTColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_006.OneriTOTColumn), value, Me.dt740_006.OneriTOTColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property OneriTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.OneriTOTColumn), Me.dt740_006.OneriTOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SpeseArt164() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.SpeseArt164Column), Me.dt740_006.SpeseArt164Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_006.SpeseArt164Column), value, Me.dt740_006.SpeseArt164Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpeseArt164(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.SpeseArt164Column), Me.dt740_006.SpeseArt164Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property MinusvNeg() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.MinusvNegColumn), Me.dt740_006.MinusvNegColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_006.MinusvNegColumn), value, Me.dt740_006.MinusvNegColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property MinusvNeg(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.MinusvNegColumn), Me.dt740_006.MinusvNegColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AltreMinusv() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.AltreMinusvColumn), Me.dt740_006.AltreMinusvColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_006.AltreMinusvColumn), value, Me.dt740_006.AltreMinusvColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AltreMinusv(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.AltreMinusvColumn), Me.dt740_006.AltreMinusvColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
