Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Partial Public Class ds740_026
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Private dt740_026 As _740_026DataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub 'New

    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = info.GetValue("XmlSchema", GetType(String))
        If strSchema IsNot Nothing Then
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            If ds.Tables("740_026") IsNot Nothing Then
                Tables.Add(New _740_026DataTable(ds.Tables("740_026")))
            End If
            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints
            Merge(ds, False, MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If
        GetSerializationData(info, context)
    End Sub 'New

    Friend Sub InitVars()
        dt740_026 = CType(Tables("740_026"), _740_026DataTable)
        If dt740_026 IsNot Nothing Then dt740_026.InitVars()
    End Sub 'InitVars

    Private Sub InitClass()
        DataSetName = "ds740_026"
        EnforceConstraints = True
        dt740_026 = New _740_026DataTable()
        Tables.Add(dt740_026)
    End Sub 'InitClass

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function 'ShouldSerializeTables

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function 'ShouldSerializeRelations

    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim tb As DataTable
        For Each tb In Tables
            If Object.Equals(tb.GetType, objtype) Then
                Return tb
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _740_026() As _740_026DataTable
        Get
            Return dt740_026
        End Get
    End Property

    Public Overrides Function Clone() As System.Data.DataSet
        Dim ds As ds740_026 = CType(MyBase.Clone(), ds740_026)
        ds.InitVars()
        Return ds
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _740_026DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

#Region " Column variables "
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcKeyIdFab As DataColumn
        Private dcCodCom As DataColumn
        Private dcFlagLoc As DataColumn
        Private dcCateg As DataColumn
        Private dcR_Classe As DataColumn
        Private dcR_Sezione As DataColumn
        Private dcR_Foglio As DataColumn
        Private dcR_Numero As DataColumn
        Private dcR_SubAlt As DataColumn
        Private dcR_NumProt As DataColumn
        Private dcR_AnnoIci As DataColumn
        Private dcIdFab As DataColumn
        Private dcIdImmobile As DataColumn
        Private dcParticella As DataColumn
        Private dcRiporto As DataColumn
        Private dcCalc_B As DataColumn
        Private dcDatVarImm As DataColumn
        Private dcOraVarImm As DataColumn
        Private dcDatVarPoss As DataColumn
        Private dcOraVarPoss As DataColumn
        Private dcRendRiv As DataColumn
        Private dcRedEff As DataColumn
        Private dcSpeMan As DataColumn
        Private dcCalcRid As DataColumn
        Private dcComune As DataColumn
        Private dcComAltaDensAb As DataColumn
        Private dcIndir As DataColumn
        Private dcCap As DataColumn
        Private dcProv As DataColumn
        Private dcTitolo As DataColumn
        Private dcEsenIrpef As DataColumn
        Private dcStampaRed As DataColumn
        Private dcIntStor As DataColumn
        Private dcTerUrb As DataColumn
        Private dcAcquisto As DataColumn
        Private dcVendita As DataColumn
        Private dcAnnota As DataColumn
        Private dcTotCanoneStabUt3 As DataColumn
        Private dcTotCanoneStabUt8 As DataColumn
        Private dcImpSost As DataColumn
        Private dcReddNoOpzCed As DataColumn
        Private dcImpRegistro As DataColumn
        Private dcImpBollo As DataColumn
        Private dcVenezia As DataColumn
        Private dcImmobileSeq As DataColumn
        Private dcIdImmobileColl As DataColumn
        Private dcEseImuBar As DataColumn
        Private dcImmPor As DataColumn
        Private dcImmNoLocA As DataColumn
        Private dcImpon As DataColumn
        Private dcCedoSecca21 As DataColumn
        Private dcCedoSecca19 As DataColumn
        Private dcCedoSecca26 As DataColumn
        Private dcAbPrinc As DataColumn
        Private dcImmNoLoc As DataColumn
        Private dcAbPrincNoIMU As DataColumn
        Private dcPercRid As DataColumn
        Private dcAnnotazionixZoom As DataColumn
        Private dcTotCanoneStabUt3Flag As DataColumn
        Private dcTotCanoneStabUt3B As DataColumn
        Private dcTotCanoneStabUt3BFla As DataColumn
        Private dcBarAliq26 As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
#End Region

        Friend Sub New()
            MyBase.New("740_026")
            InitClass()
            'Base nella quale e' andato a finire il dizionario
            Me.NomeDatabase = "TELROTRO-2025"
            'Year rappresenta l'anno mediamente uguale per tutte le tabelle della base nella quale e' andato a finire il dizionario
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            'ordine di aggiornamento della tabella, utilizzabile per ordinare le tabelle al momento di una copia
            Me.OrdineAggiornamento = 0
            'Buisness Area. Nome del nameSpace
            Me.ProgramNs = "daltadex"
        End Sub 'New

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            'Base nella quale e' andato a finire il dizionario
            Me.NomeDatabase = "TELROTRO-2025"
            'Year rappresenta l'anno mediamente uguale per tutte le tabelle della base nella quale e' andato a finire il dizionario
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            'ordine di aggiornamento della tabella, utilizzabile per ordinare le tabelle al momento di una copia
            Me.OrdineAggiornamento = 0
            'Buisness Area. Nome del nameSpace
            Me.ProgramNs = "daltadex"
        End Sub 'New

        Friend Sub InitVars()
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadre = Me.Columns("ChiavePadre")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            dcChiaveMov = Me.Columns("ChiaveMov")
            dcKeyIdFab = Me.Columns("KeyIdFab")
            dcCodCom = Me.Columns("CodCom")
            dcFlagLoc = Me.Columns("FlagLoc")
            dcCateg = Me.Columns("Categ")
            dcR_Classe = Me.Columns("R_Classe")
            dcR_Sezione = Me.Columns("R_Sezione")
            dcR_Foglio = Me.Columns("R_Foglio")
            dcR_Numero = Me.Columns("R_Numero")
            dcR_SubAlt = Me.Columns("R_SubAlt")
            dcR_NumProt = Me.Columns("R_NumProt")
            dcR_AnnoIci = Me.Columns("R_AnnoIci")
            dcIdFab = Me.Columns("IdFab")
            dcIdImmobile = Me.Columns("IdImmobile")
            dcParticella = Me.Columns("Particella")
            dcRiporto = Me.Columns("Riporto")
            dcCalc_B = Me.Columns("Calc_B")
            dcDatVarImm = Me.Columns("DatVarImm")
            dcOraVarImm = Me.Columns("OraVarImm")
            dcDatVarPoss = Me.Columns("DatVarPoss")
            dcOraVarPoss = Me.Columns("OraVarPoss")
            dcRendRiv = Me.Columns("RendRiv")
            dcRedEff = Me.Columns("RedEff")
            dcSpeMan = Me.Columns("SpeMan")
            dcCalcRid = Me.Columns("CalcRid")
            dcComune = Me.Columns("Comune")
            dcComAltaDensAb = Me.Columns("ComAltaDensAb")
            dcIndir = Me.Columns("Indir")
            dcCap = Me.Columns("Cap")
            dcProv = Me.Columns("Prov")
            dcTitolo = Me.Columns("Titolo")
            dcEsenIrpef = Me.Columns("EsenIrpef")
            dcStampaRed = Me.Columns("StampaRed")
            dcIntStor = Me.Columns("IntStor")
            dcTerUrb = Me.Columns("TerUrb")
            dcAcquisto = Me.Columns("Acquisto")
            dcVendita = Me.Columns("Vendita")
            dcAnnota = Me.Columns("Annota")
            dcTotCanoneStabUt3 = Me.Columns("TotCanoneStabUt3")
            dcTotCanoneStabUt8 = Me.Columns("TotCanoneStabUt8")
            dcImpSost = Me.Columns("ImpSost")
            dcReddNoOpzCed = Me.Columns("ReddNoOpzCed")
            dcImpRegistro = Me.Columns("ImpRegistro")
            dcImpBollo = Me.Columns("ImpBollo")
            dcVenezia = Me.Columns("Venezia")
            dcImmobileSeq = Me.Columns("ImmobileSeq")
            dcIdImmobileColl = Me.Columns("IdImmobileColl")
            dcEseImuBar = Me.Columns("EseImuBar")
            dcImmPor = Me.Columns("ImmPor")
            dcImmNoLocA = Me.Columns("ImmNoLocA")
            dcImpon = Me.Columns("Impon")
            dcCedoSecca21 = Me.Columns("CedoSecca21")
            dcCedoSecca19 = Me.Columns("CedoSecca19")
            dcCedoSecca26 = Me.Columns("CedoSecca26")
            dcAbPrinc = Me.Columns("AbPrinc")
            dcImmNoLoc = Me.Columns("ImmNoLoc")
            dcAbPrincNoIMU = Me.Columns("AbPrincNoIMU")
            dcPercRid = Me.Columns("PercRid")
            dcAnnotazionixZoom = Me.Columns("AnnotazionixZoom")
            dcTotCanoneStabUt3Flag = Me.Columns("TotCanoneStabUt3Flag")
            dcTotCanoneStabUt3B = Me.Columns("TotCanoneStabUt3B")
            dcTotCanoneStabUt3BFla = Me.Columns("TotCanoneStabUt3BFla")
            dcBarAliq26 = Me.Columns("BarAliq26")
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub 'InitVars

        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadre)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)
            dcChiaveMov = New DataColumn("ChiaveMov", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveMov)
            dcKeyIdFab = New DataColumn("KeyIdFab", GetType(String), Nothing, System.Data.MappingType.Element)
            dcKeyIdFab.MaxLength = 52
            dcKeyIdFab.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcKeyIdFab)
            dcCodCom = New DataColumn("CodCom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodCom.MaxLength = 4
            dcCodCom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcCodCom)
            dcFlagLoc = New DataColumn("FlagLoc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFlagLoc.MaxLength = 1
            dcFlagLoc.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcFlagLoc)
            dcCateg = New DataColumn("Categ", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCateg.MaxLength = 3
            dcCateg.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcCateg)
            dcR_Classe = New DataColumn("R_Classe", GetType(String), Nothing, System.Data.MappingType.Element)
            dcR_Classe.MaxLength = 2
            dcR_Classe.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcR_Classe)
            dcR_Sezione = New DataColumn("R_Sezione", GetType(String), Nothing, System.Data.MappingType.Element)
            dcR_Sezione.MaxLength = 3
            dcR_Sezione.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcR_Sezione)
            dcR_Foglio = New DataColumn("R_Foglio", GetType(String), Nothing, System.Data.MappingType.Element)
            dcR_Foglio.MaxLength = 5
            dcR_Foglio.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcR_Foglio)
            dcR_Numero = New DataColumn("R_Numero", GetType(String), Nothing, System.Data.MappingType.Element)
            dcR_Numero.MaxLength = 5
            dcR_Numero.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcR_Numero)
            dcR_SubAlt = New DataColumn("R_SubAlt", GetType(String), Nothing, System.Data.MappingType.Element)
            dcR_SubAlt.MaxLength = 4
            dcR_SubAlt.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcR_SubAlt)
            dcR_NumProt = New DataColumn("R_NumProt", GetType(String), Nothing, System.Data.MappingType.Element)
            dcR_NumProt.MaxLength = 10
            dcR_NumProt.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcR_NumProt)
            dcR_AnnoIci = New DataColumn("R_AnnoIci", GetType(String), Nothing, System.Data.MappingType.Element)
            dcR_AnnoIci.MaxLength = 4
            dcR_AnnoIci.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcR_AnnoIci)
            dcIdFab = New DataColumn("IdFab", GetType(String), Nothing, System.Data.MappingType.Element)
            dcIdFab.MaxLength = 4
            dcIdFab.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcIdFab)
            dcIdImmobile = New DataColumn("IdImmobile", GetType(Long), Nothing, System.Data.MappingType.Element)
            dcIdImmobile.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcIdImmobile)
            dcParticella = New DataColumn("Particella", GetType(String), Nothing, System.Data.MappingType.Element)
            dcParticella.MaxLength = 7
            Me.Columns.Add(dcParticella)
            dcRiporto = New DataColumn("Riporto", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRiporto)
            dcCalc_B = New DataColumn("Calc_B", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalc_B)
            dcDatVarImm = New DataColumn("DatVarImm", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVarImm.MaxLength = 8
            Me.Columns.Add(dcDatVarImm)
            dcOraVarImm = New DataColumn("OraVarImm", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVarImm.MaxLength = 6
            Me.Columns.Add(dcOraVarImm)
            dcDatVarPoss = New DataColumn("DatVarPoss", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVarPoss.MaxLength = 8
            Me.Columns.Add(dcDatVarPoss)
            dcOraVarPoss = New DataColumn("OraVarPoss", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVarPoss.MaxLength = 6
            Me.Columns.Add(dcOraVarPoss)
            dcRendRiv = New DataColumn("RendRiv", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRendRiv)
            dcRedEff = New DataColumn("RedEff", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRedEff)
            dcSpeMan = New DataColumn("SpeMan", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpeMan)
            dcCalcRid = New DataColumn("CalcRid", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalcRid)
            dcComune = New DataColumn("Comune", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComune.MaxLength = 35
            dcComune.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcComune)
            dcComAltaDensAb = New DataColumn("ComAltaDensAb", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComAltaDensAb.MaxLength = 1
            Me.Columns.Add(dcComAltaDensAb)
            dcIndir = New DataColumn("Indir", GetType(String), Nothing, System.Data.MappingType.Element)
            dcIndir.MaxLength = 36
            Me.Columns.Add(dcIndir)
            dcCap = New DataColumn("Cap", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCap.MaxLength = 5
            Me.Columns.Add(dcCap)
            dcProv = New DataColumn("Prov", GetType(String), Nothing, System.Data.MappingType.Element)
            dcProv.MaxLength = 2
            Me.Columns.Add(dcProv)
            dcTitolo = New DataColumn("Titolo", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTitolo)
            dcEsenIrpef = New DataColumn("EsenIrpef", GetType(String), Nothing, System.Data.MappingType.Element)
            dcEsenIrpef.MaxLength = 1
            Me.Columns.Add(dcEsenIrpef)
            dcStampaRed = New DataColumn("StampaRed", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcStampaRed)
            dcIntStor = New DataColumn("IntStor", GetType(String), Nothing, System.Data.MappingType.Element)
            dcIntStor.MaxLength = 1
            Me.Columns.Add(dcIntStor)
            dcTerUrb = New DataColumn("TerUrb", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTerUrb)
            dcAcquisto = New DataColumn("Acquisto", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAcquisto.MaxLength = 8
            Me.Columns.Add(dcAcquisto)
            dcVendita = New DataColumn("Vendita", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVendita.MaxLength = 8
            Me.Columns.Add(dcVendita)
            dcAnnota = New DataColumn("Annota", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnota.MaxLength = 17
            Me.Columns.Add(dcAnnota)
            dcTotCanoneStabUt3 = New DataColumn("TotCanoneStabUt3", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotCanoneStabUt3)
            dcTotCanoneStabUt8 = New DataColumn("TotCanoneStabUt8", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotCanoneStabUt8)
            dcImpSost = New DataColumn("ImpSost", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpSost)
            dcReddNoOpzCed = New DataColumn("ReddNoOpzCed", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddNoOpzCed)
            dcImpRegistro = New DataColumn("ImpRegistro", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpRegistro)
            dcImpBollo = New DataColumn("ImpBollo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpBollo)
            dcVenezia = New DataColumn("Venezia", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVenezia.MaxLength = 1
            Me.Columns.Add(dcVenezia)
            dcImmobileSeq = New DataColumn("ImmobileSeq", GetType(String), Nothing, System.Data.MappingType.Element)
            dcImmobileSeq.MaxLength = 1
            Me.Columns.Add(dcImmobileSeq)
            dcIdImmobileColl = New DataColumn("IdImmobileColl", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIdImmobileColl)
            dcEseImuBar = New DataColumn("EseImuBar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcEseImuBar.MaxLength = 1
            Me.Columns.Add(dcEseImuBar)
            dcImmPor = New DataColumn("ImmPor", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImmPor)
            dcImmNoLocA = New DataColumn("ImmNoLocA", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImmNoLocA)
            dcImpon = New DataColumn("Impon", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpon)
            dcCedoSecca21 = New DataColumn("CedoSecca21", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCedoSecca21)
            dcCedoSecca19 = New DataColumn("CedoSecca19", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCedoSecca19)
            dcCedoSecca26 = New DataColumn("CedoSecca26", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCedoSecca26)
            dcAbPrinc = New DataColumn("AbPrinc", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAbPrinc)
            dcImmNoLoc = New DataColumn("ImmNoLoc", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImmNoLoc)
            dcAbPrincNoIMU = New DataColumn("AbPrincNoIMU", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAbPrincNoIMU)
            dcPercRid = New DataColumn("PercRid", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPercRid)
            dcAnnotazionixZoom = New DataColumn("AnnotazionixZoom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnotazionixZoom.MaxLength = 34
            Me.Columns.Add(dcAnnotazionixZoom)
            dcTotCanoneStabUt3Flag = New DataColumn("TotCanoneStabUt3Flag", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotCanoneStabUt3Flag)
            dcTotCanoneStabUt3B = New DataColumn("TotCanoneStabUt3B", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotCanoneStabUt3B)
            dcTotCanoneStabUt3BFla = New DataColumn("TotCanoneStabUt3BFla", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotCanoneStabUt3BFla)
            dcBarAliq26 = New DataColumn("BarAliq26", GetType(String), Nothing, System.Data.MappingType.Element)
            dcBarAliq26.MaxLength = 1
            Me.Columns.Add(dcBarAliq26)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(dcSys_NumDic)
            Me.Constraints.Add(New UniqueConstraint("Uqc740_026", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
        End Sub 'InitClass

#Region " Column accessors as Column to use in expressions "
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

        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property KeyIdFabColumn() As DataColumn
            Get
                Return dcKeyIdFab
            End Get
        End Property

        Public ReadOnly Property CodComColumn() As DataColumn
            Get
                Return dcCodCom
            End Get
        End Property

        Public ReadOnly Property FlagLocColumn() As DataColumn
            Get
                Return dcFlagLoc
            End Get
        End Property

        Public ReadOnly Property CategColumn() As DataColumn
            Get
                Return dcCateg
            End Get
        End Property

        Public ReadOnly Property R_ClasseColumn() As DataColumn
            Get
                Return dcR_Classe
            End Get
        End Property

        Public ReadOnly Property R_SezioneColumn() As DataColumn
            Get
                Return dcR_Sezione
            End Get
        End Property

        Public ReadOnly Property R_FoglioColumn() As DataColumn
            Get
                Return dcR_Foglio
            End Get
        End Property

        Public ReadOnly Property R_NumeroColumn() As DataColumn
            Get
                Return dcR_Numero
            End Get
        End Property

        Public ReadOnly Property R_SubAltColumn() As DataColumn
            Get
                Return dcR_SubAlt
            End Get
        End Property

        Public ReadOnly Property R_NumProtColumn() As DataColumn
            Get
                Return dcR_NumProt
            End Get
        End Property

        Public ReadOnly Property R_AnnoIciColumn() As DataColumn
            Get
                Return dcR_AnnoIci
            End Get
        End Property

        Public ReadOnly Property IdFabColumn() As DataColumn
            Get
                Return dcIdFab
            End Get
        End Property

        Public ReadOnly Property IdImmobileColumn() As DataColumn
            Get
                Return dcIdImmobile
            End Get
        End Property

        Public ReadOnly Property ParticellaColumn() As DataColumn
            Get
                Return dcParticella
            End Get
        End Property

        Public ReadOnly Property RiportoColumn() As DataColumn
            Get
                Return dcRiporto
            End Get
        End Property

        Public ReadOnly Property Calc_BColumn() As DataColumn
            Get
                Return dcCalc_B
            End Get
        End Property

        Public ReadOnly Property DatVarImmColumn() As DataColumn
            Get
                Return dcDatVarImm
            End Get
        End Property

        Public ReadOnly Property OraVarImmColumn() As DataColumn
            Get
                Return dcOraVarImm
            End Get
        End Property

        Public ReadOnly Property DatVarPossColumn() As DataColumn
            Get
                Return dcDatVarPoss
            End Get
        End Property

        Public ReadOnly Property OraVarPossColumn() As DataColumn
            Get
                Return dcOraVarPoss
            End Get
        End Property

        Public ReadOnly Property RendRivColumn() As DataColumn
            Get
                Return dcRendRiv
            End Get
        End Property

        Public ReadOnly Property RedEffColumn() As DataColumn
            Get
                Return dcRedEff
            End Get
        End Property

        Public ReadOnly Property SpeManColumn() As DataColumn
            Get
                Return dcSpeMan
            End Get
        End Property

        Public ReadOnly Property CalcRidColumn() As DataColumn
            Get
                Return dcCalcRid
            End Get
        End Property

        Public ReadOnly Property ComuneColumn() As DataColumn
            Get
                Return dcComune
            End Get
        End Property

        Public ReadOnly Property ComAltaDensAbColumn() As DataColumn
            Get
                Return dcComAltaDensAb
            End Get
        End Property

        Public ReadOnly Property IndirColumn() As DataColumn
            Get
                Return dcIndir
            End Get
        End Property

        Public ReadOnly Property CapColumn() As DataColumn
            Get
                Return dcCap
            End Get
        End Property

        Public ReadOnly Property ProvColumn() As DataColumn
            Get
                Return dcProv
            End Get
        End Property

        Public ReadOnly Property TitoloColumn() As DataColumn
            Get
                Return dcTitolo
            End Get
        End Property

        Public ReadOnly Property EsenIrpefColumn() As DataColumn
            Get
                Return dcEsenIrpef
            End Get
        End Property

        Public ReadOnly Property StampaRedColumn() As DataColumn
            Get
                Return dcStampaRed
            End Get
        End Property

        Public ReadOnly Property IntStorColumn() As DataColumn
            Get
                Return dcIntStor
            End Get
        End Property

        Public ReadOnly Property TerUrbColumn() As DataColumn
            Get
                Return dcTerUrb
            End Get
        End Property

        Public ReadOnly Property AcquistoColumn() As DataColumn
            Get
                Return dcAcquisto
            End Get
        End Property

        Public ReadOnly Property VenditaColumn() As DataColumn
            Get
                Return dcVendita
            End Get
        End Property

        Public ReadOnly Property AnnotaColumn() As DataColumn
            Get
                Return dcAnnota
            End Get
        End Property

        Public ReadOnly Property TotCanoneStabUt3Column() As DataColumn
            Get
                Return dcTotCanoneStabUt3
            End Get
        End Property

        Public ReadOnly Property TotCanoneStabUt8Column() As DataColumn
            Get
                Return dcTotCanoneStabUt8
            End Get
        End Property

        Public ReadOnly Property ImpSostColumn() As DataColumn
            Get
                Return dcImpSost
            End Get
        End Property

        Public ReadOnly Property ReddNoOpzCedColumn() As DataColumn
            Get
                Return dcReddNoOpzCed
            End Get
        End Property

        Public ReadOnly Property ImpRegistroColumn() As DataColumn
            Get
                Return dcImpRegistro
            End Get
        End Property

        Public ReadOnly Property ImpBolloColumn() As DataColumn
            Get
                Return dcImpBollo
            End Get
        End Property

        Public ReadOnly Property VeneziaColumn() As DataColumn
            Get
                Return dcVenezia
            End Get
        End Property

        Public ReadOnly Property ImmobileSeqColumn() As DataColumn
            Get
                Return dcImmobileSeq
            End Get
        End Property

        Public ReadOnly Property IdImmobileCollColumn() As DataColumn
            Get
                Return dcIdImmobileColl
            End Get
        End Property

        Public ReadOnly Property EseImuBarColumn() As DataColumn
            Get
                Return dcEseImuBar
            End Get
        End Property

        Public ReadOnly Property ImmPorColumn() As DataColumn
            Get
                Return dcImmPor
            End Get
        End Property

        Public ReadOnly Property ImmNoLocAColumn() As DataColumn
            Get
                Return dcImmNoLocA
            End Get
        End Property

        Public ReadOnly Property ImponColumn() As DataColumn
            Get
                Return dcImpon
            End Get
        End Property

        Public ReadOnly Property CedoSecca21Column() As DataColumn
            Get
                Return dcCedoSecca21
            End Get
        End Property

        Public ReadOnly Property CedoSecca19Column() As DataColumn
            Get
                Return dcCedoSecca19
            End Get
        End Property

        Public ReadOnly Property CedoSecca26Column() As DataColumn
            Get
                Return dcCedoSecca26
            End Get
        End Property

        Public ReadOnly Property AbPrincColumn() As DataColumn
            Get
                Return dcAbPrinc
            End Get
        End Property

        Public ReadOnly Property ImmNoLocColumn() As DataColumn
            Get
                Return dcImmNoLoc
            End Get
        End Property

        Public ReadOnly Property AbPrincNoIMUColumn() As DataColumn
            Get
                Return dcAbPrincNoIMU
            End Get
        End Property

        Public ReadOnly Property PercRidColumn() As DataColumn
            Get
                Return dcPercRid
            End Get
        End Property

        Public ReadOnly Property AnnotazionixZoomColumn() As DataColumn
            Get
                Return dcAnnotazionixZoom
            End Get
        End Property

        Public ReadOnly Property TotCanoneStabUt3FlagColumn() As DataColumn
            Get
                Return dcTotCanoneStabUt3Flag
            End Get
        End Property

        Public ReadOnly Property TotCanoneStabUt3BColumn() As DataColumn
            Get
                Return dcTotCanoneStabUt3B
            End Get
        End Property

        Public ReadOnly Property TotCanoneStabUt3BFlaColumn() As DataColumn
            Get
                Return dcTotCanoneStabUt3BFla
            End Get
        End Property

        Public ReadOnly Property BarAliq26Column() As DataColumn
            Get
                Return dcBarAliq26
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

#End Region

        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_026Row
            Get
                Return CType(Rows(index), _740_026Row)
            End Get
        End Property

        Public Overrides Function Clone() As System.Data.DataTable
            Dim dt As _740_026DataTable = CType(MyBase.Clone(), _740_026DataTable)
            dt.InitVars()
            Return dt
        End Function

        Public Function New_740_026Row() As _740_026Row
            Return CType(Me.NewRow(), _740_026Row)
        End Function

        Public Sub Remove_740_026Row(ByVal row As _740_026Row)
            Rows.Remove(row)
        End Sub

        Public Sub Add_740_026Row(ByVal row As _740_026Row)
            Rows.Add(row)
        End Sub

        Public Overloads Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_026Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_026Row)
        End Function

        Public Overloads Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_026Row
            Return CType(Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_026Row)
        End Function
    End Class

    <System.Diagnostics.DebuggerStepThrough()>
    Partial Public Class _740_026Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dt740_026 As _740_026DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt740_026 = CType(Me.Table, _740_026DataTable)
        End Sub 'New

        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(dt740_026.FLAGColumn), dt740_026.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_026.FLAGColumn), Value, dt740_026.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(dt740_026.DatVarColumn), dt740_026.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_026.DatVarColumn), Value, dt740_026.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(dt740_026.OraVarColumn), dt740_026.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_026.OraVarColumn), Value, dt740_026.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(dt740_026.FlagEditColumn), dt740_026.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_026.FlagEditColumn), Value, dt740_026.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me(dt740_026.ChiavePadreColumn), dt740_026.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_026.ChiavePadreColumn), Value, dt740_026.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(dt740_026.ChiaveCustomColumn), dt740_026.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_026.ChiaveCustomColumn), Value, dt740_026.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return Me.GetFieldString(Me(dt740_026.ChiaveMovColumn), dt740_026.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_026.ChiaveMovColumn), Value, dt740_026.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property KeyIdFab() As String
            Get
                Return Me.GetFieldString(Me(dt740_026.KeyIdFabColumn), dt740_026.KeyIdFabColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_026.KeyIdFabColumn), Value, dt740_026.KeyIdFabColumn.ColumnName)
            End Set
        End Property

        Public Property CodCom() As String
            Get
                Return Me.GetFieldString(Me(dt740_026.CodComColumn), dt740_026.CodComColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_026.CodComColumn), Value, dt740_026.CodComColumn.ColumnName)
            End Set
        End Property

        Public Property FlagLoc() As String
            Get
                Return Me.GetFieldString(Me(dt740_026.FlagLocColumn), dt740_026.FlagLocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_026.FlagLocColumn), Value, dt740_026.FlagLocColumn.ColumnName)
            End Set
        End Property

        Public Property Categ() As String
            Get
                Return Me.GetFieldString(Me(dt740_026.CategColumn), dt740_026.CategColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_026.CategColumn), Value, dt740_026.CategColumn.ColumnName)
            End Set
        End Property

        Public Property R_Classe() As String
            Get
                Return Me.GetFieldString(Me(dt740_026.R_ClasseColumn), dt740_026.R_ClasseColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_026.R_ClasseColumn), Value, dt740_026.R_ClasseColumn.ColumnName)
            End Set
        End Property

        Public Property R_Sezione() As String
            Get
                Return Me.GetFieldString(Me(dt740_026.R_SezioneColumn), dt740_026.R_SezioneColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_026.R_SezioneColumn), Value, dt740_026.R_SezioneColumn.ColumnName)
            End Set
        End Property

        Public Property R_Foglio() As String
            Get
                Return Me.GetFieldString(Me(dt740_026.R_FoglioColumn), dt740_026.R_FoglioColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_026.R_FoglioColumn), Value, dt740_026.R_FoglioColumn.ColumnName)
            End Set
        End Property

        Public Property R_Numero() As String
            Get
                Return Me.GetFieldString(Me(dt740_026.R_NumeroColumn), dt740_026.R_NumeroColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_026.R_NumeroColumn), Value, dt740_026.R_NumeroColumn.ColumnName)
            End Set
        End Property

        Public Property R_SubAlt() As String
            Get
                Return Me.GetFieldString(Me(dt740_026.R_SubAltColumn), dt740_026.R_SubAltColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_026.R_SubAltColumn), Value, dt740_026.R_SubAltColumn.ColumnName)
            End Set
        End Property

        Public Property R_NumProt() As String
            Get
                Return Me.GetFieldString(Me(dt740_026.R_NumProtColumn), dt740_026.R_NumProtColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_026.R_NumProtColumn), Value, dt740_026.R_NumProtColumn.ColumnName)
            End Set
        End Property

        Public Property R_AnnoIci() As String
            Get
                Return Me.GetFieldString(Me(dt740_026.R_AnnoIciColumn), dt740_026.R_AnnoIciColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_026.R_AnnoIciColumn), Value, dt740_026.R_AnnoIciColumn.ColumnName)
            End Set
        End Property

        Public Property IdFab() As String
            Get
                Return Me.GetFieldString(Me(dt740_026.IdFabColumn), dt740_026.IdFabColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_026.IdFabColumn), Value, dt740_026.IdFabColumn.ColumnName)
            End Set
        End Property

        Public Property IdImmobile() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_026.IdImmobileColumn), dt740_026.IdImmobileColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_026.IdImmobileColumn), Value, dt740_026.IdImmobileColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IdImmobile(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_026.IdImmobileColumn), dt740_026.IdImmobileColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Particella() As String
            Get
                Return Me.GetFieldString(Me(dt740_026.ParticellaColumn), dt740_026.ParticellaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_026.ParticellaColumn), Value, dt740_026.ParticellaColumn.ColumnName)
            End Set
        End Property

        Public Property Riporto() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_026.RiportoColumn), dt740_026.RiportoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|1|2".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Riporto della tabella 740_026", Value.ToString))
                Else
                    Me.SetField(Me(dt740_026.RiportoColumn), Value, dt740_026.RiportoColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property Calc_B() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_026.Calc_BColumn), dt740_026.Calc_BColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|1".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_B della tabella 740_026", Value.ToString))
                Else
                    Me.SetField(Me(dt740_026.Calc_BColumn), Value, dt740_026.Calc_BColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property DatVarImm() As String
            Get
                Return Me.GetFieldString(Me(dt740_026.DatVarImmColumn), dt740_026.DatVarImmColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_026.DatVarImmColumn), Value, dt740_026.DatVarImmColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarImm() As String
            Get
                Return Me.GetFieldString(Me(dt740_026.OraVarImmColumn), dt740_026.OraVarImmColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_026.OraVarImmColumn), Value, dt740_026.OraVarImmColumn.ColumnName)
            End Set
        End Property

        Public Property DatVarPoss() As String
            Get
                Return Me.GetFieldString(Me(dt740_026.DatVarPossColumn), dt740_026.DatVarPossColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_026.DatVarPossColumn), Value, dt740_026.DatVarPossColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarPoss() As String
            Get
                Return Me.GetFieldString(Me(dt740_026.OraVarPossColumn), dt740_026.OraVarPossColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_026.OraVarPossColumn), Value, dt740_026.OraVarPossColumn.ColumnName)
            End Set
        End Property

        Public Property RendRiv() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_026.RendRivColumn), dt740_026.RendRivColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_026.RendRivColumn), Value, dt740_026.RendRivColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RendRiv(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_026.RendRivColumn), dt740_026.RendRivColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RedEff() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_026.RedEffColumn), dt740_026.RedEffColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_026.RedEffColumn), Value, dt740_026.RedEffColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RedEff(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_026.RedEffColumn), dt740_026.RedEffColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeMan() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_026.SpeManColumn), dt740_026.SpeManColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_026.SpeManColumn), Value, dt740_026.SpeManColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeMan(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_026.SpeManColumn), dt740_026.SpeManColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CalcRid() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_026.CalcRidColumn), dt740_026.CalcRidColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|1".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalcRid della tabella 740_026", Value.ToString))
                Else
                    Me.SetField(Me(dt740_026.CalcRidColumn), Value, dt740_026.CalcRidColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property Comune() As String
            Get
                Return Me.GetFieldString(Me(dt740_026.ComuneColumn), dt740_026.ComuneColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_026.ComuneColumn), Value, dt740_026.ComuneColumn.ColumnName)
            End Set
        End Property

        Public Property ComAltaDensAb() As String
            Get
                Return Me.GetFieldString(Me(dt740_026.ComAltaDensAbColumn), dt740_026.ComAltaDensAbColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_026.ComAltaDensAbColumn), Value, dt740_026.ComAltaDensAbColumn.ColumnName)
            End Set
        End Property

        Public Property Indir() As String
            Get
                Return Me.GetFieldString(Me(dt740_026.IndirColumn), dt740_026.IndirColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_026.IndirColumn), Value, dt740_026.IndirColumn.ColumnName)
            End Set
        End Property

        Public Property Cap() As String
            Get
                Return Me.GetFieldString(Me(dt740_026.CapColumn), dt740_026.CapColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_026.CapColumn), Value, dt740_026.CapColumn.ColumnName)
            End Set
        End Property

        Public Property Prov() As String
            Get
                Return Me.GetFieldString(Me(dt740_026.ProvColumn), dt740_026.ProvColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_026.ProvColumn), Value, dt740_026.ProvColumn.ColumnName)
            End Set
        End Property

        Public Property Titolo() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_026.TitoloColumn), dt740_026.TitoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|1|2|3|4".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Titolo della tabella 740_026", Value.ToString))
                Else
                    Me.SetField(Me(dt740_026.TitoloColumn), Value, dt740_026.TitoloColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property EsenIrpef() As String
            Get
                Return Me.GetFieldString(Me(dt740_026.EsenIrpefColumn), dt740_026.EsenIrpefColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_026.EsenIrpefColumn), Value, dt740_026.EsenIrpefColumn.ColumnName)
            End Set
        End Property

        Public Property StampaRed() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_026.StampaRedColumn), dt740_026.StampaRedColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|1".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna StampaRed della tabella 740_026", Value.ToString))
                Else
                    Me.SetField(Me(dt740_026.StampaRedColumn), Value, dt740_026.StampaRedColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property IntStor() As String
            Get
                Return Me.GetFieldString(Me(dt740_026.IntStorColumn), dt740_026.IntStorColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_026.IntStorColumn), Value, dt740_026.IntStorColumn.ColumnName)
            End Set
        End Property

        Public Property TerUrb() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_026.TerUrbColumn), dt740_026.TerUrbColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|1|2".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TerUrb della tabella 740_026", Value.ToString))
                Else
                    Me.SetField(Me(dt740_026.TerUrbColumn), Value, dt740_026.TerUrbColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property Acquisto() As String
            Get
                Return Me.GetFieldString(Me(dt740_026.AcquistoColumn), dt740_026.AcquistoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_026.AcquistoColumn), Value, dt740_026.AcquistoColumn.ColumnName)
            End Set
        End Property

        Public Property Vendita() As String
            Get
                Return Me.GetFieldString(Me(dt740_026.VenditaColumn), dt740_026.VenditaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_026.VenditaColumn), Value, dt740_026.VenditaColumn.ColumnName)
            End Set
        End Property

        Public Property Annota() As String
            Get
                Return Me.GetFieldString(Me(dt740_026.AnnotaColumn), dt740_026.AnnotaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_026.AnnotaColumn), Value, dt740_026.AnnotaColumn.ColumnName)
            End Set
        End Property

        Public Property TotCanoneStabUt3() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_026.TotCanoneStabUt3Column), dt740_026.TotCanoneStabUt3Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_026.TotCanoneStabUt3Column), Value, dt740_026.TotCanoneStabUt3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotCanoneStabUt3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_026.TotCanoneStabUt3Column), dt740_026.TotCanoneStabUt3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotCanoneStabUt8() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_026.TotCanoneStabUt8Column), dt740_026.TotCanoneStabUt8Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_026.TotCanoneStabUt8Column), Value, dt740_026.TotCanoneStabUt8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotCanoneStabUt8(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_026.TotCanoneStabUt8Column), dt740_026.TotCanoneStabUt8Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpSost() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_026.ImpSostColumn), dt740_026.ImpSostColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_026.ImpSostColumn), Value, dt740_026.ImpSostColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSost(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_026.ImpSostColumn), dt740_026.ImpSostColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddNoOpzCed() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_026.ReddNoOpzCedColumn), dt740_026.ReddNoOpzCedColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_026.ReddNoOpzCedColumn), Value, dt740_026.ReddNoOpzCedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddNoOpzCed(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_026.ReddNoOpzCedColumn), dt740_026.ReddNoOpzCedColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpRegistro() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_026.ImpRegistroColumn), dt740_026.ImpRegistroColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_026.ImpRegistroColumn), Value, dt740_026.ImpRegistroColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpRegistro(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_026.ImpRegistroColumn), dt740_026.ImpRegistroColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpBollo() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_026.ImpBolloColumn), dt740_026.ImpBolloColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_026.ImpBolloColumn), Value, dt740_026.ImpBolloColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpBollo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_026.ImpBolloColumn), dt740_026.ImpBolloColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Venezia() As String
            Get
                Return Me.GetFieldString(Me(dt740_026.VeneziaColumn), dt740_026.VeneziaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_026.VeneziaColumn), Value, dt740_026.VeneziaColumn.ColumnName)
            End Set
        End Property

        Public Property ImmobileSeq() As String
            Get
                Return Me.GetFieldString(Me(dt740_026.ImmobileSeqColumn), dt740_026.ImmobileSeqColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_026.ImmobileSeqColumn), Value, dt740_026.ImmobileSeqColumn.ColumnName)
            End Set
        End Property

        Public Property IdImmobileColl() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_026.IdImmobileCollColumn), dt740_026.IdImmobileCollColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_026.IdImmobileCollColumn), Value, dt740_026.IdImmobileCollColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IdImmobileColl(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_026.IdImmobileCollColumn), dt740_026.IdImmobileCollColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EseImuBar() As String
            Get
                Return Me.GetFieldString(Me(dt740_026.EseImuBarColumn), dt740_026.EseImuBarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_026.EseImuBarColumn), Value, dt740_026.EseImuBarColumn.ColumnName)
            End Set
        End Property

        Public Property ImmPor() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_026.ImmPorColumn), dt740_026.ImmPorColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_026.ImmPorColumn), Value, dt740_026.ImmPorColumn.ColumnName)
            End Set
        End Property

        Public Property ImmNoLocA() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_026.ImmNoLocAColumn), dt740_026.ImmNoLocAColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_026.ImmNoLocAColumn), Value, dt740_026.ImmNoLocAColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImmNoLocA(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_026.ImmNoLocAColumn), dt740_026.ImmNoLocAColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Impon() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_026.ImponColumn), dt740_026.ImponColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_026.ImponColumn), Value, dt740_026.ImponColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Impon(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_026.ImponColumn), dt740_026.ImponColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CedoSecca21() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_026.CedoSecca21Column), dt740_026.CedoSecca21Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_026.CedoSecca21Column), Value, dt740_026.CedoSecca21Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CedoSecca21(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_026.CedoSecca21Column), dt740_026.CedoSecca21Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CedoSecca19() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_026.CedoSecca19Column), dt740_026.CedoSecca19Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_026.CedoSecca19Column), Value, dt740_026.CedoSecca19Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CedoSecca19(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_026.CedoSecca19Column), dt740_026.CedoSecca19Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CedoSecca26() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_026.CedoSecca26Column), dt740_026.CedoSecca26Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_026.CedoSecca26Column), Value, dt740_026.CedoSecca26Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CedoSecca26(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_026.CedoSecca26Column), dt740_026.CedoSecca26Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AbPrinc() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_026.AbPrincColumn), dt740_026.AbPrincColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_026.AbPrincColumn), Value, dt740_026.AbPrincColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AbPrinc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_026.AbPrincColumn), dt740_026.AbPrincColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImmNoLoc() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_026.ImmNoLocColumn), dt740_026.ImmNoLocColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_026.ImmNoLocColumn), Value, dt740_026.ImmNoLocColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImmNoLoc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_026.ImmNoLocColumn), dt740_026.ImmNoLocColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AbPrincNoIMU() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_026.AbPrincNoIMUColumn), dt740_026.AbPrincNoIMUColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_026.AbPrincNoIMUColumn), Value, dt740_026.AbPrincNoIMUColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AbPrincNoIMU(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_026.AbPrincNoIMUColumn), dt740_026.AbPrincNoIMUColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PercRid() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_026.PercRidColumn), dt740_026.PercRidColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_026.PercRidColumn), Value, dt740_026.PercRidColumn.ColumnName)
            End Set
        End Property

        Public Property AnnotazionixZoom() As String
            Get
                Return Me.GetFieldString(Me(dt740_026.AnnotazionixZoomColumn), dt740_026.AnnotazionixZoomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_026.AnnotazionixZoomColumn), Value, dt740_026.AnnotazionixZoomColumn.ColumnName)
            End Set
        End Property

        Public Property TotCanoneStabUt3Flag() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_026.TotCanoneStabUt3FlagColumn), dt740_026.TotCanoneStabUt3FlagColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_026.TotCanoneStabUt3FlagColumn), Value, dt740_026.TotCanoneStabUt3FlagColumn.ColumnName)
            End Set
        End Property

        Public Property TotCanoneStabUt3B() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_026.TotCanoneStabUt3BColumn), dt740_026.TotCanoneStabUt3BColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_026.TotCanoneStabUt3BColumn), Value, dt740_026.TotCanoneStabUt3BColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotCanoneStabUt3B(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_026.TotCanoneStabUt3BColumn), dt740_026.TotCanoneStabUt3BColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotCanoneStabUt3BFla() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_026.TotCanoneStabUt3BFlaColumn), dt740_026.TotCanoneStabUt3BFlaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_026.TotCanoneStabUt3BFlaColumn), Value, dt740_026.TotCanoneStabUt3BFlaColumn.ColumnName)
            End Set
        End Property

        Public Property BarAliq26() As String
            Get
                Return Me.GetFieldString(Me(dt740_026.BarAliq26Column), dt740_026.BarAliq26Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_026.BarAliq26Column), Value, dt740_026.BarAliq26Column.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(dt740_026.Sys_NumArcColumn), dt740_026.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_026.Sys_NumArcColumn), Value, dt740_026.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(dt740_026.Sys_IdentityColumn), dt740_026.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dt740_026.Sys_IdentityColumn), Value, dt740_026.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(dt740_026.Sys_NumDicColumn), dt740_026.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dt740_026.Sys_NumDicColumn), Value, dt740_026.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
