' Defines a typed DataSet holding one table, which the _740_004 property exposes and the dt740_004
' field caches. A new instance builds that table directly. The serialization constructor rebuilds
' it from the XML schema stored under "XmlSchema", merges that schema in, and then rebinds the
' field through InitVars. Clone also ends with InitVars, so on each of these paths the field
' points at the table actually held in Tables. The nested table class declares one DataColumn
' field per column, and both of its constructors bind it to a database name, year, schema, update
' order and program area.
Option Strict Off
Option Explicit On

Imports System 
Imports System.Data 
Imports System.Runtime.Serialization 
Imports System.Xml 
Imports System.IO 
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Partial Public Class ds740_004
  Inherits DataSetBase

  ''' <summary>
  ''' Cached reference to the set's one typed table. InitClass sets it on a fresh instance, InitVars
  ''' sets it after deserialization or cloning, and the _740_004 property returns it as is.
  ''' </summary>
  Private dt740_004 As _740_004DataTable

  ''' <summary>
  ''' Builds an empty set with its single table and constraints turned on; no schema is read on this
  ''' path.
  ''' </summary>
  Public Sub New()
    MyBase.New()
    InitClass()
  End Sub

  ''' <summary>
  ''' Serialization constructor. When a schema string is present, the table and its columns are
  ''' rebuilt from it; otherwise the instance is set up exactly as a new one.
  ''' </summary>
  Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
    MyBase.New()
    ' GetValue throws SerializationException when no XmlSchema entry exists, so the Nothing check
    ' below only handles an entry that was stored as Nothing.
    Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
    If Not (strSchema Is Nothing) Then
      Dim ds As New DataSet
      ' Parsing the schema into a scratch DataSet first lets its table definition, set name and
      ' constraint setting be copied over before any rows arrive.
      ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
      ' Only a table named exactly 740_004 is wrapped as the typed table. A schema without it adds
      ' nothing here, and InitVars later leaves dt740_004 as Nothing.
      If (Not (ds.Tables("740_004")) Is Nothing) Then
        ' The constructor that takes a DataTable copies only its name, not its columns. The
        ' columns reach this table through the Merge below, which adds any missing schema
        ' elements.
        MyBase.Tables.Add(New _740_004DataTable(ds.Tables("740_004")))
      End If
      ' Name and EnforceConstraints come from the schema, so a set serialized with constraints off
      ' comes back with them off.
      MyBase.DataSetName = ds.DataSetName
      MyBase.EnforceConstraints = ds.EnforceConstraints
      ' MissingSchemaAction.Add copies the scratch set's columns, and any other tables it defines,
      ' into this set. The scratch set carries schema only, so no rows come from it.
      MyBase.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      ' The field was not assigned on this path, so it is bound here to the table now in Tables.
      InitVars()
    Else
      InitClass()
    End If
    ' Loads the serialized rows into the tables just shaped above. It runs after schema setup in
    ' both branches, so rows land in the typed table rather than an untyped one.
    MyBase.GetSerializationData(info, context)
  End Sub

  ''' <summary>
  ''' Re-reads the typed table from Tables by name and, if found, lets it refresh its own state. A
  ''' missing table leaves dt740_004 as Nothing; a plain DataTable under that name makes the cast
  ''' throw InvalidCastException.
  ''' </summary>
  Friend Sub InitVars()
    dt740_004 = CType(MyBase.Tables("740_004"), _740_004DataTable)
    If Not (dt740_004) Is Nothing Then
      dt740_004.InitVars()
    End If
  End Sub

  ''' <summary>
  ''' Sets up a fresh instance: it names the set, turns constraints on and adds a newly built table,
  ''' storing the same reference in dt740_004 so the property and Tables agree.
  ''' </summary>
  Private Sub InitClass()
    MyBase.DataSetName = "ds740_004"
    MyBase.EnforceConstraints = True
    dt740_004 = New _740_004DataTable
    MyBase.Tables.Add(dt740_004)
  End Sub

  ''' <summary>
  ''' Returning False tells callers that use this check not to persist Tables as a separate
  ''' property. The content travels instead through the schema and data read by the serialization
  ''' constructor.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Same treatment as ShouldSerializeTables, applied to Relations.
  ''' </summary>
  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Linear scan of Tables for a table whose runtime type equals objtype exactly, so a subclass of
  ''' objtype does not match. With only the typed table present, GetType(_740_004DataTable) returns
  ''' it, while GetType(DataTable) or Nothing returns Nothing.
  ''' </summary>
  Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
    For Each tb As DataTable In MyBase.Tables
      If Object.Equals(tb.GetType, objtype) Then
        ' The cast throws InvalidCastException if the matching table's type does not derive from
        ' DataTableBase.
        Return CType(tb, DataTableBase)
      End If
    Next
    Return Nothing
  End Function

  ''' <summary>
  ''' Returns the cached field without a fresh lookup, so it reflects Tables only after InitClass or
  ''' InitVars has run.
  ''' </summary>
  Public ReadOnly Property _740_004() As _740_004DataTable
    Get
      Return dt740_004
    End Get
  End Property

  ''' <summary>
  ''' The base Clone produces a new ds740_004 with copied schema. InitVars then points the copy's
  ''' dt740_004 at the table in the copy's own Tables, instead of leaving whatever the copy's
  ''' construction assigned.
  ''' </summary>
  Public Overrides Function Clone() As DataSet
    Dim cln As ds740_004 = CType(MyBase.Clone, ds740_004)
    cln.InitVars()
    Return cln
  End Function

  <System.Diagnostics.DebuggerStepThrough()>  _
  Partial Public Class _740_004DataTable
    Inherits DataTableBase
    Implements System.Collections.IEnumerable

    ''' <summary>
    ''' The constructors below don't assign these fields, so each stays Nothing until another member
    ''' of the class sets it.
    ''' </summary>
    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiavePadre As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcChiaveMov As DataColumn
    Private dcProvenienza As DataColumn
    Private dcUnicoStp As DataColumn
    Private dcCalc_G As DataColumn
    Private dcCodifOld As DataColumn
    Private dcCausaEsclPar As DataColumn
    Private dcDatCessAtt As DataColumn
    Private dcBarArt As DataColumn
    Private dcSocAgricola As DataColumn
    Private dcAtt1094 As DataColumn
    Private dcAzCong As DataColumn
    Private dcImpFam As DataColumn
    Private dcQuotaImpresa As DataColumn
    Private dcRegContrSucc As DataColumn
    Private dcNoDetrArt13c5 As DataColumn
    Private dcRicArt85_c1 As DataColumn
    Private dcRicArt85_DedForf As DataColumn
    Private dcRicArt85_FlagDed As DataColumn
    Private dcRicArt85_Agrit As DataColumn
    Private dcRicArt85_c1094 As DataColumn
    Private dcRicArt85_c2 As DataColumn
    Private dcAltriRicavi As DataColumn
    Private dcAdegParStudi As DataColumn
    Private dcRicAltro As DataColumn
    Private dcRicNoAnnotati As DataColumn
    Private dcPlusvAut_daAltA_c1 As DataColumn
    Private dcPlusvAut_daAltA_c2 As DataColumn
    Private dcPlusvNoRateizz_c1 As DataColumn
    Private dcPlusvRamoAz_c1 As DataColumn
    Private dcPlusvNoRateizz_c2 As DataColumn
    Private dcPlusvAut_c1 As DataColumn
    Private dcPlusvAut_c2 As DataColumn
    Private dcContrAut_daAltA As DataColumn
    Private dcContrNoRateizz As DataColumn
    Private dcContrAut As DataColumn
    Private dcTerreni As DataColumn
    Private dcFabbricati As DataColumn
    Private dcCompPosDivAltriPF As DataColumn
    Private dcCompPosDivAltAPF As DataColumn
    Private dcTotCompPosPF As DataColumn
    Private dcTotAltriCompPos As DataColumn
    Private dcReddArt32 As DataColumn
    Private dcTotCompPos As DataColumn
    Private dcEsistInizialiArt92 As DataColumn
    Private dcEsistInizialiArt93 As DataColumn
    Private dcEsistInizialiArt94 As DataColumn
    Private dcTotEsistIniziali As DataColumn
    Private dcCostiMatPrime As DataColumn
    Private dcAltreSpeseLavDip As DataColumn
    Private dcNumGGIta As DataColumn
    Private dcNumGGEst As DataColumn
    Private dcSpeTrasCorr As DataColumn
    Private dcDedComplessiva As DataColumn
    Private dcTotSpeseLavDip As DataColumn
    Private dcG15SpeLavDip As DataColumn
    Private dcG15DiCuiProf As DataColumn
    Private dcG15DiCuiTerzi As DataColumn
    Private dcG15CoCoCo As DataColumn
    Private dcUtiliAssociati As DataColumn
    Private dcQuoteAmmortamento As DataColumn
    Private dcBeniNoSupEuro516 As DataColumn
    Private dcCanoniLocFinanziaria As DataColumn
    Private dcAltriCompNegDivSucc As DataColumn
    Private dcSpesePiuEs_C As DataColumn
    Private dcSpesePiuEs_D As DataColumn
    Private dcSpesePiuEs_E As DataColumn
    Private dcSpesePiuEs_G As DataColumn
    Private dcSpesePiuEs As DataColumn
    Private dcNumGGComAut As DataColumn
    Private dcNumGGItaAut As DataColumn
    Private dcDedForfAut As DataColumn
    Private dcNumAutoMoto As DataColumn
    Private dcDedAutoMoto As DataColumn
    Private dcUlterioreDed As DataColumn
    Private dcSpBeniUsoProm As DataColumn
    Private dcSpeRappDed100 As DataColumn
    Private dcSpeDedParziale As DataColumn
    Private dcSpeDedParziale75 As DataColumn
    Private dcRicGestCaratt As DataColumn
    Private dcRapprLimDed As DataColumn
    Private dcSpeseNewCostDed As DataColumn
    Private dcSpeAlb As DataColumn
    Private dcSpeAlbDed As DataColumn
    Private dcSpeRappAltA As DataColumn
    Private dcDedAttAgrit As DataColumn
    Private dcTotAltriCompNeg As DataColumn
    Private dcTotCompNeg As DataColumn
    Private dcBonusCap As DataColumn
    Private dcRetiImprese As DataColumn
    Private dcReddDetTOT As DataColumn
    Private dcDifferenza As DataColumn
    Private dcReddPart_c1 As DataColumn
    Private dcReddPart_c2 As DataColumn
    Private dcReddPart_c3 As DataColumn
    Private dcReddPart_c3a As DataColumn
    Private dcReddPart_c3b As DataColumn
    Private dcReddPart_c3c As DataColumn
    Private dcReddPart_TOT As DataColumn
    Private dcPerdPart_c1 As DataColumn
    Private dcPerdPart_c2 As DataColumn
    Private dcPerdPart_c2a As DataColumn
    Private dcPerdPart_TOT As DataColumn
    Private dcPerditeNoComp As DataColumn
    Private dcReddLordo_c2 As DataColumn
    Private dcPerdNoCompIll As DataColumn
    Private dcErogLib_c1 As DataColumn
    Private dcErogLib_c2 As DataColumn
    Private dcProvEse_c1 As DataColumn
    Private dcProvEse_c2 As DataColumn
    Private dcPerdTrasfLim As DataColumn
    Private dcPerdTrasfPiena As DataColumn
    Private dcACE_SP As DataColumn
    Private dcReddPerd_EncSpPf As DataColumn
    Private dcImpSost As DataColumn
    Private dcConiugaleCPBc1 As DataColumn
    Private dcConiugaleCPBc2 As DataColumn
    Private dcConiugaleCPBc3 As DataColumn
    Private dcConiugalePF As DataColumn
    Private dcReddImprPF As DataColumn
    Private dcPerditeComp_c1 As DataColumn
    Private dcPerditeComp_c2 As DataColumn
    Private dcPerditeComp_c3 As DataColumn
    Private dcPerditeComp_c4 As DataColumn
    Private dcReddito_ENC_PF As DataColumn
    Private dcRitNonUtil As DataColumn
    Private dcRitNonUtil_Flag As DataColumn
    Private dcRendACE As DataColumn
    Private dcAV_CreFondC2 As DataColumn
    Private dcAV_CreEsteroC2 As DataColumn
    Private dcAV_CreAltriC2 As DataColumn
    Private dcAV_RitC2 As DataColumn
    Private dcAV_EccTrasC2 As DataColumn
    Private dcAV_AccTrasC2 As DataColumn
    Private dcSituazione As DataColumn
    Private dcReddPart_c1_Ires As DataColumn
    Private dcReddPart_c2_Ires As DataColumn
    Private dcPerdPart_c1_Ires As DataColumn
    Private dcPerdPart_c2_Ires As DataColumn
    Private dcPerdNoCompIll_Ires As DataColumn
    Private dcErogLib_c1_Ires As DataColumn
    Private dcProvEse_c1_Ires As DataColumn
    Private dcPerdTrasfLim_Ires As DataColumn
    Private dcPerdTrasfPiena_Ires As DataColumn
    Private dcACE_SP_Ires As DataColumn
    Private dcConiugalePF_Ires As DataColumn
    Private dcReddImprPF_Ires As DataColumn
    Private dcConReddMin_Ires As DataColumn
    Private dcImprReddMin_Ires As DataColumn
    Private dcConPerdNoComp_Ires As DataColumn
    Private dcImpPerdNoComp_Ires As DataColumn
    Private dcPerditePrec_Ires As DataColumn
    Private dcCompNegDivAltriPF As DataColumn
    Private dcCompNegDivAltAPF As DataColumn
    Private dcTotCompNegPF As DataColumn
    Private dcDedAutotrasportatori As DataColumn
    Private dcFabbStrumImp_c2 As DataColumn
    Private dcFabbStrumImp_c4 As DataColumn
    Private dcAltriFabbImp_c2 As DataColumn
    Private dcAltriFabbImp_c4 As DataColumn
    Private dcReddSocioIres As DataColumn
    Private dcPerdSocioIres As DataColumn
    Private dcPossessoDoc As DataColumn
    Private dcTipoContrattoA As DataColumn
    Private dcTipoContrattoB As DataColumn
    Private dcTipoContrattoC As DataColumn
    Private dcCompPositivi As DataColumn
    Private dcCompNegativi As DataColumn
    Private dcFlagDedArt95c4 As DataColumn
    Private dcFlagDedArt66c5 As DataColumn
    Private dcNumModImpFam As DataColumn
    Private dcIvaDovPar As DataColumn
    Private dcG35c5Man As DataColumn
    Private dcG35c5 As DataColumn
    Private dcCodImpSost As DataColumn
    Private dcS2c1 As DataColumn
    Private dcS2c2 As DataColumn
    Private dcS2c3 As DataColumn
    Private dcS2c4 As DataColumn
    Private dcS3c1 As DataColumn
    Private dcS3c2 As DataColumn
    Private dcS3c3 As DataColumn
    Private dcS3c4 As DataColumn
    Private dcS4c1 As DataColumn
    Private dcS4c2 As DataColumn
    Private dcS4c3 As DataColumn
    Private dcS4c4 As DataColumn
    Private dcNumModSocAgr As DataColumn
    Private dcFlagUlterioreDed As DataColumn
    Private dcUnicoStpRS As DataColumn
    Private dcFlagIMU As DataColumn
    Private dcPerdTrasf_TOT As DataColumn
    Private dcPerdTrasf_TOTIres As DataColumn
    Private dcRendNozionale As DataColumn
    Private dcDedCarburanti As DataColumn
    Private dcDedAutoEntroComune As DataColumn
    Private dcFlagDedRegione As DataColumn
    Private dcDedAutoRegione As DataColumn
    Private dcReddEsenteZFU As DataColumn
    Private dcReddZFUDicuiColl As DataColumn
    Private dcRicaviRinno As DataColumn
    Private dcRegForfSucc As DataColumn
    Private dcRitBonifici As DataColumn
    Private dcAV_ImposteEstereC1 As DataColumn
    Private dcVarDimCod01 As DataColumn
    Private dcVarDimCod02 As DataColumn
    Private dcVarDimVal02 As DataColumn
    Private dcVarDimCod03 As DataColumn
    Private dcVarDimVal03 As DataColumn
    Private dcVarDimCod04 As DataColumn
    Private dcVarDimVal04 As DataColumn
    Private dcVarDimCod05 As DataColumn
    Private dcVarDimVal05 As DataColumn
    Private dcVarDimCod06 As DataColumn
    Private dcVarDimVal06 As DataColumn
    Private dcVarDimCod07 As DataColumn
    Private dcVarDimVal07 As DataColumn
    Private dcVarDimCod08 As DataColumn
    Private dcTotSpeRapp As DataColumn
    Private dcVarDimCod09 As DataColumn
    Private dcVarDimVal09 As DataColumn
    Private dcVarDimCod10 As DataColumn
    Private dcVarDimVal10 As DataColumn
    Private dcVarDimCod11 As DataColumn
    Private dcVarDimVal11 As DataColumn
    Private dcVarDimCod12 As DataColumn
    Private dcVarDimVal12 As DataColumn
    Private dcVarDimCod13 As DataColumn
    Private dcVarDimVal13 As DataColumn
    Private dcVarDimCod14 As DataColumn
    Private dcIrapVirtuale10 As DataColumn
    Private dcVarDimCod15 As DataColumn
    Private dcIrapDipendente As DataColumn
    Private dcVarDimCod16 As DataColumn
    Private dcVarDimVal16 As DataColumn
    Private dcVarDimCod17 As DataColumn
    Private dcVarDimVal17 As DataColumn
    Private dcVarDimCod19 As DataColumn
    Private dcVarDimVal19 As DataColumn
    Private dcVarDimCod20 As DataColumn
    Private dcVarDimVal20 As DataColumn
    Private dcVarDimCod21 As DataColumn
    Private dcVarDimVal21 As DataColumn
    Private dcVarDimCod22 As DataColumn
    Private dcVarDimVal22 As DataColumn
    Private dcVarDimCod23 As DataColumn
    Private dcImuDed As DataColumn
    Private dcVarDimCod26 As DataColumn
    Private dcVarDimVal26 As DataColumn
    Private dcVarDimCod27 As DataColumn
    Private dcVarDimVal27 As DataColumn
    Private dcVarDimCod28 As DataColumn
    Private dcVarDimVal28 As DataColumn
    Private dcVarDimCod29 As DataColumn
    Private dcVarDimVal29 As DataColumn
    Private dcVarDimCod30 As DataColumn
    Private dcVarDimVal30 As DataColumn
    Private dcVarDimCod31 As DataColumn
    Private dcVarDimVal31 As DataColumn
    Private dcVarDimCod34 As DataColumn
    Private dcVarDimVal34 As DataColumn
    Private dcVarDimCod36 As DataColumn
    Private dcVarDimVal36 As DataColumn
    Private dcVarDimCod37 As DataColumn
    Private dcVarDimVal37 As DataColumn
    Private dcVarDimCod38 As DataColumn
    Private dcVarDimVal38 As DataColumn
    Private dcVarDimCod41 As DataColumn
    Private dcVarDimVal41 As DataColumn
    Private dcVarDimCod42 As DataColumn
    Private dcVarDimVal42 As DataColumn
    Private dcVarDimCod43 As DataColumn
    Private dcVarDimVal43 As DataColumn
    Private dcVarDimCod44 As DataColumn
    Private dcVarDimVal44 As DataColumn
    Private dcVarDimCod45 As DataColumn
    Private dcVarDimVal45 As DataColumn
    Private dcVarDimCod47 As DataColumn
    Private dcVarDimVal47 As DataColumn
    Private dcVarDimCod49 As DataColumn
    Private dcVarDimVal49 As DataColumn
    Private dcVarDimCod50 As DataColumn
    Private dcVarDimVal50 As DataColumn
    Private dcVarDimCod53 As DataColumn
    Private dcVarDimVal53 As DataColumn
    Private dcVarDimCod54 As DataColumn
    Private dcVarDimVal54 As DataColumn
    Private dcVarDimCod55 As DataColumn
    Private dcVarDimVal55 As DataColumn
    Private dcVarDimCod56 As DataColumn
    Private dcVarDimVal56 As DataColumn
    Private dcVarDimCod57 As DataColumn
    Private dcVarDimVal57 As DataColumn
    Private dcVarDimCod99 As DataColumn
    Private dcVarDimVal99 As DataColumn
    Private dcAltriCompPosDivSucc As DataColumn
    Private dcVarAumFlag01 As DataColumn
    Private dcVarAumCod01 As DataColumn
    Private dcVarAumVal01 As DataColumn
    Private dcVarAumCod02 As DataColumn
    Private dcVarAumVal02 As DataColumn
    Private dcVarAumCod03 As DataColumn
    Private dcAlloggiSociali As DataColumn
    Private dcVarAumCod04 As DataColumn
    Private dcVarAumVal04 As DataColumn
    Private dcVarAumCod06 As DataColumn
    Private dcVarAumVal06 As DataColumn
    Private dcVarAumCod08 As DataColumn
    Private dcUtiliSoggEstero As DataColumn
    Private dcVarAumCod09 As DataColumn
    Private dcRedditoDaTrust As DataColumn
    Private dcVarAumCod10 As DataColumn
    Private dcRecRetiImprese As DataColumn
    Private dcVarAumCod11 As DataColumn
    Private dcPlusvResidenzaEstero As DataColumn
    Private dcVarAumCod12 As DataColumn
    Private dcVarAumVal12 As DataColumn
    Private dcVarAumCod13 As DataColumn
    Private dcVarAumVal13 As DataColumn
    Private dcVarAumCod14 As DataColumn
    Private dcVarAumVal14 As DataColumn
    Private dcVarAumCod15 As DataColumn
    Private dcVarAumVal15 As DataColumn
    Private dcVarAumCod16 As DataColumn
    Private dcVarAumVal16 As DataColumn
    Private dcVarAumCod17 As DataColumn
    Private dcVarAumVal17 As DataColumn
    Private dcVarAumCod21 As DataColumn
    Private dcVarAumVal21 As DataColumn
    Private dcVarAumCod22 As DataColumn
    Private dcVarAumVal22 As DataColumn
    Private dcVarAumCod24 As DataColumn
    Private dcVarAumVal24 As DataColumn
    Private dcVarAumCod25 As DataColumn
    Private dcVarAumVal25 As DataColumn
    Private dcVarAumCod26 As DataColumn
    Private dcVarAumVal26 As DataColumn
    Private dcVarAumCod99 As DataColumn
    Private dcAV_ImpEstereC2 As DataColumn
    Private dcAltreSpPiuEsDed As DataColumn
    Private dcAltreSpDedRicavi As DataColumn
    Private dcDeduzioneCarburanti As DataColumn
    Private dcG41_Art167 As DataColumn
    Private dcG41_CodIdEst As DataColumn
    Private dcG41_CodEst As DataColumn
    Private dcG41_Periodo5 As DataColumn
    Private dcG41_Periodo4 As DataColumn
    Private dcG41_Periodo3 As DataColumn
    Private dcG41_Periodo2 As DataColumn
    Private dcG41_Periodo1 As DataColumn
    Private dcG41_PerdNetta As DataColumn
    Private dcG41_ReddImp As DataColumn
    Private dcG41_PerdNettaRes As DataColumn
    Private dcSpManutComp As DataColumn
    Private dcSpManutDedEs As DataColumn
    Private dcPatentBox_c2 As DataColumn
    Private dcDocumentazione As DataColumn
    Private dcVarDimVal28_29_Ires As DataColumn
    Private dcEsNaviPescaC3 As DataColumn
    Private dcNaviRegrInt As DataColumn
    Private dcReddEstero As DataColumn
    Private dcReddEstero_Ires As DataColumn
    Private dcReddEsodati As DataColumn
    Private dcNaviCrociera As DataColumn
    Private dcReddAttTrasf As DataColumn
    Private dcErogLib_c2_Flag As DataColumn
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn

    ''' <summary>
    ''' This builds the columns through InitClass. It then binds the table to its database, year,
    ''' empty schema, update order 0 and program area "daltadex".
    ''' </summary>
    Friend Sub New()
      ' The fixed table name 740_004 is the name that the DataSet's InitVars and serialization
      ' constructor look up in Tables, so renaming it here breaks both lookups.
      MyBase.New("740_004")
      InitClass()
      ' Database name, year, schema, update order and program area are literal values repeated
      ' identically in both constructors, so a change to one must be made in both.
      Me.NomeDatabase = "TELROTRO-2025"
      Me.YearForDbUnico = "2025"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "daltadex"
    End Sub

    ''' <summary>
    ''' Wraps a table read from a serialized schema. Only its TableName is taken and InitClass is
    ''' not called, so the new table starts with no columns until the DataSet's Merge adds them.
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
      MyBase.New(table.TableName)
      ' The binding values match the parameterless constructor, so a deserialized table targets
      ' the same database, year and program area as a newly built one.
      Me.NomeDatabase = "TELROTRO-2025"
      Me.YearForDbUnico = "2025"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "daltadex"
    End Sub

  End Class

End Class
