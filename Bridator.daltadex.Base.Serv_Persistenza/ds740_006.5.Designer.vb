Partial Public Class ds740_006
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_006Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property PlusvDim_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.PlusvDim_c1Column), Me.dt740_006.PlusvDim_c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_006.PlusvDim_c1Column), value, Me.dt740_006.PlusvDim_c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PlusvDim_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.PlusvDim_c1Column), Me.dt740_006.PlusvDim_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PlusvDim() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.PlusvDimColumn), Me.dt740_006.PlusvDimColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_006.PlusvDimColumn), value, Me.dt740_006.PlusvDimColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PlusvDim(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.PlusvDimColumn), Me.dt740_006.PlusvDimColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerdMarittUnico() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.PerdMarittUnicoColumn), Me.dt740_006.PerdMarittUnicoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_006.PerdMarittUnicoColumn), value, Me.dt740_006.PerdMarittUnicoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdMarittUnico(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.PerdMarittUnicoColumn), Me.dt740_006.PerdMarittUnicoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property UtiTraspUnico() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.UtiTraspUnicoColumn), Me.dt740_006.UtiTraspUnicoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_006.UtiTraspUnicoColumn), value, Me.dt740_006.UtiTraspUnicoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property UtiTraspUnico(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.UtiTraspUnicoColumn), Me.dt740_006.UtiTraspUnicoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ProvImmNoStrum() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.ProvImmNoStrumColumn), Me.dt740_006.ProvImmNoStrumColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_006.ProvImmNoStrumColumn), value, Me.dt740_006.ProvImmNoStrumColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ProvImmNoStrum(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.ProvImmNoStrumColumn), Me.dt740_006.ProvImmNoStrumColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Comp95c5_H() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_006.Comp95c5_HColumn), Me.dt740_006.Comp95c5_HColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_006.Comp95c5_HColumn), value, Me.dt740_006.Comp95c5_HColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Comp95c5_H(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_006.Comp95c5_HColumn), Me.dt740_006.Comp95c5_HColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Comp95c5_L() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_006.Comp95c5_LColumn), Me.dt740_006.Comp95c5_LColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_006.Comp95c5_LColumn), value, Me.dt740_006.Comp95c5_LColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Comp95c5_L(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_006.Comp95c5_LColumn), Me.dt740_006.Comp95c5_LColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property UtiCompTOT() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.UtiCompTOTColumn), Me.dt740_006.UtiCompTOTColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_006.UtiCompTOTColumn), value, Me.dt740_006.UtiCompTOTColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property UtiCompTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.UtiCompTOTColumn), Me.dt740_006.UtiCompTOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Sval_106TOT() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.Sval_106TOTColumn), Me.dt740_006.Sval_106TOTColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_006.Sval_106TOTColumn), value, Me.dt740_006.Sval_106TOTColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Sval_106TOT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.Sval_106TOTColumn), Me.dt740_006.Sval_106TOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RisSinistriAltro() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.RisSinistriAltroColumn), Me.dt740_006.RisSinistriAltroColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_006.RisSinistriAltroColumn), value, Me.dt740_006.RisSinistriAltroColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RisSinistriAltro(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.RisSinistriAltroColumn), Me.dt740_006.RisSinistriAltroColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RisSinistriC3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.RisSinistriC3Column), Me.dt740_006.RisSinistriC3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_006.RisSinistriC3Column), value, Me.dt740_006.RisSinistriC3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RisSinistriC3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.RisSinistriC3Column), Me.dt740_006.RisSinistriC3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RisSinistriTOT() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.RisSinistriTOTColumn), Me.dt740_006.RisSinistriTOTColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_006.RisSinistriTOTColumn), value, Me.dt740_006.RisSinistriTOTColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RisSinistriTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.RisSinistriTOTColumn), Me.dt740_006.RisSinistriTOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SpesePiuEsDim() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.SpesePiuEsDimColumn), Me.dt740_006.SpesePiuEsDimColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_006.SpesePiuEsDimColumn), value, Me.dt740_006.SpesePiuEsDimColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpesePiuEsDim(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.SpesePiuEsDimColumn), Me.dt740_006.SpesePiuEsDimColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AltreSpeseDim() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.AltreSpeseDimColumn), Me.dt740_006.AltreSpeseDimColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_006.AltreSpeseDimColumn), value, Me.dt740_006.AltreSpeseDimColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AltreSpeseDim(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.AltreSpeseDimColumn), Me.dt740_006.AltreSpeseDimColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property QuoDedSpRappr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.QuoDedSpRapprColumn), Me.dt740_006.QuoDedSpRapprColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_006.QuoDedSpRapprColumn), value, Me.dt740_006.QuoDedSpRapprColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property QuoDedSpRappr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.QuoDedSpRapprColumn), Me.dt740_006.QuoDedSpRapprColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SpeAlbDed75() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.SpeAlbDed75Column), Me.dt740_006.SpeAlbDed75Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_006.SpeAlbDed75Column), value, Me.dt740_006.SpeAlbDed75Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpeAlbDed75(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.SpeAlbDed75Column), Me.dt740_006.SpeAlbDed75Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SpRapprDedC1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.SpRapprDedC1Column), Me.dt740_006.SpRapprDedC1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_006.SpRapprDedC1Column), value, Me.dt740_006.SpRapprDedC1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpRapprDedC1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.SpRapprDedC1Column), Me.dt740_006.SpRapprDedC1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SpRapprDedC2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.SpRapprDedC2Column), Me.dt740_006.SpRapprDedC2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_006.SpRapprDedC2Column), value, Me.dt740_006.SpRapprDedC2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpRapprDedC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.SpRapprDedC2Column), Me.dt740_006.SpRapprDedC2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SpRapprDedC4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.SpRapprDedC4Column), Me.dt740_006.SpRapprDedC4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_006.SpRapprDedC4Column), value, Me.dt740_006.SpRapprDedC4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpRapprDedC4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.SpRapprDedC4Column), Me.dt740_006.SpRapprDedC4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ProvNoCompUnico() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.ProvNoCompUnicoColumn), Me.dt740_006.ProvNoCompUnicoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_006.ProvNoCompUnicoColumn), value, Me.dt740_006.ProvNoCompUnicoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ProvNoCompUnico(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.ProvNoCompUnicoColumn), Me.dt740_006.ProvNoCompUnicoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PlusvPartEs_Unico() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.PlusvPartEs_UnicoColumn), Me.dt740_006.PlusvPartEs_UnicoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_006.PlusvPartEs_UnicoColumn), value, Me.dt740_006.PlusvPartEs_UnicoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PlusvPartEs_Unico(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.PlusvPartEs_UnicoColumn), Me.dt740_006.PlusvPartEs_UnicoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DivEsclusi_Unico() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.DivEsclusi_UnicoColumn), Me.dt740_006.DivEsclusi_UnicoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_006.DivEsclusi_UnicoColumn), value, Me.dt740_006.DivEsclusi_UnicoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DivEsclusi_Unico(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.DivEsclusi_UnicoColumn), Me.dt740_006.DivEsclusi_UnicoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
