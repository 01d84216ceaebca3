Imports System
Imports System.Data
Imports System.Runtime.Serialization

<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_244
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Private dt740_244 As _740_244DataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As  _
            SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", _
            GetType(String)), String)
        If Not strSchema Is Nothing Then
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New Xml.XmlTextReader(New IO.StringReader(strSchema)))
            If Not ds.Tables("740_244") Is Nothing Then
                Tables.Add(New _740_244DataTable(ds.Tables("740_244")))
            End If
            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints
            Merge(ds, False, MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If
        GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()
        dt740_244 = CType(Tables("740_244"), _740_244DataTable)
        If Not dt740_244 Is Nothing Then dt740_244.InitVars()
    End Sub

    Private Sub InitClass()
        DataSetName = "ds740_244"
        EnforceConstraints = True

        dt740_244 = New _740_244DataTable()
        Tables.Add(dt740_244)
    End Sub
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    Public Overloads Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        For Each dt As DataTable In Tables
            If dt.GetType = objtype Then Return CType(dt, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _740_244() As _740_244DataTable
        Get
            Return dt740_244
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_244 = CType(MyBase.Clone(), ds740_244)
        cln.InitVars()
        Return cln
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_244DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcForzaDati As DataColumn
        Private dcRicavi_Tot As DataColumn
        Private dcRicavi As DataColumn
        Private dcAltriProv_DiCui As DataColumn
        Private dcAltriProv_Ricavi As DataColumn
        Private dcAltriProv As DataColumn
        Private dcLavInterni As DataColumn
        Private dcRecTreTer As DataColumn
        Private dcAltriProvPosFab As DataColumn
        Private dcAltriProvPos As DataColumn
        Private dcAltriProvPosTot As DataColumn
        Private dcEsIniOpere As DataColumn
        Private dcRimFinOpere As DataColumn
        Private dcEsIniMerci_TotTot As DataColumn
        Private dcAggi As DataColumn
        Private dcEsistenzeIniAggi As DataColumn
        Private dcRimanenzeFinAggi As DataColumn
        Private dcCostiAggi As DataColumn
        Private dcEsIniMerci_Tot As DataColumn
        Private dcRimFinMerci_TotTot As DataColumn
        Private dcRimFinMerci_Tot As DataColumn
        Private dcTotCostiMaterie As DataColumn
        Private dcCostiMaterie As DataColumn
        Private dcTotBeniDistr As DataColumn
        Private dcCostiServizi As DataColumn
        Private dcTotCostoServizi As DataColumn
        Private dcSpeAcqMerciR2 As DataColumn
        Private dcSpeAcqServizi As DataColumn
        Private dcQuoteFam As DataColumn
        Private dcAltriCostiServCalc As DataColumn
        Private dcCanoniImmo As DataColumn
        Private dcLocNoFin As DataColumn
        Private dcCanoni As DataColumn
        Private dcAltriCostiBeniTerzi As DataColumn
        Private dcCostoGodi As DataColumn
        Private dcSpeseLavDipR2 As DataColumn
        Private dcSpeseLavDipR4 As DataColumn
        Private dcContrAmmSoci As DataColumn
        Private dcSpeTrasCorr As DataColumn
        Private dcSpeseLavDipR1a As DataColumn
        Private dcSpeseLavDip As DataColumn
        Private dcSpeseBeni516 As DataColumn
        Private dcAmmBeniStrum As DataColumn
        Private dcQuoAmm As DataColumn
        Private dcQuoAmmSpe As DataColumn
        Private dcAccantonamentiR1a As DataColumn
        Private dcDiCuiEsclCred As DataColumn
        Private dcDiCuiPerdCred As DataColumn
        Private dcOneriDiversi As DataColumn
        Private dcAltriCompNegDiCui As DataColumn
        Private dcGestioneFinCalc As DataColumn
        Private dcInteressiFinCalc As DataColumn
        Private dcReddito As DataColumn
        Private dcQuadratura As DataColumn
        Private dcValBeniStr As DataColumn
        Private dcBeniLocFin As DataColumn
        Private dcAltriBeniStrum As DataColumn
        Private dcCompPosZ901 As DataColumn
        Private dcCompPosZ902 As DataColumn
        Private dcCompPosZ903 As DataColumn
        Private dcCompPosZ904 As DataColumn
        Private dcBeniAggFissoDistr As DataColumn
        Private dcMaggFiscali As DataColumn
        Private dcTrasfAzienda As DataColumn
        Private dcMinusvRistr As DataColumn
        Private dcAccTFR As DataColumn
        Private dcOneriTasse As DataColumn
        Private dcFlagComp As DataColumn
        Private dcEsenteIva As DataColumn
        Private dcVolAff As DataColumn
        Private dcAltreOp As DataColumn
        Private dcIva As DataColumn
        Private dcIvaDiCuiAnniPrec As DataColumn
        Private dcIvaDiCuiAnnoCorr As DataColumn
        Private dcIvaIntrattenimento As DataColumn
        Private dcAltraIva As DataColumn
        Private dcF32_StudiB As DataColumn
        Private dcF35_StudiC As DataColumn
        Private dcSplitPayment As DataColumn
        Private dcTotCompPosNeg As DataColumn
        Private dcOneriTasse_Flag As DataColumn
        Private dcDiCuiEsclCred_Flag As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn


        Friend Sub New()
            MyBase.New("740_244")
            InitClass()
            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs="daltadex"
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs="daltadex"
        End Sub

        Friend Sub InitVars()
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadreDic = Columns("ChiavePadreDic")
            dcChiavePadreCustom = Columns("ChiavePadreCustom")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcForzaDati = Columns("ForzaDati")
            dcRicavi_Tot = Columns("Ricavi_Tot")
            dcRicavi = Columns("Ricavi")
            dcAltriProv_DiCui = Columns("AltriProv_DiCui")
            dcAltriProv_Ricavi = Columns("AltriProv_Ricavi")
            dcAltriProv = Columns("AltriProv")
            dcLavInterni = Columns("LavInterni")
            dcRecTreTer = Columns("RecTreTer")
            dcAltriProvPosFab = Columns("AltriProvPosFab")
            dcAltriProvPos = Columns("AltriProvPos")
            dcAltriProvPosTot = Columns("AltriProvPosTot")
            dcEsIniOpere = Columns("EsIniOpere")
            dcRimFinOpere = Columns("RimFinOpere")
            dcEsIniMerci_TotTot = Columns("EsIniMerci_TotTot")
            dcAggi = Columns("Aggi")
            dcEsistenzeIniAggi = Columns("EsistenzeIniAggi")
            dcRimanenzeFinAggi = Columns("RimanenzeFinAggi")
            dcCostiAggi = Columns("CostiAggi")
            dcEsIniMerci_Tot = Columns("EsIniMerci_Tot")
            dcRimFinMerci_TotTot = Columns("RimFinMerci_TotTot")
            dcRimFinMerci_Tot = Columns("RimFinMerci_Tot")
            dcTotCostiMaterie = Columns("TotCostiMaterie")
            dcCostiMaterie = Columns("CostiMaterie")
            dcTotBeniDistr = Columns("TotBeniDistr")
            dcCostiServizi = Columns("CostiServizi")
            dcTotCostoServizi = Columns("TotCostoServizi")
            dcSpeAcqMerciR2 = Columns("SpeAcqMerciR2")
            dcSpeAcqServizi = Columns("SpeAcqServizi")
            dcQuoteFam = Columns("QuoteFam")
            dcAltriCostiServCalc = Columns("AltriCostiServCalc")
            dcCanoniImmo = Columns("CanoniImmo")
            dcLocNoFin = Columns("LocNoFin")
            dcCanoni = Columns("Canoni")
            dcAltriCostiBeniTerzi = Columns("AltriCostiBeniTerzi")
            dcCostoGodi = Columns("CostoGodi")
            dcSpeseLavDipR2 = Columns("SpeseLavDipR2")
            dcSpeseLavDipR4 = Columns("SpeseLavDipR4")
            dcContrAmmSoci = Columns("ContrAmmSoci")
            dcSpeTrasCorr = Columns("SpeTrasCorr")
            dcSpeseLavDipR1a = Columns("SpeseLavDipR1a")
            dcSpeseLavDip = Columns("SpeseLavDip")
            dcSpeseBeni516 = Columns("SpeseBeni516")
            dcAmmBeniStrum = Columns("AmmBeniStrum")
            dcQuoAmm = Columns("QuoAmm")
            dcQuoAmmSpe = Columns("QuoAmmSpe")
            dcAccantonamentiR1a = Columns("AccantonamentiR1a")
            dcDiCuiEsclCred = Columns("DiCuiEsclCred")
            dcDiCuiPerdCred = Columns("DiCuiPerdCred")
            dcOneriDiversi = Columns("OneriDiversi")
            dcAltriCompNegDiCui = Columns("AltriCompNegDiCui")
            dcGestioneFinCalc = Columns("GestioneFinCalc")
            dcInteressiFinCalc = Columns("InteressiFinCalc")
            dcReddito = Columns("Reddito")
            dcQuadratura = Columns("Quadratura")
            dcValBeniStr = Columns("ValBeniStr")
            dcBeniLocFin = Columns("BeniLocFin")
            dcAltriBeniStrum = Columns("AltriBeniStrum")
            dcCompPosZ901 = Columns("CompPosZ901")
            dcCompPosZ902 = Columns("CompPosZ902")
            dcCompPosZ903 = Columns("CompPosZ903")
            dcCompPosZ904 = Columns("CompPosZ904")
            dcBeniAggFissoDistr = Columns("BeniAggFissoDistr")
            dcMaggFiscali = Columns("MaggFiscali")
            dcTrasfAzienda = Columns("TrasfAzienda")
            dcMinusvRistr = Columns("MinusvRistr")
            dcAccTFR = Columns("AccTFR")
            dcOneriTasse = Columns("OneriTasse")
            dcFlagComp = Columns("FlagComp")
            dcEsenteIva = Columns("EsenteIva")
            dcVolAff = Columns("VolAff")
            dcAltreOp = Columns("AltreOp")
            dcIva = Columns("Iva")
            dcIvaDiCuiAnniPrec = Columns("IvaDiCuiAnniPrec")
            dcIvaDiCuiAnnoCorr = Columns("IvaDiCuiAnnoCorr")
            dcIvaIntrattenimento = Columns("IvaIntrattenimento")
            dcAltraIva = Columns("AltraIva")
            dcF32_StudiB = Columns("F32_StudiB")
            dcF35_StudiC = Columns("F35_StudiC")
            dcSplitPayment = Columns("SplitPayment")
            dcTotCompPosNeg = Columns("TotCompPosNeg")
            dcOneriTasse_Flag = Columns("OneriTasse_Flag")
            dcDiCuiEsclCred_Flag = Columns("DiCuiEsclCred_Flag")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            dcFLAG = New System.Data.DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)
            dcDatVar = New System.Data.DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)
            dcOraVar = New System.Data.DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)
            dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New System.Data.DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New System.Data.DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)
            dcForzaDati = New System.Data.DataColumn("ForzaDati", GetType(String), Nothing, System.Data.MappingType.Element)
            dcForzaDati.MaxLength = 1
            Me.Columns.Add(dcForzaDati)
            dcRicavi_Tot = New System.Data.DataColumn("Ricavi_Tot", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRicavi_Tot)
            dcRicavi = New System.Data.DataColumn("Ricavi", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRicavi)
            dcAltriProv_DiCui = New System.Data.DataColumn("AltriProv_DiCui", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAltriProv_DiCui)
            dcAltriProv_Ricavi = New System.Data.DataColumn("AltriProv_Ricavi", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAltriProv_Ricavi)
            dcAltriProv = New System.Data.DataColumn("AltriProv", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAltriProv)
            dcLavInterni = New System.Data.DataColumn("LavInterni", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLavInterni)
            dcRecTreTer = New System.Data.DataColumn("RecTreTer", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRecTreTer)
            dcAltriProvPosFab = New System.Data.DataColumn("AltriProvPosFab", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAltriProvPosFab)
            dcAltriProvPos = New System.Data.DataColumn("AltriProvPos", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAltriProvPos)
            dcAltriProvPosTot = New System.Data.DataColumn("AltriProvPosTot", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAltriProvPosTot)
            dcEsIniOpere = New System.Data.DataColumn("EsIniOpere", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcEsIniOpere)
            dcRimFinOpere = New System.Data.DataColumn("RimFinOpere", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRimFinOpere)
            dcEsIniMerci_TotTot = New System.Data.DataColumn("EsIniMerci_TotTot", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcEsIniMerci_TotTot)
            dcAggi = New System.Data.DataColumn("Aggi", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAggi)
            dcEsistenzeIniAggi = New System.Data.DataColumn("EsistenzeIniAggi", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcEsistenzeIniAggi)
            dcRimanenzeFinAggi = New System.Data.DataColumn("RimanenzeFinAggi", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRimanenzeFinAggi)
            dcCostiAggi = New System.Data.DataColumn("CostiAggi", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCostiAggi)
            dcEsIniMerci_Tot = New System.Data.DataColumn("EsIniMerci_Tot", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcEsIniMerci_Tot)
            dcRimFinMerci_TotTot = New System.Data.DataColumn("RimFinMerci_TotTot", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRimFinMerci_TotTot)
            dcRimFinMerci_Tot = New System.Data.DataColumn("RimFinMerci_Tot", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRimFinMerci_Tot)
            dcTotCostiMaterie = New System.Data.DataColumn("TotCostiMaterie", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotCostiMaterie)
            dcCostiMaterie = New System.Data.DataColumn("CostiMaterie", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCostiMaterie)
            dcTotBeniDistr = New System.Data.DataColumn("TotBeniDistr", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotBeniDistr)
            dcCostiServizi = New System.Data.DataColumn("CostiServizi", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCostiServizi)
            dcTotCostoServizi = New System.Data.DataColumn("TotCostoServizi", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotCostoServizi)
            dcSpeAcqMerciR2 = New System.Data.DataColumn("SpeAcqMerciR2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpeAcqMerciR2)
            dcSpeAcqServizi = New System.Data.DataColumn("SpeAcqServizi", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpeAcqServizi)
            dcQuoteFam = New System.Data.DataColumn("QuoteFam", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcQuoteFam)
            dcAltriCostiServCalc = New System.Data.DataColumn("AltriCostiServCalc", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAltriCostiServCalc)
            dcCanoniImmo = New System.Data.DataColumn("CanoniImmo", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCanoniImmo)
            dcLocNoFin = New System.Data.DataColumn("LocNoFin", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLocNoFin)
            dcCanoni = New System.Data.DataColumn("Canoni", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCanoni)
            dcAltriCostiBeniTerzi = New System.Data.DataColumn("AltriCostiBeniTerzi", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAltriCostiBeniTerzi)
            dcCostoGodi = New System.Data.DataColumn("CostoGodi", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCostoGodi)
            dcSpeseLavDipR2 = New System.Data.DataColumn("SpeseLavDipR2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpeseLavDipR2)
            dcSpeseLavDipR4 = New System.Data.DataColumn("SpeseLavDipR4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpeseLavDipR4)
            dcContrAmmSoci = New System.Data.DataColumn("ContrAmmSoci", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcContrAmmSoci)
            dcSpeTrasCorr = New System.Data.DataColumn("SpeTrasCorr", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpeTrasCorr)
            dcSpeseLavDipR1a = New System.Data.DataColumn("SpeseLavDipR1a", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpeseLavDipR1a)
            dcSpeseLavDip = New System.Data.DataColumn("SpeseLavDip", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpeseLavDip)
            dcSpeseBeni516 = New System.Data.DataColumn("SpeseBeni516", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpeseBeni516)
            dcAmmBeniStrum = New System.Data.DataColumn("AmmBeniStrum", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAmmBeniStrum)
            dcQuoAmm = New System.Data.DataColumn("QuoAmm", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcQuoAmm)
            dcQuoAmmSpe = New System.Data.DataColumn("QuoAmmSpe", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcQuoAmmSpe)
            dcAccantonamentiR1a = New System.Data.DataColumn("AccantonamentiR1a", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAccantonamentiR1a)
            dcDiCuiEsclCred = New System.Data.DataColumn("DiCuiEsclCred", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDiCuiEsclCred)
            dcDiCuiPerdCred = New System.Data.DataColumn("DiCuiPerdCred", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDiCuiPerdCred)
            dcOneriDiversi = New System.Data.DataColumn("OneriDiversi", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcOneriDiversi)
            dcAltriCompNegDiCui = New System.Data.DataColumn("AltriCompNegDiCui", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAltriCompNegDiCui)
            dcGestioneFinCalc = New System.Data.DataColumn("GestioneFinCalc", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGestioneFinCalc)
            dcInteressiFinCalc = New System.Data.DataColumn("InteressiFinCalc", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcInteressiFinCalc)
            dcReddito = New System.Data.DataColumn("Reddito", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddito)
            dcQuadratura = New System.Data.DataColumn("Quadratura", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcQuadratura)
            dcValBeniStr = New System.Data.DataColumn("ValBeniStr", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcValBeniStr)
            dcBeniLocFin = New System.Data.DataColumn("BeniLocFin", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcBeniLocFin)
            dcAltriBeniStrum = New System.Data.DataColumn("AltriBeniStrum", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAltriBeniStrum)
            dcCompPosZ901 = New System.Data.DataColumn("CompPosZ901", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCompPosZ901)
            dcCompPosZ902 = New System.Data.DataColumn("CompPosZ902", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCompPosZ902)
            dcCompPosZ903 = New System.Data.DataColumn("CompPosZ903", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCompPosZ903)
            dcCompPosZ904 = New System.Data.DataColumn("CompPosZ904", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCompPosZ904)
            dcBeniAggFissoDistr = New System.Data.DataColumn("BeniAggFissoDistr", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcBeniAggFissoDistr)
            dcMaggFiscali = New System.Data.DataColumn("MaggFiscali", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcMaggFiscali)
            dcTrasfAzienda = New System.Data.DataColumn("TrasfAzienda", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTrasfAzienda)
            dcMinusvRistr = New System.Data.DataColumn("MinusvRistr", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcMinusvRistr)
            dcAccTFR = New System.Data.DataColumn("AccTFR", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAccTFR)
            dcOneriTasse = New System.Data.DataColumn("OneriTasse", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcOneriTasse)
            dcFlagComp = New System.Data.DataColumn("FlagComp", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFlagComp.MaxLength = 1
            Me.Columns.Add(dcFlagComp)
            dcEsenteIva = New System.Data.DataColumn("EsenteIva", GetType(String), Nothing, System.Data.MappingType.Element)
            dcEsenteIva.MaxLength = 1
            Me.Columns.Add(dcEsenteIva)
            dcVolAff = New System.Data.DataColumn("VolAff", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVolAff)
            dcAltreOp = New System.Data.DataColumn("AltreOp", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAltreOp)
            dcIva = New System.Data.DataColumn("Iva", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIva)
            dcIvaDiCuiAnniPrec = New System.Data.DataColumn("IvaDiCuiAnniPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIvaDiCuiAnniPrec)
            dcIvaDiCuiAnnoCorr = New System.Data.DataColumn("IvaDiCuiAnnoCorr", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIvaDiCuiAnnoCorr)
            dcIvaIntrattenimento = New System.Data.DataColumn("IvaIntrattenimento", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIvaIntrattenimento)
            dcAltraIva = New System.Data.DataColumn("AltraIva", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAltraIva)
            dcF32_StudiB = New System.Data.DataColumn("F32_StudiB", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF32_StudiB)
            dcF35_StudiC = New System.Data.DataColumn("F35_StudiC", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF35_StudiC)
            dcSplitPayment = New System.Data.DataColumn("SplitPayment", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSplitPayment)
            dcTotCompPosNeg = New System.Data.DataColumn("TotCompPosNeg", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotCompPosNeg)
            dcOneriTasse_Flag = New System.Data.DataColumn("OneriTasse_Flag", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcOneriTasse_Flag)
            dcDiCuiEsclCred_Flag = New System.Data.DataColumn("DiCuiEsclCred_Flag", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDiCuiEsclCred_Flag)
            dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)
            dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)
            dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(dcSys_NumDic)
            Constraints.Add(New UniqueConstraint("Uqc740_244", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc}, True))
        End Sub

        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return dcDatVar
            End Get
        End Property
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return dcOraVar
            End Get
        End Property
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property
        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return dcChiavePadreDic
            End Get
        End Property
        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return dcChiavePadreCustom
            End Get
        End Property
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property
        Public ReadOnly Property ForzaDatiColumn() As DataColumn
            Get
                Return dcForzaDati
            End Get
        End Property
        Public ReadOnly Property Ricavi_TotColumn() As DataColumn
            Get
                Return dcRicavi_Tot
            End Get
        End Property
        Public ReadOnly Property RicaviColumn() As DataColumn
            Get
                Return dcRicavi
            End Get
        End Property
        Public ReadOnly Property AltriProv_DiCuiColumn() As DataColumn
            Get
                Return dcAltriProv_DiCui
            End Get
        End Property
        Public ReadOnly Property AltriProv_RicaviColumn() As DataColumn
            Get
                Return dcAltriProv_Ricavi
            End Get
        End Property
        Public ReadOnly Property AltriProvColumn() As DataColumn
            Get
                Return dcAltriProv
            End Get
        End Property
        Public ReadOnly Property LavInterniColumn() As DataColumn
            Get
                Return dcLavInterni
            End Get
        End Property
        Public ReadOnly Property RecTreTerColumn() As DataColumn
            Get
                Return dcRecTreTer
            End Get
        End Property
        Public ReadOnly Property AltriProvPosFabColumn() As DataColumn
            Get
                Return dcAltriProvPosFab
            End Get
        End Property
        Public ReadOnly Property AltriProvPosColumn() As DataColumn
            Get
                Return dcAltriProvPos
            End Get
        End Property
        Public ReadOnly Property AltriProvPosTotColumn() As DataColumn
            Get
                Return dcAltriProvPosTot
            End Get
        End Property
        Public ReadOnly Property EsIniOpereColumn() As DataColumn
            Get
                Return dcEsIniOpere
            End Get
        End Property
        Public ReadOnly Property RimFinOpereColumn() As DataColumn
            Get
                Return dcRimFinOpere
            End Get
        End Property
        Public ReadOnly Property EsIniMerci_TotTotColumn() As DataColumn
            Get
                Return dcEsIniMerci_TotTot
            End Get
        End Property
        Public ReadOnly Property AggiColumn() As DataColumn
            Get
                Return dcAggi
            End Get
        End Property
        Public ReadOnly Property EsistenzeIniAggiColumn() As DataColumn
            Get
                Return dcEsistenzeIniAggi
            End Get
        End Property
        Public ReadOnly Property RimanenzeFinAggiColumn() As DataColumn
            Get
                Return dcRimanenzeFinAggi
            End Get
        End Property
        Public ReadOnly Property CostiAggiColumn() As DataColumn
            Get
                Return dcCostiAggi
            End Get
        End Property
        Public ReadOnly Property EsIniMerci_TotColumn() As DataColumn
            Get
                Return dcEsIniMerci_Tot
            End Get
        End Property
        Public ReadOnly Property RimFinMerci_TotTotColumn() As DataColumn
            Get
                Return dcRimFinMerci_TotTot
            End Get
        End Property
        Public ReadOnly Property RimFinMerci_TotColumn() As DataColumn
            Get
                Return dcRimFinMerci_Tot
            End Get
        End Property
        Public ReadOnly Property TotCostiMaterieColumn() As DataColumn
            Get
                Return dcTotCostiMaterie
            End Get
        End Property
        Public ReadOnly Property CostiMaterieColumn() As DataColumn
            Get
                Return dcCostiMaterie
            End Get
        End Property
        Public ReadOnly Property TotBeniDistrColumn() As DataColumn
            Get
                Return dcTotBeniDistr
            End Get
        End Property
        Public ReadOnly Property CostiServiziColumn() As DataColumn
            Get
                Return dcCostiServizi
            End Get
        End Property
        Public ReadOnly Property TotCostoServiziColumn() As DataColumn
            Get
                Return dcTotCostoServizi
            End Get
        End Property
        Public ReadOnly Property SpeAcqMerciR2Column() As DataColumn
            Get
                Return dcSpeAcqMerciR2
            End Get
        End Property
        Public ReadOnly Property SpeAcqServiziColumn() As DataColumn
            Get
                Return dcSpeAcqServizi
            End Get
        End Property
        Public ReadOnly Property QuoteFamColumn() As DataColumn
            Get
                Return dcQuoteFam
            End Get
        End Property
        Public ReadOnly Property AltriCostiServCalcColumn() As DataColumn
            Get
                Return dcAltriCostiServCalc
            End Get
        End Property
        Public ReadOnly Property CanoniImmoColumn() As DataColumn
            Get
                Return dcCanoniImmo
            End Get
        End Property
        Public ReadOnly Property LocNoFinColumn() As DataColumn
            Get
                Return dcLocNoFin
            End Get
        End Property
        Public ReadOnly Property CanoniColumn() As DataColumn
            Get
                Return dcCanoni
            End Get
        End Property
        Public ReadOnly Property AltriCostiBeniTerziColumn() As DataColumn
            Get
                Return dcAltriCostiBeniTerzi
            End Get
        End Property
        Public ReadOnly Property CostoGodiColumn() As DataColumn
            Get
                Return dcCostoGodi
            End Get
        End Property
        Public ReadOnly Property SpeseLavDipR2Column() As DataColumn
            Get
                Return dcSpeseLavDipR2
            End Get
        End Property
        Public ReadOnly Property SpeseLavDipR4Column() As DataColumn
            Get
                Return dcSpeseLavDipR4
            End Get
        End Property
        Public ReadOnly Property ContrAmmSociColumn() As DataColumn
            Get
                Return dcContrAmmSoci
            End Get
        End Property
        Public ReadOnly Property SpeTrasCorrColumn() As DataColumn
            Get
                Return dcSpeTrasCorr
            End Get
        End Property
        Public ReadOnly Property SpeseLavDipR1aColumn() As DataColumn
            Get
                Return dcSpeseLavDipR1a
            End Get
        End Property
        Public ReadOnly Property SpeseLavDipColumn() As DataColumn
            Get
                Return dcSpeseLavDip
            End Get
        End Property
        Public ReadOnly Property SpeseBeni516Column() As DataColumn
            Get
                Return dcSpeseBeni516
            End Get
        End Property
        Public ReadOnly Property AmmBeniStrumColumn() As DataColumn
            Get
                Return dcAmmBeniStrum
            End Get
        End Property
        Public ReadOnly Property QuoAmmColumn() As DataColumn
            Get
                Return dcQuoAmm
            End Get
        End Property
        Public ReadOnly Property QuoAmmSpeColumn() As DataColumn
            Get
                Return dcQuoAmmSpe
            End Get
        End Property
        Public ReadOnly Property AccantonamentiR1aColumn() As DataColumn
            Get
                Return dcAccantonamentiR1a
            End Get
        End Property
        Public ReadOnly Property DiCuiEsclCredColumn() As DataColumn
            Get
                Return dcDiCuiEsclCred
            End Get
        End Property
        Public ReadOnly Property DiCuiPerdCredColumn() As DataColumn
            Get
                Return dcDiCuiPerdCred
            End Get
        End Property
        Public ReadOnly Property OneriDiversiColumn() As DataColumn
            Get
                Return dcOneriDiversi
            End Get
        End Property
        Public ReadOnly Property AltriCompNegDiCuiColumn() As DataColumn
            Get
                Return dcAltriCompNegDiCui
            End Get
        End Property
        Public ReadOnly Property GestioneFinCalcColumn() As DataColumn
            Get
                Return dcGestioneFinCalc
            End Get
        End Property
        Public ReadOnly Property InteressiFinCalcColumn() As DataColumn
            Get
                Return dcInteressiFinCalc
            End Get
        End Property
        Public ReadOnly Property RedditoColumn() As DataColumn
            Get
                Return dcReddito
            End Get
        End Property
        Public ReadOnly Property QuadraturaColumn() As DataColumn
            Get
                Return dcQuadratura
            End Get
        End Property
        Public ReadOnly Property ValBeniStrColumn() As DataColumn
            Get
                Return dcValBeniStr
            End Get
        End Property
        Public ReadOnly Property BeniLocFinColumn() As DataColumn
            Get
                Return dcBeniLocFin
            End Get
        End Property
        Public ReadOnly Property AltriBeniStrumColumn() As DataColumn
            Get
                Return dcAltriBeniStrum
            End Get
        End Property
        Public ReadOnly Property CompPosZ901Column() As DataColumn
            Get
                Return dcCompPosZ901
            End Get
        End Property
        Public ReadOnly Property CompPosZ902Column() As DataColumn
            Get
                Return dcCompPosZ902
            End Get
        End Property
        Public ReadOnly Property CompPosZ903Column() As DataColumn
            Get
                Return dcCompPosZ903
            End Get
        End Property
        Public ReadOnly Property CompPosZ904Column() As DataColumn
            Get
                Return dcCompPosZ904
            End Get
        End Property
        Public ReadOnly Property BeniAggFissoDistrColumn() As DataColumn
            Get
                Return dcBeniAggFissoDistr
            End Get
        End Property
        Public ReadOnly Property MaggFiscaliColumn() As DataColumn
            Get
                Return dcMaggFiscali
            End Get
        End Property
        Public ReadOnly Property TrasfAziendaColumn() As DataColumn
            Get
                Return dcTrasfAzienda
            End Get
        End Property
        Public ReadOnly Property MinusvRistrColumn() As DataColumn
            Get
                Return dcMinusvRistr
            End Get
        End Property
        Public ReadOnly Property AccTFRColumn() As DataColumn
            Get
                Return dcAccTFR
            End Get
        End Property
        Public ReadOnly Property OneriTasseColumn() As DataColumn
            Get
                Return dcOneriTasse
            End Get
        End Property
        Public ReadOnly Property FlagCompColumn() As DataColumn
            Get
                Return dcFlagComp
            End Get
        End Property
        Public ReadOnly Property EsenteIvaColumn() As DataColumn
            Get
                Return dcEsenteIva
            End Get
        End Property
        Public ReadOnly Property VolAffColumn() As DataColumn
            Get
                Return dcVolAff
            End Get
        End Property
        Public ReadOnly Property AltreOpColumn() As DataColumn
            Get
                Return dcAltreOp
            End Get
        End Property
        Public ReadOnly Property IvaColumn() As DataColumn
            Get
                Return dcIva
            End Get
        End Property
        Public ReadOnly Property IvaDiCuiAnniPrecColumn() As DataColumn
            Get
                Return dcIvaDiCuiAnniPrec
            End Get
        End Property
        Public ReadOnly Property IvaDiCuiAnnoCorrColumn() As DataColumn
            Get
                Return dcIvaDiCuiAnnoCorr
            End Get
        End Property
        Public ReadOnly Property IvaIntrattenimentoColumn() As DataColumn
            Get
                Return dcIvaIntrattenimento
            End Get
        End Property
        Public ReadOnly Property AltraIvaColumn() As DataColumn
            Get
                Return dcAltraIva
            End Get
        End Property
        Public ReadOnly Property F32_StudiBColumn() As DataColumn
            Get
                Return dcF32_StudiB
            End Get
        End Property
        Public ReadOnly Property F35_StudiCColumn() As DataColumn
            Get
                Return dcF35_StudiC
            End Get
        End Property
        Public ReadOnly Property SplitPaymentColumn() As DataColumn
            Get
                Return dcSplitPayment
            End Get
        End Property
        Public ReadOnly Property TotCompPosNegColumn() As DataColumn
            Get
                Return dcTotCompPosNeg
            End Get
        End Property
        Public ReadOnly Property OneriTasse_FlagColumn() As DataColumn
            Get
                Return dcOneriTasse_Flag
            End Get
        End Property
        Public ReadOnly Property DiCuiEsclCred_FlagColumn() As DataColumn
            Get
                Return dcDiCuiEsclCred_Flag
            End Get
        End Property
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_244Row
            Get
                Return CType(Me.Rows(index), _740_244Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim cln As _740_244DataTable = CType(MyBase.Clone(), _740_244DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_740_244Row() As _740_244Row
            Return CType(Me.NewRow(), _740_244Row)
        End Function

        Public Sub Remove_740_244Row(ByVal row As _740_244Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_740_244Row(ByVal row As _740_244Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_244Row(builder)
        End Function
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_244Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _740_244Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc}), _740_244Row)
        End Function
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_244Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        Private dt740_244 As _740_244DataTable


        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt740_244 = CType(Me.Table, _740_244DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_244.FLAGColumn), dt740_244.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_244.FLAGColumn), Value, dt740_244.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_244.DatVarColumn), dt740_244.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_244.DatVarColumn), Value, dt740_244.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_244.OraVarColumn), dt740_244.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_244.OraVarColumn), Value, dt740_244.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_244.FlagEditColumn), dt740_244.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_244.FlagEditColumn), Value, dt740_244.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_244.ChiavePadreDicColumn), dt740_244.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_244.ChiavePadreDicColumn), Value, dt740_244.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_244.ChiavePadreCustomColumn), dt740_244.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_244.ChiavePadreCustomColumn), Value, dt740_244.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_244.ChiaveCustomColumn), dt740_244.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_244.ChiaveCustomColumn), Value, dt740_244.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ForzaDati() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_244.ForzaDatiColumn), dt740_244.ForzaDatiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_244.ForzaDatiColumn), Value, dt740_244.ForzaDatiColumn.ColumnName)
            End Set
        End Property
        Public Property Ricavi_Tot() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.Ricavi_TotColumn), dt740_244.Ricavi_TotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.Ricavi_TotColumn), Value, dt740_244.Ricavi_TotColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Ricavi_Tot(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.Ricavi_TotColumn), dt740_244.Ricavi_TotColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ricavi() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.RicaviColumn), dt740_244.RicaviColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.RicaviColumn), Value, dt740_244.RicaviColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Ricavi(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.RicaviColumn), dt740_244.RicaviColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property AltriProv_DiCui() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.AltriProv_DiCuiColumn), dt740_244.AltriProv_DiCuiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.AltriProv_DiCuiColumn), Value, dt740_244.AltriProv_DiCuiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AltriProv_DiCui(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.AltriProv_DiCuiColumn), dt740_244.AltriProv_DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property AltriProv_Ricavi() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.AltriProv_RicaviColumn), dt740_244.AltriProv_RicaviColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.AltriProv_RicaviColumn), Value, dt740_244.AltriProv_RicaviColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AltriProv_Ricavi(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.AltriProv_RicaviColumn), dt740_244.AltriProv_RicaviColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property AltriProv() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.AltriProvColumn), dt740_244.AltriProvColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.AltriProvColumn), Value, dt740_244.AltriProvColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AltriProv(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.AltriProvColumn), dt740_244.AltriProvColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property LavInterni() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.LavInterniColumn), dt740_244.LavInterniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.LavInterniColumn), Value, dt740_244.LavInterniColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LavInterni(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.LavInterniColumn), dt740_244.LavInterniColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property RecTreTer() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.RecTreTerColumn), dt740_244.RecTreTerColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.RecTreTerColumn), Value, dt740_244.RecTreTerColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RecTreTer(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.RecTreTerColumn), dt740_244.RecTreTerColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property AltriProvPosFab() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.AltriProvPosFabColumn), dt740_244.AltriProvPosFabColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.AltriProvPosFabColumn), Value, dt740_244.AltriProvPosFabColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AltriProvPosFab(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.AltriProvPosFabColumn), dt740_244.AltriProvPosFabColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property AltriProvPos() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.AltriProvPosColumn), dt740_244.AltriProvPosColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.AltriProvPosColumn), Value, dt740_244.AltriProvPosColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AltriProvPos(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.AltriProvPosColumn), dt740_244.AltriProvPosColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property AltriProvPosTot() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.AltriProvPosTotColumn), dt740_244.AltriProvPosTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.AltriProvPosTotColumn), Value, dt740_244.AltriProvPosTotColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AltriProvPosTot(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.AltriProvPosTotColumn), dt740_244.AltriProvPosTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property EsIniOpere() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.EsIniOpereColumn), dt740_244.EsIniOpereColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.EsIniOpereColumn), Value, dt740_244.EsIniOpereColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property EsIniOpere(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.EsIniOpereColumn), dt740_244.EsIniOpereColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property RimFinOpere() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.RimFinOpereColumn), dt740_244.RimFinOpereColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.RimFinOpereColumn), Value, dt740_244.RimFinOpereColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RimFinOpere(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.RimFinOpereColumn), dt740_244.RimFinOpereColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property EsIniMerci_TotTot() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.EsIniMerci_TotTotColumn), dt740_244.EsIniMerci_TotTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.EsIniMerci_TotTotColumn), Value, dt740_244.EsIniMerci_TotTotColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property EsIniMerci_TotTot(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.EsIniMerci_TotTotColumn), dt740_244.EsIniMerci_TotTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Aggi() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.AggiColumn), dt740_244.AggiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.AggiColumn), Value, dt740_244.AggiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Aggi(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.AggiColumn), dt740_244.AggiColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property EsistenzeIniAggi() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.EsistenzeIniAggiColumn), dt740_244.EsistenzeIniAggiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.EsistenzeIniAggiColumn), Value, dt740_244.EsistenzeIniAggiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property EsistenzeIniAggi(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.EsistenzeIniAggiColumn), dt740_244.EsistenzeIniAggiColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property RimanenzeFinAggi() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.RimanenzeFinAggiColumn), dt740_244.RimanenzeFinAggiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.RimanenzeFinAggiColumn), Value, dt740_244.RimanenzeFinAggiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RimanenzeFinAggi(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.RimanenzeFinAggiColumn), dt740_244.RimanenzeFinAggiColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CostiAggi() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.CostiAggiColumn), dt740_244.CostiAggiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.CostiAggiColumn), Value, dt740_244.CostiAggiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CostiAggi(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.CostiAggiColumn), dt740_244.CostiAggiColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property EsIniMerci_Tot() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.EsIniMerci_TotColumn), dt740_244.EsIniMerci_TotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.EsIniMerci_TotColumn), Value, dt740_244.EsIniMerci_TotColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property EsIniMerci_Tot(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.EsIniMerci_TotColumn), dt740_244.EsIniMerci_TotColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property RimFinMerci_TotTot() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.RimFinMerci_TotTotColumn), dt740_244.RimFinMerci_TotTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.RimFinMerci_TotTotColumn), Value, dt740_244.RimFinMerci_TotTotColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RimFinMerci_TotTot(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.RimFinMerci_TotTotColumn), dt740_244.RimFinMerci_TotTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property RimFinMerci_Tot() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.RimFinMerci_TotColumn), dt740_244.RimFinMerci_TotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.RimFinMerci_TotColumn), Value, dt740_244.RimFinMerci_TotColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RimFinMerci_Tot(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.RimFinMerci_TotColumn), dt740_244.RimFinMerci_TotColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TotCostiMaterie() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.TotCostiMaterieColumn), dt740_244.TotCostiMaterieColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.TotCostiMaterieColumn), Value, dt740_244.TotCostiMaterieColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotCostiMaterie(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.TotCostiMaterieColumn), dt740_244.TotCostiMaterieColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CostiMaterie() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.CostiMaterieColumn), dt740_244.CostiMaterieColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.CostiMaterieColumn), Value, dt740_244.CostiMaterieColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CostiMaterie(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.CostiMaterieColumn), dt740_244.CostiMaterieColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TotBeniDistr() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.TotBeniDistrColumn), dt740_244.TotBeniDistrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.TotBeniDistrColumn), Value, dt740_244.TotBeniDistrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotBeniDistr(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.TotBeniDistrColumn), dt740_244.TotBeniDistrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CostiServizi() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.CostiServiziColumn), dt740_244.CostiServiziColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.CostiServiziColumn), Value, dt740_244.CostiServiziColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CostiServizi(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.CostiServiziColumn), dt740_244.CostiServiziColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TotCostoServizi() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.TotCostoServiziColumn), dt740_244.TotCostoServiziColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.TotCostoServiziColumn), Value, dt740_244.TotCostoServiziColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotCostoServizi(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.TotCostoServiziColumn), dt740_244.TotCostoServiziColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property SpeAcqMerciR2() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.SpeAcqMerciR2Column), dt740_244.SpeAcqMerciR2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.SpeAcqMerciR2Column), Value, dt740_244.SpeAcqMerciR2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeAcqMerciR2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.SpeAcqMerciR2Column), dt740_244.SpeAcqMerciR2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property SpeAcqServizi() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.SpeAcqServiziColumn), dt740_244.SpeAcqServiziColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.SpeAcqServiziColumn), Value, dt740_244.SpeAcqServiziColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeAcqServizi(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.SpeAcqServiziColumn), dt740_244.SpeAcqServiziColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property QuoteFam() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.QuoteFamColumn), dt740_244.QuoteFamColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.QuoteFamColumn), Value, dt740_244.QuoteFamColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property QuoteFam(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.QuoteFamColumn), dt740_244.QuoteFamColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property AltriCostiServCalc() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.AltriCostiServCalcColumn), dt740_244.AltriCostiServCalcColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.AltriCostiServCalcColumn), Value, dt740_244.AltriCostiServCalcColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AltriCostiServCalc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.AltriCostiServCalcColumn), dt740_244.AltriCostiServCalcColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CanoniImmo() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.CanoniImmoColumn), dt740_244.CanoniImmoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.CanoniImmoColumn), Value, dt740_244.CanoniImmoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CanoniImmo(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.CanoniImmoColumn), dt740_244.CanoniImmoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property LocNoFin() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.LocNoFinColumn), dt740_244.LocNoFinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.LocNoFinColumn), Value, dt740_244.LocNoFinColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LocNoFin(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.LocNoFinColumn), dt740_244.LocNoFinColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Canoni() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.CanoniColumn), dt740_244.CanoniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.CanoniColumn), Value, dt740_244.CanoniColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Canoni(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.CanoniColumn), dt740_244.CanoniColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property AltriCostiBeniTerzi() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.AltriCostiBeniTerziColumn), dt740_244.AltriCostiBeniTerziColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.AltriCostiBeniTerziColumn), Value, dt740_244.AltriCostiBeniTerziColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AltriCostiBeniTerzi(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.AltriCostiBeniTerziColumn), dt740_244.AltriCostiBeniTerziColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CostoGodi() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.CostoGodiColumn), dt740_244.CostoGodiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.CostoGodiColumn), Value, dt740_244.CostoGodiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CostoGodi(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.CostoGodiColumn), dt740_244.CostoGodiColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property SpeseLavDipR2() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.SpeseLavDipR2Column), dt740_244.SpeseLavDipR2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.SpeseLavDipR2Column), Value, dt740_244.SpeseLavDipR2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeseLavDipR2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.SpeseLavDipR2Column), dt740_244.SpeseLavDipR2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property SpeseLavDipR4() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.SpeseLavDipR4Column), dt740_244.SpeseLavDipR4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.SpeseLavDipR4Column), Value, dt740_244.SpeseLavDipR4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeseLavDipR4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.SpeseLavDipR4Column), dt740_244.SpeseLavDipR4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ContrAmmSoci() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.ContrAmmSociColumn), dt740_244.ContrAmmSociColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.ContrAmmSociColumn), Value, dt740_244.ContrAmmSociColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ContrAmmSoci(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.ContrAmmSociColumn), dt740_244.ContrAmmSociColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property SpeTrasCorr() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.SpeTrasCorrColumn), dt740_244.SpeTrasCorrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.SpeTrasCorrColumn), Value, dt740_244.SpeTrasCorrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeTrasCorr(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.SpeTrasCorrColumn), dt740_244.SpeTrasCorrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property SpeseLavDipR1a() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.SpeseLavDipR1aColumn), dt740_244.SpeseLavDipR1aColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.SpeseLavDipR1aColumn), Value, dt740_244.SpeseLavDipR1aColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeseLavDipR1a(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.SpeseLavDipR1aColumn), dt740_244.SpeseLavDipR1aColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property SpeseLavDip() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.SpeseLavDipColumn), dt740_244.SpeseLavDipColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.SpeseLavDipColumn), Value, dt740_244.SpeseLavDipColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeseLavDip(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.SpeseLavDipColumn), dt740_244.SpeseLavDipColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property SpeseBeni516() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.SpeseBeni516Column), dt740_244.SpeseBeni516Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.SpeseBeni516Column), Value, dt740_244.SpeseBeni516Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeseBeni516(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.SpeseBeni516Column), dt740_244.SpeseBeni516Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property AmmBeniStrum() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.AmmBeniStrumColumn), dt740_244.AmmBeniStrumColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.AmmBeniStrumColumn), Value, dt740_244.AmmBeniStrumColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AmmBeniStrum(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.AmmBeniStrumColumn), dt740_244.AmmBeniStrumColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property QuoAmm() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.QuoAmmColumn), dt740_244.QuoAmmColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.QuoAmmColumn), Value, dt740_244.QuoAmmColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property QuoAmm(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.QuoAmmColumn), dt740_244.QuoAmmColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property QuoAmmSpe() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.QuoAmmSpeColumn), dt740_244.QuoAmmSpeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.QuoAmmSpeColumn), Value, dt740_244.QuoAmmSpeColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property QuoAmmSpe(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.QuoAmmSpeColumn), dt740_244.QuoAmmSpeColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property AccantonamentiR1a() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.AccantonamentiR1aColumn), dt740_244.AccantonamentiR1aColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.AccantonamentiR1aColumn), Value, dt740_244.AccantonamentiR1aColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AccantonamentiR1a(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.AccantonamentiR1aColumn), dt740_244.AccantonamentiR1aColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property DiCuiEsclCred() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.DiCuiEsclCredColumn), dt740_244.DiCuiEsclCredColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.DiCuiEsclCredColumn), Value, dt740_244.DiCuiEsclCredColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property DiCuiEsclCred(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.DiCuiEsclCredColumn), dt740_244.DiCuiEsclCredColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property DiCuiPerdCred() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.DiCuiPerdCredColumn), dt740_244.DiCuiPerdCredColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.DiCuiPerdCredColumn), Value, dt740_244.DiCuiPerdCredColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property DiCuiPerdCred(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.DiCuiPerdCredColumn), dt740_244.DiCuiPerdCredColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property OneriDiversi() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.OneriDiversiColumn), dt740_244.OneriDiversiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.OneriDiversiColumn), Value, dt740_244.OneriDiversiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property OneriDiversi(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.OneriDiversiColumn), dt740_244.OneriDiversiColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property AltriCompNegDiCui() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.AltriCompNegDiCuiColumn), dt740_244.AltriCompNegDiCuiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.AltriCompNegDiCuiColumn), Value, dt740_244.AltriCompNegDiCuiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AltriCompNegDiCui(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.AltriCompNegDiCuiColumn), dt740_244.AltriCompNegDiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property GestioneFinCalc() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.GestioneFinCalcColumn), dt740_244.GestioneFinCalcColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.GestioneFinCalcColumn), Value, dt740_244.GestioneFinCalcColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GestioneFinCalc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.GestioneFinCalcColumn), dt740_244.GestioneFinCalcColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property InteressiFinCalc() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.InteressiFinCalcColumn), dt740_244.InteressiFinCalcColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.InteressiFinCalcColumn), Value, dt740_244.InteressiFinCalcColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property InteressiFinCalc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.InteressiFinCalcColumn), dt740_244.InteressiFinCalcColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Reddito() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.RedditoColumn), dt740_244.RedditoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.RedditoColumn), Value, dt740_244.RedditoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Reddito(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.RedditoColumn), dt740_244.RedditoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Quadratura() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.QuadraturaColumn), dt740_244.QuadraturaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.QuadraturaColumn), Value, dt740_244.QuadraturaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Quadratura(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.QuadraturaColumn), dt740_244.QuadraturaColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ValBeniStr() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.ValBeniStrColumn), dt740_244.ValBeniStrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.ValBeniStrColumn), Value, dt740_244.ValBeniStrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ValBeniStr(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.ValBeniStrColumn), dt740_244.ValBeniStrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property BeniLocFin() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.BeniLocFinColumn), dt740_244.BeniLocFinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.BeniLocFinColumn), Value, dt740_244.BeniLocFinColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BeniLocFin(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.BeniLocFinColumn), dt740_244.BeniLocFinColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property AltriBeniStrum() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.AltriBeniStrumColumn), dt740_244.AltriBeniStrumColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.AltriBeniStrumColumn), Value, dt740_244.AltriBeniStrumColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AltriBeniStrum(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.AltriBeniStrumColumn), dt740_244.AltriBeniStrumColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CompPosZ901() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.CompPosZ901Column), dt740_244.CompPosZ901Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.CompPosZ901Column), Value, dt740_244.CompPosZ901Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CompPosZ901(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.CompPosZ901Column), dt740_244.CompPosZ901Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CompPosZ902() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.CompPosZ902Column), dt740_244.CompPosZ902Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.CompPosZ902Column), Value, dt740_244.CompPosZ902Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CompPosZ902(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.CompPosZ902Column), dt740_244.CompPosZ902Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CompPosZ903() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.CompPosZ903Column), dt740_244.CompPosZ903Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.CompPosZ903Column), Value, dt740_244.CompPosZ903Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CompPosZ903(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.CompPosZ903Column), dt740_244.CompPosZ903Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CompPosZ904() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.CompPosZ904Column), dt740_244.CompPosZ904Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.CompPosZ904Column), Value, dt740_244.CompPosZ904Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CompPosZ904(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.CompPosZ904Column), dt740_244.CompPosZ904Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property BeniAggFissoDistr() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.BeniAggFissoDistrColumn), dt740_244.BeniAggFissoDistrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.BeniAggFissoDistrColumn), Value, dt740_244.BeniAggFissoDistrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BeniAggFissoDistr(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.BeniAggFissoDistrColumn), dt740_244.BeniAggFissoDistrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MaggFiscali() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.MaggFiscaliColumn), dt740_244.MaggFiscaliColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.MaggFiscaliColumn), Value, dt740_244.MaggFiscaliColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MaggFiscali(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.MaggFiscaliColumn), dt740_244.MaggFiscaliColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TrasfAzienda() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.TrasfAziendaColumn), dt740_244.TrasfAziendaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.TrasfAziendaColumn), Value, dt740_244.TrasfAziendaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TrasfAzienda(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.TrasfAziendaColumn), dt740_244.TrasfAziendaColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MinusvRistr() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.MinusvRistrColumn), dt740_244.MinusvRistrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.MinusvRistrColumn), Value, dt740_244.MinusvRistrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MinusvRistr(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.MinusvRistrColumn), dt740_244.MinusvRistrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property AccTFR() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.AccTFRColumn), dt740_244.AccTFRColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.AccTFRColumn), Value, dt740_244.AccTFRColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AccTFR(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.AccTFRColumn), dt740_244.AccTFRColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property OneriTasse() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.OneriTasseColumn), dt740_244.OneriTasseColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.OneriTasseColumn), Value, dt740_244.OneriTasseColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property OneriTasse(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.OneriTasseColumn), dt740_244.OneriTasseColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property FlagComp() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_244.FlagCompColumn), dt740_244.FlagCompColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_244.FlagCompColumn), Value, dt740_244.FlagCompColumn.ColumnName)
            End Set
        End Property
        Public Property EsenteIva() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_244.EsenteIvaColumn), dt740_244.EsenteIvaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_244.EsenteIvaColumn), Value, dt740_244.EsenteIvaColumn.ColumnName)
            End Set
        End Property
        Public Property VolAff() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.VolAffColumn), dt740_244.VolAffColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.VolAffColumn), Value, dt740_244.VolAffColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VolAff(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.VolAffColumn), dt740_244.VolAffColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property AltreOp() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.AltreOpColumn), dt740_244.AltreOpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.AltreOpColumn), Value, dt740_244.AltreOpColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AltreOp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.AltreOpColumn), dt740_244.AltreOpColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Iva() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.IvaColumn), dt740_244.IvaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.IvaColumn), Value, dt740_244.IvaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Iva(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.IvaColumn), dt740_244.IvaColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property IvaDiCuiAnniPrec() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.IvaDiCuiAnniPrecColumn), dt740_244.IvaDiCuiAnniPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.IvaDiCuiAnniPrecColumn), Value, dt740_244.IvaDiCuiAnniPrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IvaDiCuiAnniPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.IvaDiCuiAnniPrecColumn), dt740_244.IvaDiCuiAnniPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property IvaDiCuiAnnoCorr() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.IvaDiCuiAnnoCorrColumn), dt740_244.IvaDiCuiAnnoCorrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.IvaDiCuiAnnoCorrColumn), Value, dt740_244.IvaDiCuiAnnoCorrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IvaDiCuiAnnoCorr(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.IvaDiCuiAnnoCorrColumn), dt740_244.IvaDiCuiAnnoCorrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property IvaIntrattenimento() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.IvaIntrattenimentoColumn), dt740_244.IvaIntrattenimentoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.IvaIntrattenimentoColumn), Value, dt740_244.IvaIntrattenimentoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IvaIntrattenimento(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.IvaIntrattenimentoColumn), dt740_244.IvaIntrattenimentoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property AltraIva() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.AltraIvaColumn), dt740_244.AltraIvaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.AltraIvaColumn), Value, dt740_244.AltraIvaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AltraIva(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.AltraIvaColumn), dt740_244.AltraIvaColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F32_StudiB() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.F32_StudiBColumn), dt740_244.F32_StudiBColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.F32_StudiBColumn), Value, dt740_244.F32_StudiBColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F32_StudiB(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.F32_StudiBColumn), dt740_244.F32_StudiBColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F35_StudiC() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.F35_StudiCColumn), dt740_244.F35_StudiCColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.F35_StudiCColumn), Value, dt740_244.F35_StudiCColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F35_StudiC(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.F35_StudiCColumn), dt740_244.F35_StudiCColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property SplitPayment() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.SplitPaymentColumn), dt740_244.SplitPaymentColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.SplitPaymentColumn), Value, dt740_244.SplitPaymentColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SplitPayment(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.SplitPaymentColumn), dt740_244.SplitPaymentColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TotCompPosNeg() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.TotCompPosNegColumn), dt740_244.TotCompPosNegColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_244.TotCompPosNegColumn), Value, dt740_244.TotCompPosNegColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotCompPosNeg(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_244.TotCompPosNegColumn), dt740_244.TotCompPosNegColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property OneriTasse_Flag() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_244.OneriTasse_FlagColumn), dt740_244.OneriTasse_FlagColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me(dt740_244.OneriTasse_FlagColumn), Value, dt740_244.OneriTasse_FlagColumn.ColumnName)
            End Set
        End Property
        Public Property DiCuiEsclCred_Flag() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_244.DiCuiEsclCred_FlagColumn), dt740_244.DiCuiEsclCred_FlagColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me(dt740_244.DiCuiEsclCred_FlagColumn), Value, dt740_244.DiCuiEsclCred_FlagColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_244.Sys_NumArcColumn), dt740_244.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_244.Sys_NumArcColumn), Value, dt740_244.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(Me(dt740_244.Sys_IdentityColumn), dt740_244.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(Me(dt740_244.Sys_IdentityColumn), Value, dt740_244.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_NumDic() As Integer
            Get
                Return MyBase.GetFieldInt(Me(dt740_244.Sys_NumDicColumn), dt740_244.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(Me(dt740_244.Sys_NumDicColumn), Value, dt740_244.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
