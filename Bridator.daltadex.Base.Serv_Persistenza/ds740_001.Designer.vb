Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), _
 DebuggerStepThrough()> _
Public Class ds740_001
  Inherits DataSetBase

  Private dt740_001 As _740_001DataTable

  Public Sub New()
    MyBase.New()
    InitClass()
  End Sub

  Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, _
       ByVal context As System.Runtime.Serialization.StreamingContext)

    Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
    If Not strSchema Is Nothing Then
      Dim tmpDs As DataSet = New DataSet()
      tmpDs.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
      If Not tmpDs.Tables("740_001") Is Nothing Then
        Me.Tables.Add(New _740_001DataTable(tmpDs.Tables("740_001")))
      End If
      Me.DataSetName = tmpDs.DataSetName
      Me.EnforceConstraints = tmpDs.EnforceConstraints
      Me.Merge(tmpDs, False, System.Data.MissingSchemaAction.Add)
      Me.InitVars()
    Else
      Me.InitClass()
    End If
    GetSerializationData(info, context)
  End Sub

  Friend Overloads Sub InitVars()
    Me.dt740_001 = CType(MyBase.Tables("740_001"), _740_001DataTable)
    If Not Me.dt740_001 Is Nothing Then Me.dt740_001.InitVars()
  End Sub

  Private Sub InitClass()
    MyBase.DataSetName = "ds740_001"
    MyBase.EnforceConstraints = True

    Me.dt740_001 = New _740_001DataTable()
    MyBase.Tables.Add(dt740_001)
  End Sub

  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  Public Overloads Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
    For Each dt As DataTable In Me.Tables
      If dt.GetType() Is objtype Then Return CType(dt, DataTableBase)
    Next
    Return Nothing
  End Function

  Public ReadOnly Property _740_001() As _740_001DataTable
    Get
      Return Me.dt740_001
    End Get
  End Property

  Public Overrides Function Clone() As DataSet
    Dim cln As ds740_001 = CType(MyBase.Clone, ds740_001)
    cln.InitVars()
    Return cln
  End Function

  <DebuggerStepThrough()> _
  Public Class _740_001DataTable
    Inherits DataTableBase
    Implements System.Collections.IEnumerable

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
      Me.InitClass()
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

    Private Sub InitClass()
      Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, MappingType.Element)
      Me.dcFLAG.MaxLength = 1
      MyBase.Columns.Add(Me.dcFLAG)
      Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, MappingType.Element)
      Me.dcDatVar.MaxLength = 6
      MyBase.Columns.Add(Me.dcDatVar)
      Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, MappingType.Element)
      Me.dcOraVar.MaxLength = 4
      MyBase.Columns.Add(Me.dcOraVar)
      Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, MappingType.Element)
      Me.dcFlagEdit.MaxLength = 1
      MyBase.Columns.Add(Me.dcFlagEdit)
      Me.dcKeyDic = New DataColumn("KeyDic", GetType(System.String), Nothing, MappingType.Element)
      Me.dcKeyDic.MaxLength = 4
      dcKeyDic.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcKeyDic)
      Me.dcKeyRagSoc = New DataColumn("KeyRagSoc", GetType(System.String), Nothing, MappingType.Element)
      Me.dcKeyRagSoc.MaxLength = 40
      dcKeyRagSoc.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcKeyRagSoc)
      Me.dcKeyCodFis = New DataColumn("KeyCodFis", GetType(System.String), Nothing, MappingType.Element)
      Me.dcKeyCodFis.MaxLength = 17
      dcKeyCodFis.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcKeyCodFis)
      Me.dcSubIns = New DataColumn("SubIns", GetType(System.String), Nothing, MappingType.Element)
      Me.dcSubIns.MaxLength = 1
      MyBase.Columns.Add(Me.dcSubIns)
      Me.dcC_CodReg = New DataColumn("C_CodReg", GetType(System.String), Nothing, MappingType.Element)
      Me.dcC_CodReg.MaxLength = 1
      dcC_CodReg.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcC_CodReg)
      Me.dcC_CodPro = New DataColumn("C_CodPro", GetType(System.String), Nothing, MappingType.Element)
      Me.dcC_CodPro.MaxLength = 2
      dcC_CodPro.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcC_CodPro)
      Me.dcC_CodCom = New DataColumn("C_CodCom", GetType(System.String), Nothing, MappingType.Element)
      Me.dcC_CodCom.MaxLength = 4
      dcC_CodCom.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcC_CodCom)
      Me.dcC_CodZon = New DataColumn("C_CodZon", GetType(System.String), Nothing, MappingType.Element)
      Me.dcC_CodZon.MaxLength = 8
      dcC_CodZon.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcC_CodZon)
      Me.dcKEYCAF = New DataColumn("KEYCAF", GetType(System.String), Nothing, MappingType.Element)
      Me.dcKEYCAF.MaxLength = 3
      dcKEYCAF.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcKEYCAF)
      Me.dcCodComRes = New DataColumn("CodComRes", GetType(System.String), Nothing, MappingType.Element)
      Me.dcCodComRes.MaxLength = 4
      dcCodComRes.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcCodComRes)
      Me.dcPrgForn = New DataColumn("PrgForn", GetType(System.String), Nothing, MappingType.Element)
      Me.dcPrgForn.MaxLength = 3
      dcPrgForn.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcPrgForn)
      Me.dcCodAnag = New DataColumn("CodAnag", GetType(System.String), Nothing, MappingType.Element)
      Me.dcCodAnag.MaxLength = 12
      dcCodAnag.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcCodAnag)
      Me.dcTipoDich = New DataColumn("TipoDich", GetType(System.Int16), Nothing, MappingType.Element)
      dcTipoDich.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcTipoDich)
      Me.dcTipoDich_IRAP = New DataColumn("TipoDich_IRAP", GetType(System.Int16), Nothing, MappingType.Element)
      dcTipoDich_IRAP.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcTipoDich_IRAP)
      Me.dcPrgForn_IRAP = New DataColumn("PrgForn_IRAP", GetType(System.String), Nothing, MappingType.Element)
      Me.dcPrgForn_IRAP.MaxLength = 3
      MyBase.Columns.Add(Me.dcPrgForn_IRAP)
      Me.dcPrgTipoDichRed = New DataColumn("PrgTipoDichRed", GetType(System.Int16), Nothing, MappingType.Element)
      dcPrgTipoDichRed.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcPrgTipoDichRed)
      Me.dcReddIrap = New DataColumn("ReddIrap", GetType(System.Int16), Nothing, MappingType.Element)
      dcReddIrap.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcReddIrap)
      Me.dcPrgTipoDichIrap = New DataColumn("PrgTipoDichIrap", GetType(System.Int16), Nothing, MappingType.Element)
      dcPrgTipoDichIrap.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcPrgTipoDichIrap)
      Me.dcTipoDichSemp770 = New DataColumn("TipoDichSemp770", GetType(System.Int16), Nothing, MappingType.Element)
      dcTipoDichSemp770.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcTipoDichSemp770)
      Me.dcCorrIntParz770 = New DataColumn("CorrIntParz770", GetType(System.String), Nothing, MappingType.Element)
      Me.dcCorrIntParz770.MaxLength = 1
      dcCorrIntParz770.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcCorrIntParz770)
      Me.dcTipoDichCNM = New DataColumn("TipoDichCNM", GetType(System.Int16), Nothing, MappingType.Element)
      dcTipoDichCNM.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcTipoDichCNM)
      Me.dcImpDal = New DataColumn("ImpDal", GetType(System.String), Nothing, MappingType.Element)
      Me.dcImpDal.MaxLength = 8
      dcImpDal.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcImpDal)
      Me.dcImpAl = New DataColumn("ImpAl", GetType(System.String), Nothing, MappingType.Element)
      Me.dcImpAl.MaxLength = 8
      dcImpAl.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcImpAl)
      Me.dcSimulazione = New DataColumn("Simulazione", GetType(System.String), Nothing, MappingType.Element)
      Me.dcSimulazione.MaxLength = 1
      dcSimulazione.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcSimulazione)
      Me.dcPrgTipoDichCNM = New DataColumn("PrgTipoDichCNM", GetType(System.Int16), Nothing, MappingType.Element)
      dcPrgTipoDichCNM.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcPrgTipoDichCNM)
      Me.dcPrgForn2 = New DataColumn("PrgForn2", GetType(System.String), Nothing, MappingType.Element)
      Me.dcPrgForn2.MaxLength = 3
      dcPrgForn2.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcPrgForn2)
      Me.dcKEYCAF_852 = New DataColumn("KEYCAF_852", GetType(System.String), Nothing, MappingType.Element)
      Me.dcKEYCAF_852.MaxLength = 3
      dcKEYCAF_852.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcKEYCAF_852)
      Me.dcSatoLiq = New DataColumn("SatoLiq", GetType(System.String), Nothing, MappingType.Element)
      Me.dcSatoLiq.MaxLength = 1
      dcSatoLiq.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcSatoLiq)
      Me.dcVariazioneCodFis = New DataColumn("VariazioneCodFis", GetType(System.Int16), Nothing, MappingType.Element)
      MyBase.Columns.Add(Me.dcVariazioneCodFis)
      Me.dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, MappingType.Element)
      Me.dcCodFis.MaxLength = 16
      MyBase.Columns.Add(Me.dcCodFis)
      Me.dcParIva = New DataColumn("ParIva", GetType(System.String), Nothing, MappingType.Element)
      Me.dcParIva.MaxLength = 11
      MyBase.Columns.Add(Me.dcParIva)
      Me.dcCognome = New DataColumn("Cognome", GetType(System.String), Nothing, MappingType.Element)
      Me.dcCognome.MaxLength = 24
      MyBase.Columns.Add(Me.dcCognome)
      Me.dcNome = New DataColumn("Nome", GetType(System.String), Nothing, MappingType.Element)
      Me.dcNome.MaxLength = 20
      MyBase.Columns.Add(Me.dcNome)
      Me.dcSesso = New DataColumn("Sesso", GetType(System.String), Nothing, MappingType.Element)
      Me.dcSesso.MaxLength = 1
      MyBase.Columns.Add(Me.dcSesso)
      Me.dcDatNas = New DataColumn("DatNas", GetType(System.String), Nothing, MappingType.Element)
      Me.dcDatNas.MaxLength = 8
      MyBase.Columns.Add(Me.dcDatNas)
      Me.dcCodCom = New DataColumn("CodCom", GetType(System.String), Nothing, MappingType.Element)
      Me.dcCodCom.MaxLength = 4
      MyBase.Columns.Add(Me.dcCodCom)
      Me.dcComNas = New DataColumn("ComNas", GetType(System.String), Nothing, MappingType.Element)
      Me.dcComNas.MaxLength = 28
      MyBase.Columns.Add(Me.dcComNas)
      Me.dcProNas = New DataColumn("ProNas", GetType(System.String), Nothing, MappingType.Element)
      Me.dcProNas.MaxLength = 2
      MyBase.Columns.Add(Me.dcProNas)
      Me.dcComRes = New DataColumn("ComRes", GetType(System.String), Nothing, MappingType.Element)
      Me.dcComRes.MaxLength = 28
      MyBase.Columns.Add(Me.dcComRes)
      Me.dcProRes = New DataColumn("ProRes", GetType(System.String), Nothing, MappingType.Element)
      Me.dcProRes.MaxLength = 2
      MyBase.Columns.Add(Me.dcProRes)
      Me.dcCapRes = New DataColumn("CapRes", GetType(System.String), Nothing, MappingType.Element)
      Me.dcCapRes.MaxLength = 5
      MyBase.Columns.Add(Me.dcCapRes)
      Me.dcTipoRes = New DataColumn("TipoRes", GetType(System.String), Nothing, MappingType.Element)
      Me.dcTipoRes.MaxLength = 10
      MyBase.Columns.Add(Me.dcTipoRes)
      Me.dcIndRes = New DataColumn("IndRes", GetType(System.String), Nothing, MappingType.Element)
      Me.dcIndRes.MaxLength = 30
      MyBase.Columns.Add(Me.dcIndRes)
      Me.dcNumCivRes = New DataColumn("NumCivRes", GetType(System.String), Nothing, MappingType.Element)
      Me.dcNumCivRes.MaxLength = 5
      MyBase.Columns.Add(Me.dcNumCivRes)
      Me.dcFrazRes = New DataColumn("FrazRes", GetType(System.String), Nothing, MappingType.Element)
      Me.dcFrazRes.MaxLength = 30
      MyBase.Columns.Add(Me.dcFrazRes)
      Me.dcDatVarRes = New DataColumn("DatVarRes", GetType(System.String), Nothing, MappingType.Element)
      Me.dcDatVarRes.MaxLength = 8
      MyBase.Columns.Add(Me.dcDatVarRes)
      Me.dcVarCiv = New DataColumn("VarCiv", GetType(System.String), Nothing, MappingType.Element)
      Me.dcVarCiv.MaxLength = 1
      MyBase.Columns.Add(Me.dcVarCiv)
      Me.dcStaCiv = New DataColumn("StaCiv", GetType(System.String), Nothing, MappingType.Element)
      Me.dcStaCiv.MaxLength = 1
      MyBase.Columns.Add(Me.dcStaCiv)
      Me.dcAccEred = New DataColumn("AccEred", GetType(System.String), Nothing, MappingType.Element)
      Me.dcAccEred.MaxLength = 1
      MyBase.Columns.Add(Me.dcAccEred)
      Me.dcLiqVol = New DataColumn("LiqVol", GetType(System.String), Nothing, MappingType.Element)
      Me.dcLiqVol.MaxLength = 1
      MyBase.Columns.Add(Me.dcLiqVol)
      Me.dcDatVarCiv = New DataColumn("DatVarCiv", GetType(System.String), Nothing, MappingType.Element)
      Me.dcDatVarCiv.MaxLength = 8
      MyBase.Columns.Add(Me.dcDatVarCiv)
      Me.dcDomicilioNoRes = New DataColumn("DomicilioNoRes", GetType(System.String), Nothing, MappingType.Element)
      Me.dcDomicilioNoRes.MaxLength = 1
      MyBase.Columns.Add(Me.dcDomicilioNoRes)
      Me.dcVediIstruz = New DataColumn("VediIstruz", GetType(System.String), Nothing, MappingType.Element)
      Me.dcVediIstruz.MaxLength = 1
      MyBase.Columns.Add(Me.dcVediIstruz)
      Me.dcTelefono = New DataColumn("Telefono", GetType(System.String), Nothing, MappingType.Element)
      Me.dcTelefono.MaxLength = 14
      MyBase.Columns.Add(Me.dcTelefono)
      Me.dcEMail = New DataColumn("EMail", GetType(System.String), Nothing, MappingType.Element)
      Me.dcEMail.MaxLength = 50
      MyBase.Columns.Add(Me.dcEMail)
      Me.dcNumTelCel = New DataColumn("NumTelCel", GetType(System.String), Nothing, MappingType.Element)
      Me.dcNumTelCel.MaxLength = 12
      MyBase.Columns.Add(Me.dcNumTelCel)
      Me.dcEveNat = New DataColumn("EveNat", GetType(System.Int16), Nothing, MappingType.Element)
      MyBase.Columns.Add(Me.dcEveNat)
      Me.dcCodComFis = New DataColumn("CodComFis", GetType(System.String), Nothing, MappingType.Element)
      Me.dcCodComFis.MaxLength = 4
      MyBase.Columns.Add(Me.dcCodComFis)
      Me.dcComFis = New DataColumn("ComFis", GetType(System.String), Nothing, MappingType.Element)
      Me.dcComFis.MaxLength = 28
      MyBase.Columns.Add(Me.dcComFis)
      Me.dcProFis = New DataColumn("ProFis", GetType(System.String), Nothing, MappingType.Element)
      Me.dcProFis.MaxLength = 2
      MyBase.Columns.Add(Me.dcProFis)
      Me.dcFusioneComuniOld = New DataColumn("FusioneComuniOld", GetType(System.String), Nothing, MappingType.Element)
      Me.dcFusioneComuniOld.MaxLength = 4
      MyBase.Columns.Add(Me.dcFusioneComuniOld)
      Me.dcCodReg = New DataColumn("CodReg", GetType(System.String), Nothing, MappingType.Element)
      Me.dcCodReg.MaxLength = 2
      MyBase.Columns.Add(Me.dcCodReg)
      Me.dcDesReg = New DataColumn("DesReg", GetType(System.String), Nothing, MappingType.Element)
      Me.dcDesReg.MaxLength = 40
      MyBase.Columns.Add(Me.dcDesReg)
      Me.dcCodComFis2 = New DataColumn("CodComFis2", GetType(System.String), Nothing, MappingType.Element)
      Me.dcCodComFis2.MaxLength = 4
      MyBase.Columns.Add(Me.dcCodComFis2)
      Me.dcComFis2 = New DataColumn("ComFis2", GetType(System.String), Nothing, MappingType.Element)
      Me.dcComFis2.MaxLength = 28
      MyBase.Columns.Add(Me.dcComFis2)
      Me.dcProFis2 = New DataColumn("ProFis2", GetType(System.String), Nothing, MappingType.Element)
      Me.dcProFis2.MaxLength = 2
      MyBase.Columns.Add(Me.dcProFis2)
      Me.dcFusioneComuni = New DataColumn("FusioneComuni", GetType(System.String), Nothing, MappingType.Element)
      Me.dcFusioneComuni.MaxLength = 4
      MyBase.Columns.Add(Me.dcFusioneComuni)
      Me.dcBarCas1 = New DataColumn("BarCas1", GetType(System.String), Nothing, MappingType.Element)
      Me.dcBarCas1.MaxLength = 1
      MyBase.Columns.Add(Me.dcBarCas1)
      Me.dcBarCas2 = New DataColumn("BarCas2", GetType(System.String), Nothing, MappingType.Element)
      Me.dcBarCas2.MaxLength = 1
      MyBase.Columns.Add(Me.dcBarCas2)
      Me.dcFisEst = New DataColumn("FisEst", GetType(System.String), Nothing, MappingType.Element)
      Me.dcFisEst.MaxLength = 20
      MyBase.Columns.Add(Me.dcFisEst)
      Me.dcStatoFed = New DataColumn("StatoFed", GetType(System.String), Nothing, MappingType.Element)
      Me.dcStatoFed.MaxLength = 36
      MyBase.Columns.Add(Me.dcStatoFed)
      Me.dcStaEst = New DataColumn("StaEst", GetType(System.String), Nothing, MappingType.Element)
      Me.dcStaEst.MaxLength = 24
      MyBase.Columns.Add(Me.dcStaEst)
      Me.dcCodEst = New DataColumn("CodEst", GetType(System.String), Nothing, MappingType.Element)
      Me.dcCodEst.MaxLength = 3
      MyBase.Columns.Add(Me.dcCodEst)
      Me.dcComEst = New DataColumn("ComEst", GetType(System.String), Nothing, MappingType.Element)
      Me.dcComEst.MaxLength = 21
      MyBase.Columns.Add(Me.dcComEst)
      Me.dcIndEst = New DataColumn("IndEst", GetType(System.String), Nothing, MappingType.Element)
      Me.dcIndEst.MaxLength = 35
      MyBase.Columns.Add(Me.dcIndEst)
      Me.dcNonResSchumi = New DataColumn("NonResSchumi", GetType(System.String), Nothing, MappingType.Element)
      Me.dcNonResSchumi.MaxLength = 1
      MyBase.Columns.Add(Me.dcNonResSchumi)
      Me.dcTipoApp = New DataColumn("TipoApp", GetType(System.String), Nothing, MappingType.Element)
      Me.dcTipoApp.MaxLength = 1
      MyBase.Columns.Add(Me.dcTipoApp)
      Me.dcRifInt = New DataColumn("RifInt", GetType(System.String), Nothing, MappingType.Element)
      Me.dcRifInt.MaxLength = 20
      MyBase.Columns.Add(Me.dcRifInt)
      Me.dcRifConv = New DataColumn("RifConv", GetType(System.Int16), Nothing, MappingType.Element)
      MyBase.Columns.Add(Me.dcRifConv)
      Me.dcNonInviareMail = New DataColumn("NonInviareMail", GetType(System.String), Nothing, MappingType.Element)
      Me.dcNonInviareMail.MaxLength = 1
      MyBase.Columns.Add(Me.dcNonInviareMail)
      Me.dcMailInviataLaser = New DataColumn("MailInviataLaser", GetType(System.String), Nothing, MappingType.Element)
      Me.dcMailInviataLaser.MaxLength = 1
      MyBase.Columns.Add(Me.dcMailInviataLaser)
      Me.dcMailInviataRiep = New DataColumn("MailInviataRiep", GetType(System.String), Nothing, MappingType.Element)
      Me.dcMailInviataRiep.MaxLength = 1
      MyBase.Columns.Add(Me.dcMailInviataRiep)
      Me.dcMailInviataImpTel = New DataColumn("MailInviataImpTel", GetType(System.String), Nothing, MappingType.Element)
      Me.dcMailInviataImpTel.MaxLength = 1
      MyBase.Columns.Add(Me.dcMailInviataImpTel)
      Me.dcMailInviataSaldoAcc = New DataColumn("MailInviataSaldoAcc", GetType(System.String), Nothing, MappingType.Element)
      Me.dcMailInviataSaldoAcc.MaxLength = 1
      MyBase.Columns.Add(Me.dcMailInviataSaldoAcc)
      Me.dcMailInviataIIAcc = New DataColumn("MailInviataIIAcc", GetType(System.String), Nothing, MappingType.Element)
      Me.dcMailInviataIIAcc.MaxLength = 1
      MyBase.Columns.Add(Me.dcMailInviataIIAcc)
      Me.dcMailInviataCirc = New DataColumn("MailInviataCirc", GetType(System.String), Nothing, MappingType.Element)
      Me.dcMailInviataCirc.MaxLength = 1
      MyBase.Columns.Add(Me.dcMailInviataCirc)
      Me.dcMailInviataRivIvs = New DataColumn("MailInviataRivIvs", GetType(System.String), Nothing, MappingType.Element)
      Me.dcMailInviataRivIvs.MaxLength = 1
      MyBase.Columns.Add(Me.dcMailInviataRivIvs)
      Me.dcMailImpTel58 = New DataColumn("MailImpTel58", GetType(System.String), Nothing, MappingType.Element)
      Me.dcMailImpTel58.MaxLength = 1
      MyBase.Columns.Add(Me.dcMailImpTel58)
      Me.dcMailInvVersamenti = New DataColumn("MailInvVersamenti", GetType(System.String), Nothing, MappingType.Element)
      Me.dcMailInvVersamenti.MaxLength = 1
      MyBase.Columns.Add(Me.dcMailInvVersamenti)
      Me.dcMailInviataVer = New DataColumn("MailInviataVer", GetType(System.String), Nothing, MappingType.Element)
      Me.dcMailInviataVer.MaxLength = 1
      MyBase.Columns.Add(Me.dcMailInviataVer)
      Me.dcMailInviataContrIVS = New DataColumn("MailInviataContrIVS", GetType(System.String), Nothing, MappingType.Element)
      Me.dcMailInviataContrIVS.MaxLength = 1
      MyBase.Columns.Add(Me.dcMailInviataContrIVS)
      Me.dcMailInvImpFamAzCon = New DataColumn("MailInvImpFamAzCon", GetType(System.String), Nothing, MappingType.Element)
      Me.dcMailInvImpFamAzCon.MaxLength = 1
      MyBase.Columns.Add(Me.dcMailInvImpFamAzCon)
      Me.dcMailInviataVers = New DataColumn("MailInviataVers", GetType(System.String), Nothing, MappingType.Element)
      Me.dcMailInviataVers.MaxLength = 1
      MyBase.Columns.Add(Me.dcMailInviataVers)
      Me.dcMailInviataProConv = New DataColumn("MailInviataProConv", GetType(System.String), Nothing, MappingType.Element)
      Me.dcMailInviataProConv.MaxLength = 1
      MyBase.Columns.Add(Me.dcMailInviataProConv)
      Me.dcSimulazioneSecca = New DataColumn("SimulazioneSecca", GetType(System.String), Nothing, MappingType.Element)
      Me.dcSimulazioneSecca.MaxLength = 1
      MyBase.Columns.Add(Me.dcSimulazioneSecca)
      Me.dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, MappingType.Element)
      MyBase.Columns.Add(Me.dcProvenienza)
      Me.dcCollImmobiliDis = New DataColumn("CollImmobiliDis", GetType(System.String), Nothing, MappingType.Element)
      Me.dcCollImmobiliDis.MaxLength = 1
      MyBase.Columns.Add(Me.dcCollImmobiliDis)
      Me.dcImmSeqEse = New DataColumn("ImmSeqEse", GetType(System.String), Nothing, MappingType.Element)
      Me.dcImmSeqEse.MaxLength = 1
      MyBase.Columns.Add(Me.dcImmSeqEse)
      Me.dcCessAtt = New DataColumn("CessAtt", GetType(System.String), Nothing, MappingType.Element)
      Me.dcCessAtt.MaxLength = 1
      MyBase.Columns.Add(Me.dcCessAtt)
      Me.dcEreditaSeq = New DataColumn("EreditaSeq", GetType(System.String), Nothing, MappingType.Element)
      Me.dcEreditaSeq.MaxLength = 1
      MyBase.Columns.Add(Me.dcEreditaSeq)
      Me.dcCodEstContr = New DataColumn("CodEstContr", GetType(System.String), Nothing, MappingType.Element)
      Me.dcCodEstContr.MaxLength = 3
      MyBase.Columns.Add(Me.dcCodEstContr)
      Me.dcStatoTelDich = New DataColumn("StatoTelDich", GetType(System.Int16), Nothing, MappingType.Element)
      MyBase.Columns.Add(Me.dcStatoTelDich)
      Me.dcStatoTelDich258 = New DataColumn("StatoTelDich258", GetType(System.Int16), Nothing, MappingType.Element)
      MyBase.Columns.Add(Me.dcStatoTelDich258)
      Me.dcCodCafCassFisc = New DataColumn("CodCafCassFisc", GetType(System.String), Nothing, MappingType.Element)
      Me.dcCodCafCassFisc.MaxLength = 3
      MyBase.Columns.Add(Me.dcCodCafCassFisc)
      Me.dcStatoOTPImpTelRedd = New DataColumn("StatoOTPImpTelRedd", GetType(System.Int16), Nothing, MappingType.Element)
      MyBase.Columns.Add(Me.dcStatoOTPImpTelRedd)
      Me.dcStatoOTPImpTel258 = New DataColumn("StatoOTPImpTel258", GetType(System.Int16), Nothing, MappingType.Element)
      MyBase.Columns.Add(Me.dcStatoOTPImpTel258)
      Me.dcStatoOTPImpFam = New DataColumn("StatoOTPImpFam", GetType(System.Int16), Nothing, MappingType.Element)
      MyBase.Columns.Add(Me.dcStatoOTPImpFam)
      Me.dcStatoOTPAzCon = New DataColumn("StatoOTPAzCon", GetType(System.Int16), Nothing, MappingType.Element)
      MyBase.Columns.Add(Me.dcStatoOTPAzCon)
      Me.dcStatoOTPAutOneri = New DataColumn("StatoOTPAutOneri", GetType(System.Int16), Nothing, MappingType.Element)
      MyBase.Columns.Add(Me.dcStatoOTPAutOneri)
      Me.dcStatoOTPAutFamCar = New DataColumn("StatoOTPAutFamCar", GetType(System.Int16), Nothing, MappingType.Element)
      MyBase.Columns.Add(Me.dcStatoOTPAutFamCar)
      Me.dcRidAccAttCess = New DataColumn("RidAccAttCess", GetType(System.String), Nothing, MappingType.Element)
      Me.dcRidAccAttCess.MaxLength = 1
      MyBase.Columns.Add(Me.dcRidAccAttCess)
      Me.dcDichAgg730 = New DataColumn("DichAgg730", GetType(System.String), Nothing, MappingType.Element)
      Me.dcDichAgg730.MaxLength = 1
      MyBase.Columns.Add(Me.dcDichAgg730)
      Me.dcAER_DatScaricamento = New DataColumn("AER_DatScaricamento", GetType(System.String), Nothing, MappingType.Element)
      Me.dcAER_DatScaricamento.MaxLength = 8
      MyBase.Columns.Add(Me.dcAER_DatScaricamento)
      Me.dcAER_TotRuoli = New DataColumn("AER_TotRuoli", GetType(System.Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(Me.dcAER_TotRuoli)
      Me.dcIIAccontoRid = New DataColumn("IIAccontoRid", GetType(System.String), Nothing, MappingType.Element)
      Me.dcIIAccontoRid.MaxLength = 1
      MyBase.Columns.Add(Me.dcIIAccontoRid)
      Me.dcStatoOTPDelega = New DataColumn("StatoOTPDelega", GetType(System.Int16), Nothing, MappingType.Element)
      MyBase.Columns.Add(Me.dcStatoOTPDelega)
      Me.dcStatoOTPDelegaSucc = New DataColumn("StatoOTPDelegaSucc", GetType(System.Int16), Nothing, MappingType.Element)
      MyBase.Columns.Add(Me.dcStatoOTPDelegaSucc)
      Me.dcStatoOTPRifiuto = New DataColumn("StatoOTPRifiuto", GetType(System.Int16), Nothing, MappingType.Element)
      MyBase.Columns.Add(Me.dcStatoOTPRifiuto)
      Me.dcStatoOTPRifiutoSucc = New DataColumn("StatoOTPRifiutoSucc", GetType(System.Int16), Nothing, MappingType.Element)
      MyBase.Columns.Add(Me.dcStatoOTPRifiutoSucc)
      Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, MappingType.Element)
      Me.dcSys_NumArc.MaxLength = 3
      MyBase.Columns.Add(Me.dcSys_NumArc)
      Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, MappingType.Element)
      Me.dcSys_Identity.AllowDBNull = False
      Me.dcSys_Identity.AutoIncrement = True
      Me.dcSys_Identity.AutoIncrementSeed = 1
      Me.dcSys_Identity.AutoIncrementStep = 1
      MyBase.Columns.Add(Me.dcSys_Identity)

      Me.Constraints.Add(New UniqueConstraint("Uqc740_001", New DataColumn() {dcKeyDic, dcSys_NumArc}, True))
    End Sub

    Public ReadOnly Property FLAGColumn() As DataColumn
      Get
        Return Me.dcFLAG
      End Get
    End Property

    Public ReadOnly Property DatVarColumn() As DataColumn
      Get
        Return Me.dcDatVar
      End Get
    End Property

    Public ReadOnly Property OraVarColumn() As DataColumn
      Get
        Return Me.dcOraVar
      End Get
    End Property

    Public ReadOnly Property FlagEditColumn() As DataColumn
      Get
        Return Me.dcFlagEdit
      End Get
    End Property

    Public ReadOnly Property KeyDicColumn() As DataColumn
      Get
        Return Me.dcKeyDic
      End Get
    End Property

    Public ReadOnly Property KeyRagSocColumn() As DataColumn
      Get
        Return Me.dcKeyRagSoc
      End Get
    End Property

    Public ReadOnly Property KeyCodFisColumn() As DataColumn
      Get
        Return Me.dcKeyCodFis
      End Get
    End Property

    Public ReadOnly Property SubInsColumn() As DataColumn
      Get
        Return Me.dcSubIns
      End Get
    End Property

    Public ReadOnly Property C_CodRegColumn() As DataColumn
      Get
        Return Me.dcC_CodReg
      End Get
    End Property

    Public ReadOnly Property C_CodProColumn() As DataColumn
      Get
        Return Me.dcC_CodPro
      End Get
    End Property

    Public ReadOnly Property C_CodComColumn() As DataColumn
      Get
        Return Me.dcC_CodCom
      End Get
    End Property

    Public ReadOnly Property C_CodZonColumn() As DataColumn
      Get
        Return Me.dcC_CodZon
      End Get
    End Property

    Public ReadOnly Property KEYCAFColumn() As DataColumn
      Get
        Return Me.dcKEYCAF
      End Get
    End Property

    Public ReadOnly Property CodComResColumn() As DataColumn
      Get
        Return Me.dcCodComRes
      End Get
    End Property

    Public ReadOnly Property PrgFornColumn() As DataColumn
      Get
        Return Me.dcPrgForn
      End Get
    End Property

    Public ReadOnly Property CodAnagColumn() As DataColumn
      Get
        Return Me.dcCodAnag
      End Get
    End Property

    Public ReadOnly Property TipoDichColumn() As DataColumn
      Get
        Return Me.dcTipoDich
      End Get
    End Property

    Public ReadOnly Property TipoDich_IRAPColumn() As DataColumn
      Get
        Return Me.dcTipoDich_IRAP
      End Get
    End Property

    Public ReadOnly Property PrgForn_IRAPColumn() As DataColumn
      Get
        Return Me.dcPrgForn_IRAP
      End Get
    End Property

    Public ReadOnly Property PrgTipoDichRedColumn() As DataColumn
      Get
        Return Me.dcPrgTipoDichRed
      End Get
    End Property

    Public ReadOnly Property ReddIrapColumn() As DataColumn
      Get
        Return Me.dcReddIrap
      End Get
    End Property

    Public ReadOnly Property PrgTipoDichIrapColumn() As DataColumn
      Get
        Return Me.dcPrgTipoDichIrap
      End Get
    End Property

    Public ReadOnly Property TipoDichSemp770Column() As DataColumn
      Get
        Return Me.dcTipoDichSemp770
      End Get
    End Property

    Public ReadOnly Property CorrIntParz770Column() As DataColumn
      Get
        Return Me.dcCorrIntParz770
      End Get
    End Property

    Public ReadOnly Property TipoDichCNMColumn() As DataColumn
      Get
        Return Me.dcTipoDichCNM
      End Get
    End Property

    Public ReadOnly Property ImpDalColumn() As DataColumn
      Get
        Return Me.dcImpDal
      End Get
    End Property

    Public ReadOnly Property ImpAlColumn() As DataColumn
      Get
        Return Me.dcImpAl
      End Get
    End Property

    Public ReadOnly Property SimulazioneColumn() As DataColumn
      Get
        Return Me.dcSimulazione
      End Get
    End Property

    Public ReadOnly Property PrgTipoDichCNMColumn() As DataColumn
      Get
        Return Me.dcPrgTipoDichCNM
      End Get
    End Property

    Public ReadOnly Property PrgForn2Column() As DataColumn
      Get
        Return Me.dcPrgForn2
      End Get
    End Property

    Public ReadOnly Property KEYCAF_852Column() As DataColumn
      Get
        Return Me.dcKEYCAF_852
      End Get
    End Property

    Public ReadOnly Property SatoLiqColumn() As DataColumn
      Get
        Return Me.dcSatoLiq
      End Get
    End Property

    Public ReadOnly Property VariazioneCodFisColumn() As DataColumn
      Get
        Return Me.dcVariazioneCodFis
      End Get
    End Property

    Public ReadOnly Property CodFisColumn() As DataColumn
      Get
        Return Me.dcCodFis
      End Get
    End Property

    Public ReadOnly Property ParIvaColumn() As DataColumn
      Get
        Return Me.dcParIva
      End Get
    End Property

    Public ReadOnly Property CognomeColumn() As DataColumn
      Get
        Return Me.dcCognome
      End Get
    End Property

    Public ReadOnly Property NomeColumn() As DataColumn
      Get
        Return Me.dcNome
      End Get
    End Property

    Public ReadOnly Property SessoColumn() As DataColumn
      Get
        Return Me.dcSesso
      End Get
    End Property

    Public ReadOnly Property DatNasColumn() As DataColumn
      Get
        Return Me.dcDatNas
      End Get
    End Property

    Public ReadOnly Property CodComColumn() As DataColumn
      Get
        Return Me.dcCodCom
      End Get
    End Property

    Public ReadOnly Property ComNasColumn() As DataColumn
      Get
        Return Me.dcComNas
      End Get
    End Property

    Public ReadOnly Property ProNasColumn() As DataColumn
      Get
        Return Me.dcProNas
      End Get
    End Property

    Public ReadOnly Property ComResColumn() As DataColumn
      Get
        Return Me.dcComRes
      End Get
    End Property

    Public ReadOnly Property ProResColumn() As DataColumn
      Get
        Return Me.dcProRes
      End Get
    End Property

    Public ReadOnly Property CapResColumn() As DataColumn
      Get
        Return Me.dcCapRes
      End Get
    End Property

    Public ReadOnly Property TipoResColumn() As DataColumn
      Get
        Return Me.dcTipoRes
      End Get
    End Property

    Public ReadOnly Property IndResColumn() As DataColumn
      Get
        Return Me.dcIndRes
      End Get
    End Property

    Public ReadOnly Property NumCivResColumn() As DataColumn
      Get
        Return Me.dcNumCivRes
      End Get
    End Property

    Public ReadOnly Property FrazResColumn() As DataColumn
      Get
        Return Me.dcFrazRes
      End Get
    End Property

    Public ReadOnly Property DatVarResColumn() As DataColumn
      Get
        Return Me.dcDatVarRes
      End Get
    End Property

    Public ReadOnly Property VarCivColumn() As DataColumn
      Get
        Return Me.dcVarCiv
      End Get
    End Property

    Public ReadOnly Property StaCivColumn() As DataColumn
      Get
        Return Me.dcStaCiv
      End Get
    End Property

    Public ReadOnly Property AccEredColumn() As DataColumn
      Get
        Return Me.dcAccEred
      End Get
    End Property

    Public ReadOnly Property LiqVolColumn() As DataColumn
      Get
        Return Me.dcLiqVol
      End Get
    End Property

    Public ReadOnly Property DatVarCivColumn() As DataColumn
      Get
        Return Me.dcDatVarCiv
      End Get
    End Property

    Public ReadOnly Property DomicilioNoResColumn() As DataColumn
      Get
        Return Me.dcDomicilioNoRes
      End Get
    End Property

    Public ReadOnly Property VediIstruzColumn() As DataColumn
      Get
        Return Me.dcVediIstruz
      End Get
    End Property

    Public ReadOnly Property TelefonoColumn() As DataColumn
      Get
        Return Me.dcTelefono
      End Get
    End Property

    Public ReadOnly Property EMailColumn() As DataColumn
      Get
        Return Me.dcEMail
      End Get
    End Property

    Public ReadOnly Property NumTelCelColumn() As DataColumn
      Get
        Return Me.dcNumTelCel
      End Get
    End Property

    Public ReadOnly Property EveNatColumn() As DataColumn
      Get
        Return Me.dcEveNat
      End Get
    End Property

    Public ReadOnly Property CodComFisColumn() As DataColumn
      Get
        Return Me.dcCodComFis
      End Get
    End Property

    Public ReadOnly Property ComFisColumn() As DataColumn
      Get
        Return Me.dcComFis
      End Get
    End Property

    Public ReadOnly Property ProFisColumn() As DataColumn
      Get
        Return Me.dcProFis
      End Get
    End Property

    Public ReadOnly Property FusioneComuniOldColumn() As DataColumn
      Get
        Return Me.dcFusioneComuniOld
      End Get
    End Property

    Public ReadOnly Property CodRegColumn() As DataColumn
      Get
        Return Me.dcCodReg
      End Get
    End Property

    Public ReadOnly Property DesRegColumn() As DataColumn
      Get
        Return Me.dcDesReg
      End Get
    End Property

    Public ReadOnly Property CodComFis2Column() As DataColumn
      Get
        Return Me.dcCodComFis2
      End Get
    End Property

    Public ReadOnly Property ComFis2Column() As DataColumn
      Get
        Return Me.dcComFis2
      End Get
    End Property

    Public ReadOnly Property ProFis2Column() As DataColumn
      Get
        Return Me.dcProFis2
      End Get
    End Property

    Public ReadOnly Property FusioneComuniColumn() As DataColumn
      Get
        Return Me.dcFusioneComuni
      End Get
    End Property

    Public ReadOnly Property BarCas1Column() As DataColumn
      Get
        Return Me.dcBarCas1
      End Get
    End Property

    Public ReadOnly Property BarCas2Column() As DataColumn
      Get
        Return Me.dcBarCas2
      End Get
    End Property

    Public ReadOnly Property FisEstColumn() As DataColumn
      Get
        Return Me.dcFisEst
      End Get
    End Property

    Public ReadOnly Property StatoFedColumn() As DataColumn
      Get
        Return Me.dcStatoFed
      End Get
    End Property

    Public ReadOnly Property StaEstColumn() As DataColumn
      Get
        Return Me.dcStaEst
      End Get
    End Property

    Public ReadOnly Property CodEstColumn() As DataColumn
      Get
        Return Me.dcCodEst
      End Get
    End Property

    Public ReadOnly Property ComEstColumn() As DataColumn
      Get
        Return Me.dcComEst
      End Get
    End Property

    Public ReadOnly Property IndEstColumn() As DataColumn
      Get
        Return Me.dcIndEst
      End Get
    End Property

    Public ReadOnly Property NonResSchumiColumn() As DataColumn
      Get
        Return Me.dcNonResSchumi
      End Get
    End Property

    Public ReadOnly Property TipoAppColumn() As DataColumn
      Get
        Return Me.dcTipoApp
      End Get
    End Property

    Public ReadOnly Property RifIntColumn() As DataColumn
      Get
        Return Me.dcRifInt
      End Get
    End Property

    Public ReadOnly Property RifConvColumn() As DataColumn
      Get
        Return Me.dcRifConv
      End Get
    End Property

    Public ReadOnly Property NonInviareMailColumn() As DataColumn
      Get
        Return Me.dcNonInviareMail
      End Get
    End Property

    Public ReadOnly Property MailInviataLaserColumn() As DataColumn
      Get
        Return Me.dcMailInviataLaser
      End Get
    End Property

    Public ReadOnly Property MailInviataRiepColumn() As DataColumn
      Get
        Return Me.dcMailInviataRiep
      End Get
    End Property

    Public ReadOnly Property MailInviataImpTelColumn() As DataColumn
      Get
        Return Me.dcMailInviataImpTel
      End Get
    End Property

    Public ReadOnly Property MailInviataSaldoAccColumn() As DataColumn
      Get
        Return Me.dcMailInviataSaldoAcc
      End Get
    End Property

    Public ReadOnly Property MailInviataIIAccColumn() As DataColumn
      Get
        Return Me.dcMailInviataIIAcc
      End Get
    End Property

    Public ReadOnly Property MailInviataCircColumn() As DataColumn
      Get
        Return Me.dcMailInviataCirc
      End Get
    End Property

    Public ReadOnly Property MailInviataRivIvsColumn() As DataColumn
      Get
        Return Me.dcMailInviataRivIvs
      End Get
    End Property

    Public ReadOnly Property MailImpTel58Column() As DataColumn
      Get
        Return Me.dcMailImpTel58
      End Get
    End Property

    Public ReadOnly Property MailInvVersamentiColumn() As DataColumn
      Get
        Return Me.dcMailInvVersamenti
      End Get
    End Property

    Public ReadOnly Property MailInviataVerColumn() As DataColumn
      Get
        Return Me.dcMailInviataVer
      End Get
    End Property

    Public ReadOnly Property MailInviataContrIVSColumn() As DataColumn
      Get
        Return Me.dcMailInviataContrIVS
      End Get
    End Property

    Public ReadOnly Property MailInvImpFamAzConColumn() As DataColumn
      Get
        Return Me.dcMailInvImpFamAzCon
      End Get
    End Property

    Public ReadOnly Property MailInviataVersColumn() As DataColumn
      Get
        Return Me.dcMailInviataVers
      End Get
    End Property

    Public ReadOnly Property MailInviataProConvColumn() As DataColumn
      Get
        Return Me.dcMailInviataProConv
      End Get
    End Property

    Public ReadOnly Property SimulazioneSeccaColumn() As DataColumn
      Get
        Return Me.dcSimulazioneSecca
      End Get
    End Property

    Public ReadOnly Property ProvenienzaColumn() As DataColumn
      Get
        Return Me.dcProvenienza
      End Get
    End Property

    Public ReadOnly Property CollImmobiliDisColumn() As DataColumn
      Get
        Return Me.dcCollImmobiliDis
      End Get
    End Property

    Public ReadOnly Property ImmSeqEseColumn() As DataColumn
      Get
        Return Me.dcImmSeqEse
      End Get
    End Property

    Public ReadOnly Property CessAttColumn() As DataColumn
      Get
        Return Me.dcCessAtt
      End Get
    End Property

    Public ReadOnly Property EreditaSeqColumn() As DataColumn
      Get
        Return Me.dcEreditaSeq
      End Get
    End Property

    Public ReadOnly Property CodEstContrColumn() As DataColumn
      Get
        Return Me.dcCodEstContr
      End Get
    End Property

    Public ReadOnly Property StatoTelDichColumn() As DataColumn
      Get
        Return Me.dcStatoTelDich
      End Get
    End Property

    Public ReadOnly Property StatoTelDich258Column() As DataColumn
      Get
        Return Me.dcStatoTelDich258
      End Get
    End Property

    Public ReadOnly Property CodCafCassFiscColumn() As DataColumn
      Get
        Return Me.dcCodCafCassFisc
      End Get
    End Property

    Public ReadOnly Property StatoOTPImpTelReddColumn() As DataColumn
      Get
        Return Me.dcStatoOTPImpTelRedd
      End Get
    End Property

    Public ReadOnly Property StatoOTPImpTel258Column() As DataColumn
      Get
        Return Me.dcStatoOTPImpTel258
      End Get
    End Property

    Public ReadOnly Property StatoOTPImpFamColumn() As DataColumn
      Get
        Return Me.dcStatoOTPImpFam
      End Get
    End Property

    Public ReadOnly Property StatoOTPAzConColumn() As DataColumn
      Get
        Return Me.dcStatoOTPAzCon
      End Get
    End Property

    Public ReadOnly Property StatoOTPAutOneriColumn() As DataColumn
      Get
        Return Me.dcStatoOTPAutOneri
      End Get
    End Property

    Public ReadOnly Property StatoOTPAutFamCarColumn() As DataColumn
      Get
        Return Me.dcStatoOTPAutFamCar
      End Get
    End Property

    Public ReadOnly Property RidAccAttCessColumn() As DataColumn
      Get
        Return Me.dcRidAccAttCess
      End Get
    End Property

    Public ReadOnly Property DichAgg730Column() As DataColumn
      Get
        Return Me.dcDichAgg730
      End Get
    End Property

    Public ReadOnly Property AER_DatScaricamentoColumn() As DataColumn
      Get
        Return Me.dcAER_DatScaricamento
      End Get
    End Property

    Public ReadOnly Property AER_TotRuoliColumn() As DataColumn
      Get
        Return Me.dcAER_TotRuoli
      End Get
    End Property

    Public ReadOnly Property IIAccontoRidColumn() As DataColumn
      Get
        Return Me.dcIIAccontoRid
      End Get
    End Property

    Public ReadOnly Property StatoOTPDelegaColumn() As DataColumn
      Get
        Return Me.dcStatoOTPDelega
      End Get
    End Property

    Public ReadOnly Property StatoOTPDelegaSuccColumn() As DataColumn
      Get
        Return Me.dcStatoOTPDelegaSucc
      End Get
    End Property

    Public ReadOnly Property StatoOTPRifiutoColumn() As DataColumn
      Get
        Return Me.dcStatoOTPRifiuto
      End Get
    End Property

    Public ReadOnly Property StatoOTPRifiutoSuccColumn() As DataColumn
      Get
        Return Me.dcStatoOTPRifiutoSucc
      End Get
    End Property

    Public ReadOnly Property Sys_NumArcColumn() As DataColumn
      Get
        Return Me.dcSys_NumArc
      End Get
    End Property

    Public ReadOnly Property Sys_IdentityColumn() As DataColumn
      Get
        Return Me.dcSys_Identity
      End Get
    End Property

    Public ReadOnly Property Count() As Integer
      Get
        Return Me.Rows.Count
      End Get
    End Property

    Public Default ReadOnly Property Item(ByVal index As Integer) As _740_001Row
      Get
        Return CType(MyBase.Rows(index), _740_001Row)
      End Get
    End Property

    Public Overrides Function Clone() As DataTable
      Dim cln As _740_001DataTable = CType(MyBase.Clone, _740_001DataTable)
      cln.InitVars()
      Return cln
    End Function

    Public Function New_740_001Row() As _740_001Row
      Return CType(MyBase.NewRow, _740_001Row)
    End Function

    Public Sub Remove_740_001Row(ByVal row As _740_001Row)
      MyBase.Rows.Remove(row)
    End Sub

    Public Sub Add_740_001Row(ByVal row As _740_001Row)
      MyBase.Rows.Add(row)
    End Sub

    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return MyBase.Rows.GetEnumerator
    End Function

    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New _740_001Row(builder)
    End Function

    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_740_001Row)
    End Function

    Public Function FindByKey(ByVal KeyDic As String, ByVal Sys_NumArc As String) As _740_001Row
      Return CType(MyBase.Rows.Find(New Object() {KeyDic, Sys_NumArc}), _740_001Row)
    End Function
  End Class

  <DebuggerStepThrough()> _
  Public Class _740_001Row
    Inherits DataRowBase

    Private dt740_001 As _740_001DataTable

    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      Me.dt740_001 = CType(MyBase.Table, _740_001DataTable)
    End Sub

    Public Property FLAG() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.FLAGColumn), Me.dt740_001.FLAGColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.FLAGColumn), value, Me.dt740_001.FLAGColumn.ColumnName)
      End Set
    End Property

    Public Property DatVar() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.DatVarColumn), Me.dt740_001.DatVarColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.DatVarColumn), value, Me.dt740_001.DatVarColumn.ColumnName)
      End Set
    End Property

    Public Property OraVar() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.OraVarColumn), Me.dt740_001.OraVarColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.OraVarColumn), value, Me.dt740_001.OraVarColumn.ColumnName)
      End Set
    End Property

    Public Property FlagEdit() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.FlagEditColumn), Me.dt740_001.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.FlagEditColumn), value, Me.dt740_001.FlagEditColumn.ColumnName)
      End Set
    End Property

    Public Property KeyDic() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.KeyDicColumn), Me.dt740_001.KeyDicColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.KeyDicColumn), value, Me.dt740_001.KeyDicColumn.ColumnName)
      End Set
    End Property

    Public Property KeyRagSoc() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.KeyRagSocColumn), Me.dt740_001.KeyRagSocColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.KeyRagSocColumn), value, Me.dt740_001.KeyRagSocColumn.ColumnName)
      End Set
    End Property

    Public Property KeyCodFis() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.KeyCodFisColumn), Me.dt740_001.KeyCodFisColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(Me.dt740_001.KeyCodFisColumn), Value, Me.dt740_001.KeyCodFisColumn.ColumnName)
      End Set
    End Property

    Public Property SubIns() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.SubInsColumn), Me.dt740_001.SubInsColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.SubInsColumn), value, Me.dt740_001.SubInsColumn.ColumnName)
      End Set
    End Property

    Public Property C_CodReg() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.C_CodRegColumn), Me.dt740_001.C_CodRegColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.C_CodRegColumn), value, Me.dt740_001.C_CodRegColumn.ColumnName)
      End Set
    End Property

    Public Property C_CodPro() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.C_CodProColumn), Me.dt740_001.C_CodProColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.C_CodProColumn), value, Me.dt740_001.C_CodProColumn.ColumnName)
      End Set
    End Property

    Public Property C_CodCom() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.C_CodComColumn), Me.dt740_001.C_CodComColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.C_CodComColumn), value, Me.dt740_001.C_CodComColumn.ColumnName)
      End Set
    End Property

    Public Property C_CodZon() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.C_CodZonColumn), Me.dt740_001.C_CodZonColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.C_CodZonColumn), value, Me.dt740_001.C_CodZonColumn.ColumnName)
      End Set
    End Property

    Public Property KEYCAF() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.KEYCAFColumn), Me.dt740_001.KEYCAFColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.KEYCAFColumn), value, Me.dt740_001.KEYCAFColumn.ColumnName)
      End Set
    End Property

    Public Property CodComRes() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.CodComResColumn), Me.dt740_001.CodComResColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.CodComResColumn), value, Me.dt740_001.CodComResColumn.ColumnName)
      End Set
    End Property

    Public Property PrgForn() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.PrgFornColumn), Me.dt740_001.PrgFornColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.PrgFornColumn), value, Me.dt740_001.PrgFornColumn.ColumnName)
      End Set
    End Property

    Public Property CodAnag() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.CodAnagColumn), Me.dt740_001.CodAnagColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.CodAnagColumn), value, Me.dt740_001.CodAnagColumn.ColumnName)
      End Set
    End Property

    Public Property TipoDich() As Int16
      Get
        Return MyBase.GetFieldShort(Me(Me.dt740_001.TipoDichColumn), Me.dt740_001.TipoDichColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        'Controllo dominio della colonna
        If Not ("0|1|2|3|4|5".Contains(value.ToString())) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoDich della tabella 740_001", value.ToString()))
          Exit Property
        End If

        MyBase.SetField(Me(Me.dt740_001.TipoDichColumn), value, Me.dt740_001.TipoDichColumn.ColumnName)
      End Set
    End Property

    Public Property TipoDich_IRAP() As Int16
      Get
        Return MyBase.GetFieldShort(Me(Me.dt740_001.TipoDich_IRAPColumn), Me.dt740_001.TipoDich_IRAPColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        MyBase.SetField(Me(Me.dt740_001.TipoDich_IRAPColumn), value, Me.dt740_001.TipoDich_IRAPColumn.ColumnName)
      End Set
    End Property

    Public Property PrgForn_IRAP() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.PrgForn_IRAPColumn), Me.dt740_001.PrgForn_IRAPColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.PrgForn_IRAPColumn), value, Me.dt740_001.PrgForn_IRAPColumn.ColumnName)
      End Set
    End Property

    Public Property PrgTipoDichRed() As Int16
      Get
        Return MyBase.GetFieldShort(Me(Me.dt740_001.PrgTipoDichRedColumn), Me.dt740_001.PrgTipoDichRedColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        MyBase.SetField(Me(Me.dt740_001.PrgTipoDichRedColumn), value, Me.dt740_001.PrgTipoDichRedColumn.ColumnName)
      End Set
    End Property

    Public Property ReddIrap() As Int16
      Get
        Return MyBase.GetFieldShort(Me(Me.dt740_001.ReddIrapColumn), Me.dt740_001.ReddIrapColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        MyBase.SetField(Me(Me.dt740_001.ReddIrapColumn), value, Me.dt740_001.ReddIrapColumn.ColumnName)
      End Set
    End Property

    Public Property PrgTipoDichIrap() As Int16
      Get
        Return MyBase.GetFieldShort(Me(Me.dt740_001.PrgTipoDichIrapColumn), Me.dt740_001.PrgTipoDichIrapColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        MyBase.SetField(Me(Me.dt740_001.PrgTipoDichIrapColumn), value, Me.dt740_001.PrgTipoDichIrapColumn.ColumnName)
      End Set
    End Property

    Public Property TipoDichSemp770() As Int16
      Get
        Return MyBase.GetFieldShort(Me(Me.dt740_001.TipoDichSemp770Column), Me.dt740_001.TipoDichSemp770Column.ColumnName)
      End Get
      Set(ByVal value As Int16)
        MyBase.SetField(Me(Me.dt740_001.TipoDichSemp770Column), value, Me.dt740_001.TipoDichSemp770Column.ColumnName)
      End Set
    End Property

    Public Property CorrIntParz770() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.CorrIntParz770Column), Me.dt740_001.CorrIntParz770Column.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.CorrIntParz770Column), value, Me.dt740_001.CorrIntParz770Column.ColumnName)
      End Set
    End Property

    Public Property TipoDichCNM() As Int16
      Get
        Return MyBase.GetFieldShort(Me(Me.dt740_001.TipoDichCNMColumn), Me.dt740_001.TipoDichCNMColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        MyBase.SetField(Me(Me.dt740_001.TipoDichCNMColumn), value, Me.dt740_001.TipoDichCNMColumn.ColumnName)
      End Set
    End Property

    Public Property ImpDal() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.ImpDalColumn), Me.dt740_001.ImpDalColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.ImpDalColumn), value, Me.dt740_001.ImpDalColumn.ColumnName)
      End Set
    End Property

    Public Property ImpAl() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.ImpAlColumn), Me.dt740_001.ImpAlColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.ImpAlColumn), value, Me.dt740_001.ImpAlColumn.ColumnName)
      End Set
    End Property

    Public Property Simulazione() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.SimulazioneColumn), Me.dt740_001.SimulazioneColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.SimulazioneColumn), value, Me.dt740_001.SimulazioneColumn.ColumnName)
      End Set
    End Property

    Public Property PrgTipoDichCNM() As Int16
      Get
        Return MyBase.GetFieldShort(Me(Me.dt740_001.PrgTipoDichCNMColumn), Me.dt740_001.PrgTipoDichCNMColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        MyBase.SetField(Me(Me.dt740_001.PrgTipoDichCNMColumn), value, Me.dt740_001.PrgTipoDichCNMColumn.ColumnName)
      End Set
    End Property

    Public Property PrgForn2() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.PrgForn2Column), Me.dt740_001.PrgForn2Column.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.PrgForn2Column), value, Me.dt740_001.PrgForn2Column.ColumnName)
      End Set
    End Property

    Public Property KEYCAF_852() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.KEYCAF_852Column), Me.dt740_001.KEYCAF_852Column.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.KEYCAF_852Column), value, Me.dt740_001.KEYCAF_852Column.ColumnName)
      End Set
    End Property

    Public Property SatoLiq() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.SatoLiqColumn), Me.dt740_001.SatoLiqColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        'Controllo dominio della colonna
        If value <> "" AndAlso Array.IndexOf(" |1|2|3|4|5|6".Split("|"c), value) < 0 Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SatoLiq della tabella 740_001", value.ToString()))
          Exit Property
        End If

        MyBase.SetField(Me(Me.dt740_001.SatoLiqColumn), value, Me.dt740_001.SatoLiqColumn.ColumnName)
      End Set
    End Property

    Public Property VariazioneCodFis() As Int16
      Get
        Return MyBase.GetFieldShort(Me(Me.dt740_001.VariazioneCodFisColumn), Me.dt740_001.VariazioneCodFisColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        'Controllo dominio della colonna
        If Not ("0|1".Contains(value.ToString())) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna VariazioneCodFis della tabella 740_001", value.ToString()))
          Exit Property
        End If

        MyBase.SetField(Me(Me.dt740_001.VariazioneCodFisColumn), value, Me.dt740_001.VariazioneCodFisColumn.ColumnName)
      End Set
    End Property

    Public Property CodFis() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.CodFisColumn), Me.dt740_001.CodFisColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.CodFisColumn), value, Me.dt740_001.CodFisColumn.ColumnName)
      End Set
    End Property

    Public Property ParIva() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.ParIvaColumn), Me.dt740_001.ParIvaColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.ParIvaColumn), value, Me.dt740_001.ParIvaColumn.ColumnName)
      End Set
    End Property

    Public Property Cognome() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.CognomeColumn), Me.dt740_001.CognomeColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.CognomeColumn), value, Me.dt740_001.CognomeColumn.ColumnName)
      End Set
    End Property

    Public Property Nome() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.NomeColumn), Me.dt740_001.NomeColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.NomeColumn), value, Me.dt740_001.NomeColumn.ColumnName)
      End Set
    End Property

    Public Property Sesso() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.SessoColumn), Me.dt740_001.SessoColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        'Controllo dominio della colonna
        If value <> "" AndAlso Array.IndexOf(" |M|F".Split("|"c), value) < 0 Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Sesso della tabella 740_001", value.ToString()))
          Exit Property
        End If

        MyBase.SetField(Me(Me.dt740_001.SessoColumn), value, Me.dt740_001.SessoColumn.ColumnName)
      End Set
    End Property

    Public Property DatNas() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.DatNasColumn), Me.dt740_001.DatNasColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.DatNasColumn), value, Me.dt740_001.DatNasColumn.ColumnName)
      End Set
    End Property

    Public Property CodCom() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.CodComColumn), Me.dt740_001.CodComColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.CodComColumn), value, Me.dt740_001.CodComColumn.ColumnName)
      End Set
    End Property

    Public Property ComNas() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.ComNasColumn), Me.dt740_001.ComNasColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.ComNasColumn), value, Me.dt740_001.ComNasColumn.ColumnName)
      End Set
    End Property

    Public Property ProNas() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.ProNasColumn), Me.dt740_001.ProNasColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.ProNasColumn), value, Me.dt740_001.ProNasColumn.ColumnName)
      End Set
    End Property

    Public Property ComRes() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.ComResColumn), Me.dt740_001.ComResColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.ComResColumn), value, Me.dt740_001.ComResColumn.ColumnName)
      End Set
    End Property

    Public Property ProRes() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.ProResColumn), Me.dt740_001.ProResColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.ProResColumn), value, Me.dt740_001.ProResColumn.ColumnName)
      End Set
    End Property

    Public Property CapRes() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.CapResColumn), Me.dt740_001.CapResColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.CapResColumn), value, Me.dt740_001.CapResColumn.ColumnName)
      End Set
    End Property

    Public Property TipoRes() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.TipoResColumn), Me.dt740_001.TipoResColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.TipoResColumn), value, Me.dt740_001.TipoResColumn.ColumnName)
      End Set
    End Property

    Public Property IndRes() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.IndResColumn), Me.dt740_001.IndResColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.IndResColumn), value, Me.dt740_001.IndResColumn.ColumnName)
      End Set
    End Property

    Public Property NumCivRes() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.NumCivResColumn), Me.dt740_001.NumCivResColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.NumCivResColumn), value, Me.dt740_001.NumCivResColumn.ColumnName)
      End Set
    End Property

    Public Property FrazRes() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.FrazResColumn), Me.dt740_001.FrazResColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.FrazResColumn), value, Me.dt740_001.FrazResColumn.ColumnName)
      End Set
    End Property

    Public Property DatVarRes() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.DatVarResColumn), Me.dt740_001.DatVarResColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.DatVarResColumn), value, Me.dt740_001.DatVarResColumn.ColumnName)
      End Set
    End Property

    Public Property VarCiv() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.VarCivColumn), Me.dt740_001.VarCivColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.VarCivColumn), value, Me.dt740_001.VarCivColumn.ColumnName)
      End Set
    End Property

    Public Property StaCiv() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.StaCivColumn), Me.dt740_001.StaCivColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        'Controllo dominio della colonna
        If value <> "" AndAlso Array.IndexOf(" |1|2|3|4|5|6|7|8".Split("|"c), value) < 0 Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna StaCiv della tabella 740_001", value.ToString()))
          Exit Property
        End If

        MyBase.SetField(Me(Me.dt740_001.StaCivColumn), value, Me.dt740_001.StaCivColumn.ColumnName)
      End Set
    End Property

    Public Property AccEred() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.AccEredColumn), Me.dt740_001.AccEredColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        'Controllo dominio della colonna
        If value <> "" AndAlso Array.IndexOf(" |1|2".Split("|"c), value) < 0 Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna AccEred della tabella 740_001", value.ToString()))
          Exit Property
        End If

        MyBase.SetField(Me(Me.dt740_001.AccEredColumn), value, Me.dt740_001.AccEredColumn.ColumnName)
      End Set
    End Property

    Public Property LiqVol() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.LiqVolColumn), Me.dt740_001.LiqVolColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.LiqVolColumn), value, Me.dt740_001.LiqVolColumn.ColumnName)
      End Set
    End Property

    Public Property DatVarCiv() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.DatVarCivColumn), Me.dt740_001.DatVarCivColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.DatVarCivColumn), value, Me.dt740_001.DatVarCivColumn.ColumnName)
      End Set
    End Property

    Public Property DomicilioNoRes() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.DomicilioNoResColumn), Me.dt740_001.DomicilioNoResColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.DomicilioNoResColumn), value, Me.dt740_001.DomicilioNoResColumn.ColumnName)
      End Set
    End Property

    Public Property VediIstruz() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.VediIstruzColumn), Me.dt740_001.VediIstruzColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.VediIstruzColumn), value, Me.dt740_001.VediIstruzColumn.ColumnName)
      End Set
    End Property

    Public Property Telefono() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.TelefonoColumn), Me.dt740_001.TelefonoColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.TelefonoColumn), value, Me.dt740_001.TelefonoColumn.ColumnName)
      End Set
    End Property

    Public Property EMail() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.EMailColumn), Me.dt740_001.EMailColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.EMailColumn), value, Me.dt740_001.EMailColumn.ColumnName)
      End Set
    End Property

    Public Property NumTelCel() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.NumTelCelColumn), Me.dt740_001.NumTelCelColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.NumTelCelColumn), value, Me.dt740_001.NumTelCelColumn.ColumnName)
      End Set
    End Property

    Public Property EveNat() As Int16
      Get
        Return MyBase.GetFieldShort(Me(Me.dt740_001.EveNatColumn), Me.dt740_001.EveNatColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        'Controllo dominio della colonna
        If Not ("|0|1|99|".Contains("|" & value.ToString() & "|")) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna EveNat della tabella 740_001", value.ToString()))
          Exit Property
        End If

        MyBase.SetField(Me(Me.dt740_001.EveNatColumn), value, Me.dt740_001.EveNatColumn.ColumnName)
      End Set
    End Property

    Public Property CodComFis() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.CodComFisColumn), Me.dt740_001.CodComFisColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.CodComFisColumn), value, Me.dt740_001.CodComFisColumn.ColumnName)
      End Set
    End Property

    Public Property ComFis() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.ComFisColumn), Me.dt740_001.ComFisColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.ComFisColumn), value, Me.dt740_001.ComFisColumn.ColumnName)
      End Set
    End Property

    Public Property ProFis() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.ProFisColumn), Me.dt740_001.ProFisColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.ProFisColumn), value, Me.dt740_001.ProFisColumn.ColumnName)
      End Set
    End Property

    Public Property FusioneComuniOld() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.FusioneComuniOldColumn), Me.dt740_001.FusioneComuniOldColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.FusioneComuniOldColumn), value, Me.dt740_001.FusioneComuniOldColumn.ColumnName)
      End Set
    End Property

    Public Property CodReg() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.CodRegColumn), Me.dt740_001.CodRegColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.CodRegColumn), value, Me.dt740_001.CodRegColumn.ColumnName)
      End Set
    End Property

    Public Property DesReg() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.DesRegColumn), Me.dt740_001.DesRegColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.DesRegColumn), value, Me.dt740_001.DesRegColumn.ColumnName)
      End Set
    End Property

    Public Property CodComFis2() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.CodComFis2Column), Me.dt740_001.CodComFis2Column.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.CodComFis2Column), value, Me.dt740_001.CodComFis2Column.ColumnName)
      End Set
    End Property

    Public Property ComFis2() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.ComFis2Column), Me.dt740_001.ComFis2Column.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.ComFis2Column), value, Me.dt740_001.ComFis2Column.ColumnName)
      End Set
    End Property

    Public Property ProFis2() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.ProFis2Column), Me.dt740_001.ProFis2Column.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.ProFis2Column), value, Me.dt740_001.ProFis2Column.ColumnName)
      End Set
    End Property

    Public Property FusioneComuni() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.FusioneComuniColumn), Me.dt740_001.FusioneComuniColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.FusioneComuniColumn), value, Me.dt740_001.FusioneComuniColumn.ColumnName)
      End Set
    End Property

    Public Property BarCas1() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.BarCas1Column), Me.dt740_001.BarCas1Column.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.BarCas1Column), value, Me.dt740_001.BarCas1Column.ColumnName)
      End Set
    End Property

    Public Property BarCas2() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.BarCas2Column), Me.dt740_001.BarCas2Column.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.BarCas2Column), value, Me.dt740_001.BarCas2Column.ColumnName)
      End Set
    End Property

    Public Property FisEst() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.FisEstColumn), Me.dt740_001.FisEstColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.FisEstColumn), value, Me.dt740_001.FisEstColumn.ColumnName)
      End Set
    End Property

    Public Property StatoFed() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.StatoFedColumn), Me.dt740_001.StatoFedColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.StatoFedColumn), value, Me.dt740_001.StatoFedColumn.ColumnName)
      End Set
    End Property

    Public Property StaEst() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.StaEstColumn), Me.dt740_001.StaEstColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.StaEstColumn), value, Me.dt740_001.StaEstColumn.ColumnName)
      End Set
    End Property

    Public Property CodEst() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.CodEstColumn), Me.dt740_001.CodEstColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.CodEstColumn), value, Me.dt740_001.CodEstColumn.ColumnName)
      End Set
    End Property

    Public Property ComEst() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.ComEstColumn), Me.dt740_001.ComEstColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.ComEstColumn), value, Me.dt740_001.ComEstColumn.ColumnName)
      End Set
    End Property

    Public Property IndEst() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.IndEstColumn), Me.dt740_001.IndEstColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.IndEstColumn), value, Me.dt740_001.IndEstColumn.ColumnName)
      End Set
    End Property

    Public Property NonResSchumi() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.NonResSchumiColumn), Me.dt740_001.NonResSchumiColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.NonResSchumiColumn), value, Me.dt740_001.NonResSchumiColumn.ColumnName)
      End Set
    End Property

    Public Property TipoApp() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.TipoAppColumn), Me.dt740_001.TipoAppColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        'Controllo dominio della colonna
        If value <> "" AndAlso Array.IndexOf(" |1|2|3".Split("|"c), value) < 0 Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoApp della tabella 740_001", value.ToString()))
          Exit Property
        End If

        MyBase.SetField(Me(Me.dt740_001.TipoAppColumn), value, Me.dt740_001.TipoAppColumn.ColumnName)
      End Set
    End Property

    Public Property RifInt() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.RifIntColumn), Me.dt740_001.RifIntColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.RifIntColumn), value, Me.dt740_001.RifIntColumn.ColumnName)
      End Set
    End Property

    Public Property RifConv() As Int16
      Get
        Return MyBase.GetFieldShort(Me(Me.dt740_001.RifConvColumn), Me.dt740_001.RifConvColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        MyBase.SetField(Me(Me.dt740_001.RifConvColumn), value, Me.dt740_001.RifConvColumn.ColumnName)
      End Set
    End Property

    Public Property NonInviareMail() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.NonInviareMailColumn), Me.dt740_001.NonInviareMailColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.NonInviareMailColumn), value, Me.dt740_001.NonInviareMailColumn.ColumnName)
      End Set
    End Property

    Public Property MailInviataLaser() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.MailInviataLaserColumn), Me.dt740_001.MailInviataLaserColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.MailInviataLaserColumn), value, Me.dt740_001.MailInviataLaserColumn.ColumnName)
      End Set
    End Property

    Public Property MailInviataRiep() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.MailInviataRiepColumn), Me.dt740_001.MailInviataRiepColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.MailInviataRiepColumn), value, Me.dt740_001.MailInviataRiepColumn.ColumnName)
      End Set
    End Property

    Public Property MailInviataImpTel() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.MailInviataImpTelColumn), Me.dt740_001.MailInviataImpTelColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.MailInviataImpTelColumn), value, Me.dt740_001.MailInviataImpTelColumn.ColumnName)
      End Set
    End Property

    Public Property MailInviataSaldoAcc() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.MailInviataSaldoAccColumn), Me.dt740_001.MailInviataSaldoAccColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.MailInviataSaldoAccColumn), value, Me.dt740_001.MailInviataSaldoAccColumn.ColumnName)
      End Set
    End Property

    Public Property MailInviataIIAcc() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.MailInviataIIAccColumn), Me.dt740_001.MailInviataIIAccColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.MailInviataIIAccColumn), value, Me.dt740_001.MailInviataIIAccColumn.ColumnName)
      End Set
    End Property

    Public Property MailInviataCirc() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.MailInviataCircColumn), Me.dt740_001.MailInviataCircColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.MailInviataCircColumn), value, Me.dt740_001.MailInviataCircColumn.ColumnName)
      End Set
    End Property

    Public Property MailInviataRivIvs() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.MailInviataRivIvsColumn), Me.dt740_001.MailInviataRivIvsColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.MailInviataRivIvsColumn), value, Me.dt740_001.MailInviataRivIvsColumn.ColumnName)
      End Set
    End Property

    Public Property MailImpTel58() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.MailImpTel58Column), Me.dt740_001.MailImpTel58Column.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.MailImpTel58Column), value, Me.dt740_001.MailImpTel58Column.ColumnName)
      End Set
    End Property

    Public Property MailInvVersamenti() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.MailInvVersamentiColumn), Me.dt740_001.MailInvVersamentiColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.MailInvVersamentiColumn), value, Me.dt740_001.MailInvVersamentiColumn.ColumnName)
      End Set
    End Property

    Public Property MailInviataVer() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.MailInviataVerColumn), Me.dt740_001.MailInviataVerColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.MailInviataVerColumn), value, Me.dt740_001.MailInviataVerColumn.ColumnName)
      End Set
    End Property

    Public Property MailInviataContrIVS() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.MailInviataContrIVSColumn), Me.dt740_001.MailInviataContrIVSColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.MailInviataContrIVSColumn), value, Me.dt740_001.MailInviataContrIVSColumn.ColumnName)
      End Set
    End Property

    Public Property MailInvImpFamAzCon() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.MailInvImpFamAzConColumn), Me.dt740_001.MailInvImpFamAzConColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.MailInvImpFamAzConColumn), value, Me.dt740_001.MailInvImpFamAzConColumn.ColumnName)
      End Set
    End Property

    Public Property MailInviataVers() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.MailInviataVersColumn), Me.dt740_001.MailInviataVersColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.MailInviataVersColumn), value, Me.dt740_001.MailInviataVersColumn.ColumnName)
      End Set
    End Property

    Public Property MailInviataProConv() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.MailInviataProConvColumn), Me.dt740_001.MailInviataProConvColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.MailInviataProConvColumn), value, Me.dt740_001.MailInviataProConvColumn.ColumnName)
      End Set
    End Property

    Public Property SimulazioneSecca() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.SimulazioneSeccaColumn), Me.dt740_001.SimulazioneSeccaColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.SimulazioneSeccaColumn), value, Me.dt740_001.SimulazioneSeccaColumn.ColumnName)
      End Set
    End Property

    Public Property Provenienza() As Int16
      Get
        Return MyBase.GetFieldShort(Me(Me.dt740_001.ProvenienzaColumn), Me.dt740_001.ProvenienzaColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        'Controllo dominio della colonna
        If Not ("0|1|2".Contains(value.ToString())) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Provenienza della tabella 740_001", value.ToString()))
          Exit Property
        End If

        MyBase.SetField(Me(Me.dt740_001.ProvenienzaColumn), value, Me.dt740_001.ProvenienzaColumn.ColumnName)
      End Set
    End Property

    Public Property CollImmobiliDis() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.CollImmobiliDisColumn), Me.dt740_001.CollImmobiliDisColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.CollImmobiliDisColumn), value, Me.dt740_001.CollImmobiliDisColumn.ColumnName)
      End Set
    End Property

    Public Property ImmSeqEse() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.ImmSeqEseColumn), Me.dt740_001.ImmSeqEseColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.ImmSeqEseColumn), value, Me.dt740_001.ImmSeqEseColumn.ColumnName)
      End Set
    End Property

    Public Property CessAtt() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.CessAttColumn), Me.dt740_001.CessAttColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.CessAttColumn), value, Me.dt740_001.CessAttColumn.ColumnName)
      End Set
    End Property

    Public Property EreditaSeq() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.EreditaSeqColumn), Me.dt740_001.EreditaSeqColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.EreditaSeqColumn), value, Me.dt740_001.EreditaSeqColumn.ColumnName)
      End Set
    End Property

    Public Property CodEstContr() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.CodEstContrColumn), Me.dt740_001.CodEstContrColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.CodEstContrColumn), value, Me.dt740_001.CodEstContrColumn.ColumnName)
      End Set
    End Property

    Public Property StatoTelDich() As Int16
      Get
        Return MyBase.GetFieldShort(Me(Me.dt740_001.StatoTelDichColumn), Me.dt740_001.StatoTelDichColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        MyBase.SetField(Me(Me.dt740_001.StatoTelDichColumn), value, Me.dt740_001.StatoTelDichColumn.ColumnName)
      End Set
    End Property

    Public Property StatoTelDich258() As Int16
      Get
        Return MyBase.GetFieldShort(Me(Me.dt740_001.StatoTelDich258Column), Me.dt740_001.StatoTelDich258Column.ColumnName)
      End Get
      Set(ByVal value As Int16)
        MyBase.SetField(Me(Me.dt740_001.StatoTelDich258Column), value, Me.dt740_001.StatoTelDich258Column.ColumnName)
      End Set
    End Property

    Public Property CodCafCassFisc() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.CodCafCassFiscColumn), Me.dt740_001.CodCafCassFiscColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.CodCafCassFiscColumn), value, Me.dt740_001.CodCafCassFiscColumn.ColumnName)
      End Set
    End Property

    Public Property StatoOTPImpTelRedd() As Int16
      Get
        Return MyBase.GetFieldShort(Me(Me.dt740_001.StatoOTPImpTelReddColumn), Me.dt740_001.StatoOTPImpTelReddColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        MyBase.SetField(Me(Me.dt740_001.StatoOTPImpTelReddColumn), value, Me.dt740_001.StatoOTPImpTelReddColumn.ColumnName)
      End Set
    End Property

    Public Property StatoOTPImpTel258() As Int16
      Get
        Return MyBase.GetFieldShort(Me(Me.dt740_001.StatoOTPImpTel258Column), Me.dt740_001.StatoOTPImpTel258Column.ColumnName)
      End Get
      Set(ByVal value As Int16)
        MyBase.SetField(Me(Me.dt740_001.StatoOTPImpTel258Column), value, Me.dt740_001.StatoOTPImpTel258Column.ColumnName)
      End Set
    End Property

    Public Property StatoOTPImpFam() As Int16
      Get
        Return MyBase.GetFieldShort(Me(Me.dt740_001.StatoOTPImpFamColumn), Me.dt740_001.StatoOTPImpFamColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        MyBase.SetField(Me(Me.dt740_001.StatoOTPImpFamColumn), value, Me.dt740_001.StatoOTPImpFamColumn.ColumnName)
      End Set
    End Property

    Public Property StatoOTPAzCon() As Int16
      Get
        Return MyBase.GetFieldShort(Me(Me.dt740_001.StatoOTPAzConColumn), Me.dt740_001.StatoOTPAzConColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        MyBase.SetField(Me(Me.dt740_001.StatoOTPAzConColumn), value, Me.dt740_001.StatoOTPAzConColumn.ColumnName)
      End Set
    End Property

    Public Property StatoOTPAutOneri() As Int16
      Get
        Return MyBase.GetFieldShort(Me(Me.dt740_001.StatoOTPAutOneriColumn), Me.dt740_001.StatoOTPAutOneriColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        MyBase.SetField(Me(Me.dt740_001.StatoOTPAutOneriColumn), value, Me.dt740_001.StatoOTPAutOneriColumn.ColumnName)
      End Set
    End Property

    Public Property StatoOTPAutFamCar() As Int16
      Get
        Return MyBase.GetFieldShort(Me(Me.dt740_001.StatoOTPAutFamCarColumn), Me.dt740_001.StatoOTPAutFamCarColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        MyBase.SetField(Me(Me.dt740_001.StatoOTPAutFamCarColumn), value, Me.dt740_001.StatoOTPAutFamCarColumn.ColumnName)
      End Set
    End Property

    Public Property RidAccAttCess() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.RidAccAttCessColumn), Me.dt740_001.RidAccAttCessColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.RidAccAttCessColumn), value, Me.dt740_001.RidAccAttCessColumn.ColumnName)
      End Set
    End Property

    Public Property DichAgg730() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.DichAgg730Column), Me.dt740_001.DichAgg730Column.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.DichAgg730Column), value, Me.dt740_001.DichAgg730Column.ColumnName)
      End Set
    End Property

    Public Property AER_DatScaricamento() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.AER_DatScaricamentoColumn), Me.dt740_001.AER_DatScaricamentoColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.AER_DatScaricamentoColumn), value, Me.dt740_001.AER_DatScaricamentoColumn.ColumnName)
      End Set
    End Property

    Public Property AER_TotRuoli() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt740_001.AER_TotRuoliColumn), Me.dt740_001.AER_TotRuoliColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        MyBase.SetField(Me(Me.dt740_001.AER_TotRuoliColumn), value, Me.dt740_001.AER_TotRuoliColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property AER_TotRuoli(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt740_001.AER_TotRuoliColumn), Me.dt740_001.AER_TotRuoliColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property IIAccontoRid() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.IIAccontoRidColumn), Me.dt740_001.IIAccontoRidColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.IIAccontoRidColumn), value, Me.dt740_001.IIAccontoRidColumn.ColumnName)
      End Set
    End Property

    Public Property StatoOTPDelega() As Int16
      Get
        Return MyBase.GetFieldShort(Me(Me.dt740_001.StatoOTPDelegaColumn), Me.dt740_001.StatoOTPDelegaColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        MyBase.SetField(Me(Me.dt740_001.StatoOTPDelegaColumn), value, Me.dt740_001.StatoOTPDelegaColumn.ColumnName)
      End Set
    End Property

    Public Property StatoOTPDelegaSucc() As Int16
      Get
        Return MyBase.GetFieldShort(Me(Me.dt740_001.StatoOTPDelegaSuccColumn), Me.dt740_001.StatoOTPDelegaSuccColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        MyBase.SetField(Me(Me.dt740_001.StatoOTPDelegaSuccColumn), value, Me.dt740_001.StatoOTPDelegaSuccColumn.ColumnName)
      End Set
    End Property

    Public Property StatoOTPRifiuto() As Int16
      Get
        Return MyBase.GetFieldShort(Me(Me.dt740_001.StatoOTPRifiutoColumn), Me.dt740_001.StatoOTPRifiutoColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        MyBase.SetField(Me(Me.dt740_001.StatoOTPRifiutoColumn), value, Me.dt740_001.StatoOTPRifiutoColumn.ColumnName)
      End Set
    End Property

    Public Property StatoOTPRifiutoSucc() As Int16
      Get
        Return MyBase.GetFieldShort(Me(Me.dt740_001.StatoOTPRifiutoSuccColumn), Me.dt740_001.StatoOTPRifiutoSuccColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        MyBase.SetField(Me(Me.dt740_001.StatoOTPRifiutoSuccColumn), value, Me.dt740_001.StatoOTPRifiutoSuccColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_NumArc() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_001.Sys_NumArcColumn), Me.dt740_001.Sys_NumArcColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(Me.dt740_001.Sys_NumArcColumn), value, Me.dt740_001.Sys_NumArcColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_Identity() As Integer
      Get
        Return MyBase.GetFieldInt(Me(Me.dt740_001.Sys_IdentityColumn), Me.dt740_001.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal value As Integer)
        MyBase.SetField(Me(Me.dt740_001.Sys_IdentityColumn), value, Me.dt740_001.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

  End Class

End Class
