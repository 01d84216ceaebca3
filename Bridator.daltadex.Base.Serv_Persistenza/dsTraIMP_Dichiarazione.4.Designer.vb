Partial Public Class dsTraIMP_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _IMP_001Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property RegioneOld() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.RegioneOldColumn), dtIMP_001.RegioneOldColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtIMP_001.RegioneOldColumn), Value, dtIMP_001.RegioneOldColumn.ColumnName)
            End Set
        End Property
        
        Public Property ImpConOld() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.ImpConOldColumn), dtIMP_001.ImpConOldColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtIMP_001.ImpConOldColumn), Value, dtIMP_001.ImpConOldColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodAttOld() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.CodAttOldColumn), dtIMP_001.CodAttOldColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtIMP_001.CodAttOldColumn), Value, dtIMP_001.CodAttOldColumn.ColumnName)
            End Set
        End Property
        
        Public Property DesAttOld() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.DesAttOldColumn), dtIMP_001.DesAttOldColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtIMP_001.DesAttOldColumn), Value, dtIMP_001.DesAttOldColumn.ColumnName)
            End Set
        End Property
        
        Public Property CalcDispIrapOld() As Short
            Get
                Return Me.GetFieldShort(Me(dtIMP_001.CalcDispIrapOldColumn), dtIMP_001.CalcDispIrapOldColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtIMP_001.CalcDispIrapOldColumn), Value, dtIMP_001.CalcDispIrapOldColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodSogOld() As Short
            Get
                Return Me.GetFieldShort(Me(dtIMP_001.CodSogOldColumn), dtIMP_001.CodSogOldColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtIMP_001.CodSogOldColumn), Value, dtIMP_001.CodSogOldColumn.ColumnName)
            End Set
        End Property
        
        Public Property DispIrapOld() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.DispIrapOldColumn), dtIMP_001.DispIrapOldColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtIMP_001.DispIrapOldColumn), Value, dtIMP_001.DispIrapOldColumn.ColumnName)
            End Set
        End Property
        
        Public Property EditCampiCol() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.EditCampiColColumn), dtIMP_001.EditCampiColColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtIMP_001.EditCampiColColumn), Value, dtIMP_001.EditCampiColColumn.ColumnName)
            End Set
        End Property
        
        Public Property VariazioneCodFis() As Short
            Get
                Return Me.GetFieldShort(Me(dtIMP_001.VariazioneCodFisColumn), dtIMP_001.VariazioneCodFisColumn.ColumnName)
            End Get
            Set
                If Not ("0|1".Contains(Value.ToString())) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna VariazioneCodFis della tabella IMP_001", Value.ToString()))
                    Return
                End If
                
                Me.SetField(Me(dtIMP_001.VariazioneCodFisColumn), Value, dtIMP_001.VariazioneCodFisColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoDivPost() As Short
            Get
                Return Me.GetFieldShort(Me(dtIMP_001.StatoDivPostColumn), dtIMP_001.StatoDivPostColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtIMP_001.StatoDivPostColumn), Value, dtIMP_001.StatoDivPostColumn.ColumnName)
            End Set
        End Property
        
        Public Property SocInCorso() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.SocInCorsoColumn), dtIMP_001.SocInCorsoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtIMP_001.SocInCorsoColumn), Value, dtIMP_001.SocInCorsoColumn.ColumnName)
            End Set
        End Property
        
        Public Property MaggiorazioneIres() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.MaggiorazioneIresColumn), dtIMP_001.MaggiorazioneIresColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtIMP_001.MaggiorazioneIresColumn), Value, dtIMP_001.MaggiorazioneIresColumn.ColumnName)
            End Set
        End Property
        
        Public Property MaggiIresAnnoPrec() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.MaggiIresAnnoPrecColumn), dtIMP_001.MaggiIresAnnoPrecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtIMP_001.MaggiIresAnnoPrecColumn), Value, dtIMP_001.MaggiIresAnnoPrecColumn.ColumnName)
            End Set
        End Property
        
        Public Property CollImmobiliDis() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.CollImmobiliDisColumn), dtIMP_001.CollImmobiliDisColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtIMP_001.CollImmobiliDisColumn), Value, dtIMP_001.CollImmobiliDisColumn.ColumnName)
            End Set
        End Property
        
        Public Property MailInviataRiep() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.MailInviataRiepColumn), dtIMP_001.MailInviataRiepColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtIMP_001.MailInviataRiepColumn), Value, dtIMP_001.MailInviataRiepColumn.ColumnName)
            End Set
        End Property
        
        Public Property NonResidente() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.NonResidenteColumn), dtIMP_001.NonResidenteColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtIMP_001.NonResidenteColumn), Value, dtIMP_001.NonResidenteColumn.ColumnName)
            End Set
        End Property
        
        Public Property StabOrg() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.StabOrgColumn), dtIMP_001.StabOrgColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtIMP_001.StabOrgColumn), Value, dtIMP_001.StabOrgColumn.ColumnName)
            End Set
        End Property
        
        Public Property ImpresaSociale() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.ImpresaSocialeColumn), dtIMP_001.ImpresaSocialeColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtIMP_001.ImpresaSocialeColumn), Value, dtIMP_001.ImpresaSocialeColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodCafCassFisc() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.CodCafCassFiscColumn), dtIMP_001.CodCafCassFiscColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtIMP_001.CodCafCassFiscColumn), Value, dtIMP_001.CodCafCassFiscColumn.ColumnName)
            End Set
        End Property
        
        Public Property AddIRES() As Short
            Get
                Return Me.GetFieldShort(Me(dtIMP_001.AddIRESColumn), dtIMP_001.AddIRESColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtIMP_001.AddIRESColumn), Value, dtIMP_001.AddIRESColumn.ColumnName)
            End Set
        End Property
        
        Public Property ContMagg() As Short
            Get
                Return Me.GetFieldShort(Me(dtIMP_001.ContMaggColumn), dtIMP_001.ContMaggColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtIMP_001.ContMaggColumn), Value, dtIMP_001.ContMaggColumn.ColumnName)
            End Set
        End Property
        
        Public Property AddIRESNew() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.AddIRESNewColumn), dtIMP_001.AddIRESNewColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtIMP_001.AddIRESNewColumn), Value, dtIMP_001.AddIRESNewColumn.ColumnName)
            End Set
        End Property
        
        Public Property NoContPrimaNota() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.NoContPrimaNotaColumn), dtIMP_001.NoContPrimaNotaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtIMP_001.NoContPrimaNotaColumn), Value, dtIMP_001.NoContPrimaNotaColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.Sys_NumArcColumn), dtIMP_001.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtIMP_001.Sys_NumArcColumn), Value, dtIMP_001.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(dtIMP_001.Sys_IdentityColumn), dtIMP_001.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtIMP_001.Sys_IdentityColumn), Value, dtIMP_001.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodifOld() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.CodifOldColumn), dtIMP_001.CodifOldColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtIMP_001.CodifOldColumn), Value, dtIMP_001.CodifOldColumn.ColumnName)
            End Set
        End Property
        
        Public Property DesAtOld() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.DesAtOldColumn), dtIMP_001.DesAtOldColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtIMP_001.DesAtOldColumn), Value, dtIMP_001.DesAtOldColumn.ColumnName)
            End Set
        End Property
        
        Public Function GetIMP_044Rows() As _IMP_044Row()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("IMP_001IMP_044")),_IMP_044Row())
        End Function
        
        Public Function GetIMP_072Rows() As _IMP_072Row()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("IMP_001IMP_072")),_IMP_072Row())
        End Function
        
        Public Function GetIMP_088Rows() As _IMP_088Row()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("IMP_001IMP_088")),_IMP_088Row())
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _IMP_044DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        Private dcFLAG As System.Data.DataColumn
        
        Private dcDatVar As System.Data.DataColumn
        
        Private dcOraVar As System.Data.DataColumn
        
        Private dcFlagEdit As System.Data.DataColumn
        
        Private dcChiavePadre As System.Data.DataColumn
        
        Private dcChiaveCustom As System.Data.DataColumn
        
        Private dcPlusvAut_daAltA_c1 As System.Data.DataColumn
        
        Private dcPlusvAut_daAltA_c2 As System.Data.DataColumn
        
        Private dcPlusvRamoAz_c1 As System.Data.DataColumn
        
        Private dcPlusvNoRateizz_c1 As System.Data.DataColumn
        
        Private dcPlusvNoRateizz_c2 As System.Data.DataColumn
        
        Private dcContrNoRateizz As System.Data.DataColumn
        
        Private dcContrAut_daAltA As System.Data.DataColumn
        
        Private dcCompAmmArt95c5 As System.Data.DataColumn
        
        Private dcCompNoSoci As System.Data.DataColumn
        
        Private dcCompProf As System.Data.DataColumn
        
        Private dcCompCoCoCo As System.Data.DataColumn
        
        Private dcSpesePiuEs As System.Data.DataColumn
        
        Private dcSpManutComp As System.Data.DataColumn
        
        Private dcPlusvRat_c1 As System.Data.DataColumn
        
        Private dcPlusvRat_c2 As System.Data.DataColumn
        
        Private dcQuotaPlusv_c1 As System.Data.DataColumn
        
        Private dcQuotaPlusv_c2 As System.Data.DataColumn
        
        Private dcContrRat_c1 As System.Data.DataColumn
        
        Private dcQuotaContr_c2 As System.Data.DataColumn
        
        Private dcForzaQuadro As System.Data.DataColumn
        
        Private dcCalc_G As System.Data.DataColumn
        
        Private dcRicArt85_c2 As System.Data.DataColumn
        
        Private dcAltriRicavi As System.Data.DataColumn
        
        Private dcEsistInizialiArt92 As System.Data.DataColumn
        
        Private dcEsistInizialiArt93 As System.Data.DataColumn
        
        Private dcCostiMatPrime As System.Data.DataColumn
        
        Private dcSpeRappDed100 As System.Data.DataColumn
        
        Private dcSpeDedParziale As System.Data.DataColumn
        
        Private dcSpeDedParziale75 As System.Data.DataColumn
        
        Private dcRicGestCaratt As System.Data.DataColumn
        
        Private dcRapprLimDed As System.Data.DataColumn
        
        Private dcSpeAlb As System.Data.DataColumn
        
        Private dcSpeAlbDed As System.Data.DataColumn
        
        Private dcRegForfSucc As System.Data.DataColumn
        
        Private dcSpPubblicita As System.Data.DataColumn
        
        Private dcCompPosDivAltAPF As System.Data.DataColumn
        
        Private dcCompNegDivAltAPF As System.Data.DataColumn
        
        Private dcCausaEsclStudi As System.Data.DataColumn
        
        Private dcSys_NumArc As System.Data.DataColumn
        
        Private dcSys_Identity As System.Data.DataColumn
        
        Private dcSys_NumDic As System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("IMP_044")
            Me.InitClass
            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 1
            MyBase.ProgramNs = "daltadex"
        End Sub
        
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)
            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 1
            MyBase.ProgramNs = "daltadex"
        End Sub
        
    End Class
    
End Class
