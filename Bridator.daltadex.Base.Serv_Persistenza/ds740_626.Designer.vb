Option Strict Off
Option Explicit On

<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_626
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Private dt740_626 As _740_626DataTable

    Public Sub New()
        MyBase.New()

        InitClass()
    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("740_626")) Is Nothing) Then
                Me.Tables.Add(New _740_626DataTable(ds.Tables("740_626")))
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
        Me.dt740_626 = CType(Me.Tables("740_626"), _740_626DataTable)
        If Not Me.dt740_626 Is Nothing Then
            Me.dt740_626.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds740_626"
        Me.EnforceConstraints = True

        Me.dt740_626 = New _740_626DataTable()
        Me.Tables.Add(dt740_626)

    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        For Each dt As DataTable In Tables
            If System.Object.Equals(dt.GetType(), objtype) Then
                Return CType(dt, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _740_626() As _740_626DataTable
        Get
            Return Me.dt740_626
        End Get
    End Property

    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As ds740_626 = CType(MyBase.Clone(), ds740_626)
        cln.InitVars()
        Return cln
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_626DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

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

        Friend Sub New()
            MyBase.New("740_626")
            Me.InitClass()

            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"

        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            Me.NomeDatabase = "TELROTRO-2025"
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
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
            Me.dcKeyIdFab = MyBase.Columns("KeyIdFab")
            Me.dcCodCom = MyBase.Columns("CodCom")
            Me.dcFlagLoc = MyBase.Columns("FlagLoc")
            Me.dcCateg = MyBase.Columns("Categ")
            Me.dcR_Classe = MyBase.Columns("R_Classe")
            Me.dcR_Sezione = MyBase.Columns("R_Sezione")
            Me.dcR_Foglio = MyBase.Columns("R_Foglio")
            Me.dcR_Numero = MyBase.Columns("R_Numero")
            Me.dcR_SubAlt = MyBase.Columns("R_SubAlt")
            Me.dcR_NumProt = MyBase.Columns("R_NumProt")
            Me.dcR_AnnoIci = MyBase.Columns("R_AnnoIci")
            Me.dcIdFab = MyBase.Columns("IdFab")
            Me.dcIdImmobile = MyBase.Columns("IdImmobile")
            Me.dcParticella = MyBase.Columns("Particella")
            Me.dcRiporto = MyBase.Columns("Riporto")
            Me.dcCalc_B = MyBase.Columns("Calc_B")
            Me.dcDatVarImm = MyBase.Columns("DatVarImm")
            Me.dcOraVarImm = MyBase.Columns("OraVarImm")
            Me.dcDatVarPoss = MyBase.Columns("DatVarPoss")
            Me.dcOraVarPoss = MyBase.Columns("OraVarPoss")
            Me.dcRendRiv = MyBase.Columns("RendRiv")
            Me.dcRedEff = MyBase.Columns("RedEff")
            Me.dcSpeMan = MyBase.Columns("SpeMan")
            Me.dcCalcRid = MyBase.Columns("CalcRid")
            Me.dcComune = MyBase.Columns("Comune")
            Me.dcComAltaDensAb = MyBase.Columns("ComAltaDensAb")
            Me.dcIndir = MyBase.Columns("Indir")
            Me.dcCap = MyBase.Columns("Cap")
            Me.dcProv = MyBase.Columns("Prov")
            Me.dcTitolo = MyBase.Columns("Titolo")
            Me.dcEsenIrpef = MyBase.Columns("EsenIrpef")
            Me.dcStampaRed = MyBase.Columns("StampaRed")
            Me.dcIntStor = MyBase.Columns("IntStor")
            Me.dcTerUrb = MyBase.Columns("TerUrb")
            Me.dcAcquisto = MyBase.Columns("Acquisto")
            Me.dcVendita = MyBase.Columns("Vendita")
            Me.dcAnnota = MyBase.Columns("Annota")
            Me.dcTotCanoneStabUt3 = MyBase.Columns("TotCanoneStabUt3")
            Me.dcTotCanoneStabUt8 = MyBase.Columns("TotCanoneStabUt8")
            Me.dcImpSost = MyBase.Columns("ImpSost")
            Me.dcReddNoOpzCed = MyBase.Columns("ReddNoOpzCed")
            Me.dcImpRegistro = MyBase.Columns("ImpRegistro")
            Me.dcImpBollo = MyBase.Columns("ImpBollo")
            Me.dcVenezia = MyBase.Columns("Venezia")
            Me.dcImmobileSeq = MyBase.Columns("ImmobileSeq")
            Me.dcIdImmobileColl = MyBase.Columns("IdImmobileColl")
            Me.dcEseImuBar = MyBase.Columns("EseImuBar")
            Me.dcImmPor = MyBase.Columns("ImmPor")
            Me.dcImmNoLocA = MyBase.Columns("ImmNoLocA")
            Me.dcImpon = MyBase.Columns("Impon")
            Me.dcCedoSecca21 = MyBase.Columns("CedoSecca21")
            Me.dcCedoSecca19 = MyBase.Columns("CedoSecca19")
            Me.dcCedoSecca26 = MyBase.Columns("CedoSecca26")
            Me.dcAbPrinc = MyBase.Columns("AbPrinc")
            Me.dcImmNoLoc = MyBase.Columns("ImmNoLoc")
            Me.dcAbPrincNoIMU = MyBase.Columns("AbPrincNoIMU")
            Me.dcPercRid = MyBase.Columns("PercRid")
            Me.dcAnnotazionixZoom = MyBase.Columns("AnnotazionixZoom")
            Me.dcTotCanoneStabUt3Flag = MyBase.Columns("TotCanoneStabUt3Flag")
            Me.dcTotCanoneStabUt3B = MyBase.Columns("TotCanoneStabUt3B")
            Me.dcTotCanoneStabUt3BFla = MyBase.Columns("TotCanoneStabUt3BFla")
            Me.dcBarAliq26 = MyBase.Columns("BarAliq26")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()

            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)

            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)

            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)

            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)

            Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadre)

            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)

            Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveMov)

            Me.dcKeyIdFab = New DataColumn("KeyIdFab", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcKeyIdFab.MaxLength = 52
            MyBase.Columns.Add(dcKeyIdFab)

            Me.dcCodCom = New DataColumn("CodCom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodCom.MaxLength = 4
            MyBase.Columns.Add(dcCodCom)

            Me.dcFlagLoc = New DataColumn("FlagLoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagLoc.MaxLength = 1
            MyBase.Columns.Add(dcFlagLoc)

            Me.dcCateg = New DataColumn("Categ", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCateg.MaxLength = 3
            MyBase.Columns.Add(dcCateg)

            Me.dcR_Classe = New DataColumn("R_Classe", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR_Classe.MaxLength = 2
            MyBase.Columns.Add(dcR_Classe)

            Me.dcR_Sezione = New DataColumn("R_Sezione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR_Sezione.MaxLength = 3
            MyBase.Columns.Add(dcR_Sezione)

            Me.dcR_Foglio = New DataColumn("R_Foglio", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR_Foglio.MaxLength = 5
            MyBase.Columns.Add(dcR_Foglio)

            Me.dcR_Numero = New DataColumn("R_Numero", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR_Numero.MaxLength = 5
            MyBase.Columns.Add(dcR_Numero)

            Me.dcR_SubAlt = New DataColumn("R_SubAlt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR_SubAlt.MaxLength = 4
            MyBase.Columns.Add(dcR_SubAlt)

            Me.dcR_NumProt = New DataColumn("R_NumProt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR_NumProt.MaxLength = 10
            MyBase.Columns.Add(dcR_NumProt)

            Me.dcR_AnnoIci = New DataColumn("R_AnnoIci", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR_AnnoIci.MaxLength = 4
            MyBase.Columns.Add(dcR_AnnoIci)

            Me.dcIdFab = New DataColumn("IdFab", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcIdFab.MaxLength = 4
            MyBase.Columns.Add(dcIdFab)

            Me.dcIdImmobile = New DataColumn("IdImmobile", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcIdImmobile)

            Me.dcParticella = New DataColumn("Particella", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcParticella.MaxLength = 7
            MyBase.Columns.Add(dcParticella)

            Me.dcRiporto = New DataColumn("Riporto", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRiporto)

            Me.dcCalc_B = New DataColumn("Calc_B", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_B)

            Me.dcDatVarImm = New DataColumn("DatVarImm", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVarImm.MaxLength = 8
            MyBase.Columns.Add(dcDatVarImm)

            Me.dcOraVarImm = New DataColumn("OraVarImm", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVarImm.MaxLength = 6
            MyBase.Columns.Add(dcOraVarImm)

            Me.dcDatVarPoss = New DataColumn("DatVarPoss", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVarPoss.MaxLength = 8
            MyBase.Columns.Add(dcDatVarPoss)

            Me.dcOraVarPoss = New DataColumn("OraVarPoss", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVarPoss.MaxLength = 6
            MyBase.Columns.Add(dcOraVarPoss)

            Me.dcRendRiv = New DataColumn("RendRiv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRendRiv)

            Me.dcRedEff = New DataColumn("RedEff", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRedEff)

            Me.dcSpeMan = New DataColumn("SpeMan", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSpeMan)

            Me.dcCalcRid = New DataColumn("CalcRid", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalcRid)

            Me.dcComune = New DataColumn("Comune", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcComune.MaxLength = 35
            MyBase.Columns.Add(dcComune)

            Me.dcComAltaDensAb = New DataColumn("ComAltaDensAb", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcComAltaDensAb.MaxLength = 1
            MyBase.Columns.Add(dcComAltaDensAb)

            Me.dcIndir = New DataColumn("Indir", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcIndir.MaxLength = 36
            MyBase.Columns.Add(dcIndir)

            Me.dcCap = New DataColumn("Cap", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCap.MaxLength = 5
            MyBase.Columns.Add(dcCap)

            Me.dcProv = New DataColumn("Prov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcProv.MaxLength = 2
            MyBase.Columns.Add(dcProv)

            Me.dcTitolo = New DataColumn("Titolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTitolo)

            Me.dcEsenIrpef = New DataColumn("EsenIrpef", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcEsenIrpef.MaxLength = 1
            MyBase.Columns.Add(dcEsenIrpef)

            Me.dcStampaRed = New DataColumn("StampaRed", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcStampaRed)

            Me.dcIntStor = New DataColumn("IntStor", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcIntStor.MaxLength = 1
            MyBase.Columns.Add(dcIntStor)

            Me.dcTerUrb = New DataColumn("TerUrb", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTerUrb)

            Me.dcAcquisto = New DataColumn("Acquisto", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAcquisto.MaxLength = 8
            MyBase.Columns.Add(dcAcquisto)

            Me.dcVendita = New DataColumn("Vendita", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVendita.MaxLength = 8
            MyBase.Columns.Add(dcVendita)

            Me.dcAnnota = New DataColumn("Annota", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnota.MaxLength = 17
            MyBase.Columns.Add(dcAnnota)

            Me.dcTotCanoneStabUt3 = New DataColumn("TotCanoneStabUt3", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotCanoneStabUt3)

            Me.dcTotCanoneStabUt8 = New DataColumn("TotCanoneStabUt8", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotCanoneStabUt8)

            Me.dcImpSost = New DataColumn("ImpSost", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpSost)

            Me.dcReddNoOpzCed = New DataColumn("ReddNoOpzCed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcReddNoOpzCed)

            Me.dcImpRegistro = New DataColumn("ImpRegistro", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpRegistro)

            Me.dcImpBollo = New DataColumn("ImpBollo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpBollo)

            Me.dcVenezia = New DataColumn("Venezia", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVenezia.MaxLength = 1
            MyBase.Columns.Add(dcVenezia)

            Me.dcImmobileSeq = New DataColumn("ImmobileSeq", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcImmobileSeq.MaxLength = 1
            MyBase.Columns.Add(dcImmobileSeq)

            Me.dcIdImmobileColl = New DataColumn("IdImmobileColl", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcIdImmobileColl)

            Me.dcEseImuBar = New DataColumn("EseImuBar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcEseImuBar.MaxLength = 1
            MyBase.Columns.Add(dcEseImuBar)

            Me.dcImmPor = New DataColumn("ImmPor", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImmPor)

            Me.dcImmNoLocA = New DataColumn("ImmNoLocA", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImmNoLocA)

            Me.dcImpon = New DataColumn("Impon", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpon)

            Me.dcCedoSecca21 = New DataColumn("CedoSecca21", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCedoSecca21)

            Me.dcCedoSecca19 = New DataColumn("CedoSecca19", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCedoSecca19)

            Me.dcCedoSecca26 = New DataColumn("CedoSecca26", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCedoSecca26)

            Me.dcAbPrinc = New DataColumn("AbPrinc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAbPrinc)

            Me.dcImmNoLoc = New DataColumn("ImmNoLoc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImmNoLoc)

            Me.dcAbPrincNoIMU = New DataColumn("AbPrincNoIMU", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAbPrincNoIMU)

            Me.dcPercRid = New DataColumn("PercRid", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcPercRid)

            Me.dcAnnotazionixZoom = New DataColumn("AnnotazionixZoom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnotazionixZoom.MaxLength = 34
            MyBase.Columns.Add(dcAnnotazionixZoom)

            Me.dcTotCanoneStabUt3Flag = New DataColumn("TotCanoneStabUt3Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotCanoneStabUt3Flag)

            Me.dcTotCanoneStabUt3B = New DataColumn("TotCanoneStabUt3B", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotCanoneStabUt3B)

            Me.dcTotCanoneStabUt3BFla = New DataColumn("TotCanoneStabUt3BFla", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotCanoneStabUt3BFla)

            Me.dcBarAliq26 = New DataColumn("BarAliq26", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcBarAliq26.MaxLength = 1
            MyBase.Columns.Add(dcBarAliq26)

            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)

            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)

            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)

            Dim uniqueConstraint As UniqueConstraint = New UniqueConstraint("Uqc740_626", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True)
            Constraints.Add(uniqueConstraint)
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

        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return Me.dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property KeyIdFabColumn() As DataColumn
            Get
                Return Me.dcKeyIdFab
            End Get
        End Property

        Public ReadOnly Property CodComColumn() As DataColumn
            Get
                Return Me.dcCodCom
            End Get
        End Property

        Public ReadOnly Property FlagLocColumn() As DataColumn
            Get
                Return Me.dcFlagLoc
            End Get
        End Property

        Public ReadOnly Property CategColumn() As DataColumn
            Get
                Return Me.dcCateg
            End Get
        End Property

        Public ReadOnly Property R_ClasseColumn() As DataColumn
            Get
                Return Me.dcR_Classe
            End Get
        End Property

        Public ReadOnly Property R_SezioneColumn() As DataColumn
            Get
                Return Me.dcR_Sezione
            End Get
        End Property

        Public ReadOnly Property R_FoglioColumn() As DataColumn
            Get
                Return Me.dcR_Foglio
            End Get
        End Property

        Public ReadOnly Property R_NumeroColumn() As DataColumn
            Get
                Return Me.dcR_Numero
            End Get
        End Property

        Public ReadOnly Property R_SubAltColumn() As DataColumn
            Get
                Return Me.dcR_SubAlt
            End Get
        End Property

        Public ReadOnly Property R_NumProtColumn() As DataColumn
            Get
                Return Me.dcR_NumProt
            End Get
        End Property

        Public ReadOnly Property R_AnnoIciColumn() As DataColumn
            Get
                Return Me.dcR_AnnoIci
            End Get
        End Property

        Public ReadOnly Property IdFabColumn() As DataColumn
            Get
                Return Me.dcIdFab
            End Get
        End Property

        Public ReadOnly Property IdImmobileColumn() As DataColumn
            Get
                Return Me.dcIdImmobile
            End Get
        End Property

        Public ReadOnly Property ParticellaColumn() As DataColumn
            Get
                Return Me.dcParticella
            End Get
        End Property

        Public ReadOnly Property RiportoColumn() As DataColumn
            Get
                Return Me.dcRiporto
            End Get
        End Property

        Public ReadOnly Property Calc_BColumn() As DataColumn
            Get
                Return Me.dcCalc_B
            End Get
        End Property

        Public ReadOnly Property DatVarImmColumn() As DataColumn
            Get
                Return Me.dcDatVarImm
            End Get
        End Property

        Public ReadOnly Property OraVarImmColumn() As DataColumn
            Get
                Return Me.dcOraVarImm
            End Get
        End Property

        Public ReadOnly Property DatVarPossColumn() As DataColumn
            Get
                Return Me.dcDatVarPoss
            End Get
        End Property

        Public ReadOnly Property OraVarPossColumn() As DataColumn
            Get
                Return Me.dcOraVarPoss
            End Get
        End Property

        Public ReadOnly Property RendRivColumn() As DataColumn
            Get
                Return Me.dcRendRiv
            End Get
        End Property

        Public ReadOnly Property RedEffColumn() As DataColumn
            Get
                Return Me.dcRedEff
            End Get
        End Property

        Public ReadOnly Property SpeManColumn() As DataColumn
            Get
                Return Me.dcSpeMan
            End Get
        End Property

        Public ReadOnly Property CalcRidColumn() As DataColumn
            Get
                Return Me.dcCalcRid
            End Get
        End Property

        Public ReadOnly Property ComuneColumn() As DataColumn
            Get
                Return Me.dcComune
            End Get
        End Property

        Public ReadOnly Property ComAltaDensAbColumn() As DataColumn
            Get
                Return Me.dcComAltaDensAb
            End Get
        End Property

        Public ReadOnly Property IndirColumn() As DataColumn
            Get
                Return Me.dcIndir
            End Get
        End Property

        Public ReadOnly Property CapColumn() As DataColumn
            Get
                Return Me.dcCap
            End Get
        End Property

        Public ReadOnly Property ProvColumn() As DataColumn
            Get
                Return Me.dcProv
            End Get
        End Property

        Public ReadOnly Property TitoloColumn() As DataColumn
            Get
                Return Me.dcTitolo
            End Get
        End Property

        Public ReadOnly Property EsenIrpefColumn() As DataColumn
            Get
                Return Me.dcEsenIrpef
            End Get
        End Property

        Public ReadOnly Property StampaRedColumn() As DataColumn
            Get
                Return Me.dcStampaRed
            End Get
        End Property

        Public ReadOnly Property IntStorColumn() As DataColumn
            Get
                Return Me.dcIntStor
            End Get
        End Property

        Public ReadOnly Property TerUrbColumn() As DataColumn
            Get
                Return Me.dcTerUrb
            End Get
        End Property

        Public ReadOnly Property AcquistoColumn() As DataColumn
            Get
                Return Me.dcAcquisto
            End Get
        End Property

        Public ReadOnly Property VenditaColumn() As DataColumn
            Get
                Return Me.dcVendita
            End Get
        End Property

        Public ReadOnly Property AnnotaColumn() As DataColumn
            Get
                Return Me.dcAnnota
            End Get
        End Property

        Public ReadOnly Property TotCanoneStabUt3Column() As DataColumn
            Get
                Return Me.dcTotCanoneStabUt3
            End Get
        End Property

        Public ReadOnly Property TotCanoneStabUt8Column() As DataColumn
            Get
                Return Me.dcTotCanoneStabUt8
            End Get
        End Property

        Public ReadOnly Property ImpSostColumn() As DataColumn
            Get
                Return Me.dcImpSost
            End Get
        End Property

        Public ReadOnly Property ReddNoOpzCedColumn() As DataColumn
            Get
                Return Me.dcReddNoOpzCed
            End Get
        End Property

        Public ReadOnly Property ImpRegistroColumn() As DataColumn
            Get
                Return Me.dcImpRegistro
            End Get
        End Property

        Public ReadOnly Property ImpBolloColumn() As DataColumn
            Get
                Return Me.dcImpBollo
            End Get
        End Property

        Public ReadOnly Property VeneziaColumn() As DataColumn
            Get
                Return Me.dcVenezia
            End Get
        End Property

        Public ReadOnly Property ImmobileSeqColumn() As DataColumn
            Get
                Return Me.dcImmobileSeq
            End Get
        End Property

        Public ReadOnly Property IdImmobileCollColumn() As DataColumn
            Get
                Return Me.dcIdImmobileColl
            End Get
        End Property

        Public ReadOnly Property EseImuBarColumn() As DataColumn
            Get
                Return Me.dcEseImuBar
            End Get
        End Property

        Public ReadOnly Property ImmPorColumn() As DataColumn
            Get
                Return Me.dcImmPor
            End Get
        End Property

        Public ReadOnly Property ImmNoLocAColumn() As DataColumn
            Get
                Return Me.dcImmNoLocA
            End Get
        End Property

        Public ReadOnly Property ImponColumn() As DataColumn
            Get
                Return Me.dcImpon
            End Get
        End Property

        Public ReadOnly Property CedoSecca21Column() As DataColumn
            Get
                Return Me.dcCedoSecca21
            End Get
        End Property

        Public ReadOnly Property CedoSecca19Column() As DataColumn
            Get
                Return Me.dcCedoSecca19
            End Get
        End Property

        Public ReadOnly Property CedoSecca26Column() As DataColumn
            Get
                Return Me.dcCedoSecca26
            End Get
        End Property

        Public ReadOnly Property AbPrincColumn() As DataColumn
            Get
                Return Me.dcAbPrinc
            End Get
        End Property

        Public ReadOnly Property ImmNoLocColumn() As DataColumn
            Get
                Return Me.dcImmNoLoc
            End Get
        End Property

        Public ReadOnly Property AbPrincNoIMUColumn() As DataColumn
            Get
                Return Me.dcAbPrincNoIMU
            End Get
        End Property

        Public ReadOnly Property PercRidColumn() As DataColumn
            Get
                Return Me.dcPercRid
            End Get
        End Property

        Public ReadOnly Property AnnotazionixZoomColumn() As DataColumn
            Get
                Return Me.dcAnnotazionixZoom
            End Get
        End Property

        Public ReadOnly Property TotCanoneStabUt3FlagColumn() As DataColumn
            Get
                Return Me.dcTotCanoneStabUt3Flag
            End Get
        End Property

        Public ReadOnly Property TotCanoneStabUt3BColumn() As DataColumn
            Get
                Return Me.dcTotCanoneStabUt3B
            End Get
        End Property

        Public ReadOnly Property TotCanoneStabUt3BFlaColumn() As DataColumn
            Get
                Return Me.dcTotCanoneStabUt3BFla
            End Get
        End Property

        Public ReadOnly Property BarAliq26Column() As DataColumn
            Get
                Return Me.dcBarAliq26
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_626Row
            Get
                Return CType(Me.Rows(index), _740_626Row)
            End Get
        End Property

        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _740_626DataTable = CType(MyBase.Clone(), _740_626DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_740_626Row() As _740_626Row
            Return CType(Me.NewRow(), _740_626Row)
        End Function

        Public Sub Remove_740_626Row(ByVal row As _740_626Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_740_626Row(ByVal row As _740_626Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_626Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_626Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_626Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_626Row)
        End Function
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_626Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        Private dt740_626 As _740_626DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_626 = CType(Me.Table, _740_626DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_626.FLAGColumn), Me.dt740_626.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_626.FLAGColumn), Value, Me.dt740_626.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_626.DatVarColumn), Me.dt740_626.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_626.DatVarColumn), Value, Me.dt740_626.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_626.OraVarColumn), Me.dt740_626.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_626.OraVarColumn), Value, Me.dt740_626.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_626.FlagEditColumn), Me.dt740_626.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_626.FlagEditColumn), Value, Me.dt740_626.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_626.ChiavePadreColumn), Me.dt740_626.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_626.ChiavePadreColumn), Value, Me.dt740_626.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_626.ChiaveCustomColumn), Me.dt740_626.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_626.ChiaveCustomColumn), Value, Me.dt740_626.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_626.ChiaveMovColumn), Me.dt740_626.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_626.ChiaveMovColumn), Value, Me.dt740_626.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property KeyIdFab() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_626.KeyIdFabColumn), Me.dt740_626.KeyIdFabColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_626.KeyIdFabColumn), Value, Me.dt740_626.KeyIdFabColumn.ColumnName)
            End Set
        End Property

        Public Property CodCom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_626.CodComColumn), Me.dt740_626.CodComColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_626.CodComColumn), Value, Me.dt740_626.CodComColumn.ColumnName)
            End Set
        End Property

        Public Property FlagLoc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_626.FlagLocColumn), Me.dt740_626.FlagLocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_626.FlagLocColumn), Value, Me.dt740_626.FlagLocColumn.ColumnName)
            End Set
        End Property

        Public Property Categ() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_626.CategColumn), Me.dt740_626.CategColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_626.CategColumn), Value, Me.dt740_626.CategColumn.ColumnName)
            End Set
        End Property

        Public Property R_Classe() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_626.R_ClasseColumn), Me.dt740_626.R_ClasseColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_626.R_ClasseColumn), Value, Me.dt740_626.R_ClasseColumn.ColumnName)
            End Set
        End Property

        Public Property R_Sezione() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_626.R_SezioneColumn), Me.dt740_626.R_SezioneColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_626.R_SezioneColumn), Value, Me.dt740_626.R_SezioneColumn.ColumnName)
            End Set
        End Property

        Public Property R_Foglio() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_626.R_FoglioColumn), Me.dt740_626.R_FoglioColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_626.R_FoglioColumn), Value, Me.dt740_626.R_FoglioColumn.ColumnName)
            End Set
        End Property

        Public Property R_Numero() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_626.R_NumeroColumn), Me.dt740_626.R_NumeroColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_626.R_NumeroColumn), Value, Me.dt740_626.R_NumeroColumn.ColumnName)
            End Set
        End Property

        Public Property R_SubAlt() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_626.R_SubAltColumn), Me.dt740_626.R_SubAltColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_626.R_SubAltColumn), Value, Me.dt740_626.R_SubAltColumn.ColumnName)
            End Set
        End Property

        Public Property R_NumProt() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_626.R_NumProtColumn), Me.dt740_626.R_NumProtColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_626.R_NumProtColumn), Value, Me.dt740_626.R_NumProtColumn.ColumnName)
            End Set
        End Property

        Public Property R_AnnoIci() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_626.R_AnnoIciColumn), Me.dt740_626.R_AnnoIciColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_626.R_AnnoIciColumn), Value, Me.dt740_626.R_AnnoIciColumn.ColumnName)
            End Set
        End Property

        Public Property IdFab() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_626.IdFabColumn), Me.dt740_626.IdFabColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_626.IdFabColumn), Value, Me.dt740_626.IdFabColumn.ColumnName)
            End Set
        End Property

        Public Property IdImmobile() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_626.IdImmobileColumn), Me.dt740_626.IdImmobileColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_626.IdImmobileColumn), Value, Me.dt740_626.IdImmobileColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IdImmobile(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_626.IdImmobileColumn), Me.dt740_626.IdImmobileColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Particella() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_626.ParticellaColumn), Me.dt740_626.ParticellaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_626.ParticellaColumn), Value, Me.dt740_626.ParticellaColumn.ColumnName)
            End Set
        End Property

        Public Property Riporto() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_626.RiportoColumn), Me.dt740_626.RiportoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt740_626.RiportoColumn), Value, Me.dt740_626.RiportoColumn.ColumnName)
            End Set
        End Property

        Public Property Calc_B() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_626.Calc_BColumn), Me.dt740_626.Calc_BColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt740_626.Calc_BColumn), Value, Me.dt740_626.Calc_BColumn.ColumnName)
            End Set
        End Property

        Public Property DatVarImm() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_626.DatVarImmColumn), Me.dt740_626.DatVarImmColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_626.DatVarImmColumn), Value, Me.dt740_626.DatVarImmColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarImm() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_626.OraVarImmColumn), Me.dt740_626.OraVarImmColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_626.OraVarImmColumn), Value, Me.dt740_626.OraVarImmColumn.ColumnName)
            End Set
        End Property

        Public Property DatVarPoss() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_626.DatVarPossColumn), Me.dt740_626.DatVarPossColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_626.DatVarPossColumn), Value, Me.dt740_626.DatVarPossColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarPoss() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_626.OraVarPossColumn), Me.dt740_626.OraVarPossColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_626.OraVarPossColumn), Value, Me.dt740_626.OraVarPossColumn.ColumnName)
            End Set
        End Property

        Public Property RendRiv() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_626.RendRivColumn), Me.dt740_626.RendRivColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_626.RendRivColumn), Value, Me.dt740_626.RendRivColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RendRiv(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_626.RendRivColumn), Me.dt740_626.RendRivColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RedEff() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_626.RedEffColumn), Me.dt740_626.RedEffColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_626.RedEffColumn), Value, Me.dt740_626.RedEffColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RedEff(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_626.RedEffColumn), Me.dt740_626.RedEffColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeMan() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_626.SpeManColumn), Me.dt740_626.SpeManColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_626.SpeManColumn), Value, Me.dt740_626.SpeManColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeMan(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_626.SpeManColumn), Me.dt740_626.SpeManColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CalcRid() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_626.CalcRidColumn), Me.dt740_626.CalcRidColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt740_626.CalcRidColumn), Value, Me.dt740_626.CalcRidColumn.ColumnName)
            End Set
        End Property

        Public Property Comune() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_626.ComuneColumn), Me.dt740_626.ComuneColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_626.ComuneColumn), Value, Me.dt740_626.ComuneColumn.ColumnName)
            End Set
        End Property

        Public Property ComAltaDensAb() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_626.ComAltaDensAbColumn), Me.dt740_626.ComAltaDensAbColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_626.ComAltaDensAbColumn), Value, Me.dt740_626.ComAltaDensAbColumn.ColumnName)
            End Set
        End Property

        Public Property Indir() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_626.IndirColumn), Me.dt740_626.IndirColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_626.IndirColumn), Value, Me.dt740_626.IndirColumn.ColumnName)
            End Set
        End Property

        Public Property Cap() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_626.CapColumn), Me.dt740_626.CapColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_626.CapColumn), Value, Me.dt740_626.CapColumn.ColumnName)
            End Set
        End Property

        Public Property Prov() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_626.ProvColumn), Me.dt740_626.ProvColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_626.ProvColumn), Value, Me.dt740_626.ProvColumn.ColumnName)
            End Set
        End Property

        Public Property Titolo() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_626.TitoloColumn), Me.dt740_626.TitoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt740_626.TitoloColumn), Value, Me.dt740_626.TitoloColumn.ColumnName)
            End Set
        End Property

        Public Property EsenIrpef() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_626.EsenIrpefColumn), Me.dt740_626.EsenIrpefColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_626.EsenIrpefColumn), Value, Me.dt740_626.EsenIrpefColumn.ColumnName)
            End Set
        End Property

        Public Property StampaRed() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_626.StampaRedColumn), Me.dt740_626.StampaRedColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt740_626.StampaRedColumn), Value, Me.dt740_626.StampaRedColumn.ColumnName)
            End Set
        End Property

        Public Property IntStor() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_626.IntStorColumn), Me.dt740_626.IntStorColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_626.IntStorColumn), Value, Me.dt740_626.IntStorColumn.ColumnName)
            End Set
        End Property

        Public Property TerUrb() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_626.TerUrbColumn), Me.dt740_626.TerUrbColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt740_626.TerUrbColumn), Value, Me.dt740_626.TerUrbColumn.ColumnName)
            End Set
        End Property

        Public Property Acquisto() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_626.AcquistoColumn), Me.dt740_626.AcquistoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_626.AcquistoColumn), Value, Me.dt740_626.AcquistoColumn.ColumnName)
            End Set
        End Property

        Public Property Vendita() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_626.VenditaColumn), Me.dt740_626.VenditaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_626.VenditaColumn), Value, Me.dt740_626.VenditaColumn.ColumnName)
            End Set
        End Property

        Public Property Annota() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_626.AnnotaColumn), Me.dt740_626.AnnotaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_626.AnnotaColumn), Value, Me.dt740_626.AnnotaColumn.ColumnName)
            End Set
        End Property

        Public Property TotCanoneStabUt3() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_626.TotCanoneStabUt3Column), Me.dt740_626.TotCanoneStabUt3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_626.TotCanoneStabUt3Column), Value, Me.dt740_626.TotCanoneStabUt3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotCanoneStabUt3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_626.TotCanoneStabUt3Column), Me.dt740_626.TotCanoneStabUt3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotCanoneStabUt8() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_626.TotCanoneStabUt8Column), Me.dt740_626.TotCanoneStabUt8Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_626.TotCanoneStabUt8Column), Value, Me.dt740_626.TotCanoneStabUt8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotCanoneStabUt8(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_626.TotCanoneStabUt8Column), Me.dt740_626.TotCanoneStabUt8Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpSost() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_626.ImpSostColumn), Me.dt740_626.ImpSostColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_626.ImpSostColumn), Value, Me.dt740_626.ImpSostColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSost(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_626.ImpSostColumn), Me.dt740_626.ImpSostColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddNoOpzCed() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_626.ReddNoOpzCedColumn), Me.dt740_626.ReddNoOpzCedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_626.ReddNoOpzCedColumn), Value, Me.dt740_626.ReddNoOpzCedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddNoOpzCed(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_626.ReddNoOpzCedColumn), Me.dt740_626.ReddNoOpzCedColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpRegistro() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_626.ImpRegistroColumn), Me.dt740_626.ImpRegistroColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_626.ImpRegistroColumn), Value, Me.dt740_626.ImpRegistroColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpRegistro(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_626.ImpRegistroColumn), Me.dt740_626.ImpRegistroColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpBollo() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_626.ImpBolloColumn), Me.dt740_626.ImpBolloColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_626.ImpBolloColumn), Value, Me.dt740_626.ImpBolloColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpBollo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_626.ImpBolloColumn), Me.dt740_626.ImpBolloColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Venezia() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_626.VeneziaColumn), Me.dt740_626.VeneziaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_626.VeneziaColumn), Value, Me.dt740_626.VeneziaColumn.ColumnName)
            End Set
        End Property

        Public Property ImmobileSeq() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_626.ImmobileSeqColumn), Me.dt740_626.ImmobileSeqColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_626.ImmobileSeqColumn), Value, Me.dt740_626.ImmobileSeqColumn.ColumnName)
            End Set
        End Property

        Public Property IdImmobileColl() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_626.IdImmobileCollColumn), Me.dt740_626.IdImmobileCollColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_626.IdImmobileCollColumn), Value, Me.dt740_626.IdImmobileCollColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IdImmobileColl(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_626.IdImmobileCollColumn), Me.dt740_626.IdImmobileCollColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EseImuBar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_626.EseImuBarColumn), Me.dt740_626.EseImuBarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_626.EseImuBarColumn), Value, Me.dt740_626.EseImuBarColumn.ColumnName)
            End Set
        End Property

        Public Property ImmPor() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_626.ImmPorColumn), Me.dt740_626.ImmPorColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt740_626.ImmPorColumn), Value, Me.dt740_626.ImmPorColumn.ColumnName)
            End Set
        End Property

        Public Property ImmNoLocA() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_626.ImmNoLocAColumn), Me.dt740_626.ImmNoLocAColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_626.ImmNoLocAColumn), Value, Me.dt740_626.ImmNoLocAColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImmNoLocA(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_626.ImmNoLocAColumn), Me.dt740_626.ImmNoLocAColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Impon() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_626.ImponColumn), Me.dt740_626.ImponColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_626.ImponColumn), Value, Me.dt740_626.ImponColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Impon(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_626.ImponColumn), Me.dt740_626.ImponColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CedoSecca21() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_626.CedoSecca21Column), Me.dt740_626.CedoSecca21Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_626.CedoSecca21Column), Value, Me.dt740_626.CedoSecca21Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CedoSecca21(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_626.CedoSecca21Column), Me.dt740_626.CedoSecca21Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CedoSecca19() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_626.CedoSecca19Column), Me.dt740_626.CedoSecca19Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_626.CedoSecca19Column), Value, Me.dt740_626.CedoSecca19Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CedoSecca19(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_626.CedoSecca19Column), Me.dt740_626.CedoSecca19Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CedoSecca26() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_626.CedoSecca26Column), Me.dt740_626.CedoSecca26Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_626.CedoSecca26Column), Value, Me.dt740_626.CedoSecca26Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CedoSecca26(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_626.CedoSecca26Column), Me.dt740_626.CedoSecca26Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AbPrinc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_626.AbPrincColumn), Me.dt740_626.AbPrincColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_626.AbPrincColumn), Value, Me.dt740_626.AbPrincColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AbPrinc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_626.AbPrincColumn), Me.dt740_626.AbPrincColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImmNoLoc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_626.ImmNoLocColumn), Me.dt740_626.ImmNoLocColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_626.ImmNoLocColumn), Value, Me.dt740_626.ImmNoLocColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImmNoLoc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_626.ImmNoLocColumn), Me.dt740_626.ImmNoLocColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AbPrincNoIMU() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_626.AbPrincNoIMUColumn), Me.dt740_626.AbPrincNoIMUColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_626.AbPrincNoIMUColumn), Value, Me.dt740_626.AbPrincNoIMUColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AbPrincNoIMU(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_626.AbPrincNoIMUColumn), Me.dt740_626.AbPrincNoIMUColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PercRid() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_626.PercRidColumn), Me.dt740_626.PercRidColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt740_626.PercRidColumn), Value, Me.dt740_626.PercRidColumn.ColumnName)
            End Set
        End Property

        Public Property AnnotazionixZoom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_626.AnnotazionixZoomColumn), Me.dt740_626.AnnotazionixZoomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_626.AnnotazionixZoomColumn), Value, Me.dt740_626.AnnotazionixZoomColumn.ColumnName)
            End Set
        End Property

        Public Property TotCanoneStabUt3Flag() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_626.TotCanoneStabUt3FlagColumn), Me.dt740_626.TotCanoneStabUt3FlagColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt740_626.TotCanoneStabUt3FlagColumn), Value, Me.dt740_626.TotCanoneStabUt3FlagColumn.ColumnName)
            End Set
        End Property

        Public Property TotCanoneStabUt3B() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_626.TotCanoneStabUt3BColumn), Me.dt740_626.TotCanoneStabUt3BColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_626.TotCanoneStabUt3BColumn), Value, Me.dt740_626.TotCanoneStabUt3BColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotCanoneStabUt3B(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_626.TotCanoneStabUt3BColumn), Me.dt740_626.TotCanoneStabUt3BColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotCanoneStabUt3BFla() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_626.TotCanoneStabUt3BFlaColumn), Me.dt740_626.TotCanoneStabUt3BFlaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt740_626.TotCanoneStabUt3BFlaColumn), Value, Me.dt740_626.TotCanoneStabUt3BFlaColumn.ColumnName)
            End Set
        End Property

        Public Property BarAliq26() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_626.BarAliq26Column), Me.dt740_626.BarAliq26Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_626.BarAliq26Column), Value, Me.dt740_626.BarAliq26Column.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_626.Sys_NumArcColumn), Me.dt740_626.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_626.Sys_NumArcColumn), Value, Me.dt740_626.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt740_626.Sys_IdentityColumn), Me.dt740_626.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(Me.dt740_626.Sys_IdentityColumn), Value, Me.dt740_626.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt740_626.Sys_NumDicColumn), Me.dt740_626.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(Me.dt740_626.Sys_NumDicColumn), Value, Me.dt740_626.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
