Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization

<Serializable(), DebuggerStepThrough()>
Partial Public Class dsAnagrafica740
    Inherits DataSetBase


    Private dt740_001 As _740_001DataTable
    Private dt740_088 As _740_088DataTable
    Private drl740_001740_088 As System.Data.DataRelation

    Public Sub New()
        MyBase.New()
        Me.InitClass()
    End Sub

    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If Not (ds.Tables("740_001")) Is Nothing Then Me.Tables.Add(New _740_001DataTable(ds.Tables("740_001")))
            If Not (ds.Tables("740_088")) Is Nothing Then Me.Tables.Add(New _740_088DataTable(ds.Tables("740_088")))
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            Me.InitClass()
        End If

        MyBase.GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()
        Me.dt740_001 = CType(MyBase.Tables("740_001"), _740_001DataTable)
        If Not (dt740_001 Is Nothing) Then dt740_001.InitVars()
        Me.dt740_088 = CType(MyBase.Tables("740_088"), _740_088DataTable)
        If Not (dt740_088 Is Nothing) Then dt740_088.InitVars()
        Me.drl740_001740_088 = MyBase.Relations("740_001740_088")
    End Sub


    Private Sub InitClass()
        Me.DataSetName = "dsAnagrafica740"
        Me.EnforceConstraints = True

        Me.dt740_001 = New _740_001DataTable()
        MyBase.Tables.Add(Me.dt740_001)
        Me.dt740_088 = New _740_088DataTable()
        MyBase.Tables.Add(Me.dt740_088)

        Dim fk As System.Data.ForeignKeyConstraint

        fk = New System.Data.ForeignKeyConstraint("740_001740_088", New System.Data.DataColumn() {Me._740_001.KeyDicColumn, Me._740_001.Sys_NumArcColumn}, New System.Data.DataColumn() {Me._740_088.ChiavePadreColumn, Me._740_088.Sys_NumArcColumn})

        Me.dt740_088.Constraints.Add(fk)
        fk.AcceptRejectRule = System.Data.AcceptRejectRule.None
        fk.DeleteRule = System.Data.Rule.Cascade
        fk.UpdateRule = System.Data.Rule.Cascade

        Me.drl740_001740_088 = New System.Data.DataRelation("740_001740_088", New System.Data.DataColumn() {Me.dt740_001.KeyDicColumn, Me.dt740_001.Sys_NumArcColumn}, New System.Data.DataColumn() {Me.dt740_088.ChiavePadreColumn, Me.dt740_088.Sys_NumArcColumn})
        MyBase.Relations.Add(Me.drl740_001740_088)

    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim tb As DataTable
        Dim ole As Object

        For Each ole In MyBase.Tables
            tb = DirectCast(ole, DataTable)
            If Object.Equals(tb.GetType, objtype) Then
                Return DirectCast(tb, DataTableBase)
            End If
        Next ole

        Return Nothing
    End Function

    Public ReadOnly Property _740_001() As _740_001DataTable
        Get
            Return Me.dt740_001
        End Get
    End Property

    Public ReadOnly Property _740_088() As _740_088DataTable
        Get
            Return Me.dt740_088
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim objClone As dsAnagrafica740

        objClone = CType(MyBase.Clone, dsAnagrafica740)
        objClone.InitVars()

        Return objClone
    End Function

    <DebuggerStepThrough()>
    Partial Public Class _740_001DataTable
        Inherits DataTableBase
        Implements IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcKeyDic As DataColumn
        Private dcKeyRagSoc As DataColumn
        Private dcKeyCodFis As DataColumn
        Private dcSubIns As DataColumn
        Private dcC_CodReg As DataColumn
        Private dcC_CodPro As DataColumn
        Private dcC_CodCom As DataColumn
        Private dcC_CodZon As DataColumn
        Private dcKEYCAF As DataColumn
        Private dcCodComRes As DataColumn
        Private dcPrgForn As DataColumn
        Private dcCodAnag As DataColumn
        Private dcTipoDich As DataColumn
        Private dcTipoDich_IRAP As DataColumn
        Private dcPrgForn_IRAP As DataColumn
        Private dcPrgTipoDichRed As DataColumn
        Private dcReddIrap As DataColumn
        Private dcPrgTipoDichIrap As DataColumn
        Private dcTipoDichSemp770 As DataColumn
        Private dcCorrIntParz770 As DataColumn
        Private dcTipoDichCNM As DataColumn
        Private dcImpDal As DataColumn
        Private dcImpAl As DataColumn
        Private dcSimulazione As DataColumn
        Private dcPrgTipoDichCNM As DataColumn
        Private dcPrgForn2 As DataColumn
        Private dcKEYCAF_852 As DataColumn
        Private dcSatoLiq As DataColumn
        Private dcVariazioneCodFis As DataColumn
        Private dcCodFis As DataColumn
        Private dcParIva As DataColumn
        Private dcCognome As DataColumn
        Private dcNome As DataColumn
        Private dcSesso As DataColumn
        Private dcDatNas As DataColumn
        Private dcCodCom As DataColumn
        Private dcComNas As DataColumn
        Private dcProNas As DataColumn
        Private dcComRes As DataColumn
        Private dcProRes As DataColumn
        Private dcCapRes As DataColumn
        Private dcTipoRes As DataColumn
        Private dcIndRes As DataColumn
        Private dcNumCivRes As DataColumn
        Private dcFrazRes As DataColumn
        Private dcDatVarRes As DataColumn
        Private dcVarCiv As DataColumn
        Private dcStaCiv As DataColumn
        Private dcAccEred As DataColumn
        Private dcLiqVol As DataColumn
        Private dcDatVarCiv As DataColumn
        Private dcDomicilioNoRes As DataColumn
        Private dcVediIstruz As DataColumn
        Private dcTelefono As DataColumn
        Private dcEMail As DataColumn
        Private dcNumTelCel As DataColumn
        Private dcEveNat As DataColumn
        Private dcCodComFis As DataColumn
        Private dcComFis As DataColumn
        Private dcProFis As DataColumn
        Private dcFusioneComuniOld As DataColumn
        Private dcCodReg As DataColumn
        Private dcDesReg As DataColumn
        Private dcCodComFis2 As DataColumn
        Private dcComFis2 As DataColumn
        Private dcProFis2 As DataColumn
        Private dcFusioneComuni As DataColumn
        Private dcBarCas1 As DataColumn
        Private dcBarCas2 As DataColumn
        Private dcFisEst As DataColumn
        Private dcStatoFed As DataColumn
        Private dcStaEst As DataColumn
        Private dcCodEst As DataColumn
        Private dcComEst As DataColumn
        Private dcIndEst As DataColumn
        Private dcNonResSchumi As DataColumn
        Private dcTipoApp As DataColumn
        Private dcRifInt As DataColumn
        Private dcRifConv As DataColumn
        Private dcNonInviareMail As DataColumn
        Private dcMailInviataLaser As DataColumn
        Private dcMailInviataRiep As DataColumn
        Private dcMailInviataImpTel As DataColumn
        Private dcMailInviataSaldoAcc As DataColumn
        Private dcMailInviataIIAcc As DataColumn
        Private dcMailInviataCirc As DataColumn
        Private dcMailInviataRivIvs As DataColumn
        Private dcMailImpTel58 As DataColumn
        Private dcMailInvVersamenti As DataColumn
        Private dcMailInviataVer As DataColumn
        Private dcMailInviataContrIVS As DataColumn
        Private dcMailInvImpFamAzCon As DataColumn
        Private dcMailInviataVers As DataColumn
        Private dcMailInviataProConv As DataColumn
        Private dcSimulazioneSecca As DataColumn
        Private dcProvenienza As DataColumn
        Private dcCollImmobiliDis As DataColumn
        Private dcImmSeqEse As DataColumn
        Private dcCessAtt As DataColumn
        Private dcEreditaSeq As DataColumn
        Private dcCodEstContr As DataColumn
        Private dcStatoTelDich As DataColumn
        Private dcStatoTelDich258 As DataColumn
        Private dcCodCafCassFisc As DataColumn
        Private dcStatoOTPImpTelRedd As DataColumn
        Private dcStatoOTPImpTel258 As DataColumn
        Private dcStatoOTPImpFam As DataColumn
        Private dcStatoOTPAzCon As DataColumn
        Private dcStatoOTPAutOneri As DataColumn
        Private dcStatoOTPAutFamCar As DataColumn
        Private dcRidAccAttCess As DataColumn
        Private dcDichAgg730 As DataColumn
        Private dcAER_DatScaricamento As DataColumn
        Private dcAER_TotRuoli As DataColumn
        Private dcIIAccontoRid As DataColumn
        Private dcStatoOTPDelega As DataColumn
        Private dcStatoOTPDelegaSucc As DataColumn
        Private dcStatoOTPRifiuto As DataColumn
        Private dcStatoOTPRifiutoSucc As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn

        Friend Sub New()
            MyBase.New("740_001")
            InitClass()
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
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
            Me.dcC_CodReg = MyBase.Columns("C_CodReg")
            Me.dcC_CodPro = MyBase.Columns("C_CodPro")
            Me.dcC_CodCom = MyBase.Columns("C_CodCom")
            Me.dcC_CodZon = MyBase.Columns("C_CodZon")
            Me.dcKEYCAF = MyBase.Columns("KEYCAF")
            Me.dcCodComRes = MyBase.Columns("CodComRes")
            Me.dcPrgForn = MyBase.Columns("PrgForn")
            Me.dcCodAnag = MyBase.Columns("CodAnag")
            Me.dcTipoDich = MyBase.Columns("TipoDich")
            Me.dcTipoDich_IRAP = MyBase.Columns("TipoDich_IRAP")
            Me.dcPrgForn_IRAP = MyBase.Columns("PrgForn_IRAP")
            Me.dcPrgTipoDichRed = MyBase.Columns("PrgTipoDichRed")
            Me.dcReddIrap = MyBase.Columns("ReddIrap")
            Me.dcPrgTipoDichIrap = MyBase.Columns("PrgTipoDichIrap")
            Me.dcTipoDichSemp770 = MyBase.Columns("TipoDichSemp770")
            Me.dcCorrIntParz770 = MyBase.Columns("CorrIntParz770")
            Me.dcTipoDichCNM = MyBase.Columns("TipoDichCNM")
            Me.dcImpDal = MyBase.Columns("ImpDal")
            Me.dcImpAl = MyBase.Columns("ImpAl")
            Me.dcSimulazione = MyBase.Columns("Simulazione")
            Me.dcPrgTipoDichCNM = MyBase.Columns("PrgTipoDichCNM")
            Me.dcPrgForn2 = MyBase.Columns("PrgForn2")
            Me.dcKEYCAF_852 = MyBase.Columns("KEYCAF_852")
            Me.dcSatoLiq = MyBase.Columns("SatoLiq")
            Me.dcVariazioneCodFis = MyBase.Columns("VariazioneCodFis")
            Me.dcCodFis = MyBase.Columns("CodFis")
            Me.dcParIva = MyBase.Columns("ParIva")
            Me.dcCognome = MyBase.Columns("Cognome")
            Me.dcNome = MyBase.Columns("Nome")
            Me.dcSesso = MyBase.Columns("Sesso")
            Me.dcDatNas = MyBase.Columns("DatNas")
            Me.dcCodCom = MyBase.Columns("CodCom")
            Me.dcComNas = MyBase.Columns("ComNas")
            Me.dcProNas = MyBase.Columns("ProNas")
            Me.dcComRes = MyBase.Columns("ComRes")
            Me.dcProRes = MyBase.Columns("ProRes")
            Me.dcCapRes = MyBase.Columns("CapRes")
            Me.dcTipoRes = MyBase.Columns("TipoRes")
            Me.dcIndRes = MyBase.Columns("IndRes")
            Me.dcNumCivRes = MyBase.Columns("NumCivRes")
            Me.dcFrazRes = MyBase.Columns("FrazRes")
            Me.dcDatVarRes = MyBase.Columns("DatVarRes")
            Me.dcVarCiv = MyBase.Columns("VarCiv")
            Me.dcStaCiv = MyBase.Columns("StaCiv")
            Me.dcAccEred = MyBase.Columns("AccEred")
            Me.dcLiqVol = MyBase.Columns("LiqVol")
            Me.dcDatVarCiv = MyBase.Columns("DatVarCiv")
            Me.dcDomicilioNoRes = MyBase.Columns("DomicilioNoRes")
            Me.dcVediIstruz = MyBase.Columns("VediIstruz")
            Me.dcTelefono = MyBase.Columns("Telefono")
            Me.dcEMail = MyBase.Columns("EMail")
            Me.dcNumTelCel = MyBase.Columns("NumTelCel")
            Me.dcEveNat = MyBase.Columns("EveNat")
            Me.dcCodComFis = MyBase.Columns("CodComFis")
            Me.dcComFis = MyBase.Columns("ComFis")
            Me.dcProFis = MyBase.Columns("ProFis")
            Me.dcFusioneComuniOld = MyBase.Columns("FusioneComuniOld")
            Me.dcCodReg = MyBase.Columns("CodReg")
            Me.dcDesReg = MyBase.Columns("DesReg")
            Me.dcCodComFis2 = MyBase.Columns("CodComFis2")
            Me.dcComFis2 = MyBase.Columns("ComFis2")
            Me.dcProFis2 = MyBase.Columns("ProFis2")
            Me.dcFusioneComuni = MyBase.Columns("FusioneComuni")
            Me.dcBarCas1 = MyBase.Columns("BarCas1")
            Me.dcBarCas2 = MyBase.Columns("BarCas2")
            Me.dcFisEst = MyBase.Columns("FisEst")
            Me.dcStatoFed = MyBase.Columns("StatoFed")
            Me.dcStaEst = MyBase.Columns("StaEst")
            Me.dcCodEst = MyBase.Columns("CodEst")
            Me.dcComEst = MyBase.Columns("ComEst")
            Me.dcIndEst = MyBase.Columns("IndEst")
            Me.dcNonResSchumi = MyBase.Columns("NonResSchumi")
            Me.dcTipoApp = MyBase.Columns("TipoApp")
            Me.dcRifInt = MyBase.Columns("RifInt")
            Me.dcRifConv = MyBase.Columns("RifConv")
            Me.dcNonInviareMail = MyBase.Columns("NonInviareMail")
            Me.dcMailInviataLaser = MyBase.Columns("MailInviataLaser")
            Me.dcMailInviataRiep = MyBase.Columns("MailInviataRiep")
            Me.dcMailInviataImpTel = MyBase.Columns("MailInviataImpTel")
            Me.dcMailInviataSaldoAcc = MyBase.Columns("MailInviataSaldoAcc")
            Me.dcMailInviataIIAcc = MyBase.Columns("MailInviataIIAcc")
            Me.dcMailInviataCirc = MyBase.Columns("MailInviataCirc")
            Me.dcMailInviataRivIvs = MyBase.Columns("MailInviataRivIvs")
            Me.dcMailImpTel58 = MyBase.Columns("MailImpTel58")
            Me.dcMailInvVersamenti = MyBase.Columns("MailInvVersamenti")
            Me.dcMailInviataVer = MyBase.Columns("MailInviataVer")
            Me.dcMailInviataContrIVS = MyBase.Columns("MailInviataContrIVS")
            Me.dcMailInvImpFamAzCon = MyBase.Columns("MailInvImpFamAzCon")
            Me.dcMailInviataVers = MyBase.Columns("MailInviataVers")
            Me.dcMailInviataProConv = MyBase.Columns("MailInviataProConv")
            Me.dcSimulazioneSecca = MyBase.Columns("SimulazioneSecca")
            Me.dcProvenienza = MyBase.Columns("Provenienza")
            Me.dcCollImmobiliDis = MyBase.Columns("CollImmobiliDis")
            Me.dcImmSeqEse = MyBase.Columns("ImmSeqEse")
            Me.dcCessAtt = MyBase.Columns("CessAtt")
            Me.dcEreditaSeq = MyBase.Columns("EreditaSeq")
            Me.dcCodEstContr = MyBase.Columns("CodEstContr")
            Me.dcStatoTelDich = MyBase.Columns("StatoTelDich")
            Me.dcStatoTelDich258 = MyBase.Columns("StatoTelDich258")
            Me.dcCodCafCassFisc = MyBase.Columns("CodCafCassFisc")
            Me.dcStatoOTPImpTelRedd = MyBase.Columns("StatoOTPImpTelRedd")
            Me.dcStatoOTPImpTel258 = MyBase.Columns("StatoOTPImpTel258")
            Me.dcStatoOTPImpFam = MyBase.Columns("StatoOTPImpFam")
            Me.dcStatoOTPAzCon = MyBase.Columns("StatoOTPAzCon")
            Me.dcStatoOTPAutOneri = MyBase.Columns("StatoOTPAutOneri")
            Me.dcStatoOTPAutFamCar = MyBase.Columns("StatoOTPAutFamCar")
            Me.dcRidAccAttCess = MyBase.Columns("RidAccAttCess")
            Me.dcDichAgg730 = MyBase.Columns("DichAgg730")
            Me.dcAER_DatScaricamento = MyBase.Columns("AER_DatScaricamento")
            Me.dcAER_TotRuoli = MyBase.Columns("AER_TotRuoli")
            Me.dcIIAccontoRid = MyBase.Columns("IIAccontoRid")
            Me.dcStatoOTPDelega = MyBase.Columns("StatoOTPDelega")
            Me.dcStatoOTPDelegaSucc = MyBase.Columns("StatoOTPDelegaSucc")
            Me.dcStatoOTPRifiuto = MyBase.Columns("StatoOTPRifiuto")
            Me.dcStatoOTPRifiutoSucc = MyBase.Columns("StatoOTPRifiutoSucc")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
        End Sub

    End Class

End Class
