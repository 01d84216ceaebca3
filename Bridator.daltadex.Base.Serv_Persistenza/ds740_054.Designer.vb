Option Strict Off
Option Explicit On

<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Partial Public Class ds740_054
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


  Private dt740_054 As _740_054DataTable

  Public Sub New()
    MyBase.New()
    InitClass()
  End Sub

  Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, _
                    ByVal context As System.Runtime.Serialization.StreamingContext)
    Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
    If Not strSchema Is Nothing Then
      Dim ds As System.Data.DataSet = New System.Data.DataSet()

      Dim xr As System.Xml.XmlTextReader = New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema))
      xr.DtdProcessing = System.Xml.DtdProcessing.Prohibit
      xr.XmlResolver = Nothing
      ds.ReadXmlSchema(xr)

      If Not ds.Tables("740_054") Is Nothing Then Tables.Add(New _740_054DataTable(ds.Tables("740_054")))

      DataSetName = ds.DataSetName
      EnforceConstraints = ds.EnforceConstraints
      Merge(ds, False, System.Data.MissingSchemaAction.Add)

      InitVars()
    Else
      InitClass()
    End If
    GetSerializationData(info, context)
  End Sub

  Friend Sub InitVars()

    dt740_054 = CType(Tables("740_054"), _740_054DataTable)

    If Not (dt740_054 Is Nothing) Then
      dt740_054.InitVars()
    End If

  End Sub

  Private Sub InitClass()

    DataSetName = "ds740_054"
    EnforceConstraints = True

    dt740_054 = New _740_054DataTable()
    Tables.Add(dt740_054)

  End Sub

  Protected Overrides Function ShouldSerializeTables() As Boolean

    ShouldSerializeTables = False

  End Function

  Protected Overrides Function ShouldSerializeRelations() As Boolean

    ShouldSerializeRelations = False

  End Function

  Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase

    Dim objtable As System.Data.DataTable

    For Each objtable In Tables
      If System.Object.Equals(objtable.GetType(), objtype) Then
        GetTabellaByType = CType(objtable, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
        Exit Function
      End If
    Next

    GetTabellaByType = Nothing

  End Function

  Public ReadOnly Property _740_054() As _740_054DataTable
    Get
      Return dt740_054
    End Get
  End Property

  Public Overrides Function Clone() As System.Data.DataSet
    Dim cln As ds740_054 = CType(MyBase.Clone(), ds740_054)

    cln.InitVars()

    Return cln
  End Function

  <System.Diagnostics.DebuggerStepThrough()> _
  Partial Public Class _740_054DataTable
    Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
    Implements System.Collections.IEnumerable


    Private dcFLAG As System.Data.DataColumn

    Private dcDatVar As System.Data.DataColumn

    Private dcOraVar As System.Data.DataColumn

    Private dcFlagEdit As System.Data.DataColumn

    Private dcChiavePadre As System.Data.DataColumn

    Private dcChiaveCustom As System.Data.DataColumn

    Private dcCalc_H As System.Data.DataColumn

    Private dcRedMin As System.Data.DataColumn

    Private dcTotCod1 As System.Data.DataColumn

    Private dcTotRedParCPB As System.Data.DataColumn

    Private dcTotPerPar As System.Data.DataColumn

    Private dcTotCod1Perdite As System.Data.DataColumn

    Private dcTotPerParCPB As System.Data.DataColumn

    Private dcProfessTotale As System.Data.DataColumn

    Private dcTotRedProfCPB As System.Data.DataColumn

    Private dcTotPerProfCPB As System.Data.DataColumn

    Private dcSocSempTotale As System.Data.DataColumn

    Private dcTotSocSempCPB As System.Data.DataColumn

    Private dcH17_I As System.Data.DataColumn

    Private dcH18c2_I As System.Data.DataColumn

    Private dcH18_I As System.Data.DataColumn

    Private dcH21_I As System.Data.DataColumn

    Private dcImpContrEst_I As System.Data.DataColumn

    Private dcTotSoggIvs As System.Data.DataColumn

    Private dcTotSogg10 As System.Data.DataColumn

    Private dcTotSoggArtComm As System.Data.DataColumn

    Private dcTotReddOrd_I_ZFU As System.Data.DataColumn

    Private dcTotPerdOrdIll_I_ZFU As System.Data.DataColumn

    Private dcTotPerdOrd_I_ZFU As System.Data.DataColumn

    Private dcTotPartArtProfZFU As System.Data.DataColumn

    Private dcTotQuoMaggAcc_I_CPB As System.Data.DataColumn

    Private dcTotSogliaCPB_I As System.Data.DataColumn

    Private dcTotSogliaCPBc2_I As System.Data.DataColumn

    Private dcTotSogliaCPBc3_I As System.Data.DataColumn

    Private dcRedMin_II As System.Data.DataColumn

    Private dcTotCod1_II As System.Data.DataColumn

    Private dcTotRedParCPB_II As System.Data.DataColumn

    Private dcTotCod1Perdite_II As System.Data.DataColumn

    Private dcTotPerPar_II As System.Data.DataColumn

    Private dcTotPerParCPB_II As System.Data.DataColumn

    Private dcH17_II As System.Data.DataColumn

    Private dcH18c2_II As System.Data.DataColumn

    Private dcH18_II As System.Data.DataColumn

    Private dcH21_II As System.Data.DataColumn

    Private dcImpContrEst_II As System.Data.DataColumn

    Private dcTotSoggIvs_II As System.Data.DataColumn

    Private dcTotSogg10_II As System.Data.DataColumn

    Private dcTotSoggArtComm_II As System.Data.DataColumn

    Private dcTotReddOrd_II_ZFU As System.Data.DataColumn

    Private dcTotPerdOrdIll_II_ZFU As System.Data.DataColumn

    Private dcTotPerdOrd_II_ZFU As System.Data.DataColumn

    Private dcTotQuoMaggAcc_II_CPB As System.Data.DataColumn

    Private dcTotSogliaCPB_II As System.Data.DataColumn

    Private dcPartecipazioneISA As System.Data.DataColumn

    Private dcH7ReddMin As System.Data.DataColumn

    Private dcH7 As System.Data.DataColumn

    Private dcH8 As System.Data.DataColumn

    Private dcH9SemplPiena As System.Data.DataColumn

    Private dcH9c1 As System.Data.DataColumn

    Private dcH9 As System.Data.DataColumn

    Private dcH10 As System.Data.DataColumn

    Private dcH11 As System.Data.DataColumn

    Private dcH12c1 As System.Data.DataColumn

    Private dcH12c2 As System.Data.DataColumn

    Private dcH14 As System.Data.DataColumn

    Private dcH15 As System.Data.DataColumn

    Private dcH16 As System.Data.DataColumn

    Private dcH17 As System.Data.DataColumn

    Private dcH18Imp As System.Data.DataColumn

    Private dcH18 As System.Data.DataColumn

    Private dcH19 As System.Data.DataColumn

    Private dcH20c1 As System.Data.DataColumn

    Private dcH20 As System.Data.DataColumn

    Private dcH21 As System.Data.DataColumn

    Private dcH22 As System.Data.DataColumn

    Private dcH23 As System.Data.DataColumn

    Private dcH24 As System.Data.DataColumn

    Private dcH25 As System.Data.DataColumn

    Private dcPartArt13 As System.Data.DataColumn

    Private dcImpQuoRedTer As System.Data.DataColumn

    Private dcImpArtCom As System.Data.DataColumn

    Private dcImpLibPro As System.Data.DataColumn

    Private dcTotArtComm As System.Data.DataColumn

    Private dcTotReddCassaPrev As System.Data.DataColumn

    Private dcTotQuoRit_P As System.Data.DataColumn

    Private dcTotQuoRit_A As System.Data.DataColumn

    Private dcTotQuoRit As System.Data.DataColumn

    Private dcTotImpSostScomputo As System.Data.DataColumn

    Private dcTotReddRicRieEst As System.Data.DataColumn

    Private dcTotReddAgev30 As System.Data.DataColumn

    Private dcTotReddAgev10 As System.Data.DataColumn

    Private dcTotReddAgev50 As System.Data.DataColumn

    Private dcNumSezI As System.Data.DataColumn

    Private dcNumSezII As System.Data.DataColumn

    Private dcCalc_Acc As System.Data.DataColumn

    Private dcRedMin_Ires As System.Data.DataColumn

    Private dcTotCod1_Ires As System.Data.DataColumn

    Private dcTotPerPar_Ires As System.Data.DataColumn

    Private dcTotCod1Perdite_Ires As System.Data.DataColumn

    Private dcProfessTotale_Ires As System.Data.DataColumn

    Private dcSocSempTotale_Ires As System.Data.DataColumn

    Private dcRedMin_II_Ires As System.Data.DataColumn

    Private dcTotCod1_II_Ires As System.Data.DataColumn

    Private dcTotC1Perd_II_Ires As System.Data.DataColumn

    Private dcTotPerPar_II_Ires As System.Data.DataColumn

    Private dcTotProvNolOccI_Ires As System.Data.DataColumn

    Private dcTotProvNolOccII_Ires As System.Data.DataColumn

    Private dcTotProvNolOcc_Ires As System.Data.DataColumn

    Private dcH7ReddMin_Ires As System.Data.DataColumn

    Private dcH7_Ires As System.Data.DataColumn

    Private dcH8Ord_Ires As System.Data.DataColumn

    Private dcH9Ord_Ires As System.Data.DataColumn

    Private dcH9SemplPiena_Ires As System.Data.DataColumn

    Private dcH9_Ires As System.Data.DataColumn

    Private dcH10_Ires As System.Data.DataColumn

    Private dcH11_Ires As System.Data.DataColumn

    Private dcH12c1_Ires As System.Data.DataColumn

    Private dcH12c2_Ires As System.Data.DataColumn

    Private dcH14_Ires As System.Data.DataColumn

    Private dcH15_Ires As System.Data.DataColumn

    Private dcH16_Ires As System.Data.DataColumn

    Private dcH17_Ires As System.Data.DataColumn

    Private dcH18Imp_Ires As System.Data.DataColumn

    Private dcH18_Ires As System.Data.DataColumn

    Private dcPartArt11_Ires As System.Data.DataColumn

    Private dcPartArt13_Ires As System.Data.DataColumn

    Private dcImpQuoRedTer_Ires As System.Data.DataColumn

    Private dcTotAccCed As System.Data.DataColumn

    Private dcNumRS As System.Data.DataColumn

    Private dcBarISASezI As System.Data.DataColumn

    Private dcBarISASezII As System.Data.DataColumn

    Private dcTotReddCassaPrevI As System.Data.DataColumn

    Private dcTotReddCassaPrevII As System.Data.DataColumn

    Private dcTotImpSostScomputoI As System.Data.DataColumn

    Private dcTotImpSostScomputoII As System.Data.DataColumn

    Private dcReddGestSpett As System.Data.DataColumn

    Private dcReddAttComm As System.Data.DataColumn

    Private dcReddPrevDiv As System.Data.DataColumn

    Private dcTotReddCassaPrevIb As System.Data.DataColumn

    Private dcTotReddCassaPrevIc As System.Data.DataColumn

    Private dcTotReddCassaPrevId As System.Data.DataColumn

    Private dcTotReddCassaPrevIIb As System.Data.DataColumn

    Private dcTotReddCassaPrevIIc As System.Data.DataColumn

    Private dcTotReddCassaPrevIId As System.Data.DataColumn

    Private dcCP3NumMod As System.Data.DataColumn

    Private dcCP3TotImp As System.Data.DataColumn

    Private dcTotRedditoCPB_I As System.Data.DataColumn

    Private dcTotRedditoCPB_II As System.Data.DataColumn

    Private dcSys_NumArc As System.Data.DataColumn

    Private dcSys_Identity As System.Data.DataColumn

    Private dcSys_NumDic As System.Data.DataColumn


    Friend Sub New()

      MyBase.New("740_054")

      InitClass()

      NomeDatabase = "TELROTRO-2025"
      YearForDbUnico = "2025"
      Schema = ""
      OrdineAggiornamento = 0
      ProgramNs = "daltadex"

    End Sub

    Friend Sub New(ByVal table As System.Data.DataTable)

      MyBase.New(table.TableName)

      NomeDatabase = "TELROTRO-2025"
      YearForDbUnico = "2025"
      Schema = ""
      OrdineAggiornamento = 0
      ProgramNs = "daltadex"

    End Sub

    Friend Sub InitVars()

      dcFLAG = MyBase.Columns("FLAG")

      dcDatVar = MyBase.Columns("DatVar")

      dcOraVar = MyBase.Columns("OraVar")

      dcFlagEdit = MyBase.Columns("FlagEdit")

      dcChiavePadre = MyBase.Columns("ChiavePadre")

      dcChiaveCustom = MyBase.Columns("ChiaveCustom")

      dcCalc_H = MyBase.Columns("Calc_H")

      dcRedMin = MyBase.Columns("RedMin")

      dcTotCod1 = MyBase.Columns("TotCod1")

      dcTotRedParCPB = MyBase.Columns("TotRedParCPB")

      dcTotPerPar = MyBase.Columns("TotPerPar")

      dcTotCod1Perdite = MyBase.Columns("TotCod1Perdite")

      dcTotPerParCPB = MyBase.Columns("TotPerParCPB")

      dcProfessTotale = MyBase.Columns("ProfessTotale")

      dcTotRedProfCPB = MyBase.Columns("TotRedProfCPB")

      dcTotPerProfCPB = MyBase.Columns("TotPerProfCPB")

      dcSocSempTotale = MyBase.Columns("SocSempTotale")

      dcTotSocSempCPB = MyBase.Columns("TotSocSempCPB")

      dcH17_I = MyBase.Columns("H17_I")

      dcH18c2_I = MyBase.Columns("H18c2_I")

      dcH18_I = MyBase.Columns("H18_I")

      dcH21_I = MyBase.Columns("H21_I")

      dcImpContrEst_I = MyBase.Columns("ImpContrEst_I")

      dcTotSoggIvs = MyBase.Columns("TotSoggIvs")

      dcTotSogg10 = MyBase.Columns("TotSogg10")

      dcTotSoggArtComm = MyBase.Columns("TotSoggArtComm")

      dcTotReddOrd_I_ZFU = MyBase.Columns("TotReddOrd_I_ZFU")

      dcTotPerdOrdIll_I_ZFU = MyBase.Columns("TotPerdOrdIll_I_ZFU")

      dcTotPerdOrd_I_ZFU = MyBase.Columns("TotPerdOrd_I_ZFU")

      dcTotPartArtProfZFU = MyBase.Columns("TotPartArtProfZFU")

      dcTotQuoMaggAcc_I_CPB = MyBase.Columns("TotQuoMaggAcc_I_CPB")

      dcTotSogliaCPB_I = MyBase.Columns("TotSogliaCPB_I")

      dcTotSogliaCPBc2_I = MyBase.Columns("TotSogliaCPBc2_I")

      dcTotSogliaCPBc3_I = MyBase.Columns("TotSogliaCPBc3_I")

      dcRedMin_II = MyBase.Columns("RedMin_II")

      dcTotCod1_II = MyBase.Columns("TotCod1_II")

      dcTotRedParCPB_II = MyBase.Columns("TotRedParCPB_II")

      dcTotCod1Perdite_II = MyBase.Columns("TotCod1Perdite_II")

      dcTotPerPar_II = MyBase.Columns("TotPerPar_II")

      dcTotPerParCPB_II = MyBase.Columns("TotPerParCPB_II")

      dcH17_II = MyBase.Columns("H17_II")

      dcH18c2_II = MyBase.Columns("H18c2_II")

      dcH18_II = MyBase.Columns("H18_II")

      dcH21_II = MyBase.Columns("H21_II")

      dcImpContrEst_II = MyBase.Columns("ImpContrEst_II")

      dcTotSoggIvs_II = MyBase.Columns("TotSoggIvs_II")

      dcTotSogg10_II = MyBase.Columns("TotSogg10_II")

      dcTotSoggArtComm_II = MyBase.Columns("TotSoggArtComm_II")

      dcTotReddOrd_II_ZFU = MyBase.Columns("TotReddOrd_II_ZFU")

      dcTotPerdOrdIll_II_ZFU = MyBase.Columns("TotPerdOrdIll_II_ZFU")

      dcTotPerdOrd_II_ZFU = MyBase.Columns("TotPerdOrd_II_ZFU")

      dcTotQuoMaggAcc_II_CPB = MyBase.Columns("TotQuoMaggAcc_II_CPB")

      dcTotSogliaCPB_II = MyBase.Columns("TotSogliaCPB_II")

      dcPartecipazioneISA = MyBase.Columns("PartecipazioneISA")

      dcH7ReddMin = MyBase.Columns("H7ReddMin")

      dcH7 = MyBase.Columns("H7")

      dcH8 = MyBase.Columns("H8")

      dcH9SemplPiena = MyBase.Columns("H9SemplPiena")

      dcH9c1 = MyBase.Columns("H9c1")

      dcH9 = MyBase.Columns("H9")

      dcH10 = MyBase.Columns("H10")

      dcH11 = MyBase.Columns("H11")

      dcH12c1 = MyBase.Columns("H12c1")

      dcH12c2 = MyBase.Columns("H12c2")

      dcH14 = MyBase.Columns("H14")

      dcH15 = MyBase.Columns("H15")

      dcH16 = MyBase.Columns("H16")

      dcH17 = MyBase.Columns("H17")

      dcH18Imp = MyBase.Columns("H18Imp")

      dcH18 = MyBase.Columns("H18")

      dcH19 = MyBase.Columns("H19")

      dcH20c1 = MyBase.Columns("H20c1")

      dcH20 = MyBase.Columns("H20")

      dcH21 = MyBase.Columns("H21")

      dcH22 = MyBase.Columns("H22")

      dcH23 = MyBase.Columns("H23")

      dcH24 = MyBase.Columns("H24")

      dcH25 = MyBase.Columns("H25")

      dcPartArt13 = MyBase.Columns("PartArt13")

      dcImpQuoRedTer = MyBase.Columns("ImpQuoRedTer")

      dcImpArtCom = MyBase.Columns("ImpArtCom")

      dcImpLibPro = MyBase.Columns("ImpLibPro")

      dcTotArtComm = MyBase.Columns("TotArtComm")

      dcTotReddCassaPrev = MyBase.Columns("TotReddCassaPrev")

      dcTotQuoRit_P = MyBase.Columns("TotQuoRit_P")

      dcTotQuoRit_A = MyBase.Columns("TotQuoRit_A")

      dcTotQuoRit = MyBase.Columns("TotQuoRit")

      dcTotImpSostScomputo = MyBase.Columns("TotImpSostScomputo")

      dcTotReddRicRieEst = MyBase.Columns("TotReddRicRieEst")

      dcTotReddAgev30 = MyBase.Columns("TotReddAgev30")

      dcTotReddAgev10 = MyBase.Columns("TotReddAgev10")

      dcTotReddAgev50 = MyBase.Columns("TotReddAgev50")

      dcNumSezI = MyBase.Columns("NumSezI")

      dcNumSezII = MyBase.Columns("NumSezII")

      dcCalc_Acc = MyBase.Columns("Calc_Acc")

      dcRedMin_Ires = MyBase.Columns("RedMin_Ires")

      dcTotCod1_Ires = MyBase.Columns("TotCod1_Ires")

      dcTotPerPar_Ires = MyBase.Columns("TotPerPar_Ires")

      dcTotCod1Perdite_Ires = MyBase.Columns("TotCod1Perdite_Ires")

      dcProfessTotale_Ires = MyBase.Columns("ProfessTotale_Ires")

      dcSocSempTotale_Ires = MyBase.Columns("SocSempTotale_Ires")

      dcRedMin_II_Ires = MyBase.Columns("RedMin_II_Ires")

      dcTotCod1_II_Ires = MyBase.Columns("TotCod1_II_Ires")

      dcTotC1Perd_II_Ires = MyBase.Columns("TotC1Perd_II_Ires")

      dcTotPerPar_II_Ires = MyBase.Columns("TotPerPar_II_Ires")

      dcTotProvNolOccI_Ires = MyBase.Columns("TotProvNolOccI_Ires")

      dcTotProvNolOccII_Ires = MyBase.Columns("TotProvNolOccII_Ires")

      dcTotProvNolOcc_Ires = MyBase.Columns("TotProvNolOcc_Ires")

      dcH7ReddMin_Ires = MyBase.Columns("H7ReddMin_Ires")

      dcH7_Ires = MyBase.Columns("H7_Ires")

      dcH8Ord_Ires = MyBase.Columns("H8Ord_Ires")

      dcH9Ord_Ires = MyBase.Columns("H9Ord_Ires")

      dcH9SemplPiena_Ires = MyBase.Columns("H9SemplPiena_Ires")

      dcH9_Ires = MyBase.Columns("H9_Ires")

      dcH10_Ires = MyBase.Columns("H10_Ires")

      dcH11_Ires = MyBase.Columns("H11_Ires")

      dcH12c1_Ires = MyBase.Columns("H12c1_Ires")

      dcH12c2_Ires = MyBase.Columns("H12c2_Ires")

      dcH14_Ires = MyBase.Columns("H14_Ires")

      dcH15_Ires = MyBase.Columns("H15_Ires")

      dcH16_Ires = MyBase.Columns("H16_Ires")

      dcH17_Ires = MyBase.Columns("H17_Ires")

      dcH18Imp_Ires = MyBase.Columns("H18Imp_Ires")

      dcH18_Ires = MyBase.Columns("H18_Ires")

      dcPartArt11_Ires = MyBase.Columns("PartArt11_Ires")

      dcPartArt13_Ires = MyBase.Columns("PartArt13_Ires")

      dcImpQuoRedTer_Ires = MyBase.Columns("ImpQuoRedTer_Ires")

      dcTotAccCed = MyBase.Columns("TotAccCed")

      dcNumRS = MyBase.Columns("NumRS")

      dcBarISASezI = MyBase.Columns("BarISASezI")

      dcBarISASezII = MyBase.Columns("BarISASezII")

      dcTotReddCassaPrevI = MyBase.Columns("TotReddCassaPrevI")

      dcTotReddCassaPrevII = MyBase.Columns("TotReddCassaPrevII")

      dcTotImpSostScomputoI = MyBase.Columns("TotImpSostScomputoI")

      dcTotImpSostScomputoII = MyBase.Columns("TotImpSostScomputoII")

      dcReddGestSpett = MyBase.Columns("ReddGestSpett")

      dcReddAttComm = MyBase.Columns("ReddAttComm")

      dcReddPrevDiv = MyBase.Columns("ReddPrevDiv")

      dcTotReddCassaPrevIb = MyBase.Columns("TotReddCassaPrevIb")

      dcTotReddCassaPrevIc = MyBase.Columns("TotReddCassaPrevIc")

      dcTotReddCassaPrevId = MyBase.Columns("TotReddCassaPrevId")

      dcTotReddCassaPrevIIb = MyBase.Columns("TotReddCassaPrevIIb")

      dcTotReddCassaPrevIIc = MyBase.Columns("TotReddCassaPrevIIc")

      dcTotReddCassaPrevIId = MyBase.Columns("TotReddCassaPrevIId")

      dcCP3NumMod = MyBase.Columns("CP3NumMod")

      dcCP3TotImp = MyBase.Columns("CP3TotImp")

      dcTotRedditoCPB_I = MyBase.Columns("TotRedditoCPB_I")

      dcTotRedditoCPB_II = MyBase.Columns("TotRedditoCPB_II")

      dcSys_NumArc = MyBase.Columns("Sys_NumArc")

      dcSys_Identity = MyBase.Columns("Sys_Identity")

      dcSys_NumDic = MyBase.Columns("Sys_NumDic")

    End Sub

  End Class

End Class
