Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Partial Public Class ds740_044
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Private dt740_044 As _740_044DataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
    End Sub
    
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
        If (Not (strSchema) Is Nothing) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("740_044")) Is Nothing) Then
                Me.Tables.Add(New _740_044DataTable(ds.Tables("740_044")))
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
    
    Friend Overloads Sub InitVars()
        Me.dt740_044 = CType(Me.Tables("740_044"),_740_044DataTable)
        If (Not (Me.dt740_044) Is Nothing) Then
            Me.dt740_044.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "ds740_044"
        Me.EnforceConstraints = true
        Me.dt740_044 = New _740_044DataTable()
        Me.Tables.Add(Me.dt740_044)
    End Sub
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    Public Function GetTabellaByType(ByVal objtype As Global.System.Type) As Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim tab As Global.System.Data.DataTable
        For Each tab In Me.Tables
            If (Global.System.Object.Equals(tab.GetType(), objtype) = true) Then
                Return CType(tab,Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function
    
    Public ReadOnly Property _740_044() As _740_044DataTable
        Get
            Return Me.dt740_044
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ds740_044 = CType(MyBase.Clone,ds740_044)
        cln.InitVars
        Return cln
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _740_044DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Private dcFLAG As Global.System.Data.DataColumn
        
        Private dcDatVar As Global.System.Data.DataColumn
        
        Private dcOraVar As Global.System.Data.DataColumn
        
        Private dcFlagEdit As Global.System.Data.DataColumn
        
        Private dcChiavePadre As Global.System.Data.DataColumn
        
        Private dcChiaveCustom As Global.System.Data.DataColumn
        
        Private dcProvenienza As Global.System.Data.DataColumn
        
        Private dcForzaQuadro As Global.System.Data.DataColumn
        
        Private dcQuadroChiuso As Global.System.Data.DataColumn
        
        Private dcCalc_G As Global.System.Data.DataColumn
        
        Private dcG1Codif As Global.System.Data.DataColumn
        
        Private dcG1DesAt As Global.System.Data.DataColumn
        
        Private dcCausaEsclStudi As Global.System.Data.DataColumn
        
        Private dcIndAt As Global.System.Data.DataColumn
        
        Private dcCodCom As Global.System.Data.DataColumn
        
        Private dcComAt As Global.System.Data.DataColumn
        
        Private dcCapAt As Global.System.Data.DataColumn
        
        Private dcProAt As Global.System.Data.DataColumn
        
        Private dcCodAteco As Global.System.Data.DataColumn
        
        Private dcDesAteco As Global.System.Data.DataColumn
        
        Private dcDatCessAtt As Global.System.Data.DataColumn
        
        Private dcRegForfSucc As Global.System.Data.DataColumn
        
        Private dcNoDetrArt13c5 As Global.System.Data.DataColumn
        
        Private dcNumModImpFam As Global.System.Data.DataColumn
        
        Private dcImpFam As Global.System.Data.DataColumn
        
        Private dcAzCong As Global.System.Data.DataColumn
        
        Private dcQuotaImpresa As Global.System.Data.DataColumn
        
        Private dcMaggIVATot As Global.System.Data.DataColumn
        
        Private dcMaggIVAPar As Global.System.Data.DataColumn
        
        Private dcRicArt85_DedForf As Global.System.Data.DataColumn
        
        Private dcRicArt85_FlagDed As Global.System.Data.DataColumn
        
        Private dcRicaviAggio As Global.System.Data.DataColumn
        
        Private dcBarArt As Global.System.Data.DataColumn
        
        Private dcRicArt85_c1 As Global.System.Data.DataColumn
        
        Private dcRicArt85_c2 As Global.System.Data.DataColumn
        
        Private dcAltriRicavi As Global.System.Data.DataColumn
        
        Private dcPlusvCessPartecip As Global.System.Data.DataColumn
        
        Private dcAltriRicArt85c1 As Global.System.Data.DataColumn
        
        Private dcRicAltro As Global.System.Data.DataColumn
        
        Private dcAdegParStudi As Global.System.Data.DataColumn
        
        Private dcRicNoAnnotati As Global.System.Data.DataColumn
        
        Private dcPlusvAut_daAltA_c1 As Global.System.Data.DataColumn
        
        Private dcPlusvAut_daAltA_c2 As Global.System.Data.DataColumn
        
        Private dcPlusvNoRateizz_c1 As Global.System.Data.DataColumn
        
        Private dcPlusvNoRateizz_c2 As Global.System.Data.DataColumn
        
        Private dcPlusvRamoAz_c1 As Global.System.Data.DataColumn
        
        Private dcPlusvAut_c1 As Global.System.Data.DataColumn
        
        Private dcPlusvAut_c2 As Global.System.Data.DataColumn
        
        Private dcContrAut_daAltA As Global.System.Data.DataColumn
        
        Private dcContrNoRateizz As Global.System.Data.DataColumn
        
        Private dcContrAut As Global.System.Data.DataColumn
        
        Private dcTerreni As Global.System.Data.DataColumn
        
        Private dcFabbricati As Global.System.Data.DataColumn
        
        Private dcCompPosDivAltriPF As Global.System.Data.DataColumn
        
        Private dcCompPosDivAltAPF As Global.System.Data.DataColumn
        
        Private dcTotCompPosPF As Global.System.Data.DataColumn
        
        Private dcVarAumCod01 As Global.System.Data.DataColumn
        
        Private dcVarAumVal01 As Global.System.Data.DataColumn
        
        Private dcVarAumCod02 As Global.System.Data.DataColumn
        
        Private dcVarAumVal02 As Global.System.Data.DataColumn
        
        Private dcVarAumCod03 As Global.System.Data.DataColumn
        
        Private dcAlloggiSociali As Global.System.Data.DataColumn
        
        Private dcVarAumCod04 As Global.System.Data.DataColumn
        
        Private dcVarAumVal04 As Global.System.Data.DataColumn
        
        Private dcVarAumCod06 As Global.System.Data.DataColumn
        
        Private dcVarAumVal06 As Global.System.Data.DataColumn
        
        Private dcVarAumCod08 As Global.System.Data.DataColumn
        
        Private dcUtiliSoggEstero As Global.System.Data.DataColumn
        
        Private dcVarAumCod09 As Global.System.Data.DataColumn
        
        Private dcRedditoDaTrust As Global.System.Data.DataColumn
        
        Private dcVarAumCod10 As Global.System.Data.DataColumn
        
        Private dcRecRetiImprese As Global.System.Data.DataColumn
        
        Private dcVarAumCod11 As Global.System.Data.DataColumn
        
        Private dcPlusvResidenzaEstero As Global.System.Data.DataColumn
        
        Private dcVarAumCod12 As Global.System.Data.DataColumn
        
        Private dcVarAumVal12 As Global.System.Data.DataColumn
        
        Private dcVarAumCod13 As Global.System.Data.DataColumn
        
        Private dcVarAumVal13 As Global.System.Data.DataColumn
        
        Private dcVarAumCod14 As Global.System.Data.DataColumn
        
        Private dcVarAumVal14 As Global.System.Data.DataColumn
        
        Private dcVarAumCod15 As Global.System.Data.DataColumn
        
        Private dcVarAumVal15 As Global.System.Data.DataColumn
        
        Private dcVarAumCod16 As Global.System.Data.DataColumn
        
        Private dcVarAumVal16 As Global.System.Data.DataColumn
        
        Private dcVarAumCod17 As Global.System.Data.DataColumn
        
        Private dcVarAumVal17 As Global.System.Data.DataColumn
        
        Private dcVarAumVal20 As Global.System.Data.DataColumn
        
        Private dcVarAumCod21 As Global.System.Data.DataColumn
        
        Private dcVarAumVal21 As Global.System.Data.DataColumn
        
        Private dcVarAumCod22 As Global.System.Data.DataColumn
        
        Private dcVarAumVal22 As Global.System.Data.DataColumn
        
        Private dcVarAumCod24 As Global.System.Data.DataColumn
        
        Private dcVarAumVal24 As Global.System.Data.DataColumn
        
        Private dcVarAumCod25 As Global.System.Data.DataColumn
        
        Private dcVarAumVal25 As Global.System.Data.DataColumn
        
        Private dcVarAumCod26 As Global.System.Data.DataColumn
        
        Private dcVarAumVal26 As Global.System.Data.DataColumn
        
        Private dcVarAumCod99 As Global.System.Data.DataColumn
        
        Private dcAltriCompPosDivSucc As Global.System.Data.DataColumn
        
        Private dcTotAltriCompPos As Global.System.Data.DataColumn
        
        Private dcTotCompPos As Global.System.Data.DataColumn
        
        Private dcEsistInizialiArt92 As Global.System.Data.DataColumn
        
        Private dcEsistInizialiArt93 As Global.System.Data.DataColumn
        
        Private dcEsistInizialiArt94 As Global.System.Data.DataColumn
        
        Private dcTotEsistIniziali As Global.System.Data.DataColumn
        
        Private dcCostiMatPrime As Global.System.Data.DataColumn
        
        Private dcCostiAggFisso As Global.System.Data.DataColumn
        
        Private dcCostiAggDistr As Global.System.Data.DataColumn
        
        Private dcCostiDistr As Global.System.Data.DataColumn
        
        Private dcAltreSpeseLavDip As Global.System.Data.DataColumn
        
        Private dcNumGGIta As Global.System.Data.DataColumn
        
        Private dcNumGGEst As Global.System.Data.DataColumn
        
        Private dcSpeTrasCorr As Global.System.Data.DataColumn
        
        Private dcFlagDedArt95c4 As Global.System.Data.DataColumn
        
        Private dcDedComplessiva As Global.System.Data.DataColumn
        
        Private dcG15SpeLavDip As Global.System.Data.DataColumn
        
        Private dcG15DiCuiProf As Global.System.Data.DataColumn
        
        Private dcG15CoCoCo As Global.System.Data.DataColumn
        
        Private dcTotSpeseLavDip As Global.System.Data.DataColumn
        
        Private dcUtiliAssociati As Global.System.Data.DataColumn
        
        Private dcQuoteAmmortamento As Global.System.Data.DataColumn
        
        Private dcAmmBeniMobili As Global.System.Data.DataColumn
        
        Private dcBeniNoSupEuro516 As Global.System.Data.DataColumn
        
        Private dcCanoniLocFinanziaria As Global.System.Data.DataColumn
        
        Private dcCostiGodiTerzi As Global.System.Data.DataColumn
        
        Private dcCanoniImmobili As Global.System.Data.DataColumn
        
        Private dcBeniLocNoFin As Global.System.Data.DataColumn
        
        Private dcMinusvOrd As Global.System.Data.DataColumn
        
        Private dcMinusvCessPart As Global.System.Data.DataColumn
        
        Private dcImpTassDed As Global.System.Data.DataColumn
        
        Private dcContrQuotDed As Global.System.Data.DataColumn
        
        Private dcSpesePiuEs As Global.System.Data.DataColumn
        
        Private dcAltreSpPiuEsDed As Global.System.Data.DataColumn
        
        Private dcSpeRappDed100 As Global.System.Data.DataColumn
        
        Private dcSpeDedParziale As Global.System.Data.DataColumn
        
        Private dcSpeDedParziale75 As Global.System.Data.DataColumn
        
        Private dcRicGestCaratt As Global.System.Data.DataColumn
        
        Private dcRapprLimDed As Global.System.Data.DataColumn
        
        Private dcSpeseNewCostDed As Global.System.Data.DataColumn
        
        Private dcSpeAlb As Global.System.Data.DataColumn
        
        Private dcSpeAlbDed As Global.System.Data.DataColumn
        
        Private dcSpBeniUsoProm As Global.System.Data.DataColumn
        
        Private dcAltreSpDedRicavi As Global.System.Data.DataColumn
        
        Private dcSpManutComp As Global.System.Data.DataColumn
        
        Private dcSpManutDedEs As Global.System.Data.DataColumn
        
        Private dcNumGGComAut As Global.System.Data.DataColumn
        
        Private dcFlagDedArt66c5 As Global.System.Data.DataColumn
        
        Private dcDedForfAut As Global.System.Data.DataColumn
        
        Private dcNumGGItaAut As Global.System.Data.DataColumn
        
        Private dcFlagDedRegione As Global.System.Data.DataColumn
        
        Private dcDedAutoRegione As Global.System.Data.DataColumn
        
        Private dcNumAutoMoto As Global.System.Data.DataColumn
        
        Private dcDedAutoMoto As Global.System.Data.DataColumn
        
        Private dcFlagUlterioreDed As Global.System.Data.DataColumn
        
        Private dcUlterioreDed As Global.System.Data.DataColumn
        
        Private dcCompNegDivAltriPF As Global.System.Data.DataColumn
        
        Private dcCompNegDivAltAPF As Global.System.Data.DataColumn
        
        Private dcTotCompNegPF As Global.System.Data.DataColumn
        
        Private dcAltriCompNegDivSucc As Global.System.Data.DataColumn
        
        Private dcSpPubblicita As Global.System.Data.DataColumn
        
        Private dcVarDimCod02 As Global.System.Data.DataColumn
        
        Private dcVarDimVal02 As Global.System.Data.DataColumn
        
        Private dcVarDimCod03 As Global.System.Data.DataColumn
        
        Private dcVarDimVal03 As Global.System.Data.DataColumn
        
        Private dcVarDimCod04 As Global.System.Data.DataColumn
        
        Private dcVarDimVal04 As Global.System.Data.DataColumn
        
        Private dcVarDimCod05 As Global.System.Data.DataColumn
        
        Private dcVarDimVal05 As Global.System.Data.DataColumn
        
        Private dcVarDimCod06 As Global.System.Data.DataColumn
        
        Private dcVarDimVal06 As Global.System.Data.DataColumn
        
        Private dcVarDimCod07 As Global.System.Data.DataColumn
        
        Private dcVarDimVal07 As Global.System.Data.DataColumn
        
        Private dcVarDimCod08 As Global.System.Data.DataColumn
        
        Private dcTotSpeRapp As Global.System.Data.DataColumn
        
        Private dcVarDimCod09 As Global.System.Data.DataColumn
        
        Private dcVarDimVal09 As Global.System.Data.DataColumn
        
        Private dcVarDimCod10 As Global.System.Data.DataColumn
        
        Private dcVarDimVal10 As Global.System.Data.DataColumn
        
        Private dcVarDimCod11 As Global.System.Data.DataColumn
        
        Private dcVarDimVal11 As Global.System.Data.DataColumn
        
        Private dcVarDimCod12 As Global.System.Data.DataColumn
        
        Private dcVarDimVal12 As Global.System.Data.DataColumn
        
        Private dcVarDimCod13 As Global.System.Data.DataColumn
        
        Private dcVarDimVal13 As Global.System.Data.DataColumn
        
        Private dcVarDimCod14 As Global.System.Data.DataColumn
        
        Private dcFlagIrapVirtuale10 As Global.System.Data.DataColumn
        
        Private dcIrapVirtuale10 As Global.System.Data.DataColumn
        
        Private dcVarDimCod15 As Global.System.Data.DataColumn
        
        Private dcFlagIrapPersDip As Global.System.Data.DataColumn
        
        Private dcIrapDipendente As Global.System.Data.DataColumn
        
        Private dcVarDimCod16 As Global.System.Data.DataColumn
        
        Private dcVarDimVal16 As Global.System.Data.DataColumn
        
        Private dcVarDimCod17 As Global.System.Data.DataColumn
        
        Private dcVarDimVal17 As Global.System.Data.DataColumn
        
        Private dcVarDimCod19 As Global.System.Data.DataColumn
        
        Private dcVarDimVal19 As Global.System.Data.DataColumn
        
        Private dcVarDimCod20 As Global.System.Data.DataColumn
        
        Private dcVarDimVal20 As Global.System.Data.DataColumn
        
        Private dcVarDimCod21 As Global.System.Data.DataColumn
        
        Private dcVarDimVal21 As Global.System.Data.DataColumn
        
        Private dcVarDimCod22 As Global.System.Data.DataColumn
        
        Private dcVarDimVal22 As Global.System.Data.DataColumn
        
        Private dcVarDimCod23 As Global.System.Data.DataColumn
        
        Private dcImuDed As Global.System.Data.DataColumn
        
        Private dcVarDimCod26 As Global.System.Data.DataColumn
        
        Private dcVarDimVal26 As Global.System.Data.DataColumn
        
        Private dcVarDimCod27 As Global.System.Data.DataColumn
        
        Private dcVarDimVal27 As Global.System.Data.DataColumn
        
        Private dcVarDimCod28 As Global.System.Data.DataColumn
        
        Private dcVarDimVal28 As Global.System.Data.DataColumn
        
        Private dcVarDimCod29 As Global.System.Data.DataColumn
        
        Private dcVarDimVal29 As Global.System.Data.DataColumn
        
        Private dcVarDimCod30 As Global.System.Data.DataColumn
        
        Private dcVarDimVal30 As Global.System.Data.DataColumn
        
        Private dcVarDimCod31 As Global.System.Data.DataColumn
        
        Private dcVarDimVal31 As Global.System.Data.DataColumn
        
        Private dcVarDimCod34 As Global.System.Data.DataColumn
        
        Private dcVarDimVal34 As Global.System.Data.DataColumn
        
        Private dcVarDimVal35 As Global.System.Data.DataColumn
        
        Private dcVarDimCod36 As Global.System.Data.DataColumn
        
        Private dcVarDimVal36 As Global.System.Data.DataColumn
        
        Private dcVarDimCod37 As Global.System.Data.DataColumn
        
        Private dcVarDimVal37 As Global.System.Data.DataColumn
        
        Private dcVarDimCod38 As Global.System.Data.DataColumn
        
        Private dcVarDimVal38 As Global.System.Data.DataColumn
        
        Private dcVarDimCod41 As Global.System.Data.DataColumn
        
        Private dcVarDimVal41 As Global.System.Data.DataColumn
        
        Private dcVarDimCod42 As Global.System.Data.DataColumn
        
        Private dcVarDimVal42 As Global.System.Data.DataColumn
        
        Private dcVarDimCod43 As Global.System.Data.DataColumn
        
        Private dcVarDimVal43 As Global.System.Data.DataColumn
        
        Private dcVarDimCod44 As Global.System.Data.DataColumn
        
        Private dcVarDimVal44 As Global.System.Data.DataColumn
        
        Private dcVarDimCod45 As Global.System.Data.DataColumn
        
        Private dcVarDimVal45 As Global.System.Data.DataColumn
        
        Private dcVarDimVal46 As Global.System.Data.DataColumn
        
        Private dcVarDimCod47 As Global.System.Data.DataColumn
        
        Private dcVarDimVal47 As Global.System.Data.DataColumn
        
        Private dcVarDimCod49 As Global.System.Data.DataColumn
        
        Private dcVarDimVal49 As Global.System.Data.DataColumn
        
        Private dcVarDimCod50 As Global.System.Data.DataColumn
        
        Private dcVarDimVal50 As Global.System.Data.DataColumn
        
        Private dcVarDimCod53 As Global.System.Data.DataColumn
        
        Private dcVarDimVal53 As Global.System.Data.DataColumn
        
        Private dcVarDimCod54 As Global.System.Data.DataColumn
        
        Private dcVarDimVal54 As Global.System.Data.DataColumn
        
        Private dcVarDimCod55 As Global.System.Data.DataColumn
        
        Private dcVarDimVal55 As Global.System.Data.DataColumn
        
        Private dcVarDimCod56 As Global.System.Data.DataColumn
        
        Private dcVarDimVal56 As Global.System.Data.DataColumn
        
        Private dcVarDimCod57 As Global.System.Data.DataColumn
        
        Private dcVarDimVal57 As Global.System.Data.DataColumn
        
        Private dcVarDimCod99 As Global.System.Data.DataColumn
        
        Private dcVarDimVal99 As Global.System.Data.DataColumn
        
        Private dcTotAltriCompNeg As Global.System.Data.DataColumn
        
        Private dcBonusCap As Global.System.Data.DataColumn
        
        Private dcPatentBox_c2 As Global.System.Data.DataColumn
        
        Private dcDocumentazione As Global.System.Data.DataColumn
        
        Private dcEsNaviPescaC3 As Global.System.Data.DataColumn
        
        Private dcNaviRegrInt As Global.System.Data.DataColumn
        
        Private dcNaviCrociera As Global.System.Data.DataColumn
        
        Private dcReddAttTrasf As Global.System.Data.DataColumn
        
        Private dcReddDetTOT As Global.System.Data.DataColumn
        
        Private dcTotCompNeg As Global.System.Data.DataColumn
        
        Private dcDifferenza As Global.System.Data.DataColumn
        
        Private dcReddPart_c1 As Global.System.Data.DataColumn
        
        Private dcReddPart_c2 As Global.System.Data.DataColumn
        
        Private dcReddPart_c3 As Global.System.Data.DataColumn
        
        Private dcReddPart_c3a As Global.System.Data.DataColumn
        
        Private dcReddPart_c3b As Global.System.Data.DataColumn
        
        Private dcReddPart_c3c As Global.System.Data.DataColumn
        
        Private dcReddPart_c3d As Global.System.Data.DataColumn
        
        Private dcReddPart_TOT As Global.System.Data.DataColumn
        
        Private dcPerdPart_c1 As Global.System.Data.DataColumn
        
        Private dcPerdPart_c2 As Global.System.Data.DataColumn
        
        Private dcPerdPart_c2a As Global.System.Data.DataColumn
        
        Private dcPerdPart_TOT As Global.System.Data.DataColumn
        
        Private dcPerditeNoComp As Global.System.Data.DataColumn
        
        Private dcReddLordo_c2 As Global.System.Data.DataColumn
        
        Private dcPerdNoCompIll As Global.System.Data.DataColumn
        
        Private dcErogLib_c1 As Global.System.Data.DataColumn
        
        Private dcErogLib_c2 As Global.System.Data.DataColumn
        
        Private dcProvEse_c1 As Global.System.Data.DataColumn
        
        Private dcProvEse_c2 As Global.System.Data.DataColumn
        
        Private dcReddPerd_EncSpPf As Global.System.Data.DataColumn
        
        Private dcConReddMin As Global.System.Data.DataColumn
        
        Private dcConPerdNoComp As Global.System.Data.DataColumn
        
        Private dcConPerdNoCompIll As Global.System.Data.DataColumn
        
        Private dcReddEffCPB As Global.System.Data.DataColumn
        
        Private dcSogliaMin As Global.System.Data.DataColumn
        
        Private dcConiugaleCPBc1 As Global.System.Data.DataColumn
        
        Private dcConiugaleCPBc2 As Global.System.Data.DataColumn
        
        Private dcConiugaleCPBc3 As Global.System.Data.DataColumn
        
        Private dcConiugalePF As Global.System.Data.DataColumn
        
        Private dcPlusvAziendaTit As Global.System.Data.DataColumn
        
        Private dcImpatriati As Global.System.Data.DataColumn
        
        Private dcImprReddMin As Global.System.Data.DataColumn
        
        Private dcImpPerdNoComp As Global.System.Data.DataColumn
        
        Private dcReddEstero As Global.System.Data.DataColumn
        
        Private dcReddEsodati As Global.System.Data.DataColumn
        
        Private dcFlagPerdPiena As Global.System.Data.DataColumn
        
        Private dcReddImprPF As Global.System.Data.DataColumn
        
        Private dcPerditeAnno As Global.System.Data.DataColumn
        
        Private dcPerditeComp_c2 As Global.System.Data.DataColumn
        
        Private dcPerditeComp_c3 As Global.System.Data.DataColumn
        
        Private dcPerditeComp_c4 As Global.System.Data.DataColumn
        
        Private dcReddito_ENC_PF As Global.System.Data.DataColumn
        
        Private dcRitNonUtil_Flag As Global.System.Data.DataColumn
        
        Private dcRitNonUtil As Global.System.Data.DataColumn
        
        Private dcFiller01 As Global.System.Data.DataColumn
        
        Private dcFiller02 As Global.System.Data.DataColumn
        
        Private dcFlagCredACEInn As Global.System.Data.DataColumn
        
        Private dcCredACEInn As Global.System.Data.DataColumn
        
        Private dcCredACEInnDiCui As Global.System.Data.DataColumn
        
        Private dcRecuperoZES As Global.System.Data.DataColumn
        
        Private dcRecuperoZESDiCui As Global.System.Data.DataColumn
        
        Private dcImpSostCPB As Global.System.Data.DataColumn
        
        Private dcImpSostCPBDiCui As Global.System.Data.DataColumn
        
        Private dcReddAgeZES As Global.System.Data.DataColumn
        
        Private dcReddAgeZESDiCui As Global.System.Data.DataColumn
        
        Private dcReddEsenteZFU As Global.System.Data.DataColumn
        
        Private dcReddZFUDicuiColl As Global.System.Data.DataColumn
        
        Private dcSituazione As Global.System.Data.DataColumn
        
        Private dcAV_CreFondC1 As Global.System.Data.DataColumn
        
        Private dcAV_CreFondC2 As Global.System.Data.DataColumn
        
        Private dcAV_CreEsteroC1 As Global.System.Data.DataColumn
        
        Private dcAV_CreEsteroC2 As Global.System.Data.DataColumn
        
        Private dcAV_CreAltriC1 As Global.System.Data.DataColumn
        
        Private dcAV_CreAltriC2 As Global.System.Data.DataColumn
        
        Private dcG35c5Man As Global.System.Data.DataColumn
        
        Private dcG35c5 As Global.System.Data.DataColumn
        
        Private dcAV_RitC1 As Global.System.Data.DataColumn
        
        Private dcAV_RitC2 As Global.System.Data.DataColumn
        
        Private dcAV_EccTrasC1 As Global.System.Data.DataColumn
        
        Private dcAV_EccTrasC2 As Global.System.Data.DataColumn
        
        Private dcAV_AccTrasC1 As Global.System.Data.DataColumn
        
        Private dcAV_AccTrasC2 As Global.System.Data.DataColumn
        
        Private dcAV_ImpEstereC1 As Global.System.Data.DataColumn
        
        Private dcAV_ImpEstereC2 As Global.System.Data.DataColumn
        
        Private dcInsusRimanenze As Global.System.Data.DataColumn
        
        Private dcRimFinaliArt92 As Global.System.Data.DataColumn
        
        Private dcRimFinaliArt93 As Global.System.Data.DataColumn
        
        Private dcRimFinaliArt94 As Global.System.Data.DataColumn
        
        Private dcRimFinAggi As Global.System.Data.DataColumn
        
        Private dcDifferenzaIres As Global.System.Data.DataColumn
        
        Private dcDedCarbIres As Global.System.Data.DataColumn
        
        Private dcMaggCostoIres As Global.System.Data.DataColumn
        
        Private dcDifferenzaRid_Ires As Global.System.Data.DataColumn
        
        Private dcReddPart_c1_Ires As Global.System.Data.DataColumn
        
        Private dcReddPart_c2_Ires As Global.System.Data.DataColumn
        
        Private dcReddPart_c3_Ires As Global.System.Data.DataColumn
        
        Private dcReddPart_c3a_Ires As Global.System.Data.DataColumn
        
        Private dcReddPart_c3b_Ires As Global.System.Data.DataColumn
        
        Private dcReddPart_c3c_Ires As Global.System.Data.DataColumn
        
        Private dcReddPart_TOT_Ires As Global.System.Data.DataColumn
        
        Private dcPerdPart_c1_Ires As Global.System.Data.DataColumn
        
        Private dcPerdPart_c2_Ires As Global.System.Data.DataColumn
        
        Private dcPerdPart_c2a_Ires As Global.System.Data.DataColumn
        
        Private dcPerdPart_TOT_Ires As Global.System.Data.DataColumn
        
        Private dcPerditeNoComp_Ires As Global.System.Data.DataColumn
        
        Private dcPerdNoCompIll_Ires As Global.System.Data.DataColumn
        
        Private dcReddLordo_c2_Ires As Global.System.Data.DataColumn
        
        Private dcErogLib_c2_Ires As Global.System.Data.DataColumn
        
        Private dcProvEse_c2_Ires As Global.System.Data.DataColumn
        
        Private dcRedPerd_EncSpPf_Ires As Global.System.Data.DataColumn
        
        Private dcConReddMin_Ires As Global.System.Data.DataColumn
        
        Private dcConPerdNoComp_Ires As Global.System.Data.DataColumn
        
        Private dcConPerdNoCompIll_Ire As Global.System.Data.DataColumn
        
        Private dcReddEffCPB_Ires As Global.System.Data.DataColumn
        
        Private dcConiugaleCPBc1_Ires As Global.System.Data.DataColumn
        
        Private dcConiugaleCPBc2_Ires As Global.System.Data.DataColumn
        
        Private dcConiugaleCPBc3_Ires As Global.System.Data.DataColumn
        
        Private dcConiugalePF_Ires As Global.System.Data.DataColumn
        
        Private dcImprReddMin_Ires As Global.System.Data.DataColumn
        
        Private dcImpPerdNoComp_Ires As Global.System.Data.DataColumn
        
        Private dcReddEstero_Ires As Global.System.Data.DataColumn
        
        Private dcReddEsodati_Ires As Global.System.Data.DataColumn
        
        Private dcReddImprPF_Ires As Global.System.Data.DataColumn
        
        Private dcPerditeAnno_Ires As Global.System.Data.DataColumn
        
        Private dcPerditeComp_c2_Ires As Global.System.Data.DataColumn
        
        Private dcPerditeComp_c3_Ires As Global.System.Data.DataColumn
        
        Private dcPerditeComp_c4_Ires As Global.System.Data.DataColumn
        
        Private dcReddito_ENC_PF_Ires As Global.System.Data.DataColumn
        
        Private dcPlusvRat_c1 As Global.System.Data.DataColumn
        
        Private dcPlusvRat_c2 As Global.System.Data.DataColumn
        
        Private dcQuotaPlusv_c1 As Global.System.Data.DataColumn
        
        Private dcQuotaPlusv_c2 As Global.System.Data.DataColumn
        
        Private dcNumModUtiliEst As Global.System.Data.DataColumn
        
        Private dcTotUtiliDistribuiti As Global.System.Data.DataColumn
        
        Private dcTotCredRedditi As Global.System.Data.DataColumn
        
        Private dcTotCredUtiliDist As Global.System.Data.DataColumn
        
        Private dcNumModAccCeduto As Global.System.Data.DataColumn
        
        Private dcTotAccontoCeduto As Global.System.Data.DataColumn
        
        Private dcSpNewCostEsPrec As Global.System.Data.DataColumn
        
        Private dcSpNewCostEsCorr As Global.System.Data.DataColumn
        
        Private dcSpNewCostImpDed As Global.System.Data.DataColumn
        
        Private dcSpNewCostResiduo As Global.System.Data.DataColumn
        
        Private dcIncrLavInterni As Global.System.Data.DataColumn
        
        Private dcUtPerdLeaseBack As Global.System.Data.DataColumn
        
        Private dcPlusvPartImp As Global.System.Data.DataColumn
        
        Private dcAltriCompPos As Global.System.Data.DataColumn
        
        Private dcCompNoAff As Global.System.Data.DataColumn
        
        Private dcCompNoAffNoAmm As Global.System.Data.DataColumn
        
        Private dcFondiPrev As Global.System.Data.DataColumn
        
        Private dcAltreSpLavDip As Global.System.Data.DataColumn
        
        Private dcManFabImmob As Global.System.Data.DataColumn
        
        Private dcSpAcqServizi As Global.System.Data.DataColumn
        
        Private dcAltriCostiServ As Global.System.Data.DataColumn
        
        Private dcCostiGodBeniTerzi As Global.System.Data.DataColumn
        
        Private dcContributiSoloLav As Global.System.Data.DataColumn
        
        Private dcAmmCostiPlur As Global.System.Data.DataColumn
        
        Private dcAccOneriDiv As Global.System.Data.DataColumn
        
        Private dcUtiPerdCambiDed As Global.System.Data.DataColumn
        
        Private dcPerdCreditiDed As Global.System.Data.DataColumn
        
        Private dcRivGiornaliCanc As Global.System.Data.DataColumn
        
        Private dcSpPromozionali As Global.System.Data.DataColumn
        
        Private dcCompNegTrasf As Global.System.Data.DataColumn
        
        Private dcMinConvProd As Global.System.Data.DataColumn
        
        Private dcImposteTasse As Global.System.Data.DataColumn
        
        Private dcOneriDivGest As Global.System.Data.DataColumn
        
        Private dcAltriCompNeg As Global.System.Data.DataColumn
        
        Private dcErogLib_c2_Flag As Global.System.Data.DataColumn
        
        Private dcRicVendPrest As Global.System.Data.DataColumn
        
        Private dcAltriRicProv As Global.System.Data.DataColumn
        
        Private dcTotDettRicProv As Global.System.Data.DataColumn
        
        Private dcNumModZES As Global.System.Data.DataColumn
        
        Private dcFlagTerreni As Global.System.Data.DataColumn
        
        Private dcFlagFabbricati As Global.System.Data.DataColumn
        
        Private dcRedditoCPB_25 As Global.System.Data.DataColumn
        
        Private dcFlagReddLordo_c2 As Global.System.Data.DataColumn
        
        Private dcFlagReddLordo_c2Ires As Global.System.Data.DataColumn
        
        Private dcAccettProposta As Global.System.Data.DataColumn
        
        Private dcCP_ReddConc As Global.System.Data.DataColumn
        
        Private dcCP_ReddAnteRett As Global.System.Data.DataColumn
        
        Private dcCP_TassReddConc As Global.System.Data.DataColumn
        
        Private dcSoggOutRegimeF As Global.System.Data.DataColumn
        
        Private dcCP1_RedditoConc As Global.System.Data.DataColumn
        
        Private dcCP1_RedditoAnteCPB As Global.System.Data.DataColumn
        
        Private dcCP1_Imponibile As Global.System.Data.DataColumn
        
        Private dcCP1_IndiceISA As Global.System.Data.DataColumn
        
        Private dcCP1_Aliquota_Flag As Global.System.Data.DataColumn
        
        Private dcCP1_Aliquota As Global.System.Data.DataColumn
        
        Private dcCP1_Imposta As Global.System.Data.DataColumn
        
        Private dcCP1_Imposta31 As Global.System.Data.DataColumn
        
        Private dcCP3_NumMod As Global.System.Data.DataColumn
        
        Private dcCP3_TotImp As Global.System.Data.DataColumn
        
        Private dcCalcCP6_Plusvalenze As Global.System.Data.DataColumn
        
        Private dcCP6_Plusvalenze As Global.System.Data.DataColumn
        
        Private dcCalcCP6_SopravvAttiv As Global.System.Data.DataColumn
        
        Private dcCP6_SopravvAttive As Global.System.Data.DataColumn
        
        Private dcCalcCP6_ReddPart As Global.System.Data.DataColumn
        
        Private dcCP6_ReddPart As Global.System.Data.DataColumn
        
        Private dcCalcCP6_UtiliDistr As Global.System.Data.DataColumn
        
        Private dcCP6_UtiliDistr As Global.System.Data.DataColumn
        
        Private dcCalcCP6_Minusvalenze As Global.System.Data.DataColumn
        
        Private dcCP6_Minusvalenze As Global.System.Data.DataColumn
        
        Private dcCalcCP6_SopravvPassi As Global.System.Data.DataColumn
        
        Private dcCP6_SopravvPassive As Global.System.Data.DataColumn
        
        Private dcCalcCP6_PerdCred As Global.System.Data.DataColumn
        
        Private dcCP6_PerdCred As Global.System.Data.DataColumn
        
        Private dcCalcCP6_PerdPart As Global.System.Data.DataColumn
        
        Private dcCP6_PerdPart As Global.System.Data.DataColumn
        
        Private dcCP7_ReddConc As Global.System.Data.DataColumn
        
        Private dcCP7_Variazioni As Global.System.Data.DataColumn
        
        Private dcCalcCP7_ReddMin As Global.System.Data.DataColumn
        
        Private dcCP7_ReddMin As Global.System.Data.DataColumn
        
        Private dcCP7_SogliaCPB As Global.System.Data.DataColumn
        
        Private dcCP7_ReddConcRett As Global.System.Data.DataColumn
        
        Private dcCP7_PerdNoComp As Global.System.Data.DataColumn
        
        Private dcCP11_Cessazione As Global.System.Data.DataColumn
        
        Private dcCP11_Decadenza As Global.System.Data.DataColumn
        
        Private dcCP11_Anno As Global.System.Data.DataColumn
        
        Private dcTotRettPlusv As Global.System.Data.DataColumn
        
        Private dcTotRettSopravvAtt As Global.System.Data.DataColumn
        
        Private dcTotRettMinusv As Global.System.Data.DataColumn
        
        Private dcTotRettSopravvPass As Global.System.Data.DataColumn
        
        Private dcTotRettPerdCred As Global.System.Data.DataColumn
        
        Private dcRedditoCPB25 As Global.System.Data.DataColumn
        
        Private dcRedditoCPB_26 As Global.System.Data.DataColumn
        
        Private dcTassReddConc_Calc As Global.System.Data.DataColumn
        
        Private dcTassReddConc_Combo As Global.System.Data.DataColumn
        
        Private dcP04Reddito As Global.System.Data.DataColumn
        
        Private dcSys_NumArc As Global.System.Data.DataColumn
        
        Private dcSys_Identity As Global.System.Data.DataColumn
        
        Private dcSys_NumDic As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("740_044")
            Me.InitClass
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub
        
    End Class
    
End Class
