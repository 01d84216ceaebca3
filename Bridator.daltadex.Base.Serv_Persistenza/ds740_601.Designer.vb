Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase.DataTableBase
Imports Bridator.Framework.Base.Serv_DefBase.DataRowBase

Imports System.Data
Imports System.Runtime.Serialization
Imports System.ComponentModel
Imports System.Xml

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_601
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Private dt740_601 As _740_601DataTable

    Public Sub New()
        MyBase.New()
        Me.InitClass()
    End Sub

    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        If strSchema IsNot Nothing Then

            Dim ds As New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))

            If ds.Tables("740_601") IsNot Nothing Then
                Me.Tables.Add(New _740_601DataTable(ds.Tables("740_601")))
            End If

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        Me.GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()
        Me.dt740_601 = CType(MyBase.Tables("740_601"), _740_601DataTable)

        If Not (Me.dt740_601 Is Nothing) Then
            Me.dt740_601.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        ' DataTable
        Me.DataSetName = "ds740_601"
        Me.EnforceConstraints = True

        Me.dt740_601 = New _740_601DataTable()
        MyBase.Tables.Add(Me.dt740_601)
    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim dt As DataTable

        For Each dt In Me.Tables
            If dt.GetType.Equals(objtype) Then
                Return dt
            End If
        Next

        Return Nothing
    End Function

    Public ReadOnly Property _740_601() As _740_601DataTable
        Get
            Return Me.dt740_601
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_601 = CType(MyBase.Clone(), ds740_601)

        cln.InitVars()

        Return cln
    End Function


    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_601DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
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
        Private dcSys_NumDic As DataColumn

        Friend Sub New()
            MyBase.New("740_601")
            Me.InitClass()

            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0

            MyBase.ProgramNs = "daltadex"
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0

            MyBase.ProgramNs = "daltadex"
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
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            ' DataTable
            Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)

            Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)

            Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)

            Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)

            Me.dcKeyDic = New System.Data.DataColumn("KeyDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcKeyDic.MaxLength = 4
            Me.dcKeyDic.ExtendedProperties.Add("PK", True)

            MyBase.Columns.Add(Me.dcKeyDic)

            Me.dcKeyRagSoc = New System.Data.DataColumn("KeyRagSoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcKeyRagSoc.MaxLength = 40
            MyBase.Columns.Add(Me.dcKeyRagSoc)

            Me.dcKeyCodFis = New System.Data.DataColumn("KeyCodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcKeyCodFis.MaxLength = 17
            MyBase.Columns.Add(Me.dcKeyCodFis)

            Me.dcSubIns = New System.Data.DataColumn("SubIns", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSubIns.MaxLength = 1
            MyBase.Columns.Add(Me.dcSubIns)

            Me.dcC_CodReg = New System.Data.DataColumn("C_CodReg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcC_CodReg.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_CodReg)

            Me.dcC_CodPro = New System.Data.DataColumn("C_CodPro", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcC_CodPro.MaxLength = 2
            MyBase.Columns.Add(Me.dcC_CodPro)

            Me.dcC_CodCom = New System.Data.DataColumn("C_CodCom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcC_CodCom.MaxLength = 4
            MyBase.Columns.Add(Me.dcC_CodCom)

            Me.dcC_CodZon = New System.Data.DataColumn("C_CodZon", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcC_CodZon.MaxLength = 8
            MyBase.Columns.Add(Me.dcC_CodZon)

            Me.dcKEYCAF = New System.Data.DataColumn("KEYCAF", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcKEYCAF.MaxLength = 3
            MyBase.Columns.Add(Me.dcKEYCAF)

            Me.dcCodComRes = New System.Data.DataColumn("CodComRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodComRes.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComRes)

            Me.dcPrgForn = New System.Data.DataColumn("PrgForn", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcPrgForn.MaxLength = 3
            MyBase.Columns.Add(Me.dcPrgForn)

            Me.dcCodAnag = New System.Data.DataColumn("CodAnag", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodAnag.MaxLength = 12
            MyBase.Columns.Add(Me.dcCodAnag)

            Me.dcTipoDich = New System.Data.DataColumn("TipoDich", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTipoDich)

            Me.dcTipoDich_IRAP = New System.Data.DataColumn("TipoDich_IRAP", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTipoDich_IRAP)

            Me.dcPrgForn_IRAP = New System.Data.DataColumn("PrgForn_IRAP", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcPrgForn_IRAP.MaxLength = 3
            MyBase.Columns.Add(Me.dcPrgForn_IRAP)

            Me.dcPrgTipoDichRed = New System.Data.DataColumn("PrgTipoDichRed", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcPrgTipoDichRed)

            Me.dcReddIrap = New System.Data.DataColumn("ReddIrap", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcReddIrap)

            Me.dcPrgTipoDichIrap = New System.Data.DataColumn("PrgTipoDichIrap", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcPrgTipoDichIrap)

            Me.dcTipoDichSemp770 = New System.Data.DataColumn("TipoDichSemp770", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTipoDichSemp770)

            Me.dcCorrIntParz770 = New System.Data.DataColumn("CorrIntParz770", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCorrIntParz770.MaxLength = 1
            MyBase.Columns.Add(Me.dcCorrIntParz770)

            Me.dcTipoDichCNM = New System.Data.DataColumn("TipoDichCNM", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTipoDichCNM)

            Me.dcImpDal = New System.Data.DataColumn("ImpDal", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcImpDal.MaxLength = 8
            MyBase.Columns.Add(Me.dcImpDal)

            Me.dcImpAl = New System.Data.DataColumn("ImpAl", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcImpAl.MaxLength = 8
            MyBase.Columns.Add(Me.dcImpAl)

            Me.dcSimulazione = New System.Data.DataColumn("Simulazione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSimulazione.MaxLength = 1
            MyBase.Columns.Add(Me.dcSimulazione)

            Me.dcPrgTipoDichCNM = New System.Data.DataColumn("PrgTipoDichCNM", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcPrgTipoDichCNM)

            Me.dcPrgForn2 = New System.Data.DataColumn("PrgForn2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcPrgForn2.MaxLength = 3
            MyBase.Columns.Add(Me.dcPrgForn2)

            Me.dcKEYCAF_852 = New System.Data.DataColumn("KEYCAF_852", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcKEYCAF_852.MaxLength = 3
            MyBase.Columns.Add(Me.dcKEYCAF_852)

            Me.dcSatoLiq = New System.Data.DataColumn("SatoLiq", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSatoLiq.MaxLength = 1
            MyBase.Columns.Add(Me.dcSatoLiq)

            Me.dcVariazioneCodFis = New System.Data.DataColumn("VariazioneCodFis", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcVariazioneCodFis)

            Me.dcCodFis = New System.Data.DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFis.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFis)

            Me.dcParIva = New System.Data.DataColumn("ParIva", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcParIva.MaxLength = 11
            MyBase.Columns.Add(Me.dcParIva)

            Me.dcCognome = New System.Data.DataColumn("Cognome", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCognome.MaxLength = 24
            MyBase.Columns.Add(Me.dcCognome)

            Me.dcNome = New System.Data.DataColumn("Nome", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNome.MaxLength = 20
            MyBase.Columns.Add(Me.dcNome)

            Me.dcSesso = New System.Data.DataColumn("Sesso", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSesso.MaxLength = 1
            MyBase.Columns.Add(Me.dcSesso)

            Me.dcDatNas = New System.Data.DataColumn("DatNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatNas.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatNas)

            Me.dcCodCom = New System.Data.DataColumn("CodCom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodCom.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodCom)

            Me.dcComNas = New System.Data.DataColumn("ComNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComNas.MaxLength = 28
            MyBase.Columns.Add(Me.dcComNas)

            Me.dcProNas = New System.Data.DataColumn("ProNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcProNas.MaxLength = 2
            MyBase.Columns.Add(Me.dcProNas)

            Me.dcComRes = New System.Data.DataColumn("ComRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComRes.MaxLength = 28
            MyBase.Columns.Add(Me.dcComRes)

            Me.dcProRes = New System.Data.DataColumn("ProRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcProRes.MaxLength = 2
            MyBase.Columns.Add(Me.dcProRes)

            Me.dcCapRes = New System.Data.DataColumn("CapRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCapRes.MaxLength = 5
            MyBase.Columns.Add(Me.dcCapRes)

            Me.dcTipoRes = New System.Data.DataColumn("TipoRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcTipoRes.MaxLength = 10
            MyBase.Columns.Add(Me.dcTipoRes)

            Me.dcIndRes = New System.Data.DataColumn("IndRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcIndRes.MaxLength = 30
            MyBase.Columns.Add(Me.dcIndRes)

            Me.dcNumCivRes = New System.Data.DataColumn("NumCivRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumCivRes.MaxLength = 5
            MyBase.Columns.Add(Me.dcNumCivRes)

            Me.dcFrazRes = New System.Data.DataColumn("FrazRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFrazRes.MaxLength = 30
            MyBase.Columns.Add(Me.dcFrazRes)

            Me.dcDatVarRes = New System.Data.DataColumn("DatVarRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarRes.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatVarRes)

            Me.dcVarCiv = New System.Data.DataColumn("VarCiv", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVarCiv.MaxLength = 1
            MyBase.Columns.Add(Me.dcVarCiv)

            Me.dcStaCiv = New System.Data.DataColumn("StaCiv", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcStaCiv.MaxLength = 1
            MyBase.Columns.Add(Me.dcStaCiv)

            Me.dcAccEred = New System.Data.DataColumn("AccEred", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAccEred.MaxLength = 1
            MyBase.Columns.Add(Me.dcAccEred)

            Me.dcLiqVol = New System.Data.DataColumn("LiqVol", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLiqVol.MaxLength = 1
            MyBase.Columns.Add(Me.dcLiqVol)

            Me.dcDatVarCiv = New System.Data.DataColumn("DatVarCiv", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarCiv.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatVarCiv)

            Me.dcDomicilioNoRes = New System.Data.DataColumn("DomicilioNoRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDomicilioNoRes.MaxLength = 1
            MyBase.Columns.Add(Me.dcDomicilioNoRes)

            Me.dcVediIstruz = New System.Data.DataColumn("VediIstruz", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVediIstruz.MaxLength = 1
            MyBase.Columns.Add(Me.dcVediIstruz)

            Me.dcTelefono = New System.Data.DataColumn("Telefono", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcTelefono.MaxLength = 14
            MyBase.Columns.Add(Me.dcTelefono)

            Me.dcEMail = New System.Data.DataColumn("EMail", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcEMail.MaxLength = 50
            MyBase.Columns.Add(Me.dcEMail)

            Me.dcNumTelCel = New System.Data.DataColumn("NumTelCel", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumTelCel.MaxLength = 12
            MyBase.Columns.Add(Me.dcNumTelCel)

            Me.dcEveNat = New System.Data.DataColumn("EveNat", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcEveNat)

            Me.dcCodComFis = New System.Data.DataColumn("CodComFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodComFis.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComFis)

            Me.dcComFis = New System.Data.DataColumn("ComFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComFis.MaxLength = 28
            MyBase.Columns.Add(Me.dcComFis)

            Me.dcProFis = New System.Data.DataColumn("ProFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcProFis.MaxLength = 2
            MyBase.Columns.Add(Me.dcProFis)

            Me.dcFusioneComuniOld = New System.Data.DataColumn("FusioneComuniOld", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFusioneComuniOld.MaxLength = 4
            MyBase.Columns.Add(Me.dcFusioneComuniOld)

            Me.dcCodReg = New System.Data.DataColumn("CodReg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodReg.MaxLength = 2
            MyBase.Columns.Add(Me.dcCodReg)

            Me.dcDesReg = New System.Data.DataColumn("DesReg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDesReg.MaxLength = 40
            MyBase.Columns.Add(Me.dcDesReg)

            Me.dcCodComFis2 = New System.Data.DataColumn("CodComFis2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodComFis2.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComFis2)

            Me.dcComFis2 = New System.Data.DataColumn("ComFis2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComFis2.MaxLength = 28
            MyBase.Columns.Add(Me.dcComFis2)

            Me.dcProFis2 = New System.Data.DataColumn("ProFis2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcProFis2.MaxLength = 2
            MyBase.Columns.Add(Me.dcProFis2)

            Me.dcFusioneComuni = New System.Data.DataColumn("FusioneComuni", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFusioneComuni.MaxLength = 4
            MyBase.Columns.Add(Me.dcFusioneComuni)

            Me.dcBarCas1 = New System.Data.DataColumn("BarCas1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcBarCas1.MaxLength = 1
            MyBase.Columns.Add(Me.dcBarCas1)

            Me.dcBarCas2 = New System.Data.DataColumn("BarCas2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcBarCas2.MaxLength = 1
            MyBase.Columns.Add(Me.dcBarCas2)

            Me.dcFisEst = New System.Data.DataColumn("FisEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFisEst.MaxLength = 20
            MyBase.Columns.Add(Me.dcFisEst)

            Me.dcStatoFed = New System.Data.DataColumn("StatoFed", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcStatoFed.MaxLength = 36
            MyBase.Columns.Add(Me.dcStatoFed)

            Me.dcStaEst = New System.Data.DataColumn("StaEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcStaEst.MaxLength = 24
            MyBase.Columns.Add(Me.dcStaEst)

            Me.dcCodEst = New System.Data.DataColumn("CodEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodEst.MaxLength = 3
            MyBase.Columns.Add(Me.dcCodEst)

            Me.dcComEst = New System.Data.DataColumn("ComEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComEst.MaxLength = 21
            MyBase.Columns.Add(Me.dcComEst)

            Me.dcIndEst = New System.Data.DataColumn("IndEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcIndEst.MaxLength = 35
            MyBase.Columns.Add(Me.dcIndEst)

            Me.dcNonResSchumi = New System.Data.DataColumn("NonResSchumi", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNonResSchumi.MaxLength = 1
            MyBase.Columns.Add(Me.dcNonResSchumi)

            Me.dcTipoApp = New System.Data.DataColumn("TipoApp", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcTipoApp.MaxLength = 1
            MyBase.Columns.Add(Me.dcTipoApp)

            Me.dcRifInt = New System.Data.DataColumn("RifInt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRifInt.MaxLength = 20
            MyBase.Columns.Add(Me.dcRifInt)

            Me.dcRifConv = New System.Data.DataColumn("RifConv", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRifConv)

            Me.dcNonInviareMail = New System.Data.DataColumn("NonInviareMail", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNonInviareMail.MaxLength = 1
            MyBase.Columns.Add(Me.dcNonInviareMail)

            Me.dcMailInviataLaser = New System.Data.DataColumn("MailInviataLaser", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcMailInviataLaser.MaxLength = 1
            MyBase.Columns.Add(Me.dcMailInviataLaser)

            Me.dcMailInviataRiep = New System.Data.DataColumn("MailInviataRiep", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcMailInviataRiep.MaxLength = 1
            MyBase.Columns.Add(Me.dcMailInviataRiep)

            Me.dcMailInviataImpTel = New System.Data.DataColumn("MailInviataImpTel", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcMailInviataImpTel.MaxLength = 1
            MyBase.Columns.Add(Me.dcMailInviataImpTel)

            Me.dcMailInviataSaldoAcc = New System.Data.DataColumn("MailInviataSaldoAcc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcMailInviataSaldoAcc.MaxLength = 1
            MyBase.Columns.Add(Me.dcMailInviataSaldoAcc)

            Me.dcMailInviataIIAcc = New System.Data.DataColumn("MailInviataIIAcc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcMailInviataIIAcc.MaxLength = 1
            MyBase.Columns.Add(Me.dcMailInviataIIAcc)

            Me.dcMailInviataCirc = New System.Data.DataColumn("MailInviataCirc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcMailInviataCirc.MaxLength = 1
            MyBase.Columns.Add(Me.dcMailInviataCirc)

            Me.dcMailInviataRivIvs = New System.Data.DataColumn("MailInviataRivIvs", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcMailInviataRivIvs.MaxLength = 1
            MyBase.Columns.Add(Me.dcMailInviataRivIvs)

            Me.dcMailImpTel58 = New System.Data.DataColumn("MailImpTel58", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcMailImpTel58.MaxLength = 1
            MyBase.Columns.Add(Me.dcMailImpTel58)

            Me.dcMailInvVersamenti = New System.Data.DataColumn("MailInvVersamenti", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcMailInvVersamenti.MaxLength = 1
            MyBase.Columns.Add(Me.dcMailInvVersamenti)

            Me.dcMailInviataVer = New System.Data.DataColumn("MailInviataVer", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcMailInviataVer.MaxLength = 1
            MyBase.Columns.Add(Me.dcMailInviataVer)

            Me.dcMailInviataContrIVS = New System.Data.DataColumn("MailInviataContrIVS", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcMailInviataContrIVS.MaxLength = 1
            MyBase.Columns.Add(Me.dcMailInviataContrIVS)

            Me.dcMailInvImpFamAzCon = New System.Data.DataColumn("MailInvImpFamAzCon", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcMailInvImpFamAzCon.MaxLength = 1
            MyBase.Columns.Add(Me.dcMailInvImpFamAzCon)

            Me.dcMailInviataVers = New System.Data.DataColumn("MailInviataVers", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcMailInviataVers.MaxLength = 1
            MyBase.Columns.Add(Me.dcMailInviataVers)

            Me.dcMailInviataProConv = New System.Data.DataColumn("MailInviataProConv", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcMailInviataProConv.MaxLength = 1
            MyBase.Columns.Add(Me.dcMailInviataProConv)

            Me.dcSimulazioneSecca = New System.Data.DataColumn("SimulazioneSecca", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSimulazioneSecca.MaxLength = 1
            MyBase.Columns.Add(Me.dcSimulazioneSecca)

            Me.dcProvenienza = New System.Data.DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcProvenienza)

            Me.dcCollImmobiliDis = New System.Data.DataColumn("CollImmobiliDis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCollImmobiliDis.MaxLength = 1
            MyBase.Columns.Add(Me.dcCollImmobiliDis)

            Me.dcImmSeqEse = New System.Data.DataColumn("ImmSeqEse", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcImmSeqEse.MaxLength = 1
            MyBase.Columns.Add(Me.dcImmSeqEse)

            Me.dcCessAtt = New System.Data.DataColumn("CessAtt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCessAtt.MaxLength = 1
            MyBase.Columns.Add(Me.dcCessAtt)

            Me.dcEreditaSeq = New System.Data.DataColumn("EreditaSeq", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcEreditaSeq.MaxLength = 1
            MyBase.Columns.Add(Me.dcEreditaSeq)

            Me.dcCodEstContr = New System.Data.DataColumn("CodEstContr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodEstContr.MaxLength = 3
            MyBase.Columns.Add(Me.dcCodEstContr)

            Me.dcStatoTelDich = New System.Data.DataColumn("StatoTelDich", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoTelDich)

            Me.dcStatoTelDich258 = New System.Data.DataColumn("StatoTelDich258", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoTelDich258)

            Me.dcCodCafCassFisc = New System.Data.DataColumn("CodCafCassFisc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodCafCassFisc.MaxLength = 3
            MyBase.Columns.Add(Me.dcCodCafCassFisc)

            Me.dcStatoOTPImpTelRedd = New System.Data.DataColumn("StatoOTPImpTelRedd", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoOTPImpTelRedd)

            Me.dcStatoOTPImpTel258 = New System.Data.DataColumn("StatoOTPImpTel258", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoOTPImpTel258)

            Me.dcStatoOTPImpFam = New System.Data.DataColumn("StatoOTPImpFam", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoOTPImpFam)

            Me.dcStatoOTPAzCon = New System.Data.DataColumn("StatoOTPAzCon", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoOTPAzCon)

            Me.dcStatoOTPAutOneri = New System.Data.DataColumn("StatoOTPAutOneri", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoOTPAutOneri)

            Me.dcStatoOTPAutFamCar = New System.Data.DataColumn("StatoOTPAutFamCar", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoOTPAutFamCar)

            Me.dcRidAccAttCess = New System.Data.DataColumn("RidAccAttCess", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRidAccAttCess.MaxLength = 1
            MyBase.Columns.Add(Me.dcRidAccAttCess)

            Me.dcDichAgg730 = New System.Data.DataColumn("DichAgg730", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDichAgg730.MaxLength = 1
            MyBase.Columns.Add(Me.dcDichAgg730)

            Me.dcAER_DatScaricamento = New System.Data.DataColumn("AER_DatScaricamento", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAER_DatScaricamento.MaxLength = 8
            MyBase.Columns.Add(Me.dcAER_DatScaricamento)

            Me.dcAER_TotRuoli = New System.Data.DataColumn("AER_TotRuoli", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAER_TotRuoli)

            Me.dcIIAccontoRid = New System.Data.DataColumn("IIAccontoRid", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcIIAccontoRid.MaxLength = 1
            MyBase.Columns.Add(Me.dcIIAccontoRid)

            Me.dcStatoOTPDelega = New System.Data.DataColumn("StatoOTPDelega", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoOTPDelega)

            Me.dcStatoOTPDelegaSucc = New System.Data.DataColumn("StatoOTPDelegaSucc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoOTPDelegaSucc)

            Me.dcStatoOTPRifiuto = New System.Data.DataColumn("StatoOTPRifiuto", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoOTPRifiuto)

            Me.dcStatoOTPRifiutoSucc = New System.Data.DataColumn("StatoOTPRifiutoSucc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoOTPRifiutoSucc)

            Me.dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)

            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)

            Me.dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)

            MyBase.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_601", New System.Data.DataColumn() {Me.dcKeyDic, Me.dcSys_NumArc}, True))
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

        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_601Row
            Get
                Return CType(Me.Rows(index), _740_601Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim cln As _740_601DataTable = CType(MyBase.Clone(), _740_601DataTable)

            cln.InitVars()

            Return cln
        End Function


        Public Function New_740_601Row() As _740_601Row
            Return CType(MyBase.NewRow(), _740_601Row)
        End Function

        Public Sub Remove_740_601Row(ByVal row As _740_601Row)
            MyBase.Rows.Remove(row)
        End Sub

        Public Sub Add_740_601Row(ByVal row As _740_601Row)
            MyBase.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_601Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(_740_601Row)
        End Function

        Public Function FindByKey(ByVal KeyDic As String, ByVal Sys_NumArc As String) As _740_601Row
            Return CType(MyBase.Rows.Find(New Object() {KeyDic, Sys_NumArc}), _740_601Row)
        End Function

    End Class


    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_601Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dt740_601 As _740_601DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt740_601 = CType(Me.Table, _740_601DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.FLAGColumn), dt740_601.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.FLAGColumn), Value, dt740_601.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.DatVarColumn), dt740_601.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.DatVarColumn), Value, dt740_601.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.OraVarColumn), dt740_601.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.OraVarColumn), Value, dt740_601.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.FlagEditColumn), dt740_601.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.FlagEditColumn), Value, dt740_601.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property KeyDic() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.KeyDicColumn), dt740_601.KeyDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.KeyDicColumn), Value, dt740_601.KeyDicColumn.ColumnName)
            End Set
        End Property

        Public Property KeyRagSoc() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.KeyRagSocColumn), dt740_601.KeyRagSocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.KeyRagSocColumn), Value, dt740_601.KeyRagSocColumn.ColumnName)
            End Set
        End Property

        Public Property KeyCodFis() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.KeyCodFisColumn), dt740_601.KeyCodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.KeyCodFisColumn), Value, dt740_601.KeyCodFisColumn.ColumnName)
            End Set
        End Property

        Public Property SubIns() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.SubInsColumn), dt740_601.SubInsColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.SubInsColumn), Value, dt740_601.SubInsColumn.ColumnName)
            End Set
        End Property

        Public Property C_CodReg() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.C_CodRegColumn), dt740_601.C_CodRegColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.C_CodRegColumn), Value, dt740_601.C_CodRegColumn.ColumnName)
            End Set
        End Property

        Public Property C_CodPro() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.C_CodProColumn), dt740_601.C_CodProColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.C_CodProColumn), Value, dt740_601.C_CodProColumn.ColumnName)
            End Set
        End Property

        Public Property C_CodCom() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.C_CodComColumn), dt740_601.C_CodComColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.C_CodComColumn), Value, dt740_601.C_CodComColumn.ColumnName)
            End Set
        End Property

        Public Property C_CodZon() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.C_CodZonColumn), dt740_601.C_CodZonColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.C_CodZonColumn), Value, dt740_601.C_CodZonColumn.ColumnName)
            End Set
        End Property

        Public Property KEYCAF() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.KEYCAFColumn), dt740_601.KEYCAFColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.KEYCAFColumn), Value, dt740_601.KEYCAFColumn.ColumnName)
            End Set
        End Property

        Public Property CodComRes() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.CodComResColumn), dt740_601.CodComResColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.CodComResColumn), Value, dt740_601.CodComResColumn.ColumnName)
            End Set
        End Property

        Public Property PrgForn() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.PrgFornColumn), dt740_601.PrgFornColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.PrgFornColumn), Value, dt740_601.PrgFornColumn.ColumnName)
            End Set
        End Property

        Public Property CodAnag() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.CodAnagColumn), dt740_601.CodAnagColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.CodAnagColumn), Value, dt740_601.CodAnagColumn.ColumnName)
            End Set
        End Property

        Public Property TipoDich() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_601.TipoDichColumn), dt740_601.TipoDichColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_601.TipoDichColumn), Value, dt740_601.TipoDichColumn.ColumnName)
            End Set
        End Property

        Public Property TipoDich_IRAP() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_601.TipoDich_IRAPColumn), dt740_601.TipoDich_IRAPColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_601.TipoDich_IRAPColumn), Value, dt740_601.TipoDich_IRAPColumn.ColumnName)
            End Set
        End Property

        Public Property PrgForn_IRAP() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.PrgForn_IRAPColumn), dt740_601.PrgForn_IRAPColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.PrgForn_IRAPColumn), Value, dt740_601.PrgForn_IRAPColumn.ColumnName)
            End Set
        End Property

        Public Property PrgTipoDichRed() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_601.PrgTipoDichRedColumn), dt740_601.PrgTipoDichRedColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_601.PrgTipoDichRedColumn), Value, dt740_601.PrgTipoDichRedColumn.ColumnName)
            End Set
        End Property

        Public Property ReddIrap() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_601.ReddIrapColumn), dt740_601.ReddIrapColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_601.ReddIrapColumn), Value, dt740_601.ReddIrapColumn.ColumnName)
            End Set
        End Property

        Public Property PrgTipoDichIrap() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_601.PrgTipoDichIrapColumn), dt740_601.PrgTipoDichIrapColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_601.PrgTipoDichIrapColumn), Value, dt740_601.PrgTipoDichIrapColumn.ColumnName)
            End Set
        End Property

        Public Property TipoDichSemp770() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_601.TipoDichSemp770Column), dt740_601.TipoDichSemp770Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_601.TipoDichSemp770Column), Value, dt740_601.TipoDichSemp770Column.ColumnName)
            End Set
        End Property

        Public Property CorrIntParz770() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.CorrIntParz770Column), dt740_601.CorrIntParz770Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.CorrIntParz770Column), Value, dt740_601.CorrIntParz770Column.ColumnName)
            End Set
        End Property

        Public Property TipoDichCNM() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_601.TipoDichCNMColumn), dt740_601.TipoDichCNMColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_601.TipoDichCNMColumn), Value, dt740_601.TipoDichCNMColumn.ColumnName)
            End Set
        End Property

        Public Property ImpDal() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.ImpDalColumn), dt740_601.ImpDalColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.ImpDalColumn), Value, dt740_601.ImpDalColumn.ColumnName)
            End Set
        End Property

        Public Property ImpAl() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.ImpAlColumn), dt740_601.ImpAlColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.ImpAlColumn), Value, dt740_601.ImpAlColumn.ColumnName)
            End Set
        End Property

        Public Property Simulazione() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.SimulazioneColumn), dt740_601.SimulazioneColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.SimulazioneColumn), Value, dt740_601.SimulazioneColumn.ColumnName)
            End Set
        End Property

        Public Property PrgTipoDichCNM() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_601.PrgTipoDichCNMColumn), dt740_601.PrgTipoDichCNMColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_601.PrgTipoDichCNMColumn), Value, dt740_601.PrgTipoDichCNMColumn.ColumnName)
            End Set
        End Property

        Public Property PrgForn2() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.PrgForn2Column), dt740_601.PrgForn2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.PrgForn2Column), Value, dt740_601.PrgForn2Column.ColumnName)
            End Set
        End Property

        Public Property KEYCAF_852() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.KEYCAF_852Column), dt740_601.KEYCAF_852Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.KEYCAF_852Column), Value, dt740_601.KEYCAF_852Column.ColumnName)
            End Set
        End Property

        Public Property SatoLiq() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.SatoLiqColumn), dt740_601.SatoLiqColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.SatoLiqColumn), Value, dt740_601.SatoLiqColumn.ColumnName)
            End Set
        End Property

        Public Property VariazioneCodFis() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_601.VariazioneCodFisColumn), dt740_601.VariazioneCodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_601.VariazioneCodFisColumn), Value, dt740_601.VariazioneCodFisColumn.ColumnName)
            End Set
        End Property

        Public Property CodFis() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.CodFisColumn), dt740_601.CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.CodFisColumn), Value, dt740_601.CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property ParIva() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.ParIvaColumn), dt740_601.ParIvaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.ParIvaColumn), Value, dt740_601.ParIvaColumn.ColumnName)
            End Set
        End Property

        Public Property Cognome() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.CognomeColumn), dt740_601.CognomeColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.CognomeColumn), Value, dt740_601.CognomeColumn.ColumnName)
            End Set
        End Property

        Public Property Nome() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.NomeColumn), dt740_601.NomeColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.NomeColumn), Value, dt740_601.NomeColumn.ColumnName)
            End Set
        End Property

        Public Property Sesso() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.SessoColumn), dt740_601.SessoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.SessoColumn), Value, dt740_601.SessoColumn.ColumnName)
            End Set
        End Property

        Public Property DatNas() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.DatNasColumn), dt740_601.DatNasColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.DatNasColumn), Value, dt740_601.DatNasColumn.ColumnName)
            End Set
        End Property

        Public Property CodCom() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.CodComColumn), dt740_601.CodComColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.CodComColumn), Value, dt740_601.CodComColumn.ColumnName)
            End Set
        End Property

        Public Property ComNas() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.ComNasColumn), dt740_601.ComNasColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.ComNasColumn), Value, dt740_601.ComNasColumn.ColumnName)
            End Set
        End Property

        Public Property ProNas() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.ProNasColumn), dt740_601.ProNasColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.ProNasColumn), Value, dt740_601.ProNasColumn.ColumnName)
            End Set
        End Property

        Public Property ComRes() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.ComResColumn), dt740_601.ComResColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.ComResColumn), Value, dt740_601.ComResColumn.ColumnName)
            End Set
        End Property

        Public Property ProRes() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.ProResColumn), dt740_601.ProResColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.ProResColumn), Value, dt740_601.ProResColumn.ColumnName)
            End Set
        End Property

        Public Property CapRes() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.CapResColumn), dt740_601.CapResColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.CapResColumn), Value, dt740_601.CapResColumn.ColumnName)
            End Set
        End Property

        Public Property TipoRes() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.TipoResColumn), dt740_601.TipoResColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.TipoResColumn), Value, dt740_601.TipoResColumn.ColumnName)
            End Set
        End Property

        Public Property IndRes() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.IndResColumn), dt740_601.IndResColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.IndResColumn), Value, dt740_601.IndResColumn.ColumnName)
            End Set
        End Property

        Public Property NumCivRes() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.NumCivResColumn), dt740_601.NumCivResColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.NumCivResColumn), Value, dt740_601.NumCivResColumn.ColumnName)
            End Set
        End Property

        Public Property FrazRes() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.FrazResColumn), dt740_601.FrazResColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.FrazResColumn), Value, dt740_601.FrazResColumn.ColumnName)
            End Set
        End Property

        Public Property DatVarRes() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.DatVarResColumn), dt740_601.DatVarResColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.DatVarResColumn), Value, dt740_601.DatVarResColumn.ColumnName)
            End Set
        End Property

        Public Property VarCiv() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.VarCivColumn), dt740_601.VarCivColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.VarCivColumn), Value, dt740_601.VarCivColumn.ColumnName)
            End Set
        End Property

        Public Property StaCiv() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.StaCivColumn), dt740_601.StaCivColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.StaCivColumn), Value, dt740_601.StaCivColumn.ColumnName)
            End Set
        End Property

        Public Property AccEred() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.AccEredColumn), dt740_601.AccEredColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.AccEredColumn), Value, dt740_601.AccEredColumn.ColumnName)
            End Set
        End Property

        Public Property LiqVol() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.LiqVolColumn), dt740_601.LiqVolColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.LiqVolColumn), Value, dt740_601.LiqVolColumn.ColumnName)
            End Set
        End Property

        Public Property DatVarCiv() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.DatVarCivColumn), dt740_601.DatVarCivColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.DatVarCivColumn), Value, dt740_601.DatVarCivColumn.ColumnName)
            End Set
        End Property

        Public Property DomicilioNoRes() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.DomicilioNoResColumn), dt740_601.DomicilioNoResColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.DomicilioNoResColumn), Value, dt740_601.DomicilioNoResColumn.ColumnName)
            End Set
        End Property

        Public Property VediIstruz() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.VediIstruzColumn), dt740_601.VediIstruzColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.VediIstruzColumn), Value, dt740_601.VediIstruzColumn.ColumnName)
            End Set
        End Property

        Public Property Telefono() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.TelefonoColumn), dt740_601.TelefonoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.TelefonoColumn), Value, dt740_601.TelefonoColumn.ColumnName)
            End Set
        End Property

        Public Property EMail() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.EMailColumn), dt740_601.EMailColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.EMailColumn), Value, dt740_601.EMailColumn.ColumnName)
            End Set
        End Property

        Public Property NumTelCel() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.NumTelCelColumn), dt740_601.NumTelCelColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.NumTelCelColumn), Value, dt740_601.NumTelCelColumn.ColumnName)
            End Set
        End Property

        Public Property EveNat() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_601.EveNatColumn), dt740_601.EveNatColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_601.EveNatColumn), Value, dt740_601.EveNatColumn.ColumnName)
            End Set
        End Property

        Public Property CodComFis() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.CodComFisColumn), dt740_601.CodComFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.CodComFisColumn), Value, dt740_601.CodComFisColumn.ColumnName)
            End Set
        End Property

        Public Property ComFis() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.ComFisColumn), dt740_601.ComFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.ComFisColumn), Value, dt740_601.ComFisColumn.ColumnName)
            End Set
        End Property

        Public Property ProFis() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.ProFisColumn), dt740_601.ProFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.ProFisColumn), Value, dt740_601.ProFisColumn.ColumnName)
            End Set
        End Property

        Public Property FusioneComuniOld() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.FusioneComuniOldColumn), dt740_601.FusioneComuniOldColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.FusioneComuniOldColumn), Value, dt740_601.FusioneComuniOldColumn.ColumnName)
            End Set
        End Property

        Public Property CodReg() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.CodRegColumn), dt740_601.CodRegColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.CodRegColumn), Value, dt740_601.CodRegColumn.ColumnName)
            End Set
        End Property

        Public Property DesReg() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.DesRegColumn), dt740_601.DesRegColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.DesRegColumn), Value, dt740_601.DesRegColumn.ColumnName)
            End Set
        End Property

        Public Property CodComFis2() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.CodComFis2Column), dt740_601.CodComFis2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.CodComFis2Column), Value, dt740_601.CodComFis2Column.ColumnName)
            End Set
        End Property

        Public Property ComFis2() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.ComFis2Column), dt740_601.ComFis2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.ComFis2Column), Value, dt740_601.ComFis2Column.ColumnName)
            End Set
        End Property

        Public Property ProFis2() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.ProFis2Column), dt740_601.ProFis2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.ProFis2Column), Value, dt740_601.ProFis2Column.ColumnName)
            End Set
        End Property

        Public Property FusioneComuni() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.FusioneComuniColumn), dt740_601.FusioneComuniColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.FusioneComuniColumn), Value, dt740_601.FusioneComuniColumn.ColumnName)
            End Set
        End Property

        Public Property BarCas1() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.BarCas1Column), dt740_601.BarCas1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.BarCas1Column), Value, dt740_601.BarCas1Column.ColumnName)
            End Set
        End Property

        Public Property BarCas2() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.BarCas2Column), dt740_601.BarCas2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.BarCas2Column), Value, dt740_601.BarCas2Column.ColumnName)
            End Set
        End Property

        Public Property FisEst() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.FisEstColumn), dt740_601.FisEstColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.FisEstColumn), Value, dt740_601.FisEstColumn.ColumnName)
            End Set
        End Property

        Public Property StatoFed() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.StatoFedColumn), dt740_601.StatoFedColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.StatoFedColumn), Value, dt740_601.StatoFedColumn.ColumnName)
            End Set
        End Property

        Public Property StaEst() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.StaEstColumn), dt740_601.StaEstColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.StaEstColumn), Value, dt740_601.StaEstColumn.ColumnName)
            End Set
        End Property

        Public Property CodEst() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.CodEstColumn), dt740_601.CodEstColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.CodEstColumn), Value, dt740_601.CodEstColumn.ColumnName)
            End Set
        End Property

        Public Property ComEst() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.ComEstColumn), dt740_601.ComEstColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.ComEstColumn), Value, dt740_601.ComEstColumn.ColumnName)
            End Set
        End Property

        Public Property IndEst() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.IndEstColumn), dt740_601.IndEstColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.IndEstColumn), Value, dt740_601.IndEstColumn.ColumnName)
            End Set
        End Property

        Public Property NonResSchumi() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.NonResSchumiColumn), dt740_601.NonResSchumiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.NonResSchumiColumn), Value, dt740_601.NonResSchumiColumn.ColumnName)
            End Set
        End Property

        Public Property TipoApp() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.TipoAppColumn), dt740_601.TipoAppColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.TipoAppColumn), Value, dt740_601.TipoAppColumn.ColumnName)
            End Set
        End Property

        Public Property RifInt() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.RifIntColumn), dt740_601.RifIntColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.RifIntColumn), Value, dt740_601.RifIntColumn.ColumnName)
            End Set
        End Property

        Public Property RifConv() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_601.RifConvColumn), dt740_601.RifConvColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_601.RifConvColumn), Value, dt740_601.RifConvColumn.ColumnName)
            End Set
        End Property

        Public Property NonInviareMail() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.NonInviareMailColumn), dt740_601.NonInviareMailColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.NonInviareMailColumn), Value, dt740_601.NonInviareMailColumn.ColumnName)
            End Set
        End Property

        Public Property MailInviataLaser() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.MailInviataLaserColumn), dt740_601.MailInviataLaserColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.MailInviataLaserColumn), Value, dt740_601.MailInviataLaserColumn.ColumnName)
            End Set
        End Property

        Public Property MailInviataRiep() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.MailInviataRiepColumn), dt740_601.MailInviataRiepColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.MailInviataRiepColumn), Value, dt740_601.MailInviataRiepColumn.ColumnName)
            End Set
        End Property

        Public Property MailInviataImpTel() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.MailInviataImpTelColumn), dt740_601.MailInviataImpTelColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.MailInviataImpTelColumn), Value, dt740_601.MailInviataImpTelColumn.ColumnName)
            End Set
        End Property

        Public Property MailInviataSaldoAcc() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.MailInviataSaldoAccColumn), dt740_601.MailInviataSaldoAccColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.MailInviataSaldoAccColumn), Value, dt740_601.MailInviataSaldoAccColumn.ColumnName)
            End Set
        End Property

        Public Property MailInviataIIAcc() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.MailInviataIIAccColumn), dt740_601.MailInviataIIAccColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.MailInviataIIAccColumn), Value, dt740_601.MailInviataIIAccColumn.ColumnName)
            End Set
        End Property

        Public Property MailInviataCirc() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.MailInviataCircColumn), dt740_601.MailInviataCircColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.MailInviataCircColumn), Value, dt740_601.MailInviataCircColumn.ColumnName)
            End Set
        End Property

        Public Property MailInviataRivIvs() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.MailInviataRivIvsColumn), dt740_601.MailInviataRivIvsColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.MailInviataRivIvsColumn), Value, dt740_601.MailInviataRivIvsColumn.ColumnName)
            End Set
        End Property

        Public Property MailImpTel58() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.MailImpTel58Column), dt740_601.MailImpTel58Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.MailImpTel58Column), Value, dt740_601.MailImpTel58Column.ColumnName)
            End Set
        End Property

        Public Property MailInvVersamenti() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.MailInvVersamentiColumn), dt740_601.MailInvVersamentiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.MailInvVersamentiColumn), Value, dt740_601.MailInvVersamentiColumn.ColumnName)
            End Set
        End Property

        Public Property MailInviataVer() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.MailInviataVerColumn), dt740_601.MailInviataVerColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.MailInviataVerColumn), Value, dt740_601.MailInviataVerColumn.ColumnName)
            End Set
        End Property

        Public Property MailInviataContrIVS() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.MailInviataContrIVSColumn), dt740_601.MailInviataContrIVSColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.MailInviataContrIVSColumn), Value, dt740_601.MailInviataContrIVSColumn.ColumnName)
            End Set
        End Property

        Public Property MailInvImpFamAzCon() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.MailInvImpFamAzConColumn), dt740_601.MailInvImpFamAzConColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.MailInvImpFamAzConColumn), Value, dt740_601.MailInvImpFamAzConColumn.ColumnName)
            End Set
        End Property

        Public Property MailInviataVers() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.MailInviataVersColumn), dt740_601.MailInviataVersColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.MailInviataVersColumn), Value, dt740_601.MailInviataVersColumn.ColumnName)
            End Set
        End Property

        Public Property MailInviataProConv() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.MailInviataProConvColumn), dt740_601.MailInviataProConvColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.MailInviataProConvColumn), Value, dt740_601.MailInviataProConvColumn.ColumnName)
            End Set
        End Property

        Public Property SimulazioneSecca() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.SimulazioneSeccaColumn), dt740_601.SimulazioneSeccaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.SimulazioneSeccaColumn), Value, dt740_601.SimulazioneSeccaColumn.ColumnName)
            End Set
        End Property

        Public Property Provenienza() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_601.ProvenienzaColumn), dt740_601.ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_601.ProvenienzaColumn), Value, dt740_601.ProvenienzaColumn.ColumnName)
            End Set
        End Property

        Public Property CollImmobiliDis() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.CollImmobiliDisColumn), dt740_601.CollImmobiliDisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.CollImmobiliDisColumn), Value, dt740_601.CollImmobiliDisColumn.ColumnName)
            End Set
        End Property

        Public Property ImmSeqEse() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.ImmSeqEseColumn), dt740_601.ImmSeqEseColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.ImmSeqEseColumn), Value, dt740_601.ImmSeqEseColumn.ColumnName)
            End Set
        End Property

        Public Property CessAtt() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.CessAttColumn), dt740_601.CessAttColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.CessAttColumn), Value, dt740_601.CessAttColumn.ColumnName)
            End Set
        End Property

        Public Property EreditaSeq() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.EreditaSeqColumn), dt740_601.EreditaSeqColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.EreditaSeqColumn), Value, dt740_601.EreditaSeqColumn.ColumnName)
            End Set
        End Property

        Public Property CodEstContr() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.CodEstContrColumn), dt740_601.CodEstContrColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.CodEstContrColumn), Value, dt740_601.CodEstContrColumn.ColumnName)
            End Set
        End Property

        Public Property StatoTelDich() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_601.StatoTelDichColumn), dt740_601.StatoTelDichColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_601.StatoTelDichColumn), Value, dt740_601.StatoTelDichColumn.ColumnName)
            End Set
        End Property

        Public Property StatoTelDich258() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_601.StatoTelDich258Column), dt740_601.StatoTelDich258Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_601.StatoTelDich258Column), Value, dt740_601.StatoTelDich258Column.ColumnName)
            End Set
        End Property

        Public Property CodCafCassFisc() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.CodCafCassFiscColumn), dt740_601.CodCafCassFiscColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.CodCafCassFiscColumn), Value, dt740_601.CodCafCassFiscColumn.ColumnName)
            End Set
        End Property

        Public Property StatoOTPImpTelRedd() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_601.StatoOTPImpTelReddColumn), dt740_601.StatoOTPImpTelReddColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_601.StatoOTPImpTelReddColumn), Value, dt740_601.StatoOTPImpTelReddColumn.ColumnName)
            End Set
        End Property

        Public Property StatoOTPImpTel258() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_601.StatoOTPImpTel258Column), dt740_601.StatoOTPImpTel258Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_601.StatoOTPImpTel258Column), Value, dt740_601.StatoOTPImpTel258Column.ColumnName)
            End Set
        End Property

        Public Property StatoOTPImpFam() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_601.StatoOTPImpFamColumn), dt740_601.StatoOTPImpFamColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_601.StatoOTPImpFamColumn), Value, dt740_601.StatoOTPImpFamColumn.ColumnName)
            End Set
        End Property

        Public Property StatoOTPAzCon() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_601.StatoOTPAzConColumn), dt740_601.StatoOTPAzConColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_601.StatoOTPAzConColumn), Value, dt740_601.StatoOTPAzConColumn.ColumnName)
            End Set
        End Property

        Public Property StatoOTPAutOneri() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_601.StatoOTPAutOneriColumn), dt740_601.StatoOTPAutOneriColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_601.StatoOTPAutOneriColumn), Value, dt740_601.StatoOTPAutOneriColumn.ColumnName)
            End Set
        End Property

        Public Property StatoOTPAutFamCar() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_601.StatoOTPAutFamCarColumn), dt740_601.StatoOTPAutFamCarColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_601.StatoOTPAutFamCarColumn), Value, dt740_601.StatoOTPAutFamCarColumn.ColumnName)
            End Set
        End Property

        Public Property RidAccAttCess() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.RidAccAttCessColumn), dt740_601.RidAccAttCessColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.RidAccAttCessColumn), Value, dt740_601.RidAccAttCessColumn.ColumnName)
            End Set
        End Property

        Public Property DichAgg730() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.DichAgg730Column), dt740_601.DichAgg730Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.DichAgg730Column), Value, dt740_601.DichAgg730Column.ColumnName)
            End Set
        End Property

        Public Property AER_DatScaricamento() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.AER_DatScaricamentoColumn), dt740_601.AER_DatScaricamentoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.AER_DatScaricamentoColumn), Value, dt740_601.AER_DatScaricamentoColumn.ColumnName)
            End Set
        End Property

        Public Property AER_TotRuoli() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_601.AER_TotRuoliColumn), dt740_601.AER_TotRuoliColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_601.AER_TotRuoliColumn), Value, dt740_601.AER_TotRuoliColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AER_TotRuoli(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_601.AER_TotRuoliColumn), dt740_601.AER_TotRuoliColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IIAccontoRid() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.IIAccontoRidColumn), dt740_601.IIAccontoRidColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.IIAccontoRidColumn), Value, dt740_601.IIAccontoRidColumn.ColumnName)
            End Set
        End Property

        Public Property StatoOTPDelega() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_601.StatoOTPDelegaColumn), dt740_601.StatoOTPDelegaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_601.StatoOTPDelegaColumn), Value, dt740_601.StatoOTPDelegaColumn.ColumnName)
            End Set
        End Property

        Public Property StatoOTPDelegaSucc() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_601.StatoOTPDelegaSuccColumn), dt740_601.StatoOTPDelegaSuccColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_601.StatoOTPDelegaSuccColumn), Value, dt740_601.StatoOTPDelegaSuccColumn.ColumnName)
            End Set
        End Property

        Public Property StatoOTPRifiuto() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_601.StatoOTPRifiutoColumn), dt740_601.StatoOTPRifiutoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_601.StatoOTPRifiutoColumn), Value, dt740_601.StatoOTPRifiutoColumn.ColumnName)
            End Set
        End Property

        Public Property StatoOTPRifiutoSucc() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_601.StatoOTPRifiutoSuccColumn), dt740_601.StatoOTPRifiutoSuccColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_601.StatoOTPRifiutoSuccColumn), Value, dt740_601.StatoOTPRifiutoSuccColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(dt740_601.Sys_NumArcColumn), dt740_601.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_601.Sys_NumArcColumn), Value, dt740_601.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Int32
            Get
                Return Me.GetFieldInt(Me(dt740_601.Sys_IdentityColumn), dt740_601.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                Me.SetField(Me(dt740_601.Sys_IdentityColumn), Value, dt740_601.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Int32
            Get
                Return Me.GetFieldInt(Me(dt740_601.Sys_NumDicColumn), dt740_601.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                Me.SetField(Me(dt740_601.Sys_NumDicColumn), Value, dt740_601.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
