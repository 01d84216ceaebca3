Partial Public Class ds740_119
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_119Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property S347ErogSport() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S347ErogSportColumn), Me.dt740_119.S347ErogSportColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_119.S347ErogSportColumn), value, Me.dt740_119.S347ErogSportColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S347ErogSport(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S347ErogSportColumn), Me.dt740_119.S347ErogSportColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S347BonAmb() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S347BonAmbColumn), Me.dt740_119.S347BonAmbColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_119.S347BonAmbColumn), value, Me.dt740_119.S347BonAmbColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S347BonAmb(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S347BonAmbColumn), Me.dt740_119.S347BonAmbColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S347RisAll() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S347RisAllColumn), Me.dt740_119.S347RisAllColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_119.S347RisAllColumn), value, Me.dt740_119.S347RisAllColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S347RisAll(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S347RisAllColumn), Me.dt740_119.S347RisAllColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S347DedErogLib() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S347DedErogLibColumn), Me.dt740_119.S347DedErogLibColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_119.S347DedErogLibColumn), value, Me.dt740_119.S347DedErogLibColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S347DedErogLib(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S347DedErogLibColumn), Me.dt740_119.S347DedErogLibColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S371CodFis() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_119.S371CodFisColumn), Me.dt740_119.S371CodFisColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_119.S371CodFisColumn), value, Me.dt740_119.S371CodFisColumn.ColumnName)
            End Set
        End Property
        
        Public Property S371Reddito() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S371RedditoColumn), Me.dt740_119.S371RedditoColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_119.S371RedditoColumn), value, Me.dt740_119.S371RedditoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S371Reddito(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S371RedditoColumn), Me.dt740_119.S371RedditoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S372CodFis() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_119.S372CodFisColumn), Me.dt740_119.S372CodFisColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_119.S372CodFisColumn), value, Me.dt740_119.S372CodFisColumn.ColumnName)
            End Set
        End Property
        
        Public Property S372Reddito() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S372RedditoColumn), Me.dt740_119.S372RedditoColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_119.S372RedditoColumn), value, Me.dt740_119.S372RedditoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S372Reddito(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S372RedditoColumn), Me.dt740_119.S372RedditoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S373CodFis() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_119.S373CodFisColumn), Me.dt740_119.S373CodFisColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_119.S373CodFisColumn), value, Me.dt740_119.S373CodFisColumn.ColumnName)
            End Set
        End Property
        
        Public Property S373Reddito() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S373RedditoColumn), Me.dt740_119.S373RedditoColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_119.S373RedditoColumn), value, Me.dt740_119.S373RedditoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S373Reddito(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S373RedditoColumn), Me.dt740_119.S373RedditoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S375() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_119.S375Column), Me.dt740_119.S375Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_119.S375Column), value, Me.dt740_119.S375Column.ColumnName)
            End Set
        End Property
        
        Public Property S376() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S376Column), Me.dt740_119.S376Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_119.S376Column), value, Me.dt740_119.S376Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S376(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S376Column), Me.dt740_119.S376Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S377() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S377Column), Me.dt740_119.S377Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_119.S377Column), value, Me.dt740_119.S377Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S377(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S377Column), Me.dt740_119.S377Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S378() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S378Column), Me.dt740_119.S378Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_119.S378Column), value, Me.dt740_119.S378Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S378(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S378Column), Me.dt740_119.S378Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S381() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S381Column), Me.dt740_119.S381Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_119.S381Column), value, Me.dt740_119.S381Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S381(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_119.S381Column), Me.dt740_119.S381Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S382() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_119.S382Column), Me.dt740_119.S382Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_119.S382Column), value, Me.dt740_119.S382Column.ColumnName)
            End Set
        End Property
        
        Public Property S401CodAiuto() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_119.S401CodAiutoColumn), Me.dt740_119.S401CodAiutoColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_119.S401CodAiutoColumn), value, Me.dt740_119.S401CodAiutoColumn.ColumnName)
            End Set
        End Property
        
        Public Property S401CodRegBase() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_119.S401CodRegBaseColumn), Me.dt740_119.S401CodRegBaseColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_119.S401CodRegBaseColumn), value, Me.dt740_119.S401CodRegBaseColumn.ColumnName)
            End Set
        End Property
        
        Public Property S401Quadro() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_119.S401QuadroColumn), Me.dt740_119.S401QuadroColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_119.S401QuadroColumn), value, Me.dt740_119.S401QuadroColumn.ColumnName)
            End Set
        End Property
        
        Public Property S401TipoNorma() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_119.S401TipoNormaColumn), Me.dt740_119.S401TipoNormaColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_119.S401TipoNormaColumn), value, Me.dt740_119.S401TipoNormaColumn.ColumnName)
            End Set
        End Property
        
        Public Property S401Anno() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_119.S401AnnoColumn), Me.dt740_119.S401AnnoColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_119.S401AnnoColumn), value, Me.dt740_119.S401AnnoColumn.ColumnName)
            End Set
        End Property
        
        Public Property S401Numero() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_119.S401NumeroColumn), Me.dt740_119.S401NumeroColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_119.S401NumeroColumn), value, Me.dt740_119.S401NumeroColumn.ColumnName)
            End Set
        End Property
        
        Public Property S401Articolo() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_119.S401ArticoloColumn), Me.dt740_119.S401ArticoloColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_119.S401ArticoloColumn), value, Me.dt740_119.S401ArticoloColumn.ColumnName)
            End Set
        End Property
        
        Public Property S401Estensione() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_119.S401EstensioneColumn), Me.dt740_119.S401EstensioneColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_119.S401EstensioneColumn), value, Me.dt740_119.S401EstensioneColumn.ColumnName)
            End Set
        End Property
        
        Public Property S401Comma_Num() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_119.S401Comma_NumColumn), Me.dt740_119.S401Comma_NumColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_119.S401Comma_NumColumn), value, Me.dt740_119.S401Comma_NumColumn.ColumnName)
            End Set
        End Property
        
        Public Property S401Comma_Est() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_119.S401Comma_EstColumn), Me.dt740_119.S401Comma_EstColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_119.S401Comma_EstColumn), value, Me.dt740_119.S401Comma_EstColumn.ColumnName)
            End Set
        End Property
        
        Public Property S401Comma_Let() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_119.S401Comma_LetColumn), Me.dt740_119.S401Comma_LetColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_119.S401Comma_LetColumn), value, Me.dt740_119.S401Comma_LetColumn.ColumnName)
            End Set
        End Property
        
        Public Property S401CodCar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_119.S401CodCarColumn), Me.dt740_119.S401CodCarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_119.S401CodCarColumn), value, Me.dt740_119.S401CodCarColumn.ColumnName)
            End Set
        End Property
        
        Public Property S401CodForGiu() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_119.S401CodForGiuColumn), Me.dt740_119.S401CodForGiuColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_119.S401CodForGiuColumn), value, Me.dt740_119.S401CodForGiuColumn.ColumnName)
            End Set
        End Property
        
        Public Property S401DimImpresa() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_119.S401DimImpresaColumn), Me.dt740_119.S401DimImpresaColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_119.S401DimImpresaColumn), value, Me.dt740_119.S401DimImpresaColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
