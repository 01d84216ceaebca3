Option Strict Off
Option Explicit On

Partial Public Class dsAnagrafica740
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_088Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        '''<summary>
        '''796--Rettificativa730
        '''</summary>
        Public Property Rettificativa730() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.Rettificativa730Column), Me.dt740_088.Rettificativa730Column.ColumnName)
            End Get
            Set
                If Not "0|1|2|3".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Rettificativa730 della tabella 740_088", value.ToString))
                    Exit Property
                End If
                
                MyBase.SetField(Of Short)(Me(Me.dt740_088.Rettificativa730Column), value, Me.dt740_088.Rettificativa730Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''797--ProvConv
        '''</summary>
        Public Property ProvConv() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.ProvConvColumn), Me.dt740_088.ProvConvColumn.ColumnName)
            End Get
            Set
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna ProvConv della tabella 740_088", value.ToString))
                    Exit Property
                End If
                
                MyBase.SetField(Of Short)(Me(Me.dt740_088.ProvConvColumn), value, Me.dt740_088.ProvConvColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''798--DatVarConv
        '''</summary>
        Public Property DatVarConv() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.DatVarConvColumn), Me.dt740_088.DatVarConvColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_088.DatVarConvColumn), value, Me.dt740_088.DatVarConvColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''799--OraVarConv
        '''</summary>
        Public Property OraVarConv() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.OraVarConvColumn), Me.dt740_088.OraVarConvColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_088.OraVarConvColumn), value, Me.dt740_088.OraVarConvColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''800--DatVarPaghe
        '''</summary>
        Public Property DatVarPaghe() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.DatVarPagheColumn), Me.dt740_088.DatVarPagheColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_088.DatVarPagheColumn), value, Me.dt740_088.DatVarPagheColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''801---OraVarPaghe
        '''</summary>
        Public Property OraVarPaghe() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.OraVarPagheColumn), Me.dt740_088.OraVarPagheColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_088.OraVarPagheColumn), value, Me.dt740_088.OraVarPagheColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''802---PeriodoUtDal
        '''</summary>
        Public Property PeriodoUtDal() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.PeriodoUtDalColumn), Me.dt740_088.PeriodoUtDalColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_088.PeriodoUtDalColumn), value, Me.dt740_088.PeriodoUtDalColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''803---PeriodoUtAl
        '''</summary>
        Public Property PeriodoUtAl() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.PeriodoUtAlColumn), Me.dt740_088.PeriodoUtAlColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_088.PeriodoUtAlColumn), value, Me.dt740_088.PeriodoUtAlColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''804---ImprGiovMob
        '''</summary>
        Public Property ImprGiovMob() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.ImprGiovMobColumn), Me.dt740_088.ImprGiovMobColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_088.ImprGiovMobColumn), value, Me.dt740_088.ImprGiovMobColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''805--InvioComTel
        '''</summary>
        Public Property InvioComTel() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.InvioComTelColumn), Me.dt740_088.InvioComTelColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_088.InvioComTelColumn), value, Me.dt740_088.InvioComTelColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''806--RicezComTel
        '''</summary>
        Public Property RicezComTel() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.RicezComTelColumn), Me.dt740_088.RicezComTelColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_088.RicezComTelColumn), value, Me.dt740_088.RicezComTelColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''808---AssenzaStudiCompF
        '''</summary>
        Public Property AssenzaStudiCompF() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.AssenzaStudiCompFColumn), Me.dt740_088.AssenzaStudiCompFColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_088.AssenzaStudiCompFColumn), value, Me.dt740_088.AssenzaStudiCompFColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''809---AssenzaStudiCompG
        '''</summary>
        Public Property AssenzaStudiCompG() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.AssenzaStudiCompGColumn), Me.dt740_088.AssenzaStudiCompGColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_088.AssenzaStudiCompGColumn), value, Me.dt740_088.AssenzaStudiCompGColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''810---ChkLst_TraImpCalc
        '''</summary>
        Public Property ChkLst_TraImpCalc() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.ChkLst_TraImpCalcColumn), Me.dt740_088.ChkLst_TraImpCalcColumn.ColumnName)
            End Get
            Set
                If Not "0|1|2".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna ChkLst_TraImpCalc della tabella 740_088", value.ToString))
                    Exit Property
                End If
                
                MyBase.SetField(Of Short)(Me(Me.dt740_088.ChkLst_TraImpCalcColumn), value, Me.dt740_088.ChkLst_TraImpCalcColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''811--CodFisInt
        '''</summary>
        Public Property CodFisInt() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.CodFisIntColumn), Me.dt740_088.CodFisIntColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_088.CodFisIntColumn), value, Me.dt740_088.CodFisIntColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''812--CognomeInt
        '''</summary>
        Public Property CognomeInt() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.CognomeIntColumn), Me.dt740_088.CognomeIntColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_088.CognomeIntColumn), value, Me.dt740_088.CognomeIntColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''813--Nomeint
        '''</summary>
        Public Property NomeInt() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.NomeIntColumn), Me.dt740_088.NomeIntColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_088.NomeIntColumn), value, Me.dt740_088.NomeIntColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''814--FirmaInt
        '''</summary>
        Public Property FirmaInt() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.FirmaIntColumn), Me.dt740_088.FirmaIntColumn.ColumnName)
            End Get
            Set
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna FirmaInt della tabella 740_088", value.ToString))
                    Exit Property
                End If
                
                MyBase.SetField(Of Short)(Me(Me.dt740_088.FirmaIntColumn), value, Me.dt740_088.FirmaIntColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''815--TitoloInt
        '''</summary>
        Public Property TitoloInt() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.TitoloIntColumn), Me.dt740_088.TitoloIntColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_088.TitoloIntColumn), value, Me.dt740_088.TitoloIntColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''816-- Old_Vers
        '''</summary>
        Public Property Old_Vers() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.Old_VersColumn), Me.dt740_088.Old_VersColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_088.Old_VersColumn), value, Me.dt740_088.Old_VersColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''817-- Old_Fam
        '''</summary>
        Public Property Old_Fam() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.Old_FamColumn), Me.dt740_088.Old_FamColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_088.Old_FamColumn), value, Me.dt740_088.Old_FamColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''818-- Old_Quo
        '''</summary>
        Public Property Old_Quo() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.Old_QuoColumn), Me.dt740_088.Old_QuoColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_088.Old_QuoColumn), value, Me.dt740_088.Old_QuoColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''819-- Old_AC
        '''</summary>
        Public Property Old_AC() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.Old_ACColumn), Me.dt740_088.Old_ACColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_088.Old_ACColumn), value, Me.dt740_088.Old_ACColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''820-- Old_A
        '''</summary>
        Public Property Old_A() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.Old_AColumn), Me.dt740_088.Old_AColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_088.Old_AColumn), value, Me.dt740_088.Old_AColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''821-- Old_B
        '''</summary>
        Public Property Old_B() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.Old_BColumn), Me.dt740_088.Old_BColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_088.Old_BColumn), value, Me.dt740_088.Old_BColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''822-- Old_C
        '''</summary>
        Public Property Old_C() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.Old_CColumn), Me.dt740_088.Old_CColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_088.Old_CColumn), value, Me.dt740_088.Old_CColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''823-- Old_D
        '''</summary>
        Public Property Old_D() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.Old_DColumn), Me.dt740_088.Old_DColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_088.Old_DColumn), value, Me.dt740_088.Old_DColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''824-- Old_E
        '''</summary>
        Public Property Old_E() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.Old_EColumn), Me.dt740_088.Old_EColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_088.Old_EColumn), value, Me.dt740_088.Old_EColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''825-- Old_F
        '''</summary>
        Public Property Old_F() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.Old_FColumn), Me.dt740_088.Old_FColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_088.Old_FColumn), value, Me.dt740_088.Old_FColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''826-- Old_G
        '''</summary>
        Public Property Old_G() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.Old_GColumn), Me.dt740_088.Old_GColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_088.Old_GColumn), value, Me.dt740_088.Old_GColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''827-- Old_H
        '''</summary>
        Public Property Old_H() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.Old_HColumn), Me.dt740_088.Old_HColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_088.Old_HColumn), value, Me.dt740_088.Old_HColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''828-- Old_L
        '''</summary>
        Public Property Old_L() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.Old_LColumn), Me.dt740_088.Old_LColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_088.Old_LColumn), value, Me.dt740_088.Old_LColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''829-- Old_M
        '''</summary>
        Public Property Old_M() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.Old_MColumn), Me.dt740_088.Old_MColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_088.Old_MColumn), value, Me.dt740_088.Old_MColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''830-- Old_N
        '''</summary>
        Public Property Old_N() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.Old_NColumn), Me.dt740_088.Old_NColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_088.Old_NColumn), value, Me.dt740_088.Old_NColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''831-- Old_P
        '''</summary>
        Public Property Old_P() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.Old_PColumn), Me.dt740_088.Old_PColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_088.Old_PColumn), value, Me.dt740_088.Old_PColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
