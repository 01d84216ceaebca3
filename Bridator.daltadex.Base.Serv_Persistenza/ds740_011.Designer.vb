Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

<System.Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Partial Public Class ds740_011
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Private dt740_011 As _740_011DataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        Dim XS As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If (XS IsNot Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(XS)))
            If (Not ds.Tables("740_011") Is Nothing) Then
                Tables.Add(New _740_011DataTable(ds.Tables("740_011")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If
        Me.GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()
        dt740_011 = DirectCast((Tables("740_011")), _740_011DataTable)
        If (Not dt740_011 Is Nothing) Then dt740_011.InitVars()
    End Sub
    Private Sub InitClass()
        Me.DataSetName = "ds740_011"
        Me.EnforceConstraints = True

        dt740_011 = New _740_011DataTable()
        Tables.Add(dt740_011)
    End Sub
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        For Each dt As DataTable In Me.Tables
            If Equals(dt.GetType(), objtype) Then Return dt
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _740_011() As _740_011DataTable
        Get
            Return dt740_011
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_011 = CType(MyBase.Clone(), ds740_011)
        cln.InitVars()
        Return cln
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _740_011DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcCodice As DataColumn
        Private dcFlagQuadro As DataColumn
        Private dcFlag_PF As DataColumn
        Private dcCodRigo As DataColumn
        Private dcFlag_CU As DataColumn
        Private dcAnnoRif As DataColumn
        Private dcProvenienza As DataColumn
        Private dcProCodFis As DataColumn
        Private dcProStato As DataColumn
        Private dcImpAggDocTotD As DataColumn
        Private dcImpOnAccTotD As DataColumn
        Private dcImpIntDetTotD As DataColumn
        Private dcImpComplSpTotD As DataColumn
        Private dcImpComplSpTotDedD As DataColumn
        Private dcNoDataDoc As DataColumn
        Private dcP4_Rata As DataColumn
        Private dcP_Rimborso As DataColumn
        Private dcP5_Rata As DataColumn
        Private dcP6_Rata As DataColumn
        Private dcP7CalcTotInt As DataColumn
        Private dcP7CalcMutuo As DataColumn
        Private dcP_ImmoNoAbPri As DataColumn
        Private dcP7CostoAcqImmo As DataColumn
        Private dcP7CapitaleMutuo As DataColumn
        Private dcP7Residua As DataColumn
        Private dcP7CapNewMutuo As DataColumn
        Private dcP8CalcTotInt As DataColumn
        Private dcP8NoAbPrinc As DataColumn
        Private dcP8CostoAcqImmo As DataColumn
        Private dcP8CapitaleMutuo As DataColumn
        Private dcP8MutuoContr As DataColumn
        Private dcP8Dic As DataColumn
        Private dcP8Spe As DataColumn
        Private dcP9P10_CapMuto As DataColumn
        Private dcP9P10_SpAnniPrec As DataColumn
        Private dcP9P10_SpRistr As DataColumn
        Private dcP10Residua As DataColumn
        Private dcP10CapNewMutuo As DataColumn
        Private dcP12_CodFisFiglio As DataColumn
        Private dcP16CodFisPrat As DataColumn
        Private dcP16DatNas As DataColumn
        Private dcP18NumFiglio As DataColumn
        Private dcP_Bar50 As DataColumn
        Private dcP81Bar As DataColumn
        Private dcVersCostiFonda As DataColumn
        Private dcP33_CodFisFiglio As DataColumn
        Private dcP33_DatNasFiglio As DataColumn
        Private dcP14_DataLeasing As DataColumn
        Private dcP14_NumAnno As DataColumn
        Private dcP14_Prezzo As DataColumn
        Private dcP22_CodFis As DataColumn
        Private dcP23_CalcLav As DataColumn
        Private dcP23_TotContrVers As DataColumn
        Private dcP23_CalcContrLav As DataColumn
        Private dcP23_ContrLav As DataColumn
        Private dcP24_IstRelDest As DataColumn
        Private dcP26Cod_1 As DataColumn
        Private dcP32_DatStip As DataColumn
        Private dcP32_Int As DataColumn
        Private dcP32_IntCalc As DataColumn
        Private dcP33_SommeRest As DataColumn
        Private dcP34_ParIva As DataColumn
        Private dcP36_DedRic As DataColumn
        Private dcP_Anno As DataColumn
        Private dcP_Periodo As DataColumn
        Private dcP_CodFisCom As DataColumn
        Private dcP_Tipo As DataColumn
        Private dcP_CasiPar As DataColumn
        Private dcP_MaggSisma As DataColumn
        Private dcP_Rata As DataColumn
        Private dcP_CalcSpese As DataColumn
        Private dcP_TotSpeseC9 As DataColumn
        Private dcPIII_DatVendDonaz As DataColumn
        Private dcP_EscludiIIIB As DataColumn
        Private dcPIII_IdImmobile As DataColumn
        Private dcPIII_Condominio As DataColumn
        Private dcPIII_CodCom As DataColumn
        Private dcPIII_FlagLoc As DataColumn
        Private dcPIII_Comune As DataColumn
        Private dcPIII_TerUrb As DataColumn
        Private dcPIII_UrbCom As DataColumn
        Private dcPIII_Foglio As DataColumn
        Private dcPIII_PartC1 As DataColumn
        Private dcPIII_PartC2 As DataColumn
        Private dcPIII_SubAlt As DataColumn
        Private dcPIII_AltriCondominio As DataColumn
        Private dcPIII_ConData As DataColumn
        Private dcPIII_ConSerie As DataColumn
        Private dcPIII_ConNum As DataColumn
        Private dcPIII_ConSottoNum As DataColumn
        Private dcPIII_ConCodComUff As DataColumn
        Private dcPIII_ConDesUff As DataColumn
        Private dcPIII_AccData As DataColumn
        Private dcPIII_AccNum As DataColumn
        Private dcPIII_AccCodPro As DataColumn
        Private dcPIII_AccDesPro As DataColumn
        Private dcPIII_AccCodIdContr As DataColumn
        Private dcPIIIC_NRata As DataColumn
        Private dcP58_Meno35 As DataColumn
        Private dcP59_Rata As DataColumn
        Private dcP_Codice As DataColumn
        Private dcP_AnnoSez4 As DataColumn
        Private dcPCasiPar As DataColumn
        Private dcPRidRate As DataColumn
        Private dcP_NumRata As DataColumn
        Private dcPIV_MaggSisma As DataColumn
        Private dcP71Tipologia As DataColumn
        Private dcP71Giorni As DataColumn
        Private dcP71Perc As DataColumn
        Private dcP71Canone As DataColumn
        Private dcP72_GG As DataColumn
        Private dcP72_Ali As DataColumn
        Private dcP80ParIva As DataColumn
        Private dcP80CodId As DataColumn
        Private dcP80TipoInv As DataColumn
        Private dcP80Codice As DataColumn
        Private dcP82 As DataColumn
        Private dcP83Cod_1 As DataColumn
        Private dcP1NumFat As DataColumn
        Private dcP1Fattura As DataColumn
        Private dcP1NumMed As DataColumn
        Private dcP1ImpMed As DataColumn
        Private dcP2NumDoc As DataColumn
        Private dcP3SoggPorta As DataColumn
        Private dcP7MutuoAcq As DataColumn
        Private dcP8 As DataColumn
        Private dcP10 As DataColumn
        Private dcP14 As DataColumn
        Private dcP18 As DataColumn
        Private dcP38 As DataColumn
        Private dcP39Bar As DataColumn
        Private dcPA43 As DataColumn
        Private dcP25Bar As DataColumn
        Private dcP25BarDocumenta As DataColumn
        Private dcP41Rist As DataColumn
        Private dcP41Anni As DataColumn
        Private dcP61Tipo1 As DataColumn
        Private dcP61Tipo2 As DataColumn
        Private dcP61Tipo3 As DataColumn
        Private dcP61Tipo4 As DataColumn
        Private dcP61Tipo5 As DataColumn
        Private dcP61Tipo6 As DataColumn
        Private dcP61Tipo7 As DataColumn
        Private dcP61Tipo8 As DataColumn
        Private dcP61Tipo9 As DataColumn
        Private dcP61Tipo10 As DataColumn
        Private dcP61Tipo11 As DataColumn
        Private dcP61Tipo12 As DataColumn
        Private dcP61Tipo13 As DataColumn
        Private dcP61Tipo14 As DataColumn
        Private dcP61Tipo15 As DataColumn
        Private dcP61Tipo16 As DataColumn
        Private dcP61Tipo30 As DataColumn
        Private dcP61Tipo31 As DataColumn
        Private dcP61Tipo32 As DataColumn
        Private dcP61Tipo33 As DataColumn
        Private dcP61Immobili As DataColumn
        Private dcP71Tipo1 As DataColumn
        Private dcP71Tipo2 As DataColumn
        Private dcP71Tipo3 As DataColumn
        Private dcP72Canoni As DataColumn
        Private dcP73Ettari As DataColumn
        Private dcP12 As DataColumn
        Private dcP16 As DataColumn
        Private dcP29 As DataColumn
        Private dcP33 As DataColumn
        Private dcP40 As DataColumn
        Private dcP44 As DataColumn
        Private dcP45 As DataColumn
        Private dcP14Bar As DataColumn
        Private dcP23Bar As DataColumn
        Private dcP32Bar As DataColumn
        Private dcP41Verde As DataColumn
        Private dcTotImporto As DataColumn
        Private dcPIIIC_IdImmobile As DataColumn
        Private dcPIIIC_IdFab As DataColumn
        Private dcPIIIC_CalcSpese As DataColumn
        Private dcPIIIC_Spese As DataColumn
        Private dcP_IdInterv As DataColumn
        Private dcP_SpeseAli As DataColumn
        Private dcP_SpeseBis As DataColumn
        Private dcP_ImpTot As DataColumn
        Private dcP_NumImm As DataColumn
        Private dcImpIntDetTotDExt As DataColumn
        Private dcP56ParIva As DataColumn
        Private dcP56_Codice As DataColumn
        Private dcP56_Codice2 As DataColumn
        Private dcP56_Anno As DataColumn
        Private dcPIV_NonRiportare As DataColumn
        Private dcImportoxZoom As DataColumn
        Private dcGiornixZoom As DataColumn
        Private dcPercxZoom As DataColumn
        Private dcP46 As DataColumn
        Private dcPIV_Bar110 As DataColumn
        Private dcP_Bar110 As DataColumn
        Private dcPIII_QuoteTras As DataColumn
        Private dcP56_PerC4 As DataColumn
        Private dcP56_Rata As DataColumn
        Private dcP_Opzione As DataColumn
        Private dcP56_Opzione As DataColumn
        Private dcPIV_Opzione As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        Friend Sub New()
            MyBase.New("740_011")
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
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadre = MyBase.Columns("ChiavePadre")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcChiaveMov = MyBase.Columns("ChiaveMov")
            dcCodice = MyBase.Columns("Codice")
            dcFlagQuadro = MyBase.Columns("FlagQuadro")
            dcFlag_PF = MyBase.Columns("Flag_PF")
            dcCodRigo = MyBase.Columns("CodRigo")
            dcFlag_CU = MyBase.Columns("Flag_CU")
            dcAnnoRif = MyBase.Columns("AnnoRif")
            dcProvenienza = MyBase.Columns("Provenienza")
            dcProCodFis = MyBase.Columns("ProCodFis")
            dcProStato = MyBase.Columns("ProStato")
            dcImpAggDocTotD = MyBase.Columns("ImpAggDocTotD")
            dcImpOnAccTotD = MyBase.Columns("ImpOnAccTotD")
            dcImpIntDetTotD = MyBase.Columns("ImpIntDetTotD")
            dcImpComplSpTotD = MyBase.Columns("ImpComplSpTotD")
            dcImpComplSpTotDedD = MyBase.Columns("ImpComplSpTotDedD")
            dcNoDataDoc = MyBase.Columns("NoDataDoc")
            dcP4_Rata = MyBase.Columns("P4_Rata")
            dcP_Rimborso = MyBase.Columns("P_Rimborso")
            dcP5_Rata = MyBase.Columns("P5_Rata")
            dcP6_Rata = MyBase.Columns("P6_Rata")
            dcP7CalcTotInt = MyBase.Columns("P7CalcTotInt")
            dcP7CalcMutuo = MyBase.Columns("P7CalcMutuo")
            dcP_ImmoNoAbPri = MyBase.Columns("P_ImmoNoAbPri")
            dcP7CostoAcqImmo = MyBase.Columns("P7CostoAcqImmo")
            dcP7CapitaleMutuo = MyBase.Columns("P7CapitaleMutuo")
            dcP7Residua = MyBase.Columns("P7Residua")
            dcP7CapNewMutuo = MyBase.Columns("P7CapNewMutuo")
            dcP8CalcTotInt = MyBase.Columns("P8CalcTotInt")
            dcP8NoAbPrinc = MyBase.Columns("P8NoAbPrinc")
            dcP8CostoAcqImmo = MyBase.Columns("P8CostoAcqImmo")
            dcP8CapitaleMutuo = MyBase.Columns("P8CapitaleMutuo")
            dcP8MutuoContr = MyBase.Columns("P8MutuoContr")
            dcP8Dic = MyBase.Columns("P8Dic")
            dcP8Spe = MyBase.Columns("P8Spe")
            dcP9P10_CapMuto = MyBase.Columns("P9P10_CapMuto")
            dcP9P10_SpAnniPrec = MyBase.Columns("P9P10_SpAnniPrec")
            dcP9P10_SpRistr = MyBase.Columns("P9P10_SpRistr")
            dcP10Residua = MyBase.Columns("P10Residua")
            dcP10CapNewMutuo = MyBase.Columns("P10CapNewMutuo")
            dcP12_CodFisFiglio = MyBase.Columns("P12_CodFisFiglio")
            dcP16CodFisPrat = MyBase.Columns("P16CodFisPrat")
            dcP16DatNas = MyBase.Columns("P16DatNas")
            dcP18NumFiglio = MyBase.Columns("P18NumFiglio")
            dcP_Bar50 = MyBase.Columns("P_Bar50")
            dcP81Bar = MyBase.Columns("P81Bar")
            dcVersCostiFonda = MyBase.Columns("VersCostiFonda")
            dcP33_CodFisFiglio = MyBase.Columns("P33_CodFisFiglio")
            dcP33_DatNasFiglio = MyBase.Columns("P33_DatNasFiglio")
            dcP14_DataLeasing = MyBase.Columns("P14_DataLeasing")
            dcP14_NumAnno = MyBase.Columns("P14_NumAnno")
            dcP14_Prezzo = MyBase.Columns("P14_Prezzo")
            dcP22_CodFis = MyBase.Columns("P22_CodFis")
            dcP23_CalcLav = MyBase.Columns("P23_CalcLav")
            dcP23_TotContrVers = MyBase.Columns("P23_TotContrVers")
            dcP23_CalcContrLav = MyBase.Columns("P23_CalcContrLav")
            dcP23_ContrLav = MyBase.Columns("P23_ContrLav")
            dcP24_IstRelDest = MyBase.Columns("P24_IstRelDest")
            dcP26Cod_1 = MyBase.Columns("P26Cod_1")
            dcP32_DatStip = MyBase.Columns("P32_DatStip")
            dcP32_Int = MyBase.Columns("P32_Int")
            dcP32_IntCalc = MyBase.Columns("P32_IntCalc")
            dcP33_SommeRest = MyBase.Columns("P33_SommeRest")
            dcP34_ParIva = MyBase.Columns("P34_ParIva")
            dcP36_DedRic = MyBase.Columns("P36_DedRic")
            dcP_Anno = MyBase.Columns("P_Anno")
            dcP_Periodo = MyBase.Columns("P_Periodo")
            dcP_CodFisCom = MyBase.Columns("P_CodFisCom")
            dcP_Tipo = MyBase.Columns("P_Tipo")
            dcP_CasiPar = MyBase.Columns("P_CasiPar")
            dcP_MaggSisma = MyBase.Columns("P_MaggSisma")
            dcP_Rata = MyBase.Columns("P_Rata")
            dcP_CalcSpese = MyBase.Columns("P_CalcSpese")
            dcP_TotSpeseC9 = MyBase.Columns("P_TotSpeseC9")
            dcPIII_DatVendDonaz = MyBase.Columns("PIII_DatVendDonaz")
            dcP_EscludiIIIB = MyBase.Columns("P_EscludiIIIB")
            dcPIII_IdImmobile = MyBase.Columns("PIII_IdImmobile")
            dcPIII_Condominio = MyBase.Columns("PIII_Condominio")
            dcPIII_CodCom = MyBase.Columns("PIII_CodCom")
            dcPIII_FlagLoc = MyBase.Columns("PIII_FlagLoc")
            dcPIII_Comune = MyBase.Columns("PIII_Comune")
            dcPIII_TerUrb = MyBase.Columns("PIII_TerUrb")
            dcPIII_UrbCom = MyBase.Columns("PIII_UrbCom")
            dcPIII_Foglio = MyBase.Columns("PIII_Foglio")
            dcPIII_PartC1 = MyBase.Columns("PIII_PartC1")
            dcPIII_PartC2 = MyBase.Columns("PIII_PartC2")
            dcPIII_SubAlt = MyBase.Columns("PIII_SubAlt")
            dcPIII_AltriCondominio = MyBase.Columns("PIII_AltriCondominio")
            dcPIII_ConData = MyBase.Columns("PIII_ConData")
            dcPIII_ConSerie = MyBase.Columns("PIII_ConSerie")
            dcPIII_ConNum = MyBase.Columns("PIII_ConNum")
            dcPIII_ConSottoNum = MyBase.Columns("PIII_ConSottoNum")
            dcPIII_ConCodComUff = MyBase.Columns("PIII_ConCodComUff")
            dcPIII_ConDesUff = MyBase.Columns("PIII_ConDesUff")
            dcPIII_AccData = MyBase.Columns("PIII_AccData")
            dcPIII_AccNum = MyBase.Columns("PIII_AccNum")
            dcPIII_AccCodPro = MyBase.Columns("PIII_AccCodPro")
            dcPIII_AccDesPro = MyBase.Columns("PIII_AccDesPro")
            dcPIII_AccCodIdContr = MyBase.Columns("PIII_AccCodIdContr")
            dcPIIIC_NRata = MyBase.Columns("PIIIC_NRata")
            dcP58_Meno35 = MyBase.Columns("P58_Meno35")
            dcP59_Rata = MyBase.Columns("P59_Rata")
            dcP_Codice = MyBase.Columns("P_Codice")
            dcP_AnnoSez4 = MyBase.Columns("P_AnnoSez4")
            dcPCasiPar = MyBase.Columns("PCasiPar")
            dcPRidRate = MyBase.Columns("PRidRate")
            dcP_NumRata = MyBase.Columns("P_NumRata")
            dcPIV_MaggSisma = MyBase.Columns("PIV_MaggSisma")
            dcP71Tipologia = MyBase.Columns("P71Tipologia")
            dcP71Giorni = MyBase.Columns("P71Giorni")
            dcP71Perc = MyBase.Columns("P71Perc")
            dcP71Canone = MyBase.Columns("P71Canone")
            dcP72_GG = MyBase.Columns("P72_GG")
            dcP72_Ali = MyBase.Columns("P72_Ali")
            dcP80ParIva = MyBase.Columns("P80ParIva")
            dcP80CodId = MyBase.Columns("P80CodId")
            dcP80TipoInv = MyBase.Columns("P80TipoInv")
            dcP80Codice = MyBase.Columns("P80Codice")
            dcP82 = MyBase.Columns("P82")
            dcP83Cod_1 = MyBase.Columns("P83Cod_1")
            dcP1NumFat = MyBase.Columns("P1NumFat")
            dcP1Fattura = MyBase.Columns("P1Fattura")
            dcP1NumMed = MyBase.Columns("P1NumMed")
            dcP1ImpMed = MyBase.Columns("P1ImpMed")
            dcP2NumDoc = MyBase.Columns("P2NumDoc")
            dcP3SoggPorta = MyBase.Columns("P3SoggPorta")
            dcP7MutuoAcq = MyBase.Columns("P7MutuoAcq")
            dcP8 = MyBase.Columns("P8")
            dcP10 = MyBase.Columns("P10")
            dcP14 = MyBase.Columns("P14")
            dcP18 = MyBase.Columns("P18")
            dcP38 = MyBase.Columns("P38")
            dcP39Bar = MyBase.Columns("P39Bar")
            dcPA43 = MyBase.Columns("PA43")
            dcP25Bar = MyBase.Columns("P25Bar")
            dcP25BarDocumenta = MyBase.Columns("P25BarDocumenta")
            dcP41Rist = MyBase.Columns("P41Rist")
            dcP41Anni = MyBase.Columns("P41Anni")
            dcP61Tipo1 = MyBase.Columns("P61Tipo1")
            dcP61Tipo2 = MyBase.Columns("P61Tipo2")
            dcP61Tipo3 = MyBase.Columns("P61Tipo3")
            dcP61Tipo4 = MyBase.Columns("P61Tipo4")
            dcP61Tipo5 = MyBase.Columns("P61Tipo5")
            dcP61Tipo6 = MyBase.Columns("P61Tipo6")
            dcP61Tipo7 = MyBase.Columns("P61Tipo7")
            dcP61Tipo8 = MyBase.Columns("P61Tipo8")
            dcP61Tipo9 = MyBase.Columns("P61Tipo9")
            dcP61Tipo10 = MyBase.Columns("P61Tipo10")
            dcP61Tipo11 = MyBase.Columns("P61Tipo11")
            dcP61Tipo12 = MyBase.Columns("P61Tipo12")
            dcP61Tipo13 = MyBase.Columns("P61Tipo13")
            dcP61Tipo14 = MyBase.Columns("P61Tipo14")
            dcP61Tipo15 = MyBase.Columns("P61Tipo15")
            dcP61Tipo16 = MyBase.Columns("P61Tipo16")
            dcP61Tipo30 = MyBase.Columns("P61Tipo30")
            dcP61Tipo31 = MyBase.Columns("P61Tipo31")
            dcP61Tipo32 = MyBase.Columns("P61Tipo32")
            dcP61Tipo33 = MyBase.Columns("P61Tipo33")
            dcP61Immobili = MyBase.Columns("P61Immobili")
            dcP71Tipo1 = MyBase.Columns("P71Tipo1")
            dcP71Tipo2 = MyBase.Columns("P71Tipo2")
            dcP71Tipo3 = MyBase.Columns("P71Tipo3")
            dcP72Canoni = MyBase.Columns("P72Canoni")
            dcP73Ettari = MyBase.Columns("P73Ettari")
            dcP12 = MyBase.Columns("P12")
            dcP16 = MyBase.Columns("P16")
            dcP29 = MyBase.Columns("P29")
            dcP33 = MyBase.Columns("P33")
            dcP40 = MyBase.Columns("P40")
            dcP44 = MyBase.Columns("P44")
            dcP45 = MyBase.Columns("P45")
            dcP14Bar = MyBase.Columns("P14Bar")
            dcP23Bar = MyBase.Columns("P23Bar")
            dcP32Bar = MyBase.Columns("P32Bar")
            dcP41Verde = MyBase.Columns("P41Verde")
            dcTotImporto = MyBase.Columns("TotImporto")
            dcPIIIC_IdImmobile = MyBase.Columns("PIIIC_IdImmobile")
            dcPIIIC_IdFab = MyBase.Columns("PIIIC_IdFab")
            dcPIIIC_CalcSpese = MyBase.Columns("PIIIC_CalcSpese")
            dcPIIIC_Spese = MyBase.Columns("PIIIC_Spese")
            dcP_IdInterv = MyBase.Columns("P_IdInterv")
            dcP_SpeseAli = MyBase.Columns("P_SpeseAli")
            dcP_SpeseBis = MyBase.Columns("P_SpeseBis")
            dcP_ImpTot = MyBase.Columns("P_ImpTot")
            dcP_NumImm = MyBase.Columns("P_NumImm")
            dcImpIntDetTotDExt = MyBase.Columns("ImpIntDetTotDExt")
            dcP56ParIva = MyBase.Columns("P56ParIva")
            dcP56_Codice = MyBase.Columns("P56_Codice")
            dcP56_Codice2 = MyBase.Columns("P56_Codice2")
            dcP56_Anno = MyBase.Columns("P56_Anno")
            dcPIV_NonRiportare = MyBase.Columns("PIV_NonRiportare")
            dcImportoxZoom = MyBase.Columns("ImportoxZoom")
            dcGiornixZoom = MyBase.Columns("GiornixZoom")
            dcPercxZoom = MyBase.Columns("PercxZoom")
            dcP46 = MyBase.Columns("P46")
            dcPIV_Bar110 = MyBase.Columns("PIV_Bar110")
            dcP_Bar110 = MyBase.Columns("P_Bar110")
            dcPIII_QuoteTras = MyBase.Columns("PIII_QuoteTras")
            dcP56_PerC4 = MyBase.Columns("P56_PerC4")
            dcP56_Rata = MyBase.Columns("P56_Rata")
            dcP_Opzione = MyBase.Columns("P_Opzione")
            dcP56_Opzione = MyBase.Columns("P56_Opzione")
            dcPIV_Opzione = MyBase.Columns("PIV_Opzione")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

    End Class

End Class
