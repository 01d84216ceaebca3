Partial Public Class ds740_072
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_072Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public ReadOnly Property PerditeComp_c3(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.PerditeComp_c3Column), Me.dt740_072.PerditeComp_c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerditeComp_c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.PerditeComp_c4Column), Me.dt740_072.PerditeComp_c4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.PerditeComp_c4Column), value, Me.dt740_072.PerditeComp_c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerditeComp_c4(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.PerditeComp_c4Column), Me.dt740_072.PerditeComp_c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Reddito_ENC_PF() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.Reddito_ENC_PFColumn), Me.dt740_072.Reddito_ENC_PFColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.Reddito_ENC_PFColumn), value, Me.dt740_072.Reddito_ENC_PFColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Reddito_ENC_PF(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.Reddito_ENC_PFColumn), Me.dt740_072.Reddito_ENC_PFColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RitNoUtil_Flag() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_072.RitNoUtil_FlagColumn), Me.dt740_072.RitNoUtil_FlagColumn.ColumnName)
            End Get
            Set
                Dim valRitNoUtil_Flag As String = "0|1"
                If (Not (valRitNoUtil_Flag.Contains(value.ToString))) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna RitNoUtil_Flag della tabella 740_072", value.ToString))
                Else
                    Me.SetField(Me(Me.dt740_072.RitNoUtil_FlagColumn), value, Me.dt740_072.RitNoUtil_FlagColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property RitNonUtil() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.RitNonUtilColumn), Me.dt740_072.RitNonUtilColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.RitNonUtilColumn), value, Me.dt740_072.RitNonUtilColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RitNonUtil(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.RitNonUtilColumn), Me.dt740_072.RitNonUtilColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Filler01() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.Filler01Column), Me.dt740_072.Filler01Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.Filler01Column), value, Me.dt740_072.Filler01Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Filler01(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.Filler01Column), Me.dt740_072.Filler01Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Filler02() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.Filler02Column), Me.dt740_072.Filler02Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.Filler02Column), value, Me.dt740_072.Filler02Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Filler02(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.Filler02Column), Me.dt740_072.Filler02Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FlagCredACEInn() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_072.FlagCredACEInnColumn), Me.dt740_072.FlagCredACEInnColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.FlagCredACEInnColumn), value, Me.dt740_072.FlagCredACEInnColumn.ColumnName)
            End Set
        End Property
        
        Public Property CredACEInn() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.CredACEInnColumn), Me.dt740_072.CredACEInnColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.CredACEInnColumn), value, Me.dt740_072.CredACEInnColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CredACEInn(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.CredACEInnColumn), Me.dt740_072.CredACEInnColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CredACEInnDiCui() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.CredACEInnDiCuiColumn), Me.dt740_072.CredACEInnDiCuiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.CredACEInnDiCuiColumn), value, Me.dt740_072.CredACEInnDiCuiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CredACEInnDiCui(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.CredACEInnDiCuiColumn), Me.dt740_072.CredACEInnDiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RecuperoZES() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.RecuperoZESColumn), Me.dt740_072.RecuperoZESColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.RecuperoZESColumn), value, Me.dt740_072.RecuperoZESColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RecuperoZES(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.RecuperoZESColumn), Me.dt740_072.RecuperoZESColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RecuperoZESDiCui() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.RecuperoZESDiCuiColumn), Me.dt740_072.RecuperoZESDiCuiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.RecuperoZESDiCuiColumn), value, Me.dt740_072.RecuperoZESDiCuiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RecuperoZESDiCui(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.RecuperoZESDiCuiColumn), Me.dt740_072.RecuperoZESDiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSostCPB() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.ImpSostCPBColumn), Me.dt740_072.ImpSostCPBColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.ImpSostCPBColumn), value, Me.dt740_072.ImpSostCPBColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSostCPB(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.ImpSostCPBColumn), Me.dt740_072.ImpSostCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSostCPBDiCui() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.ImpSostCPBDiCuiColumn), Me.dt740_072.ImpSostCPBDiCuiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.ImpSostCPBDiCuiColumn), value, Me.dt740_072.ImpSostCPBDiCuiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSostCPBDiCui(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.ImpSostCPBDiCuiColumn), Me.dt740_072.ImpSostCPBDiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddAgeZES() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.ReddAgeZESColumn), Me.dt740_072.ReddAgeZESColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.ReddAgeZESColumn), value, Me.dt740_072.ReddAgeZESColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddAgeZES(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.ReddAgeZESColumn), Me.dt740_072.ReddAgeZESColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddAgeZESDiCui() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.ReddAgeZESDiCuiColumn), Me.dt740_072.ReddAgeZESDiCuiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.ReddAgeZESDiCuiColumn), value, Me.dt740_072.ReddAgeZESDiCuiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddAgeZESDiCui(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.ReddAgeZESDiCuiColumn), Me.dt740_072.ReddAgeZESDiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddEsenteZFU() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.ReddEsenteZFUColumn), Me.dt740_072.ReddEsenteZFUColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.ReddEsenteZFUColumn), value, Me.dt740_072.ReddEsenteZFUColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddEsenteZFU(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.ReddEsenteZFUColumn), Me.dt740_072.ReddEsenteZFUColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddZFUDicuiColl() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.ReddZFUDicuiCollColumn), Me.dt740_072.ReddZFUDicuiCollColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.ReddZFUDicuiCollColumn), value, Me.dt740_072.ReddZFUDicuiCollColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddZFUDicuiColl(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.ReddZFUDicuiCollColumn), Me.dt740_072.ReddZFUDicuiCollColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Situazione() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_072.SituazioneColumn), Me.dt740_072.SituazioneColumn.ColumnName)
            End Get
            Set
                Dim valSituazione As String = "0|1|2|3"
                If (Not (valSituazione.Contains(value.ToString))) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Situazione della tabella 740_072", value.ToString))
                Else
                    Me.SetField(Me(Me.dt740_072.SituazioneColumn), value, Me.dt740_072.SituazioneColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property AV_CreFondC1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.AV_CreFondC1Column), Me.dt740_072.AV_CreFondC1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.AV_CreFondC1Column), value, Me.dt740_072.AV_CreFondC1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AV_CreFondC1(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.AV_CreFondC1Column), Me.dt740_072.AV_CreFondC1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AV_CreFondC2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.AV_CreFondC2Column), Me.dt740_072.AV_CreFondC2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.AV_CreFondC2Column), value, Me.dt740_072.AV_CreFondC2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AV_CreFondC2(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.AV_CreFondC2Column), Me.dt740_072.AV_CreFondC2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AV_CreEsteroC1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.AV_CreEsteroC1Column), Me.dt740_072.AV_CreEsteroC1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.AV_CreEsteroC1Column), value, Me.dt740_072.AV_CreEsteroC1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AV_CreEsteroC1(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.AV_CreEsteroC1Column), Me.dt740_072.AV_CreEsteroC1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AV_CreEsteroC2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.AV_CreEsteroC2Column), Me.dt740_072.AV_CreEsteroC2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.AV_CreEsteroC2Column), value, Me.dt740_072.AV_CreEsteroC2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AV_CreEsteroC2(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.AV_CreEsteroC2Column), Me.dt740_072.AV_CreEsteroC2Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
