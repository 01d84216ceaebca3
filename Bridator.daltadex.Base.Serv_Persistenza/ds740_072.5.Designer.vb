Option Strict Off
Option Explicit On

Partial Public Class ds740_072
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_072Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public  Property SpesePiuEsDim() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.SpesePiuEsDimColumn), Me.dt740_072.SpesePiuEsDimColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.SpesePiuEsDimColumn), value, Me.dt740_072.SpesePiuEsDimColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpesePiuEsDim(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.SpesePiuEsDimColumn), Me.dt740_072.SpesePiuEsDimColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public  Property AltreSpeseDim() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.AltreSpeseDimColumn), Me.dt740_072.AltreSpeseDimColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.AltreSpeseDimColumn), value, Me.dt740_072.AltreSpeseDimColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AltreSpeseDim(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.AltreSpeseDimColumn), Me.dt740_072.AltreSpeseDimColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public  Property SpRapprDedC1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.SpRapprDedC1Column), Me.dt740_072.SpRapprDedC1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.SpRapprDedC1Column), value, Me.dt740_072.SpRapprDedC1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpRapprDedC1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.SpRapprDedC1Column), Me.dt740_072.SpRapprDedC1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public  Property SpRapprDedC2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.SpRapprDedC2Column), Me.dt740_072.SpRapprDedC2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.SpRapprDedC2Column), value, Me.dt740_072.SpRapprDedC2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpRapprDedC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.SpRapprDedC2Column), Me.dt740_072.SpRapprDedC2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public  Property SpRapprDedC4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.SpRapprDedC4Column), Me.dt740_072.SpRapprDedC4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.SpRapprDedC4Column), value, Me.dt740_072.SpRapprDedC4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpRapprDedC4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.SpRapprDedC4Column), Me.dt740_072.SpRapprDedC4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public  Property ProvNoCompAltro() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.ProvNoCompAltroColumn), Me.dt740_072.ProvNoCompAltroColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.ProvNoCompAltroColumn), value, Me.dt740_072.ProvNoCompAltroColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ProvNoCompAltro(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.ProvNoCompAltroColumn), Me.dt740_072.ProvNoCompAltroColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public  Property ProvNoCompDaRQ() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.ProvNoCompDaRQColumn), Me.dt740_072.ProvNoCompDaRQColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.ProvNoCompDaRQColumn), value, Me.dt740_072.ProvNoCompDaRQColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ProvNoCompDaRQ(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.ProvNoCompDaRQColumn), Me.dt740_072.ProvNoCompDaRQColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public  Property ProvNoCompUnico() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.ProvNoCompUnicoColumn), Me.dt740_072.ProvNoCompUnicoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.ProvNoCompUnicoColumn), value, Me.dt740_072.ProvNoCompUnicoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ProvNoCompUnico(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.ProvNoCompUnicoColumn), Me.dt740_072.ProvNoCompUnicoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public  Property DiffCambiDim() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.DiffCambiDimColumn), Me.dt740_072.DiffCambiDimColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.DiffCambiDimColumn), value, Me.dt740_072.DiffCambiDimColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DiffCambiDim(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.DiffCambiDimColumn), Me.dt740_072.DiffCambiDimColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public  Property PlusvPartEs_DivSucc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.PlusvPartEs_DivSuccColumn), Me.dt740_072.PlusvPartEs_DivSuccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.PlusvPartEs_DivSuccColumn), value, Me.dt740_072.PlusvPartEs_DivSuccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PlusvPartEs_DivSucc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.PlusvPartEs_DivSuccColumn), Me.dt740_072.PlusvPartEs_DivSuccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public  Property PlusvPartEs_BlackLis() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.PlusvPartEs_BlackLisColumn), Me.dt740_072.PlusvPartEs_BlackLisColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.PlusvPartEs_BlackLisColumn), value, Me.dt740_072.PlusvPartEs_BlackLisColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PlusvPartEs_BlackLis(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.PlusvPartEs_BlackLisColumn), Me.dt740_072.PlusvPartEs_BlackLisColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public  Property PlusvPartEs_Unico() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.PlusvPartEs_UnicoColumn), Me.dt740_072.PlusvPartEs_UnicoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.PlusvPartEs_UnicoColumn), value, Me.dt740_072.PlusvPartEs_UnicoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PlusvPartEs_Unico(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.PlusvPartEs_UnicoColumn), Me.dt740_072.PlusvPartEs_UnicoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public  Property DivIncassati() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.DivIncassatiColumn), Me.dt740_072.DivIncassatiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.DivIncassatiColumn), value, Me.dt740_072.DivIncassatiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DivIncassati(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.DivIncassatiColumn), Me.dt740_072.DivIncassatiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public  Property DivEsclusi_DivSucc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.DivEsclusi_DivSuccColumn), Me.dt740_072.DivEsclusi_DivSuccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.DivEsclusi_DivSuccColumn), value, Me.dt740_072.DivEsclusi_DivSuccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DivEsclusi_DivSucc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.DivEsclusi_DivSuccColumn), Me.dt740_072.DivEsclusi_DivSuccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public  Property DivInc_BlackList() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.DivInc_BlackListColumn), Me.dt740_072.DivInc_BlackListColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.DivInc_BlackListColumn), value, Me.dt740_072.DivInc_BlackListColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DivInc_BlackList(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.DivInc_BlackListColumn), Me.dt740_072.DivInc_BlackListColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public  Property DivEscl_BlackList() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.DivEscl_BlackListColumn), Me.dt740_072.DivEscl_BlackListColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.DivEscl_BlackListColumn), value, Me.dt740_072.DivEscl_BlackListColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DivEscl_BlackList(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.DivEscl_BlackListColumn), Me.dt740_072.DivEscl_BlackListColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public  Property DivEsclusi_BlackList() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.DivEsclusi_BlackListColumn), Me.dt740_072.DivEsclusi_BlackListColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.DivEsclusi_BlackListColumn), value, Me.dt740_072.DivEsclusi_BlackListColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DivEsclusi_BlackList(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.DivEsclusi_BlackListColumn), Me.dt740_072.DivEsclusi_BlackListColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public  Property DivEsclusi_Unico() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.DivEsclusi_UnicoColumn), Me.dt740_072.DivEsclusi_UnicoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.DivEsclusi_UnicoColumn), value, Me.dt740_072.DivEsclusi_UnicoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DivEsclusi_Unico(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.DivEsclusi_UnicoColumn), Me.dt740_072.DivEsclusi_UnicoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public  Property UtiPrivUnico() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.UtiPrivUnicoColumn), Me.dt740_072.UtiPrivUnicoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.UtiPrivUnicoColumn), value, Me.dt740_072.UtiPrivUnicoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property UtiPrivUnico(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.UtiPrivUnicoColumn), Me.dt740_072.UtiPrivUnicoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public  Property BonusCapEsente() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.BonusCapEsenteColumn), Me.dt740_072.BonusCapEsenteColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.BonusCapEsenteColumn), value, Me.dt740_072.BonusCapEsenteColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BonusCapEsente(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.BonusCapEsenteColumn), Me.dt740_072.BonusCapEsenteColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public  Property PatentBox_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.PatentBox_c2Column), Me.dt740_072.PatentBox_c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.PatentBox_c2Column), value, Me.dt740_072.PatentBox_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PatentBox_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.PatentBox_c2Column), Me.dt740_072.PatentBox_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public  Property Documentazione() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.DocumentazioneColumn), Me.dt740_072.DocumentazioneColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.DocumentazioneColumn), value, Me.dt740_072.DocumentazioneColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
