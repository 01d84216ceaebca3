Option Strict Off
Option Explicit On

Partial Public Class ds740_088
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _740_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property Anomalia_2_5_8() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.Anomalia_2_5_8Column), Me.dt740_088.Anomalia_2_5_8Column.ColumnName)
            End Get
            Set
                If ("0|1|3|4|5".Contains(Value.ToString()) = False) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Anomalia_2_5_8 della tabella 740_088", Value.ToString()))
                    Return
                End If
                Me.SetField(Me(Me.dt740_088.Anomalia_2_5_8Column), Value, Me.dt740_088.Anomalia_2_5_8Column.ColumnName)
            End Set
        End Property
        
        Public Property CodFisSosCU() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CodFisSosCUColumn), Me.dt740_088.CodFisSosCUColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.CodFisSosCUColumn), Value, Me.dt740_088.CodFisSosCUColumn.ColumnName)
            End Set
        End Property
        
        Public Property RegimeForfettario() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.RegimeForfettarioColumn), Me.dt740_088.RegimeForfettarioColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.RegimeForfettarioColumn), Value, Me.dt740_088.RegimeForfettarioColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodFisAssCulturale2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CodFisAssCulturale2Column), Me.dt740_088.CodFisAssCulturale2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.CodFisAssCulturale2Column), Value, Me.dt740_088.CodFisAssCulturale2Column.ColumnName)
            End Set
        End Property
        
        Public Property CognomeAssCulturale2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CognomeAssCulturale2Column), Me.dt740_088.CognomeAssCulturale2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.CognomeAssCulturale2Column), Value, Me.dt740_088.CognomeAssCulturale2Column.ColumnName)
            End Set
        End Property
        
        Public Property NomeAssCulturale2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.NomeAssCulturale2Column), Me.dt740_088.NomeAssCulturale2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NomeAssCulturale2Column), Value, Me.dt740_088.NomeAssCulturale2Column.ColumnName)
            End Set
        End Property
        
        Public Property CodFisSostVol5() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CodFisSostVol5Column), Me.dt740_088.CodFisSostVol5Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.CodFisSostVol5Column), Value, Me.dt740_088.CodFisSostVol5Column.ColumnName)
            End Set
        End Property
        
        Public Property CodFisRicScienti5() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CodFisRicScienti5Column), Me.dt740_088.CodFisRicScienti5Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.CodFisRicScienti5Column), Value, Me.dt740_088.CodFisRicScienti5Column.ColumnName)
            End Set
        End Property
        
        Public Property CodFisRicSani5() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CodFisRicSani5Column), Me.dt740_088.CodFisRicSani5Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.CodFisRicSani5Column), Value, Me.dt740_088.CodFisRicSani5Column.ColumnName)
            End Set
        End Property
        
        Public Property CodFisSostSport5() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CodFisSostSport5Column), Me.dt740_088.CodFisSostSport5Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.CodFisSostSport5Column), Value, Me.dt740_088.CodFisSostSport5Column.ColumnName)
            End Set
        End Property
        
        Public Property AreeProtetteCF() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.AreeProtetteCFColumn), Me.dt740_088.AreeProtetteCFColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.AreeProtetteCFColumn), Value, Me.dt740_088.AreeProtetteCFColumn.ColumnName)
            End Set
        End Property
        
        Public Property PartitoPolitico2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.PartitoPolitico2Column), Me.dt740_088.PartitoPolitico2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.PartitoPolitico2Column), Value, Me.dt740_088.PartitoPolitico2Column.ColumnName)
            End Set
        End Property
        
        Public Property StabOrg() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.StabOrgColumn), Me.dt740_088.StabOrgColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.StabOrgColumn), Value, Me.dt740_088.StabOrgColumn.ColumnName)
            End Set
        End Property
        
        Public Property DicCompilata() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.DicCompilataColumn), Me.dt740_088.DicCompilataColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.DicCompilataColumn), Value, Me.dt740_088.DicCompilataColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_TraIvaYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_TraIvaYesColumn), Me.dt740_088.ChkLst_TraIvaYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_TraIvaYesColumn), Value, Me.dt740_088.ChkLst_TraIvaYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_TraIvaNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_TraIvaNoColumn), Me.dt740_088.ChkLst_TraIvaNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_TraIvaNoColumn), Value, Me.dt740_088.ChkLst_TraIvaNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_TraIvaUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_TraIvaUnNecColumn), Me.dt740_088.ChkLst_TraIvaUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_TraIvaUnNecColumn), Value, Me.dt740_088.ChkLst_TraIvaUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVarTraIva() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.DatVarTraIvaColumn), Me.dt740_088.DatVarTraIvaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.DatVarTraIvaColumn), Value, Me.dt740_088.DatVarTraIvaColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVarTraIva() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.OraVarTraIvaColumn), Me.dt740_088.OraVarTraIvaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.OraVarTraIvaColumn), Value, Me.dt740_088.OraVarTraIvaColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVarTraColl() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.DatVarTraCollColumn), Me.dt740_088.DatVarTraCollColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.DatVarTraCollColumn), Value, Me.dt740_088.DatVarTraCollColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVarTraColl() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.OraVarTraCollColumn), Me.dt740_088.OraVarTraCollColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.OraVarTraCollColumn), Value, Me.dt740_088.OraVarTraCollColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodFisBenErrato() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CodFisBenErratoColumn), Me.dt740_088.CodFisBenErratoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.CodFisBenErratoColumn), Value, Me.dt740_088.CodFisBenErratoColumn.ColumnName)
            End Set
        End Property
        
        Public Property Infedele() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.InfedeleColumn), Me.dt740_088.InfedeleColumn.ColumnName)
            End Get
            Set
                If ("0|6|7|8|1|2|3|4|5".Contains(Value.ToString()) = False) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Infedele della tabella 740_088", Value.ToString()))
                    Return
                End If
                Me.SetField(Me(Me.dt740_088.InfedeleColumn), Value, Me.dt740_088.InfedeleColumn.ColumnName)
            End Set
        End Property
        
        Public Property CollegamentoStudi() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CollegamentoStudiColumn), Me.dt740_088.CollegamentoStudiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.CollegamentoStudiColumn), Value, Me.dt740_088.CollegamentoStudiColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_RegCSYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_RegCSYesColumn), Me.dt740_088.ChkLst_RegCSYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_RegCSYesColumn), Value, Me.dt740_088.ChkLst_RegCSYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_RegCSNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_RegCSNoColumn), Me.dt740_088.ChkLst_RegCSNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_RegCSNoColumn), Value, Me.dt740_088.ChkLst_RegCSNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_RegCSUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_RegCSUnNecColumn), Me.dt740_088.ChkLst_RegCSUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_RegCSUnNecColumn), Value, Me.dt740_088.ChkLst_RegCSUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRedd() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.StatoMessaggiReddColumn), Me.dt740_088.StatoMessaggiReddColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.StatoMessaggiReddColumn), Value, Me.dt740_088.StatoMessaggiReddColumn.ColumnName)
            End Set
        End Property
        
        Public Property NoStudiCompG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.NoStudiCompGColumn), Me.dt740_088.NoStudiCompGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NoStudiCompGColumn), Value, Me.dt740_088.NoStudiCompGColumn.ColumnName)
            End Set
        End Property
        
        Public Property NoStudiCompF() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.NoStudiCompFColumn), Me.dt740_088.NoStudiCompFColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NoStudiCompFColumn), Value, Me.dt740_088.NoStudiCompFColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_LibriContYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_LibriContYesColumn), Me.dt740_088.ChkLst_LibriContYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_LibriContYesColumn), Value, Me.dt740_088.ChkLst_LibriContYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_LibriContNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_LibriContNoColumn), Me.dt740_088.ChkLst_LibriContNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_LibriContNoColumn), Value, Me.dt740_088.ChkLst_LibriContNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_LibroGiorYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_LibroGiorYesColumn), Me.dt740_088.ChkLst_LibroGiorYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_LibroGiorYesColumn), Value, Me.dt740_088.ChkLst_LibroGiorYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_LibroGiorNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_LibroGiorNoColumn), Me.dt740_088.ChkLst_LibroGiorNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_LibroGiorNoColumn), Value, Me.dt740_088.ChkLst_LibroGiorNoColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
