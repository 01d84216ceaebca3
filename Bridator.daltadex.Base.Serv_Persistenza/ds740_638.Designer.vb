'''<summary>
'''Represents a strongly typed in-memory cache Of data.
'''</summary>
<Global.System.Serializable(),
Global.System.Diagnostics.DebuggerStepThrough()>
Public Class ds740_638
  Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

  Private dt740_638 As _740_638DataTable

  Public Sub New()
    MyBase.New()
    Me.InitClass()
  End Sub

  Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
    Dim strSchema As String
    strSchema = CType(info.GetValue("XmlSchema", GetType(String)), String)
    If Not (strSchema Is Nothing) Then
      Dim ds As New Global.System.Data.DataSet
      ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
      If (Not (ds.Tables("740_638")) Is Nothing) Then
        Me.Tables.Add(New _740_638DataTable(ds.Tables("740_638")))
      End If
      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
      InitVars()
    Else
      Me.InitClass()
    End If
    Me.GetSerializationData(info, context)
  End Sub

  Friend Sub InitVars()
    Me.dt740_638 = CType(Me.Tables("740_638"), _740_638DataTable)
    If Not (Me.dt740_638 Is Nothing) Then
      Me.dt740_638.InitVars()
    End If
  End Sub

  Private Sub InitClass()
    Me.DataSetName = "ds740_638"
    Me.EnforceConstraints = True

    Me.dt740_638 = New _740_638DataTable
    Me.Tables.Add(Me.dt740_638)
  End Sub

  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  'Trova la tabella in base al tipo
  Public Function GetTabellaByType(ByVal objtype As Type) As Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
    Dim t As Global.System.Data.DataTable
    For Each t In Me.Tables
      If Global.System.Object.Equals(t.GetType(), objtype) Then
        Return CType(t, Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase)
      End If
    Next
    Return Nothing
  End Function

  Public ReadOnly Property _740_638() As _740_638DataTable
    Get
      Return Me.dt740_638
    End Get
  End Property

  Public Overrides Function Clone() As Global.System.Data.DataSet
    Dim cln As ds740_638 = CType(MyBase.Clone, ds740_638)
    cln.InitVars()
    Return cln
  End Function

  <Global.System.Diagnostics.DebuggerStepThrough()>
  Public Class _740_638DataTable
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
    Implements Global.System.Collections.IEnumerable

    Private dcFLAG As Global.System.Data.DataColumn
    Private dcDatVar As Global.System.Data.DataColumn
    Private dcOraVar As Global.System.Data.DataColumn
    Private dcFlagEdit As Global.System.Data.DataColumn
    Private dcChiavePadreDic As Global.System.Data.DataColumn
    Private dcChiavePadreCustom As Global.System.Data.DataColumn
    Private dcChiaveCustom As Global.System.Data.DataColumn
    Private dcIdImmobile As Global.System.Data.DataColumn
    Private dcIdFabbricato As Global.System.Data.DataColumn
    Private dcIdIntervento As Global.System.Data.DataColumn
    Private dcProvenienza As Global.System.Data.DataColumn
    Private dcCalcolo As Global.System.Data.DataColumn
    Private dcAnno As Global.System.Data.DataColumn
    Private dcPeriodo As Global.System.Data.DataColumn
    Private dcSpese As Global.System.Data.DataColumn
    Private dcSpeseAli As Global.System.Data.DataColumn
    Private dcCalcSpese As Global.System.Data.DataColumn
    Private dcSpeseBis As Global.System.Data.DataColumn
    Private dcImpTot As Global.System.Data.DataColumn
    Private dcCodFis As Global.System.Data.DataColumn
    Private dcTipo As Global.System.Data.DataColumn
    Private dcCasiPar As Global.System.Data.DataColumn
    Private dcRate10 As Global.System.Data.DataColumn
    Private dcImpRate As Global.System.Data.DataColumn
    Private dcCopyTipo As Global.System.Data.DataColumn
    Private dcDettMov As Global.System.Data.DataColumn
    Private dcNumImm As Global.System.Data.DataColumn
    Private dcCondominio As Global.System.Data.DataColumn
    Private dcCodCom As Global.System.Data.DataColumn
    Private dcFlagLoc As Global.System.Data.DataColumn
    Private dcComune As Global.System.Data.DataColumn
    Private dcTerUrb As Global.System.Data.DataColumn
    Private dcUrbCom As Global.System.Data.DataColumn
    Private dcFoglio As Global.System.Data.DataColumn
    Private dcPartC1 As Global.System.Data.DataColumn
    Private dcPartC2 As Global.System.Data.DataColumn
    Private dcSubAlt As Global.System.Data.DataColumn
    Private dcAltri_Condominio As Global.System.Data.DataColumn
    Private dcConData As Global.System.Data.DataColumn
    Private dcConSerie As Global.System.Data.DataColumn
    Private dcConNum As Global.System.Data.DataColumn
    Private dcConSottoNum As Global.System.Data.DataColumn
    Private dcConCodComUffReg As Global.System.Data.DataColumn
    Private dcConDesUff As Global.System.Data.DataColumn
    Private dcAccCodId As Global.System.Data.DataColumn
    Private dcAccData As Global.System.Data.DataColumn
    Private dcAccNum As Global.System.Data.DataColumn
    Private dcAccCodPro As Global.System.Data.DataColumn
    Private dcAccDesPro As Global.System.Data.DataColumn
    Private dcNoNumImm As Global.System.Data.DataColumn
    Private dcProCodFis As Global.System.Data.DataColumn
    Private dcProStato As Global.System.Data.DataColumn
    Private dcDataVendita As Global.System.Data.DataColumn
    Private dcMaggSisma As Global.System.Data.DataColumn
    Private dcBar110 As Global.System.Data.DataColumn
    Private dcQuoteTras As Global.System.Data.DataColumn
    Private dcOpzione As Global.System.Data.DataColumn
    Private dcSys_NumArc As Global.System.Data.DataColumn
    Private dcSys_Identity As Global.System.Data.DataColumn
    Private dcSys_NumDic As Global.System.Data.DataColumn

    Friend Sub New()
      MyBase.New("740_638")
      Me.InitClass()
      Me.NomeDatabase = "TELROTRO-2025"
      Me.YearForDbUnico = "2025"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "daltadex"
    End Sub

    Friend Sub New(ByVal table As Global.System.Data.DataTable)
      MyBase.New(table.TableName)
      Me.NomeDatabase = "TELROTRO-2025"
      Me.YearForDbUnico = "2025"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "daltadex"
    End Sub

#Region "InitVars"
    Friend Sub InitVars()
      Me.dcFLAG = MyBase.Columns("FLAG")
      Me.dcDatVar = MyBase.Columns("DatVar")
      Me.dcOraVar = MyBase.Columns("OraVar")
      Me.dcFlagEdit = MyBase.Columns("FlagEdit")
      Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
      Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
      Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
      Me.dcIdImmobile = MyBase.Columns("IdImmobile")
      Me.dcIdFabbricato = MyBase.Columns("IdFabbricato")
      Me.dcIdIntervento = MyBase.Columns("IdIntervento")
      Me.dcProvenienza = MyBase.Columns("Provenienza")
      Me.dcCalcolo = MyBase.Columns("Calcolo")
      Me.dcAnno = MyBase.Columns("Anno")
      Me.dcPeriodo = MyBase.Columns("Periodo")
      Me.dcSpese = MyBase.Columns("Spese")
      Me.dcSpeseAli = MyBase.Columns("SpeseAli")
      Me.dcCalcSpese = MyBase.Columns("CalcSpese")
      Me.dcSpeseBis = MyBase.Columns("SpeseBis")
      Me.dcImpTot = MyBase.Columns("ImpTot")
      Me.dcCodFis = MyBase.Columns("CodFis")
      Me.dcTipo = MyBase.Columns("Tipo")
      Me.dcCasiPar = MyBase.Columns("CasiPar")
      Me.dcRate10 = MyBase.Columns("Rate10")
      Me.dcImpRate = MyBase.Columns("ImpRate")
      Me.dcCopyTipo = MyBase.Columns("CopyTipo")
      Me.dcDettMov = MyBase.Columns("DettMov")
      Me.dcNumImm = MyBase.Columns("NumImm")
      Me.dcCondominio = MyBase.Columns("Condominio")
      Me.dcCodCom = MyBase.Columns("CodCom")
      Me.dcFlagLoc = MyBase.Columns("FlagLoc")
      Me.dcComune = MyBase.Columns("Comune")
      Me.dcTerUrb = MyBase.Columns("TerUrb")
      Me.dcUrbCom = MyBase.Columns("UrbCom")
      Me.dcFoglio = MyBase.Columns("Foglio")
      Me.dcPartC1 = MyBase.Columns("PartC1")
      Me.dcPartC2 = MyBase.Columns("PartC2")
      Me.dcSubAlt = MyBase.Columns("SubAlt")
      Me.dcAltri_Condominio = MyBase.Columns("Altri_Condominio")
      Me.dcConData = MyBase.Columns("ConData")
      Me.dcConSerie = MyBase.Columns("ConSerie")
      Me.dcConNum = MyBase.Columns("ConNum")
      Me.dcConSottoNum = MyBase.Columns("ConSottoNum")
      Me.dcConCodComUffReg = MyBase.Columns("ConCodComUffReg")
      Me.dcConDesUff = MyBase.Columns("ConDesUff")
      Me.dcAccCodId = MyBase.Columns("AccCodId")
      Me.dcAccData = MyBase.Columns("AccData")
      Me.dcAccNum = MyBase.Columns("AccNum")
      Me.dcAccCodPro = MyBase.Columns("AccCodPro")
      Me.dcAccDesPro = MyBase.Columns("AccDesPro")
      Me.dcNoNumImm = MyBase.Columns("NoNumImm")
      Me.dcProCodFis = MyBase.Columns("ProCodFis")
      Me.dcProStato = MyBase.Columns("ProStato")
      Me.dcDataVendita = MyBase.Columns("DataVendita")
      Me.dcMaggSisma = MyBase.Columns("MaggSisma")
      Me.dcBar110 = MyBase.Columns("Bar110")
      Me.dcQuoteTras = MyBase.Columns("QuoteTras")
      Me.dcOpzione = MyBase.Columns("Opzione")
      Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
      Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
      Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
    End Sub
#End Region

    Private Sub InitClass()

      Me.dcFLAG = New Global.System.Data.DataColumn("FLAG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      Me.dcFLAG.MaxLength = 1
      MyBase.Columns.Add(Me.dcFLAG)

      Me.dcDatVar = New Global.System.Data.DataColumn("DatVar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      Me.dcDatVar.MaxLength = 6
      MyBase.Columns.Add(Me.dcDatVar)

      Me.dcOraVar = New Global.System.Data.DataColumn("OraVar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      Me.dcOraVar.MaxLength = 4
      MyBase.Columns.Add(Me.dcOraVar)

      Me.dcFlagEdit = New Global.System.Data.DataColumn("FlagEdit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      Me.dcFlagEdit.MaxLength = 1
      MyBase.Columns.Add(Me.dcFlagEdit)

      Me.dcChiavePadreDic = New Global.System.Data.DataColumn("ChiavePadreDic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      Me.dcChiavePadreDic.MaxLength = 4
      Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcChiavePadreDic)

      Me.dcChiavePadreCustom = New Global.System.Data.DataColumn("ChiavePadreCustom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      Me.dcChiavePadreCustom.MaxLength = 3
      Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcChiavePadreCustom)

      Me.dcChiaveCustom = New Global.System.Data.DataColumn("ChiaveCustom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      Me.dcChiaveCustom.MaxLength = 3
      Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcChiaveCustom)

      Me.dcIdImmobile = New Global.System.Data.DataColumn("IdImmobile", GetType(Global.System.Int64), Nothing, Global.System.Data.MappingType.Element)
      Me.dcIdImmobile.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcIdImmobile)

      Me.dcIdFabbricato = New Global.System.Data.DataColumn("IdFabbricato", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      Me.dcIdFabbricato.MaxLength = 68
      Me.dcIdFabbricato.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcIdFabbricato)

      Me.dcIdIntervento = New Global.System.Data.DataColumn("IdIntervento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      Me.dcIdIntervento.MaxLength = 4
      Me.dcIdIntervento.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcIdIntervento)

      Me.dcProvenienza = New Global.System.Data.DataColumn("Provenienza", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcProvenienza)

      Me.dcCalcolo = New Global.System.Data.DataColumn("Calcolo", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcCalcolo)

      Me.dcAnno = New Global.System.Data.DataColumn("Anno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      Me.dcAnno.MaxLength = 4
      Me.dcAnno.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcAnno)

      Me.dcPeriodo = New Global.System.Data.DataColumn("Periodo", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcPeriodo)

      Me.dcSpese = New Global.System.Data.DataColumn("Spese", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcSpese)

      Me.dcSpeseAli = New Global.System.Data.DataColumn("SpeseAli", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcSpeseAli)

      Me.dcCalcSpese = New Global.System.Data.DataColumn("CalcSpese", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcCalcSpese)

      Me.dcSpeseBis = New Global.System.Data.DataColumn("SpeseBis", GetType(Global.System.Int64), Nothing, Global.System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcSpeseBis)

      Me.dcImpTot = New Global.System.Data.DataColumn("ImpTot", GetType(Global.System.Int64), Nothing, Global.System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcImpTot)

      Me.dcCodFis = New Global.System.Data.DataColumn("CodFis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      Me.dcCodFis.MaxLength = 16
      MyBase.Columns.Add(Me.dcCodFis)

      Me.dcTipo = New Global.System.Data.DataColumn("Tipo", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcTipo)

      Me.dcCasiPar = New Global.System.Data.DataColumn("CasiPar", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcCasiPar)

      Me.dcRate10 = New Global.System.Data.DataColumn("Rate10", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcRate10)

      Me.dcImpRate = New Global.System.Data.DataColumn("ImpRate", GetType(Global.System.Int64), Nothing, Global.System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcImpRate)

      Me.dcCopyTipo = New Global.System.Data.DataColumn("CopyTipo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      Me.dcCopyTipo.MaxLength = 1
      MyBase.Columns.Add(Me.dcCopyTipo)

      Me.dcDettMov = New Global.System.Data.DataColumn("DettMov", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      Me.dcDettMov.MaxLength = 4
      MyBase.Columns.Add(Me.dcDettMov)

      Me.dcNumImm = New Global.System.Data.DataColumn("NumImm", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcNumImm)

      Me.dcCondominio = New Global.System.Data.DataColumn("Condominio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      Me.dcCondominio.MaxLength = 1
      MyBase.Columns.Add(Me.dcCondominio)

      Me.dcCodCom = New Global.System.Data.DataColumn("CodCom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      Me.dcCodCom.MaxLength = 4
      MyBase.Columns.Add(Me.dcCodCom)

      Me.dcFlagLoc = New Global.System.Data.DataColumn("FlagLoc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      Me.dcFlagLoc.MaxLength = 1
      MyBase.Columns.Add(Me.dcFlagLoc)

      Me.dcComune = New Global.System.Data.DataColumn("Comune", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      Me.dcComune.MaxLength = 35
      MyBase.Columns.Add(Me.dcComune)

      Me.dcTerUrb = New Global.System.Data.DataColumn("TerUrb", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcTerUrb)

      Me.dcUrbCom = New Global.System.Data.DataColumn("UrbCom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      Me.dcUrbCom.MaxLength = 3
      MyBase.Columns.Add(Me.dcUrbCom)

      Me.dcFoglio = New Global.System.Data.DataColumn("Foglio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      Me.dcFoglio.MaxLength = 5
      MyBase.Columns.Add(Me.dcFoglio)

      Me.dcPartC1 = New Global.System.Data.DataColumn("PartC1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      Me.dcPartC1.MaxLength = 5
      MyBase.Columns.Add(Me.dcPartC1)

      Me.dcPartC2 = New Global.System.Data.DataColumn("PartC2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      Me.dcPartC2.MaxLength = 4
      MyBase.Columns.Add(Me.dcPartC2)

      Me.dcSubAlt = New Global.System.Data.DataColumn("SubAlt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      Me.dcSubAlt.MaxLength = 4
      MyBase.Columns.Add(Me.dcSubAlt)

      Me.dcAltri_Condominio = New Global.System.Data.DataColumn("Altri_Condominio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      Me.dcAltri_Condominio.MaxLength = 1
      MyBase.Columns.Add(Me.dcAltri_Condominio)

      Me.dcConData = New Global.System.Data.DataColumn("ConData", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      Me.dcConData.MaxLength = 8
      MyBase.Columns.Add(Me.dcConData)

      Me.dcConSerie = New Global.System.Data.DataColumn("ConSerie", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcConSerie)

      Me.dcConNum = New Global.System.Data.DataColumn("ConNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      Me.dcConNum.MaxLength = 6
      MyBase.Columns.Add(Me.dcConNum)

      Me.dcConSottoNum = New Global.System.Data.DataColumn("ConSottoNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      Me.dcConSottoNum.MaxLength = 3
      MyBase.Columns.Add(Me.dcConSottoNum)

      Me.dcConCodComUffReg = New Global.System.Data.DataColumn("ConCodComUffReg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      Me.dcConCodComUffReg.MaxLength = 4
      MyBase.Columns.Add(Me.dcConCodComUffReg)

      Me.dcConDesUff = New Global.System.Data.DataColumn("ConDesUff", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      Me.dcConDesUff.MaxLength = 28
      MyBase.Columns.Add(Me.dcConDesUff)

      Me.dcAccCodId = New Global.System.Data.DataColumn("AccCodId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      Me.dcAccCodId.MaxLength = 17
      Me.dcAccCodId.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcAccCodId)

      Me.dcAccData = New Global.System.Data.DataColumn("AccData", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      Me.dcAccData.MaxLength = 8
      MyBase.Columns.Add(Me.dcAccData)

      Me.dcAccNum = New Global.System.Data.DataColumn("AccNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      Me.dcAccNum.MaxLength = 9
      MyBase.Columns.Add(Me.dcAccNum)

      Me.dcAccCodPro = New Global.System.Data.DataColumn("AccCodPro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      Me.dcAccCodPro.MaxLength = 2
      MyBase.Columns.Add(Me.dcAccCodPro)

      Me.dcAccDesPro = New Global.System.Data.DataColumn("AccDesPro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      Me.dcAccDesPro.MaxLength = 28
      MyBase.Columns.Add(Me.dcAccDesPro)

      Me.dcNoNumImm = New Global.System.Data.DataColumn("NoNumImm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      Me.dcNoNumImm.MaxLength = 1
      MyBase.Columns.Add(Me.dcNoNumImm)

      Me.dcProCodFis = New Global.System.Data.DataColumn("ProCodFis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      Me.dcProCodFis.MaxLength = 11
      MyBase.Columns.Add(Me.dcProCodFis)

      Me.dcProStato = New Global.System.Data.DataColumn("ProStato", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcProStato)

      Me.dcDataVendita = New Global.System.Data.DataColumn("DataVendita", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      Me.dcDataVendita.MaxLength = 8
      MyBase.Columns.Add(Me.dcDataVendita)

      Me.dcMaggSisma = New Global.System.Data.DataColumn("MaggSisma", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      Me.dcMaggSisma.MaxLength = 1
      MyBase.Columns.Add(Me.dcMaggSisma)

      Me.dcBar110 = New Global.System.Data.DataColumn("Bar110", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcBar110)

      Me.dcQuoteTras = New Global.System.Data.DataColumn("QuoteTras", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      Me.dcQuoteTras.MaxLength = 1
      MyBase.Columns.Add(Me.dcQuoteTras)

      Me.dcOpzione = New Global.System.Data.DataColumn("Opzione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      Me.dcOpzione.MaxLength = 1
      MyBase.Columns.Add(Me.dcOpzione)

      Me.dcSys_NumArc = New Global.System.Data.DataColumn("Sys_NumArc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      Me.dcSys_NumArc.MaxLength = 3
      MyBase.Columns.Add(Me.dcSys_NumArc)

      Me.dcSys_Identity = New Global.System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
      Me.dcSys_Identity.AllowDBNull = False
      Me.dcSys_Identity.AutoIncrement = True
      Me.dcSys_Identity.AutoIncrementSeed = 1
      Me.dcSys_Identity.AutoIncrementStep = 1
      MyBase.Columns.Add(Me.dcSys_Identity)

      Me.dcSys_NumDic = New Global.System.Data.DataColumn("Sys_NumDic", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
      Me.dcSys_NumDic.AllowDBNull = False
      MyBase.Columns.Add(Me.dcSys_NumDic)

      'Dati Aggiunti per la chiave
      MyBase.Constraints.Add(New Global.System.Data.UniqueConstraint("Uqc740_638", _
                                                                     New Global.System.Data.DataColumn() {Me.dcChiavePadreDic, _
                                                                                                          Me.dcChiavePadreCustom, _
                                                                                                          Me.dcChiaveCustom, _
                                                                                                          Me.dcSys_NumArc, _
                                                                                                          Me.dcSys_Identity}, True))
    End Sub

#Region "_Columns"
    Public ReadOnly Property FLAGColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcFLAG
      End Get
    End Property

    Public ReadOnly Property DatVarColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcDatVar
      End Get
    End Property

    Public ReadOnly Property OraVarColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcOraVar
      End Get
    End Property

    Public ReadOnly Property FlagEditColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcFlagEdit
      End Get
    End Property

    Public ReadOnly Property ChiavePadreDicColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcChiavePadreDic
      End Get
    End Property

    Public ReadOnly Property ChiavePadreCustomColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcChiavePadreCustom
      End Get
    End Property

    Public ReadOnly Property ChiaveCustomColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcChiaveCustom
      End Get
    End Property

    Public ReadOnly Property IdImmobileColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcIdImmobile
      End Get
    End Property

    Public ReadOnly Property IdFabbricatoColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcIdFabbricato
      End Get
    End Property

    Public ReadOnly Property IdInterventoColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcIdIntervento
      End Get
    End Property

    Public ReadOnly Property ProvenienzaColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcProvenienza
      End Get
    End Property

    Public ReadOnly Property CalcoloColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcCalcolo
      End Get
    End Property

    Public ReadOnly Property AnnoColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcAnno
      End Get
    End Property

    Public ReadOnly Property PeriodoColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcPeriodo
      End Get
    End Property

    Public ReadOnly Property SpeseColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcSpese
      End Get
    End Property

    Public ReadOnly Property SpeseAliColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcSpeseAli
      End Get
    End Property

    Public ReadOnly Property CalcSpeseColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcCalcSpese
      End Get
    End Property

    Public ReadOnly Property SpeseBisColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcSpeseBis
      End Get
    End Property

    Public ReadOnly Property ImpTotColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcImpTot
      End Get
    End Property

    Public ReadOnly Property CodFisColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcCodFis
      End Get
    End Property

    Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcTipo
      End Get
    End Property

    Public ReadOnly Property CasiParColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcCasiPar
      End Get
    End Property

    Public ReadOnly Property Rate10Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcRate10
      End Get
    End Property

    Public ReadOnly Property ImpRateColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcImpRate
      End Get
    End Property

    Public ReadOnly Property CopyTipoColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcCopyTipo
      End Get
    End Property

    Public ReadOnly Property DettMovColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcDettMov
      End Get
    End Property

    Public ReadOnly Property NumImmColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcNumImm
      End Get
    End Property

    Public ReadOnly Property CondominioColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcCondominio
      End Get
    End Property

    Public ReadOnly Property CodComColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcCodCom
      End Get
    End Property

    Public ReadOnly Property FlagLocColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcFlagLoc
      End Get
    End Property

    Public ReadOnly Property ComuneColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcComune
      End Get
    End Property

    Public ReadOnly Property TerUrbColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcTerUrb
      End Get
    End Property

    Public ReadOnly Property UrbComColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcUrbCom
      End Get
    End Property

    Public ReadOnly Property FoglioColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcFoglio
      End Get
    End Property

    Public ReadOnly Property PartC1Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcPartC1
      End Get
    End Property

    Public ReadOnly Property PartC2Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcPartC2
      End Get
    End Property

    Public ReadOnly Property SubAltColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcSubAlt
      End Get
    End Property

    Public ReadOnly Property Altri_CondominioColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcAltri_Condominio
      End Get
    End Property

    Public ReadOnly Property ConDataColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcConData
      End Get
    End Property

    Public ReadOnly Property ConSerieColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcConSerie
      End Get
    End Property

    Public ReadOnly Property ConNumColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcConNum
      End Get
    End Property

    Public ReadOnly Property ConSottoNumColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcConSottoNum
      End Get
    End Property

    Public ReadOnly Property ConCodComUffRegColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcConCodComUffReg
      End Get
    End Property

    Public ReadOnly Property ConDesUffColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcConDesUff
      End Get
    End Property

    Public ReadOnly Property AccCodIdColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcAccCodId
      End Get
    End Property

    Public ReadOnly Property AccDataColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcAccData
      End Get
    End Property

    Public ReadOnly Property AccNumColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcAccNum
      End Get
    End Property

    Public ReadOnly Property AccCodProColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcAccCodPro
      End Get
    End Property

    Public ReadOnly Property AccDesProColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcAccDesPro
      End Get
    End Property

    Public ReadOnly Property NoNumImmColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcNoNumImm
      End Get
    End Property

    Public ReadOnly Property ProCodFisColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcProCodFis
      End Get
    End Property

    Public ReadOnly Property ProStatoColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcProStato
      End Get
    End Property

    Public ReadOnly Property DataVenditaColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcDataVendita
      End Get
    End Property

    Public ReadOnly Property MaggSismaColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcMaggSisma
      End Get
    End Property

    Public ReadOnly Property Bar110Column() As Global.System.Data.DataColumn
      Get
        Return Me.dcBar110
      End Get
    End Property

    Public ReadOnly Property QuoteTrasColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcQuoteTras
      End Get
    End Property

    Public ReadOnly Property OpzioneColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcOpzione
      End Get
    End Property

    Public ReadOnly Property Sys_NumArcColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcSys_NumArc
      End Get
    End Property

    Public ReadOnly Property Sys_IdentityColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcSys_Identity
      End Get
    End Property

    Public ReadOnly Property Sys_NumDicColumn() As Global.System.Data.DataColumn
      Get
        Return Me.dcSys_NumDic
      End Get
    End Property
#End Region

    Public ReadOnly Property Count() As Integer
      Get
        Return MyBase.Rows.Count
      End Get
    End Property

    Public Default ReadOnly Property Item(ByVal index As Integer) As _740_638Row
      Get
        Return CType(MyBase.Rows(index), _740_638Row)
      End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataTable
      Dim cln As _740_638DataTable = CType(MyBase.Clone, _740_638DataTable)
      cln.InitVars()
      Return cln
    End Function

    Public Function New_740_638Row() As _740_638Row
      Return CType(Me.NewRow, _740_638Row)
    End Function

    Public Sub Remove_740_638Row(ByVal row As _740_638Row)
      MyBase.Rows.Remove(row)
    End Sub

    Public Sub Add_740_638Row(ByVal row As _740_638Row)
      MyBase.Rows.Add(row)
    End Sub

    Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
      Return MyBase.Rows.GetEnumerator
    End Function

    Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
      Return New _740_638Row(builder)
    End Function

    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_740_638Row)
    End Function

    Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_638Row
      'FIND query
      Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_638Row)

    End Function

  End Class

  <Global.System.Diagnostics.DebuggerStepThrough()>
  Public Class _740_638Row
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

    Private dt740_638 As _740_638DataTable

    Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
      MyBase.New(rb)
      Me.dt740_638 = CType(Me.Table, _740_638DataTable)
    End Sub

    Public Property FLAG() As String
      Get
        Return Me.GetFieldString(Me(dt740_638.FLAGColumn), dt740_638.FLAGColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt740_638.FLAGColumn), value, dt740_638.FLAGColumn.ColumnName)
      End Set
    End Property

    Public Property DatVar() As String
      Get
        Return Me.GetFieldString(Me(dt740_638.DatVarColumn), dt740_638.DatVarColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt740_638.DatVarColumn), value, dt740_638.DatVarColumn.ColumnName)
      End Set
    End Property

    Public Property OraVar() As String
      Get
        Return Me.GetFieldString(Me(dt740_638.OraVarColumn), dt740_638.OraVarColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt740_638.OraVarColumn), value, dt740_638.OraVarColumn.ColumnName)
      End Set
    End Property

    Public Property FlagEdit() As String
      Get
        Return Me.GetFieldString(Me(dt740_638.FlagEditColumn), dt740_638.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt740_638.FlagEditColumn), value, dt740_638.FlagEditColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreDic() As String
      Get
        Return Me.GetFieldString(Me(dt740_638.ChiavePadreDicColumn), dt740_638.ChiavePadreDicColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt740_638.ChiavePadreDicColumn), value, dt740_638.ChiavePadreDicColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreCustom() As String
      Get
        Return Me.GetFieldString(Me(dt740_638.ChiavePadreCustomColumn), dt740_638.ChiavePadreCustomColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt740_638.ChiavePadreCustomColumn), value, dt740_638.ChiavePadreCustomColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveCustom() As String
      Get
        Return Me.GetFieldString(Me(dt740_638.ChiaveCustomColumn), dt740_638.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt740_638.ChiaveCustomColumn), value, dt740_638.ChiaveCustomColumn.ColumnName)
      End Set
    End Property

    Public Property IdImmobile() As Global.System.Int64
      Get
        Return Me.GetFieldLong(Me(dt740_638.IdImmobileColumn), dt740_638.IdImmobileColumn.ColumnName, False)
      End Get
      Set(ByVal value As Global.System.Int64)
        Me.SetField(Me(dt740_638.IdImmobileColumn), value, dt740_638.IdImmobileColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property IdImmobile(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldLong(Me(dt740_638.IdImmobileColumn), dt740_638.IdImmobileColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property IdFabbricato() As String
      Get
        Return Me.GetFieldString(Me(dt740_638.IdFabbricatoColumn), dt740_638.IdFabbricatoColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt740_638.IdFabbricatoColumn), value, dt740_638.IdFabbricatoColumn.ColumnName)
      End Set
    End Property

    Public Property IdIntervento() As String
      Get
        Return Me.GetFieldString(Me(dt740_638.IdInterventoColumn), dt740_638.IdInterventoColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt740_638.IdInterventoColumn), value, dt740_638.IdInterventoColumn.ColumnName)
      End Set
    End Property

    Public Property Provenienza() As Global.System.Int16
      Get
        Return Me.GetFieldShort(Me(dt740_638.ProvenienzaColumn), dt740_638.ProvenienzaColumn.ColumnName)
      End Get
      Set(ByVal value As Global.System.Int16)
        Me.SetField(Me(dt740_638.ProvenienzaColumn), value, dt740_638.ProvenienzaColumn.ColumnName)
      End Set
    End Property

    Public Property Calcolo() As Global.System.Int16
      Get
        Return Me.GetFieldShort(Me(dt740_638.CalcoloColumn), dt740_638.CalcoloColumn.ColumnName)
      End Get
      Set(ByVal value As Global.System.Int16)
        Me.SetField(Me(dt740_638.CalcoloColumn), value, dt740_638.CalcoloColumn.ColumnName)
      End Set
    End Property

    Public Property Anno() As String
      Get
        Return Me.GetFieldString(Me(dt740_638.AnnoColumn), dt740_638.AnnoColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        If value <> "" AndAlso Global.System.Array.IndexOf("    |2015|2016|2017|2018|2019|2020|2021|2022|2023|2024".Split("|"c), value) < 0 Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Anno della tabella 740_638", value))
          Exit Property
        End If
        Me.SetField(Me(dt740_638.AnnoColumn), value, dt740_638.AnnoColumn.ColumnName)
      End Set
    End Property

    Public Property Periodo() As Global.System.Int16
      Get
        Return Me.GetFieldShort(Me(dt740_638.PeriodoColumn), dt740_638.PeriodoColumn.ColumnName)
      End Get
      Set(ByVal value As Global.System.Int16)
        If Global.System.Array.IndexOf("0|4|5|6|7|8|9|10|11|12|13|15|16|17|18|19|20|21|22".Split("|"c), value.ToString) < 0 Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Periodo della tabella 740_638", value.ToString))
          Exit Property
        End If
        Me.SetField(Me(dt740_638.PeriodoColumn), value, dt740_638.PeriodoColumn.ColumnName)
      End Set
    End Property

    Public Property Spese() As Global.System.Decimal
      Get
        Return Me.GetFieldDec(Me(dt740_638.SpeseColumn), dt740_638.SpeseColumn.ColumnName, False)
      End Get
      Set(ByVal value As Global.System.Decimal)
        Me.SetField(Me(dt740_638.SpeseColumn), value, dt740_638.SpeseColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Spese(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me(dt740_638.SpeseColumn), dt740_638.SpeseColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property SpeseAli() As Global.System.Decimal
      Get
        Return Me.GetFieldDec(Me(dt740_638.SpeseAliColumn), dt740_638.SpeseAliColumn.ColumnName, False)
      End Get
      Set(ByVal value As Global.System.Decimal)
        Me.SetField(Me(dt740_638.SpeseAliColumn), value, dt740_638.SpeseAliColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property SpeseAli(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me(dt740_638.SpeseAliColumn), dt740_638.SpeseAliColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property CalcSpese() As Global.System.Int16
      Get
        Return Me.GetFieldShort(Me(dt740_638.CalcSpeseColumn), dt740_638.CalcSpeseColumn.ColumnName)
      End Get
      Set(ByVal value As Global.System.Int16)
        Me.SetField(Me(dt740_638.CalcSpeseColumn), value, dt740_638.CalcSpeseColumn.ColumnName)
      End Set
    End Property

    Public Property SpeseBis() As Global.System.Int64
      Get
        Return Me.GetFieldLong(Me(dt740_638.SpeseBisColumn), dt740_638.SpeseBisColumn.ColumnName, False)
      End Get
      Set(ByVal value As Global.System.Int64)
        Me.SetField(Me(dt740_638.SpeseBisColumn), value, dt740_638.SpeseBisColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property SpeseBis(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldLong(Me(dt740_638.SpeseBisColumn), dt740_638.SpeseBisColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property ImpTot() As Global.System.Int64
      Get
        Return Me.GetFieldLong(Me(dt740_638.ImpTotColumn), dt740_638.ImpTotColumn.ColumnName, False)
      End Get
      Set(ByVal value As Global.System.Int64)
        Me.SetField(Me(dt740_638.ImpTotColumn), value, dt740_638.ImpTotColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ImpTot(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldLong(Me(dt740_638.ImpTotColumn), dt740_638.ImpTotColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property CodFis() As String
      Get
        Return Me.GetFieldString(Me(dt740_638.CodFisColumn), dt740_638.CodFisColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt740_638.CodFisColumn), value, dt740_638.CodFisColumn.ColumnName)
      End Set
    End Property

    Public Property Tipo() As Global.System.Int16
      Get
        Return Me.GetFieldShort(Me(dt740_638.TipoColumn), dt740_638.TipoColumn.ColumnName)
      End Get
      Set(ByVal value As Global.System.Int16)
        If Not ("0|1|4".Contains(value.ToString)) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Tipo della tabella 740_638", value.ToString))
          Exit Property
        End If
        Me.SetField(Me(dt740_638.TipoColumn), value, dt740_638.TipoColumn.ColumnName)
      End Set
    End Property

    Public Property CasiPar() As Global.System.Int16
      Get
        Return Me.GetFieldShort(Me(dt740_638.CasiParColumn), dt740_638.CasiParColumn.ColumnName)
      End Get
      Set(ByVal value As Global.System.Int16)
        If Not ("0|4".Contains(value.ToString)) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CasiPar della tabella 740_638", value.ToString))
          Exit Property
        End If
        Me.SetField(Me(dt740_638.CasiParColumn), value, dt740_638.CasiParColumn.ColumnName)
      End Set
    End Property

    Public Property Rate10() As Global.System.Int16
      Get
        Return Me.GetFieldShort(Me(dt740_638.Rate10Column), dt740_638.Rate10Column.ColumnName)
      End Get
      Set(ByVal value As Global.System.Int16)
        Me.SetField(Me(dt740_638.Rate10Column), value, dt740_638.Rate10Column.ColumnName)
      End Set
    End Property

    Public Property ImpRate() As Global.System.Int64
      Get
        Return Me.GetFieldLong(Me(dt740_638.ImpRateColumn), dt740_638.ImpRateColumn.ColumnName, False)
      End Get
      Set(ByVal value As Global.System.Int64)
        Me.SetField(Me(dt740_638.ImpRateColumn), value, dt740_638.ImpRateColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ImpRate(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldLong(Me(dt740_638.ImpRateColumn), dt740_638.ImpRateColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property CopyTipo() As String
      Get
        Return Me.GetFieldString(Me(dt740_638.CopyTipoColumn), dt740_638.CopyTipoColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt740_638.CopyTipoColumn), value, dt740_638.CopyTipoColumn.ColumnName)
      End Set
    End Property

    Public Property DettMov() As String
      Get
        Return Me.GetFieldString(Me(dt740_638.DettMovColumn), dt740_638.DettMovColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt740_638.DettMovColumn), value, dt740_638.DettMovColumn.ColumnName)
      End Set
    End Property

    Public Property NumImm() As Global.System.Int16
      Get
        Return Me.GetFieldShort(Me(dt740_638.NumImmColumn), dt740_638.NumImmColumn.ColumnName)
      End Get
      Set(ByVal value As Global.System.Int16)
        Me.SetField(Me(dt740_638.NumImmColumn), value, dt740_638.NumImmColumn.ColumnName)
      End Set
    End Property

    Public Property Condominio() As String
      Get
        Return Me.GetFieldString(Me(dt740_638.CondominioColumn), dt740_638.CondominioColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt740_638.CondominioColumn), value, dt740_638.CondominioColumn.ColumnName)
      End Set
    End Property

    Public Property CodCom() As String
      Get
        Return Me.GetFieldString(Me(dt740_638.CodComColumn), dt740_638.CodComColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt740_638.CodComColumn), value, dt740_638.CodComColumn.ColumnName)
      End Set
    End Property

    Public Property FlagLoc() As String
      Get
        Return Me.GetFieldString(Me(dt740_638.FlagLocColumn), dt740_638.FlagLocColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt740_638.FlagLocColumn), value, dt740_638.FlagLocColumn.ColumnName)
      End Set
    End Property

    Public Property Comune() As String
      Get
        Return Me.GetFieldString(Me(dt740_638.ComuneColumn), dt740_638.ComuneColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt740_638.ComuneColumn), value, dt740_638.ComuneColumn.ColumnName)
      End Set
    End Property

    Public Property TerUrb() As Global.System.Int16
      Get
        Return Me.GetFieldShort(Me(dt740_638.TerUrbColumn), dt740_638.TerUrbColumn.ColumnName)
      End Get
      Set(ByVal value As Global.System.Int16)
        Me.SetField(Me(dt740_638.TerUrbColumn), value, dt740_638.TerUrbColumn.ColumnName)
      End Set
    End Property

    Public Property UrbCom() As String
      Get
        Return Me.GetFieldString(Me(dt740_638.UrbComColumn), dt740_638.UrbComColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt740_638.UrbComColumn), value, dt740_638.UrbComColumn.ColumnName)
      End Set
    End Property

    Public Property Foglio() As String
      Get
        Return Me.GetFieldString(Me(dt740_638.FoglioColumn), dt740_638.FoglioColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt740_638.FoglioColumn), value, dt740_638.FoglioColumn.ColumnName)
      End Set
    End Property

    Public Property PartC1() As String
      Get
        Return Me.GetFieldString(Me(dt740_638.PartC1Column), dt740_638.PartC1Column.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt740_638.PartC1Column), value, dt740_638.PartC1Column.ColumnName)
      End Set
    End Property

    Public Property PartC2() As String
      Get
        Return Me.GetFieldString(Me(dt740_638.PartC2Column), dt740_638.PartC2Column.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt740_638.PartC2Column), value, dt740_638.PartC2Column.ColumnName)
      End Set
    End Property

    Public Property SubAlt() As String
      Get
        Return Me.GetFieldString(Me(dt740_638.SubAltColumn), dt740_638.SubAltColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt740_638.SubAltColumn), value, dt740_638.SubAltColumn.ColumnName)
      End Set
    End Property

    Public Property Altri_Condominio() As String
      Get
        Return Me.GetFieldString(Me(dt740_638.Altri_CondominioColumn), dt740_638.Altri_CondominioColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt740_638.Altri_CondominioColumn), value, dt740_638.Altri_CondominioColumn.ColumnName)
      End Set
    End Property

    Public Property ConData() As String
      Get
        Return Me.GetFieldString(Me(dt740_638.ConDataColumn), dt740_638.ConDataColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt740_638.ConDataColumn), value, dt740_638.ConDataColumn.ColumnName)
      End Set
    End Property

    Public Property ConSerie() As Global.System.Int16
      Get
        Return Me.GetFieldShort(Me(dt740_638.ConSerieColumn), dt740_638.ConSerieColumn.ColumnName)
      End Get
      Set(ByVal value As Global.System.Int16)
        Me.SetField(Me(dt740_638.ConSerieColumn), value, dt740_638.ConSerieColumn.ColumnName)
      End Set
    End Property

    Public Property ConNum() As String
      Get
        Return Me.GetFieldString(Me(dt740_638.ConNumColumn), dt740_638.ConNumColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt740_638.ConNumColumn), value, dt740_638.ConNumColumn.ColumnName)
      End Set
    End Property

    Public Property ConSottoNum() As String
      Get
        Return Me.GetFieldString(Me(dt740_638.ConSottoNumColumn), dt740_638.ConSottoNumColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt740_638.ConSottoNumColumn), value, dt740_638.ConSottoNumColumn.ColumnName)
      End Set
    End Property

    Public Property ConCodComUffReg() As String
      Get
        Return Me.GetFieldString(Me(dt740_638.ConCodComUffRegColumn), dt740_638.ConCodComUffRegColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt740_638.ConCodComUffRegColumn), value, dt740_638.ConCodComUffRegColumn.ColumnName)
      End Set
    End Property

    Public Property ConDesUff() As String
      Get
        Return Me.GetFieldString(Me(dt740_638.ConDesUffColumn), dt740_638.ConDesUffColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt740_638.ConDesUffColumn), value, dt740_638.ConDesUffColumn.ColumnName)
      End Set
    End Property

    Public Property AccCodId() As String
      Get
        Return Me.GetFieldString(Me(dt740_638.AccCodIdColumn), dt740_638.AccCodIdColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt740_638.AccCodIdColumn), value, dt740_638.AccCodIdColumn.ColumnName)
      End Set
    End Property

    Public Property AccData() As String
      Get
        Return Me.GetFieldString(Me(dt740_638.AccDataColumn), dt740_638.AccDataColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt740_638.AccDataColumn), value, dt740_638.AccDataColumn.ColumnName)
      End Set
    End Property

    Public Property AccNum() As String
      Get
        Return Me.GetFieldString(Me(dt740_638.AccNumColumn), dt740_638.AccNumColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt740_638.AccNumColumn), value, dt740_638.AccNumColumn.ColumnName)
      End Set
    End Property

    Public Property AccCodPro() As String
      Get
        Return Me.GetFieldString(Me(dt740_638.AccCodProColumn), dt740_638.AccCodProColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt740_638.AccCodProColumn), value, dt740_638.AccCodProColumn.ColumnName)
      End Set
    End Property

    Public Property AccDesPro() As String
      Get
        Return Me.GetFieldString(Me(dt740_638.AccDesProColumn), dt740_638.AccDesProColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt740_638.AccDesProColumn), value, dt740_638.AccDesProColumn.ColumnName)
      End Set
    End Property

    Public Property NoNumImm() As String
      Get
        Return Me.GetFieldString(Me(dt740_638.NoNumImmColumn), dt740_638.NoNumImmColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt740_638.NoNumImmColumn), value, dt740_638.NoNumImmColumn.ColumnName)
      End Set
    End Property

    Public Property ProCodFis() As String
      Get
        Return Me.GetFieldString(Me(dt740_638.ProCodFisColumn), dt740_638.ProCodFisColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt740_638.ProCodFisColumn), value, dt740_638.ProCodFisColumn.ColumnName)
      End Set
    End Property

    Public Property ProStato() As Global.System.Int16
      Get
        Return Me.GetFieldShort(Me(dt740_638.ProStatoColumn), dt740_638.ProStatoColumn.ColumnName)
      End Get
      Set(ByVal value As Global.System.Int16)
        Me.SetField(Me(dt740_638.ProStatoColumn), value, dt740_638.ProStatoColumn.ColumnName)
      End Set
    End Property

    Public Property DataVendita() As String
      Get
        Return Me.GetFieldString(Me(dt740_638.DataVenditaColumn), dt740_638.DataVenditaColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt740_638.DataVenditaColumn), value, dt740_638.DataVenditaColumn.ColumnName)
      End Set
    End Property

    Public Property MaggSisma() As String
      Get
        Return Me.GetFieldString(Me(dt740_638.MaggSismaColumn), dt740_638.MaggSismaColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt740_638.MaggSismaColumn), value, dt740_638.MaggSismaColumn.ColumnName)
      End Set
    End Property

    Public Property Bar110() As Global.System.Int16
      Get
        Return Me.GetFieldShort(Me(dt740_638.Bar110Column), dt740_638.Bar110Column.ColumnName)
      End Get
      Set(ByVal value As Global.System.Int16)
        If Not ("0|1|2".Contains(value.ToString)) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Bar110 della tabella 740_638", value.ToString))
          Exit Property
        End If
        Me.SetField(Me(dt740_638.Bar110Column), value, dt740_638.Bar110Column.ColumnName)
      End Set
    End Property

    Public Property QuoteTras() As String
      Get
        Return Me.GetFieldString(Me(dt740_638.QuoteTrasColumn), dt740_638.QuoteTrasColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt740_638.QuoteTrasColumn), value, dt740_638.QuoteTrasColumn.ColumnName)
      End Set
    End Property

    Public Property Opzione() As String
      Get
        Return Me.GetFieldString(Me(dt740_638.OpzioneColumn), dt740_638.OpzioneColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt740_638.OpzioneColumn), value, dt740_638.OpzioneColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_NumArc() As String
      Get
        Return Me.GetFieldString(Me(dt740_638.Sys_NumArcColumn), dt740_638.Sys_NumArcColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt740_638.Sys_NumArcColumn), value, dt740_638.Sys_NumArcColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_Identity() As Global.System.Int32
      Get
        Return Me.GetFieldInt(Me(dt740_638.Sys_IdentityColumn), dt740_638.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal value As Global.System.Int32)
        Me.SetField(Me(dt740_638.Sys_IdentityColumn), value, dt740_638.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_NumDic() As Global.System.Int32
      Get
        Return Me.GetFieldInt(Me(dt740_638.Sys_NumDicColumn), dt740_638.Sys_NumDicColumn.ColumnName)
      End Get
      Set(ByVal value As Global.System.Int32)
        Me.SetField(Me(dt740_638.Sys_NumDicColumn), value, dt740_638.Sys_NumDicColumn.ColumnName)
      End Set
    End Property

  End Class

End Class
