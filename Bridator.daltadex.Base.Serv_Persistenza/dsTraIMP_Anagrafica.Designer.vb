Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Partial Public Class dsTraIMP_Anagrafica
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Private dtIMP_001 As _IMP_001DataTable
    
    Private dtIMP_088 As _IMP_088DataTable
    
    Private drlIMP_001IMP_088 As Global.System.Data.DataRelation
    
    Public Sub New()
        MyBase.New
        Me.InitClass
    End Sub
    
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("IMP_001")) Is Nothing) Then
                MyBase.Tables.Add(New _IMP_001DataTable(ds.Tables("IMP_001")))
            End If
            If (Not (ds.Tables("IMP_088")) Is Nothing) Then
                MyBase.Tables.Add(New _IMP_088DataTable(ds.Tables("IMP_088")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.InitClass
        End If
        Me.GetSerializationData(info, context)
    End Sub
    
    Friend Sub InitVars()
        Me.dtIMP_001 = CType(MyBase.Tables("IMP_001"),_IMP_001DataTable)
        If (Not (Me.dtIMP_001) Is Nothing) Then
            Me.dtIMP_001.InitVars
        End If
        Me.dtIMP_088 = CType(MyBase.Tables("IMP_088"),_IMP_088DataTable)
        If (Not (Me.dtIMP_088) Is Nothing) Then
            Me.dtIMP_088.InitVars
        End If
        Me.drlIMP_001IMP_088 = Me.Relations("IMP_001IMP_088")
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "dsTraIMP_Anagrafica"
        Me.EnforceConstraints = true
        Me.dtIMP_001 = New _IMP_001DataTable()
        MyBase.Tables.Add(Me.dtIMP_001)
        Me.dtIMP_088 = New _IMP_088DataTable()
        MyBase.Tables.Add(Me.dtIMP_088)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("IMP_001IMP_088", New Global.System.Data.DataColumn() {Me.dtIMP_001.KeyDicColumn, Me.dtIMP_001.Sys_NumArcColumn}, New Global.System.Data.DataColumn() {Me.dtIMP_088.ChiavePadreColumn, Me.dtIMP_088.Sys_NumArcColumn})
        Me.dtIMP_088.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.drlIMP_001IMP_088 = New Global.System.Data.DataRelation("IMP_001IMP_088", New Global.System.Data.DataColumn() {Me.dtIMP_001.KeyDicColumn, Me.dtIMP_001.Sys_NumArcColumn}, New Global.System.Data.DataColumn() {Me.dtIMP_088.ChiavePadreColumn, Me.dtIMP_088.Sys_NumArcColumn})
        MyBase.Relations.Add(Me.drlIMP_001IMP_088)
    End Sub
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    Public Function GetTabellaByType(ByVal objtype As Global.System.Type) As Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim dt As Global.System.Data.DataTable
        For Each dt In Me.Tables
            If Global.System.Object.Equals(dt.GetType, objtype) Then
                Return CType(dt,Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function
    
    Public ReadOnly Property _IMP_001() As _IMP_001DataTable
        Get
            Return Me.dtIMP_001
        End Get
    End Property
    
    Public ReadOnly Property _IMP_088() As _IMP_088DataTable
        Get
            Return Me.dtIMP_088
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsTraIMP_Anagrafica = CType(MyBase.Clone,dsTraIMP_Anagrafica)
        cln.InitVars
        Return cln
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _IMP_001DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Private dcFLAG As Global.System.Data.DataColumn
        
        Private dcDatVar As Global.System.Data.DataColumn
        
        Private dcOraVar As Global.System.Data.DataColumn
        
        Private dcFlagEdit As Global.System.Data.DataColumn
        
        Private dcKeyDic As Global.System.Data.DataColumn
        
        Private dcKeyRagSoc As Global.System.Data.DataColumn
        
        Private dcKeyCodFis As Global.System.Data.DataColumn
        
        Private dcSubIns As Global.System.Data.DataColumn
        
        Private dcCodAnag As Global.System.Data.DataColumn
        
        Private dcTipoDich As Global.System.Data.DataColumn
        
        Private dcPrgTipoDichRed As Global.System.Data.DataColumn
        
        Private dcReddIrap As Global.System.Data.DataColumn
        
        Private dcPrgTipoDichIrap As Global.System.Data.DataColumn
        
        Private dcTipoDichSemp770 As Global.System.Data.DataColumn
        
        Private dcCorrIntParz770 As Global.System.Data.DataColumn
        
        Private dcTipoDichIrap As Global.System.Data.DataColumn
        
        Private dcTipoDichCNM As Global.System.Data.DataColumn
        
        Private dcIniPer As Global.System.Data.DataColumn
        
        Private dcFinPer As Global.System.Data.DataColumn
        
        Private dcSimulazione As Global.System.Data.DataColumn
        
        Private dcPrgTipoDichCNM As Global.System.Data.DataColumn
        
        Private dcFisDiv As Global.System.Data.DataColumn
        
        Private dcCodFis As Global.System.Data.DataColumn
        
        Private dcParIva As Global.System.Data.DataColumn
        
        Private dcTelefono As Global.System.Data.DataColumn
        
        Private dcFax As Global.System.Data.DataColumn
        
        Private dcNumRegImp As Global.System.Data.DataColumn
        
        Private dcAliIres As Global.System.Data.DataColumn
        
        Private dcAliIrap As Global.System.Data.DataColumn
        
        Private dcCognome As Global.System.Data.DataColumn
        
        Private dcNome As Global.System.Data.DataColumn
        
        Private dcCittad As Global.System.Data.DataColumn
        
        Private dcDatNas As Global.System.Data.DataColumn
        
        Private dcSesso As Global.System.Data.DataColumn
        
        Private dcCodComNas As Global.System.Data.DataColumn
        
        Private dcComNas As Global.System.Data.DataColumn
        
        Private dcProNas As Global.System.Data.DataColumn
        
        Private dcSigla As Global.System.Data.DataColumn
        
        Private dcStaEst As Global.System.Data.DataColumn
        
        Private dcCodEst As Global.System.Data.DataColumn
        
        Private dcFisEst As Global.System.Data.DataColumn
        
        Private dcRagSoc As Global.System.Data.DataColumn
        
        Private dcCodComFis As Global.System.Data.DataColumn
        
        Private dcComFis As Global.System.Data.DataColumn
        
        Private dcProFis As Global.System.Data.DataColumn
        
        Private dcIndFis As Global.System.Data.DataColumn
        
        Private dcCapFis As Global.System.Data.DataColumn
        
        Private dcCodComFor As Global.System.Data.DataColumn
        
        Private dcComFor As Global.System.Data.DataColumn
        
        Private dcProFor As Global.System.Data.DataColumn
        
        Private dcIndFor As Global.System.Data.DataColumn
        
        Private dcCapFor As Global.System.Data.DataColumn
        
        Private dcRifConv As Global.System.Data.DataColumn
        
        Private dcCalcAliIres As Global.System.Data.DataColumn
        
        Private dcIRES_2_1 As Global.System.Data.DataColumn
        
        Private dcIRES_2_2 As Global.System.Data.DataColumn
        
        Private dcIRES_2_3 As Global.System.Data.DataColumn
        
        Private dcIRES_2_4 As Global.System.Data.DataColumn
        
        Private dcIRES_2_5 As Global.System.Data.DataColumn
        
        Private dcIRES_2_6 As Global.System.Data.DataColumn
        
        Private dcIRES_1_1 As Global.System.Data.DataColumn
        
        Private dcIRES_1_2 As Global.System.Data.DataColumn
        
        Private dcIRES_1_3 As Global.System.Data.DataColumn
        
        Private dcIRES_1_4 As Global.System.Data.DataColumn
        
        Private dcIRES_1_5 As Global.System.Data.DataColumn
        
        Private dcIRES_1_6 As Global.System.Data.DataColumn
        
        Private dcCalcAliIrap As Global.System.Data.DataColumn
        
        Private dcAli_2_1 As Global.System.Data.DataColumn
        
        Private dcAli_2_2 As Global.System.Data.DataColumn
        
        Private dcAli_2_3 As Global.System.Data.DataColumn
        
        Private dcAli_2_4 As Global.System.Data.DataColumn
        
        Private dcAli_2_5 As Global.System.Data.DataColumn
        
        Private dcAli_2_6 As Global.System.Data.DataColumn
        
        Private dcAli_1_1 As Global.System.Data.DataColumn
        
        Private dcAli_1_2 As Global.System.Data.DataColumn
        
        Private dcAli_1_3 As Global.System.Data.DataColumn
        
        Private dcAli_1_4 As Global.System.Data.DataColumn
        
        Private dcAli_1_5 As Global.System.Data.DataColumn
        
        Private dcAli_1_6 As Global.System.Data.DataColumn
        
        Private dcLiqFall As Global.System.Data.DataColumn
        
        Private dcCodif As Global.System.Data.DataColumn
        
        Private dcDesAt As Global.System.Data.DataColumn
        
        Private dcTassazione As Global.System.Data.DataColumn
        
        Private dcTrasparenza As Global.System.Data.DataColumn
        
        Private dcGeneraScCont As Global.System.Data.DataColumn
        
        Private dcTassCons As Global.System.Data.DataColumn
        
        Private dcTrust As Global.System.Data.DataColumn
        
        Private dcRegimeSIIQ As Global.System.Data.DataColumn
        
        Private dcFlagIAnnoFisc As Global.System.Data.DataColumn
        
        Private dcFlagIAnnoDed As Global.System.Data.DataColumn
        
        Private dcRicStorico As Global.System.Data.DataColumn
        
        Private dcCalcIres As Global.System.Data.DataColumn
        
        Private dcCalcIrap As Global.System.Data.DataColumn
        
        Private dcEMail As Global.System.Data.DataColumn
        
        Private dcNonInviareMail As Global.System.Data.DataColumn
        
        Private dcFiller01 As Global.System.Data.DataColumn
        
        Private dcAttCess As Global.System.Data.DataColumn
        
        Private dcCodReg As Global.System.Data.DataColumn
        
        Private dcCodAtt As Global.System.Data.DataColumn
        
        Private dcDesAtt As Global.System.Data.DataColumn
        
        Private dcTipoCont As Global.System.Data.DataColumn
        
        Private dcImpCon As Global.System.Data.DataColumn
        
        Private dcStatoDiv As Global.System.Data.DataColumn
        
        Private dcStatoPF As Global.System.Data.DataColumn
        
        Private dcRegione As Global.System.Data.DataColumn
        
        Private dcCalcDispIrap As Global.System.Data.DataColumn
        
        Private dcCodSog As Global.System.Data.DataColumn
        
        Private dcDispIrap As Global.System.Data.DataColumn
        
        Private dcSituaz As Global.System.Data.DataColumn
        
        Private dcNatura As Global.System.Data.DataColumn
        
        Private dcCodRegOld As Global.System.Data.DataColumn
        
        Private dcRegioneOld As Global.System.Data.DataColumn
        
        Private dcImpConOld As Global.System.Data.DataColumn
        
        Private dcCodAttOld As Global.System.Data.DataColumn
        
        Private dcDesAttOld As Global.System.Data.DataColumn
        
        Private dcCalcDispIrapOld As Global.System.Data.DataColumn
        
        Private dcCodSogOld As Global.System.Data.DataColumn
        
        Private dcDispIrapOld As Global.System.Data.DataColumn
        
        Private dcEditCampiCol As Global.System.Data.DataColumn
        
        Private dcVariazioneCodFis As Global.System.Data.DataColumn
        
        Private dcStatoDivPost As Global.System.Data.DataColumn
        
        Private dcSocInCorso As Global.System.Data.DataColumn
        
        Private dcMaggiorazioneIres As Global.System.Data.DataColumn
        
        Private dcMaggiIresAnnoPrec As Global.System.Data.DataColumn
        
        Private dcCollImmobiliDis As Global.System.Data.DataColumn
        
        Private dcMailInviataRiep As Global.System.Data.DataColumn
        
        Private dcNonResidente As Global.System.Data.DataColumn
        
        Private dcStabOrg As Global.System.Data.DataColumn
        
        Private dcImpresaSociale As Global.System.Data.DataColumn
        
        Private dcCodCafCassFisc As Global.System.Data.DataColumn
        
        Private dcAddIRES As Global.System.Data.DataColumn
        
        Private dcContMagg As Global.System.Data.DataColumn
        
        Private dcAddIRESNew As Global.System.Data.DataColumn
        
        Private dcNoContPrimaNota As Global.System.Data.DataColumn
        
        Private dcSys_NumArc As Global.System.Data.DataColumn
        
        Private dcSys_Identity As Global.System.Data.DataColumn
        
        Private dcCodifOld As Global.System.Data.DataColumn
        
        Private dcDesAtOld As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("IMP_001")
            Me.InitClass
            Me.NomeDatabase ="BNSTUDIO-2025"
            Me.YearForDbUnico ="2025"
            Me.Schema =""
            Me.OrdineAggiornamento =0
            Me.ProgramNs ="daltadex"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase ="BNSTUDIO-2025"
            Me.YearForDbUnico ="2025"
            Me.Schema =""
            Me.OrdineAggiornamento =0
            Me.ProgramNs ="daltadex"
        End Sub
        
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcKeyDic = MyBase.Columns("KeyDic")
            Me.dcKeyRagSoc = MyBase.Columns("KeyRagSoc")
            Me.dcKeyCodFis = MyBase.Columns("KeyCodFis")
            Me.dcSubIns = MyBase.Columns("SubIns")
            Me.dcCodAnag = MyBase.Columns("CodAnag")
            Me.dcTipoDich = MyBase.Columns("TipoDich")
            Me.dcPrgTipoDichRed = MyBase.Columns("PrgTipoDichRed")
            Me.dcReddIrap = MyBase.Columns("ReddIrap")
            Me.dcPrgTipoDichIrap = MyBase.Columns("PrgTipoDichIrap")
            Me.dcTipoDichSemp770 = MyBase.Columns("TipoDichSemp770")
            Me.dcCorrIntParz770 = MyBase.Columns("CorrIntParz770")
            Me.dcTipoDichIrap = MyBase.Columns("TipoDichIrap")
            Me.dcTipoDichCNM = MyBase.Columns("TipoDichCNM")
            Me.dcIniPer = MyBase.Columns("IniPer")
            Me.dcFinPer = MyBase.Columns("FinPer")
            Me.dcSimulazione = MyBase.Columns("Simulazione")
            Me.dcPrgTipoDichCNM = MyBase.Columns("PrgTipoDichCNM")
            Me.dcFisDiv = MyBase.Columns("FisDiv")
            Me.dcCodFis = MyBase.Columns("CodFis")
            Me.dcParIva = MyBase.Columns("ParIva")
            Me.dcTelefono = MyBase.Columns("Telefono")
            Me.dcFax = MyBase.Columns("Fax")
            Me.dcNumRegImp = MyBase.Columns("NumRegImp")
            Me.dcAliIres = MyBase.Columns("AliIres")
            Me.dcAliIrap = MyBase.Columns("AliIrap")
            Me.dcCognome = MyBase.Columns("Cognome")
            Me.dcNome = MyBase.Columns("Nome")
            Me.dcCittad = MyBase.Columns("Cittad")
            Me.dcDatNas = MyBase.Columns("DatNas")
            Me.dcSesso = MyBase.Columns("Sesso")
            Me.dcCodComNas = MyBase.Columns("CodComNas")
            Me.dcComNas = MyBase.Columns("ComNas")
            Me.dcProNas = MyBase.Columns("ProNas")
            Me.dcSigla = MyBase.Columns("Sigla")
            Me.dcStaEst = MyBase.Columns("StaEst")
            Me.dcCodEst = MyBase.Columns("CodEst")
            Me.dcFisEst = MyBase.Columns("FisEst")
            Me.dcRagSoc = MyBase.Columns("RagSoc")
            Me.dcCodComFis = MyBase.Columns("CodComFis")
            Me.dcComFis = MyBase.Columns("ComFis")
            Me.dcProFis = MyBase.Columns("ProFis")
            Me.dcIndFis = MyBase.Columns("IndFis")
            Me.dcCapFis = MyBase.Columns("CapFis")
            Me.dcCodComFor = MyBase.Columns("CodComFor")
            Me.dcComFor = MyBase.Columns("ComFor")
            Me.dcProFor = MyBase.Columns("ProFor")
            Me.dcIndFor = MyBase.Columns("IndFor")
            Me.dcCapFor = MyBase.Columns("CapFor")
            Me.dcRifConv = MyBase.Columns("RifConv")
            Me.dcCalcAliIres = MyBase.Columns("CalcAliIres")
            Me.dcIRES_2_1 = MyBase.Columns("IRES_2_1")
            Me.dcIRES_2_2 = MyBase.Columns("IRES_2_2")
            Me.dcIRES_2_3 = MyBase.Columns("IRES_2_3")
            Me.dcIRES_2_4 = MyBase.Columns("IRES_2_4")
            Me.dcIRES_2_5 = MyBase.Columns("IRES_2_5")
            Me.dcIRES_2_6 = MyBase.Columns("IRES_2_6")
            Me.dcIRES_1_1 = MyBase.Columns("IRES_1_1")
            Me.dcIRES_1_2 = MyBase.Columns("IRES_1_2")
            Me.dcIRES_1_3 = MyBase.Columns("IRES_1_3")
            Me.dcIRES_1_4 = MyBase.Columns("IRES_1_4")
            Me.dcIRES_1_5 = MyBase.Columns("IRES_1_5")
            Me.dcIRES_1_6 = MyBase.Columns("IRES_1_6")
            Me.dcCalcAliIrap = MyBase.Columns("CalcAliIrap")
            Me.dcAli_2_1 = MyBase.Columns("Ali_2_1")
            Me.dcAli_2_2 = MyBase.Columns("Ali_2_2")
            Me.dcAli_2_3 = MyBase.Columns("Ali_2_3")
            Me.dcAli_2_4 = MyBase.Columns("Ali_2_4")
            Me.dcAli_2_5 = MyBase.Columns("Ali_2_5")
            Me.dcAli_2_6 = MyBase.Columns("Ali_2_6")
            Me.dcAli_1_1 = MyBase.Columns("Ali_1_1")
            Me.dcAli_1_2 = MyBase.Columns("Ali_1_2")
            Me.dcAli_1_3 = MyBase.Columns("Ali_1_3")
            Me.dcAli_1_4 = MyBase.Columns("Ali_1_4")
            Me.dcAli_1_5 = MyBase.Columns("Ali_1_5")
            Me.dcAli_1_6 = MyBase.Columns("Ali_1_6")
            Me.dcLiqFall = MyBase.Columns("LiqFall")
            Me.dcCodif = MyBase.Columns("Codif")
            Me.dcDesAt = MyBase.Columns("DesAt")
            Me.dcTassazione = MyBase.Columns("Tassazione")
            Me.dcTrasparenza = MyBase.Columns("Trasparenza")
            Me.dcGeneraScCont = MyBase.Columns("GeneraScCont")
            Me.dcTassCons = MyBase.Columns("TassCons")
            Me.dcTrust = MyBase.Columns("Trust")
            Me.dcRegimeSIIQ = MyBase.Columns("RegimeSIIQ")
            Me.dcFlagIAnnoFisc = MyBase.Columns("FlagIAnnoFisc")
            Me.dcFlagIAnnoDed = MyBase.Columns("FlagIAnnoDed")
            Me.dcRicStorico = MyBase.Columns("RicStorico")
            Me.dcCalcIres = MyBase.Columns("CalcIres")
            Me.dcCalcIrap = MyBase.Columns("CalcIrap")
            Me.dcEMail = MyBase.Columns("EMail")
            Me.dcNonInviareMail = MyBase.Columns("NonInviareMail")
            Me.dcFiller01 = MyBase.Columns("Filler01")
            Me.dcAttCess = MyBase.Columns("AttCess")
            Me.dcCodReg = MyBase.Columns("CodReg")
            Me.dcCodAtt = MyBase.Columns("CodAtt")
            Me.dcDesAtt = MyBase.Columns("DesAtt")
            Me.dcTipoCont = MyBase.Columns("TipoCont")
            Me.dcImpCon = MyBase.Columns("ImpCon")
            Me.dcStatoDiv = MyBase.Columns("StatoDiv")
            Me.dcStatoPF = MyBase.Columns("StatoPF")
            Me.dcRegione = MyBase.Columns("Regione")
            Me.dcCalcDispIrap = MyBase.Columns("CalcDispIrap")
            Me.dcCodSog = MyBase.Columns("CodSog")
            Me.dcDispIrap = MyBase.Columns("DispIrap")
            Me.dcSituaz = MyBase.Columns("Situaz")
            Me.dcNatura = MyBase.Columns("Natura")
            Me.dcCodRegOld = MyBase.Columns("CodRegOld")
            Me.dcRegioneOld = MyBase.Columns("RegioneOld")
            Me.dcImpConOld = MyBase.Columns("ImpConOld")
            Me.dcCodAttOld = MyBase.Columns("CodAttOld")
            Me.dcDesAttOld = MyBase.Columns("DesAttOld")
            Me.dcCalcDispIrapOld = MyBase.Columns("CalcDispIrapOld")
            Me.dcCodSogOld = MyBase.Columns("CodSogOld")
            Me.dcDispIrapOld = MyBase.Columns("DispIrapOld")
            Me.dcEditCampiCol = MyBase.Columns("EditCampiCol")
            Me.dcVariazioneCodFis = MyBase.Columns("VariazioneCodFis")
            Me.dcStatoDivPost = MyBase.Columns("StatoDivPost")
            Me.dcSocInCorso = MyBase.Columns("SocInCorso")
            Me.dcMaggiorazioneIres = MyBase.Columns("MaggiorazioneIres")
            Me.dcMaggiIresAnnoPrec = MyBase.Columns("MaggiIresAnnoPrec")
            Me.dcCollImmobiliDis = MyBase.Columns("CollImmobiliDis")
            Me.dcMailInviataRiep = MyBase.Columns("MailInviataRiep")
            Me.dcNonResidente = MyBase.Columns("NonResidente")
            Me.dcStabOrg = MyBase.Columns("StabOrg")
            Me.dcImpresaSociale = MyBase.Columns("ImpresaSociale")
            Me.dcCodCafCassFisc = MyBase.Columns("CodCafCassFisc")
            Me.dcAddIRES = MyBase.Columns("AddIRES")
            Me.dcContMagg = MyBase.Columns("ContMagg")
            Me.dcAddIRESNew = MyBase.Columns("AddIRESNew")
            Me.dcNoContPrimaNota = MyBase.Columns("NoContPrimaNota")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcCodifOld = MyBase.Columns("CodifOld")
            Me.dcDesAtOld = MyBase.Columns("DesAtOld")
        End Sub
        
    End Class
    
End Class
