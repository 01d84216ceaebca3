Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.IO
Imports System.ComponentModel
Imports System.Collections

<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Partial Class ds740_025
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
#Region "Class Member Declarations"
    Private dt740_025 As _740_025DataTable
#End Region
    
    Public Sub New()
        MyBase.New()
        InitClass
    End Sub
    
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
        
        If (Not(strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)) With {.DtdProcessing = DtdProcessing.Prohibit, .XmlResolver = Nothing})
            If (Not (ds.Tables("740_025")) Is Nothing) Then           Me.Tables.Add(New _740_025DataTable(ds.Tables("740_025")))
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.InitClass
        End If
        Me.GetSerializationData(info, context)
    End Sub
    
    Friend Sub InitVars()
        Me.dt740_025 = CType(MyBase.Tables("740_025"), _740_025DataTable)
        If (Not (Me.dt740_025) Is Nothing) Then
            Me.dt740_025.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        MyBase.DataSetName = "ds740_025"
        MyBase.EnforceConstraints = true
        Me.dt740_025 = New _740_025DataTable
        MyBase.Tables.Add(Me.dt740_025)
    End Sub
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim dt As DataTable
        For Each dt In Tables
            If Object.Equals(dt.GetType, objtype) Then Return CType(dt, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
        Next
        Return Nothing
    End Function
    
    Public ReadOnly Property _740_025() As _740_025DataTable
        Get
            Return Me.dt740_025
        End Get
    End Property
    
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_025 = CType(MyBase.Clone,ds740_025)
        cln.InitVars
        Return cln
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>   _
    Public Class _740_025DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements IEnumerable
        
        Private dcFLAG As DataColumn
        
        Private dcDatVar As DataColumn
        
        Private dcOraVar As DataColumn
        
        Private dcFlagEdit As DataColumn
        
        Private dcChiavePadre As DataColumn
        
        Private dcChiaveCustom As DataColumn
        
        Private dcChiaveMov As DataColumn
        
        Private dcKeyIdTer As DataColumn
        
        Private dcCodCom As DataColumn
        
        Private dcFlagLoc As DataColumn
        
        Private dcPartCat As DataColumn
        
        Private dcIdTer As DataColumn
        
        Private dcIdImmobile As DataColumn
        
        Private dcRiporto As DataColumn
        
        Private dcCalc_A As DataColumn
        
        Private dcComune As DataColumn
        
        Private dcComLoc As DataColumn
        
        Private dcProv As DataColumn
        
        Private dcSezione As DataColumn
        
        Private dcFoglio As DataColumn
        
        Private dcParticella As DataColumn
        
        Private dcSubAlt As DataColumn
        
        Private dcNumProt As DataColumn
        
        Private dcAnnoIMU As DataColumn
        
        Private dcClasse As DataColumn
        
        Private dcAnnota As DataColumn
        
        Private dcTotRedDom As DataColumn
        
        Private dcTotRImpDom As DataColumn
        
        Private dcTotRImpEseIMU As DataColumn
        
        Private dcTotReddDomImp As DataColumn
        
        Private dcTotDomNoImp As DataColumn
        
        Private dcTotDomIAP As DataColumn
        
        Private dcTotRedAgr As DataColumn
        
        Private dcTotRImpAgr As DataColumn
        
        Private dcTotRNoImpAgr As DataColumn
        
        Private dcR_AreaFab As DataColumn
        
        Private dcValAreaFab As DataColumn
        
        Private dcStampaRed As DataColumn
        
        Private dcEsonero As DataColumn
        
        Private dcDatVarImm As DataColumn
        
        Private dcOraVarImm As DataColumn
        
        Private dcAcquisto As DataColumn
        
        Private dcVendita As DataColumn
        
        Private dcImmobileSeq As DataColumn
        
        Private dcDatVarPoss As DataColumn
        
        Private dcOraVarPoss As DataColumn
        
        Private dcSys_NumArc As DataColumn
        
        Private dcSys_Identity As DataColumn
        
        Private dcSys_NumDic As DataColumn
        
        Friend Sub New()
            MyBase.New("740_025")
            Me.InitClass
            Me.NomeDatabase="TELROTRO-2025"
            Me.YearForDbUnico="2025"
            Me.Schema=""
            Me.OrdineAggiornamento=0
            Me.ProgramNs="daltadex"
        End Sub
        
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase="TELROTRO-2025"
            Me.YearForDbUnico="2025"
            Me.Schema=""
            Me.OrdineAggiornamento=0
            Me.ProgramNs="daltadex"
        End Sub
        
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
            Me.dcKeyIdTer = MyBase.Columns("KeyIdTer")
            Me.dcCodCom = MyBase.Columns("CodCom")
            Me.dcFlagLoc = MyBase.Columns("FlagLoc")
            Me.dcPartCat = MyBase.Columns("PartCat")
            Me.dcIdTer = MyBase.Columns("IdTer")
            Me.dcIdImmobile = MyBase.Columns("IdImmobile")
            Me.dcRiporto = MyBase.Columns("Riporto")
            Me.dcCalc_A = MyBase.Columns("Calc_A")
            Me.dcComune = MyBase.Columns("Comune")
            Me.dcComLoc = MyBase.Columns("ComLoc")
            Me.dcProv = MyBase.Columns("Prov")
            Me.dcSezione = MyBase.Columns("Sezione")
            Me.dcFoglio = MyBase.Columns("Foglio")
            Me.dcParticella = MyBase.Columns("Particella")
            Me.dcSubAlt = MyBase.Columns("SubAlt")
            Me.dcNumProt = MyBase.Columns("NumProt")
            Me.dcAnnoIMU = MyBase.Columns("AnnoIMU")
            Me.dcClasse = MyBase.Columns("Classe")
            Me.dcAnnota = MyBase.Columns("Annota")
            Me.dcTotRedDom = MyBase.Columns("TotRedDom")
            Me.dcTotRImpDom = MyBase.Columns("TotRImpDom")
            Me.dcTotRImpEseIMU = MyBase.Columns("TotRImpEseIMU")
            Me.dcTotReddDomImp = MyBase.Columns("TotReddDomImp")
            Me.dcTotDomNoImp = MyBase.Columns("TotDomNoImp")
            Me.dcTotDomIAP = MyBase.Columns("TotDomIAP")
            Me.dcTotRedAgr = MyBase.Columns("TotRedAgr")
            Me.dcTotRImpAgr = MyBase.Columns("TotRImpAgr")
            Me.dcTotRNoImpAgr = MyBase.Columns("TotRNoImpAgr")
            Me.dcR_AreaFab = MyBase.Columns("R_AreaFab")
            Me.dcValAreaFab = MyBase.Columns("ValAreaFab")
            Me.dcStampaRed = MyBase.Columns("StampaRed")
            Me.dcEsonero = MyBase.Columns("Esonero")
            Me.dcDatVarImm = MyBase.Columns("DatVarImm")
            Me.dcOraVarImm = MyBase.Columns("OraVarImm")
            Me.dcAcquisto = MyBase.Columns("Acquisto")
            Me.dcVendita = MyBase.Columns("Vendita")
            Me.dcImmobileSeq = MyBase.Columns("ImmobileSeq")
            Me.dcDatVarPoss = MyBase.Columns("DatVarPoss")
            Me.dcOraVarPoss = MyBase.Columns("OraVarPoss")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub
        
        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 4
            Me.dcChiavePadre.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiavePadre)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiaveMov)
            Me.dcKeyIdTer = New DataColumn("KeyIdTer", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcKeyIdTer.MaxLength = 58
            Me.dcKeyIdTer.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcKeyIdTer)
            Me.dcCodCom = New DataColumn("CodCom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodCom.MaxLength = 4
            Me.dcCodCom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcCodCom)
            Me.dcFlagLoc = New DataColumn("FlagLoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagLoc.MaxLength = 1
            Me.dcFlagLoc.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcFlagLoc)
            Me.dcPartCat = New DataColumn("PartCat", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcPartCat.MaxLength = 10
            Me.dcPartCat.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcPartCat)
            Me.dcIdTer = New DataColumn("IdTer", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcIdTer.MaxLength = 4
            Me.dcIdTer.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcIdTer)
            Me.dcIdImmobile = New DataColumn("IdImmobile", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.dcIdImmobile.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcIdImmobile)
            Me.dcRiporto = New DataColumn("Riporto", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRiporto)
            Me.dcCalc_A = New DataColumn("Calc_A", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalc_A)
            Me.dcComune = New DataColumn("Comune", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComune.MaxLength = 35
            Me.dcComune.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcComune)
            Me.dcComLoc = New DataColumn("ComLoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComLoc.MaxLength = 35
            MyBase.Columns.Add(Me.dcComLoc)
            Me.dcProv = New DataColumn("Prov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcProv.MaxLength = 2
            MyBase.Columns.Add(Me.dcProv)
            Me.dcSezione = New DataColumn("Sezione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSezione.MaxLength = 3
            MyBase.Columns.Add(Me.dcSezione)
            Me.dcFoglio = New DataColumn("Foglio", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFoglio.MaxLength = 5
            MyBase.Columns.Add(Me.dcFoglio)
            Me.dcParticella = New DataColumn("Particella", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcParticella.MaxLength = 7
            MyBase.Columns.Add(Me.dcParticella)
            Me.dcSubAlt = New DataColumn("SubAlt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSubAlt.MaxLength = 4
            MyBase.Columns.Add(Me.dcSubAlt)
            Me.dcNumProt = New DataColumn("NumProt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumProt.MaxLength = 10
            MyBase.Columns.Add(Me.dcNumProt)
            Me.dcAnnoIMU = New DataColumn("AnnoIMU", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnoIMU.MaxLength = 4
            MyBase.Columns.Add(Me.dcAnnoIMU)
            Me.dcClasse = New DataColumn("Classe", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcClasse.MaxLength = 4
            MyBase.Columns.Add(Me.dcClasse)
            Me.dcAnnota = New DataColumn("Annota", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota.MaxLength = 17
            MyBase.Columns.Add(Me.dcAnnota)
            Me.dcTotRedDom = New DataColumn("TotRedDom", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTotRedDom)
            Me.dcTotRImpDom = New DataColumn("TotRImpDom", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTotRImpDom)
            Me.dcTotRImpEseIMU = New DataColumn("TotRImpEseIMU", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTotRImpEseIMU)
            Me.dcTotReddDomImp = New DataColumn("TotReddDomImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTotReddDomImp)
            Me.dcTotDomNoImp = New DataColumn("TotDomNoImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTotDomNoImp)
            Me.dcTotDomIAP = New DataColumn("TotDomIAP", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTotDomIAP)
            Me.dcTotRedAgr = New DataColumn("TotRedAgr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTotRedAgr)
            Me.dcTotRImpAgr = New DataColumn("TotRImpAgr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTotRImpAgr)
            Me.dcTotRNoImpAgr = New DataColumn("TotRNoImpAgr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTotRNoImpAgr)
            Me.dcR_AreaFab = New DataColumn("R_AreaFab", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR_AreaFab)
            Me.dcValAreaFab = New DataColumn("ValAreaFab", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcValAreaFab)
            Me.dcStampaRed = New DataColumn("StampaRed", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStampaRed)
            Me.dcEsonero = New DataColumn("Esonero", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcEsonero.MaxLength = 1
            MyBase.Columns.Add(Me.dcEsonero)
            Me.dcDatVarImm = New DataColumn("DatVarImm", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarImm.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatVarImm)
            Me.dcOraVarImm = New DataColumn("OraVarImm", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarImm.MaxLength = 6
            MyBase.Columns.Add(Me.dcOraVarImm)
            Me.dcAcquisto = New DataColumn("Acquisto", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAcquisto.MaxLength = 8
            MyBase.Columns.Add(Me.dcAcquisto)
            Me.dcVendita = New DataColumn("Vendita", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVendita.MaxLength = 8
            MyBase.Columns.Add(Me.dcVendita)
            Me.dcImmobileSeq = New DataColumn("ImmobileSeq", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcImmobileSeq.MaxLength = 1
            MyBase.Columns.Add(Me.dcImmobileSeq)
            Me.dcDatVarPoss = New DataColumn("DatVarPoss", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarPoss.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatVarPoss)
            Me.dcOraVarPoss = New DataColumn("OraVarPoss", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarPoss.MaxLength = 6
            MyBase.Columns.Add(Me.dcOraVarPoss)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = false
            Me.dcSys_Identity.AutoIncrement = true
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = false
            MyBase.Columns.Add(Me.dcSys_NumDic)
            MyBase.Constraints.Add(New UniqueConstraint("Uqc740_025", New DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc}, true))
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
        
        Public ReadOnly Property KeyIdTerColumn() As DataColumn
            Get
                Return Me.dcKeyIdTer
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
        
        Public ReadOnly Property PartCatColumn() As DataColumn
            Get
                Return Me.dcPartCat
            End Get
        End Property
        
        Public ReadOnly Property IdTerColumn() As DataColumn
            Get
                Return Me.dcIdTer
            End Get
        End Property
        
        Public ReadOnly Property IdImmobileColumn() As DataColumn
            Get
                Return Me.dcIdImmobile
            End Get
        End Property
        
        Public ReadOnly Property RiportoColumn() As DataColumn
            Get
                Return Me.dcRiporto
            End Get
        End Property
        
        Public ReadOnly Property Calc_AColumn() As DataColumn
            Get
                Return Me.dcCalc_A
            End Get
        End Property
        
        Public ReadOnly Property ComuneColumn() As DataColumn
            Get
                Return Me.dcComune
            End Get
        End Property
        
        Public ReadOnly Property ComLocColumn() As DataColumn
            Get
                Return Me.dcComLoc
            End Get
        End Property
        
        Public ReadOnly Property ProvColumn() As DataColumn
            Get
                Return Me.dcProv
            End Get
        End Property
        
        Public ReadOnly Property SezioneColumn() As DataColumn
            Get
                Return Me.dcSezione
            End Get
        End Property
        
        Public ReadOnly Property FoglioColumn() As DataColumn
            Get
                Return Me.dcFoglio
            End Get
        End Property
        
        Public ReadOnly Property ParticellaColumn() As DataColumn
            Get
                Return Me.dcParticella
            End Get
        End Property
        
        Public ReadOnly Property SubAltColumn() As DataColumn
            Get
                Return Me.dcSubAlt
            End Get
        End Property
        
        Public ReadOnly Property NumProtColumn() As DataColumn
            Get
                Return Me.dcNumProt
            End Get
        End Property
        
        Public ReadOnly Property AnnoIMUColumn() As DataColumn
            Get
                Return Me.dcAnnoIMU
            End Get
        End Property
        
        Public ReadOnly Property ClasseColumn() As DataColumn
            Get
                Return Me.dcClasse
            End Get
        End Property
        
        Public ReadOnly Property AnnotaColumn() As DataColumn
            Get
                Return Me.dcAnnota
            End Get
        End Property
        
        Public ReadOnly Property TotRedDomColumn() As DataColumn
            Get
                Return Me.dcTotRedDom
            End Get
        End Property
        
        Public ReadOnly Property TotRImpDomColumn() As DataColumn
            Get
                Return Me.dcTotRImpDom
            End Get
        End Property
        
        Public ReadOnly Property TotRImpEseIMUColumn() As DataColumn
            Get
                Return Me.dcTotRImpEseIMU
            End Get
        End Property
        
        Public ReadOnly Property TotReddDomImpColumn() As DataColumn
            Get
                Return Me.dcTotReddDomImp
            End Get
        End Property
        
        Public ReadOnly Property TotDomNoImpColumn() As DataColumn
            Get
                Return Me.dcTotDomNoImp
            End Get
        End Property
        
        Public ReadOnly Property TotDomIAPColumn() As DataColumn
            Get
                Return Me.dcTotDomIAP
            End Get
        End Property
        
        Public ReadOnly Property TotRedAgrColumn() As DataColumn
            Get
                Return Me.dcTotRedAgr
            End Get
        End Property
        
        Public ReadOnly Property TotRImpAgrColumn() As DataColumn
            Get
                Return Me.dcTotRImpAgr
            End Get
        End Property
        
        Public ReadOnly Property TotRNoImpAgrColumn() As DataColumn
            Get
                Return Me.dcTotRNoImpAgr
            End Get
        End Property
        
        Public ReadOnly Property R_AreaFabColumn() As DataColumn
            Get
                Return Me.dcR_AreaFab
            End Get
        End Property
        
        Public ReadOnly Property ValAreaFabColumn() As DataColumn
            Get
                Return Me.dcValAreaFab
            End Get
        End Property
        
        Public ReadOnly Property StampaRedColumn() As DataColumn
            Get
                Return Me.dcStampaRed
            End Get
        End Property
        
        Public ReadOnly Property EsoneroColumn() As DataColumn
            Get
                Return Me.dcEsonero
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
        
        Public ReadOnly Property ImmobileSeqColumn() As DataColumn
            Get
                Return Me.dcImmobileSeq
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
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_025Row
            Get
                Return CType(Me.Rows(index),_740_025Row)
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_025DataTable = CType(MyBase.Clone,_740_025DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_740_025Row() As _740_025Row
            Return CType(Me.NewRow,_740_025Row)
        End Function
        
        Public Sub Remove_740_025Row(ByVal row As _740_025Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_740_025Row(ByVal row As _740_025Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_025Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type 
            Return GetType(_740_025Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_025Row
            Return Rows.Find(New object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_NumArc})
        End Function
    End Class
    
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>   _
    Public Class _740_025Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt740_025 As _740_025DataTable
        
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_025 = CType(Me.Table,_740_025DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(Me.dt740_025.FLAGColumn), Me.dt740_025.FLAGColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_025.FLAGColumn), value, Me.dt740_025.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(Me.dt740_025.DatVarColumn), Me.dt740_025.DatVarColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_025.DatVarColumn), value, Me.dt740_025.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(Me.dt740_025.OraVarColumn), Me.dt740_025.OraVarColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_025.OraVarColumn), value, Me.dt740_025.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(Me.dt740_025.FlagEditColumn), Me.dt740_025.FlagEditColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_025.FlagEditColumn), value, Me.dt740_025.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me(Me.dt740_025.ChiavePadreColumn), Me.dt740_025.ChiavePadreColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_025.ChiavePadreColumn), value, Me.dt740_025.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(Me.dt740_025.ChiaveCustomColumn), Me.dt740_025.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_025.ChiaveCustomColumn), value, Me.dt740_025.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveMov() As String
            Get
                Return GetFieldString(Me(Me.dt740_025.ChiaveMovColumn), Me.dt740_025.ChiaveMovColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_025.ChiaveMovColumn), value, Me.dt740_025.ChiaveMovColumn.ColumnName)
            End Set
        End Property
        
        Public Property KeyIdTer() As String
            Get
                Return GetFieldString(Me(Me.dt740_025.KeyIdTerColumn), Me.dt740_025.KeyIdTerColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_025.KeyIdTerColumn), value, Me.dt740_025.KeyIdTerColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodCom() As String
            Get
                Return GetFieldString(Me(Me.dt740_025.CodComColumn), Me.dt740_025.CodComColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_025.CodComColumn), value, Me.dt740_025.CodComColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagLoc() As String
            Get
                Return GetFieldString(Me(Me.dt740_025.FlagLocColumn), Me.dt740_025.FlagLocColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_025.FlagLocColumn), value, Me.dt740_025.FlagLocColumn.ColumnName)
            End Set
        End Property
        
        Public Property PartCat() As String
            Get
                Return GetFieldString(Me(Me.dt740_025.PartCatColumn), Me.dt740_025.PartCatColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_025.PartCatColumn), value, Me.dt740_025.PartCatColumn.ColumnName)
            End Set
        End Property
        
        Public Property IdTer() As String
            Get
                Return GetFieldString(Me(Me.dt740_025.IdTerColumn), Me.dt740_025.IdTerColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_025.IdTerColumn), value, Me.dt740_025.IdTerColumn.ColumnName)
            End Set
        End Property
        
        Public Property IdImmobile() As Long
            Get
                Return GetFieldLong(Me(Me.dt740_025.IdImmobileColumn), Me.dt740_025.IdImmobileColumn.ColumnName, false)
            End Get
            Set
                SetField(Me(Me.dt740_025.IdImmobileColumn), value, Me.dt740_025.IdImmobileColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IdImmobile(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(Me.dt740_025.IdImmobileColumn), Me.dt740_025.IdImmobileColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Riporto() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_025.RiportoColumn), Me.dt740_025.RiportoColumn.ColumnName)
            End Get
            Set
                If "0|1|2".Contains(value.ToString) = false Then
                    MsgBox(string.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Riporto della tabella 740_025", value.ToString))
                Else
                    SetField(Me(Me.dt740_025.RiportoColumn), value, Me.dt740_025.RiportoColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property Calc_A() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_025.Calc_AColumn), Me.dt740_025.Calc_AColumn.ColumnName)
            End Get
            Set
                If "0|1".Contains(value.ToString) = false Then
                    MsgBox(string.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_A della tabella 740_025", value.ToString))
                Else
                    SetField(Me(Me.dt740_025.Calc_AColumn), value, Me.dt740_025.Calc_AColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property Comune() As String
            Get
                Return GetFieldString(Me(Me.dt740_025.ComuneColumn), Me.dt740_025.ComuneColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_025.ComuneColumn), value, Me.dt740_025.ComuneColumn.ColumnName)
            End Set
        End Property
        
        Public Property ComLoc() As String
            Get
                Return GetFieldString(Me(Me.dt740_025.ComLocColumn), Me.dt740_025.ComLocColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_025.ComLocColumn), value, Me.dt740_025.ComLocColumn.ColumnName)
            End Set
        End Property
        
        Public Property Prov() As String
            Get
                Return GetFieldString(Me(Me.dt740_025.ProvColumn), Me.dt740_025.ProvColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_025.ProvColumn), value, Me.dt740_025.ProvColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sezione() As String
            Get
                Return GetFieldString(Me(Me.dt740_025.SezioneColumn), Me.dt740_025.SezioneColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_025.SezioneColumn), value, Me.dt740_025.SezioneColumn.ColumnName)
            End Set
        End Property
        
        Public Property Foglio() As String
            Get
                Return GetFieldString(Me(Me.dt740_025.FoglioColumn), Me.dt740_025.FoglioColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_025.FoglioColumn), value, Me.dt740_025.FoglioColumn.ColumnName)
            End Set
        End Property
        
        Public Property Particella() As String
            Get
                Return GetFieldString(Me(Me.dt740_025.ParticellaColumn), Me.dt740_025.ParticellaColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_025.ParticellaColumn), value, Me.dt740_025.ParticellaColumn.ColumnName)
            End Set
        End Property
        
        Public Property SubAlt() As String
            Get
                Return GetFieldString(Me(Me.dt740_025.SubAltColumn), Me.dt740_025.SubAltColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_025.SubAltColumn), value, Me.dt740_025.SubAltColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumProt() As String
            Get
                Return GetFieldString(Me(Me.dt740_025.NumProtColumn), Me.dt740_025.NumProtColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_025.NumProtColumn), value, Me.dt740_025.NumProtColumn.ColumnName)
            End Set
        End Property
        
        Public Property AnnoIMU() As String
            Get
                Return GetFieldString(Me(Me.dt740_025.AnnoIMUColumn), Me.dt740_025.AnnoIMUColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_025.AnnoIMUColumn), value, Me.dt740_025.AnnoIMUColumn.ColumnName)
            End Set
        End Property
        
        Public Property Classe() As String
            Get
                Return GetFieldString(Me(Me.dt740_025.ClasseColumn), Me.dt740_025.ClasseColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_025.ClasseColumn), value, Me.dt740_025.ClasseColumn.ColumnName)
            End Set
        End Property
        
        Public Property Annota() As String
            Get
                Return GetFieldString(Me(Me.dt740_025.AnnotaColumn), Me.dt740_025.AnnotaColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_025.AnnotaColumn), value, Me.dt740_025.AnnotaColumn.ColumnName)
            End Set
        End Property
        
        Public Property TotRedDom() As Long
            Get
                Return GetFieldLong(Me(Me.dt740_025.TotRedDomColumn), Me.dt740_025.TotRedDomColumn.ColumnName, false)
            End Get
            Set
                SetField(Me(Me.dt740_025.TotRedDomColumn), value, Me.dt740_025.TotRedDomColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotRedDom(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(Me.dt740_025.TotRedDomColumn), Me.dt740_025.TotRedDomColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotRImpDom() As Long
            Get
                Return GetFieldLong(Me(Me.dt740_025.TotRImpDomColumn), Me.dt740_025.TotRImpDomColumn.ColumnName, false)
            End Get
            Set
                SetField(Me(Me.dt740_025.TotRImpDomColumn), value, Me.dt740_025.TotRImpDomColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotRImpDom(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(Me.dt740_025.TotRImpDomColumn), Me.dt740_025.TotRImpDomColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotRImpEseIMU() As Long
            Get
                Return GetFieldLong(Me(Me.dt740_025.TotRImpEseIMUColumn), Me.dt740_025.TotRImpEseIMUColumn.ColumnName, false)
            End Get
            Set
                SetField(Me(Me.dt740_025.TotRImpEseIMUColumn), value, Me.dt740_025.TotRImpEseIMUColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotRImpEseIMU(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(Me.dt740_025.TotRImpEseIMUColumn), Me.dt740_025.TotRImpEseIMUColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotReddDomImp() As Long
            Get
                Return GetFieldLong(Me(Me.dt740_025.TotReddDomImpColumn), Me.dt740_025.TotReddDomImpColumn.ColumnName, false)
            End Get
            Set
                SetField(Me(Me.dt740_025.TotReddDomImpColumn), value, Me.dt740_025.TotReddDomImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotReddDomImp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(Me.dt740_025.TotReddDomImpColumn), Me.dt740_025.TotReddDomImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotDomNoImp() As Long
            Get
                Return GetFieldLong(Me(Me.dt740_025.TotDomNoImpColumn), Me.dt740_025.TotDomNoImpColumn.ColumnName, false)
            End Get
            Set
                SetField(Me(Me.dt740_025.TotDomNoImpColumn), value, Me.dt740_025.TotDomNoImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotDomNoImp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(Me.dt740_025.TotDomNoImpColumn), Me.dt740_025.TotDomNoImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotDomIAP() As Long
            Get
                Return GetFieldLong(Me(Me.dt740_025.TotDomIAPColumn), Me.dt740_025.TotDomIAPColumn.ColumnName, false)
            End Get
            Set
                SetField(Me(Me.dt740_025.TotDomIAPColumn), value, Me.dt740_025.TotDomIAPColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotDomIAP(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(Me.dt740_025.TotDomIAPColumn), Me.dt740_025.TotDomIAPColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotRedAgr() As Long
            Get
                Return GetFieldLong(Me(Me.dt740_025.TotRedAgrColumn), Me.dt740_025.TotRedAgrColumn.ColumnName, false)
            End Get
            Set
                SetField(Me(Me.dt740_025.TotRedAgrColumn), value, Me.dt740_025.TotRedAgrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotRedAgr(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(Me.dt740_025.TotRedAgrColumn), Me.dt740_025.TotRedAgrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotRImpAgr() As Long
            Get
                Return GetFieldLong(Me(Me.dt740_025.TotRImpAgrColumn), Me.dt740_025.TotRImpAgrColumn.ColumnName, false)
            End Get
            Set
                SetField(Me(Me.dt740_025.TotRImpAgrColumn), value, Me.dt740_025.TotRImpAgrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotRImpAgr(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(Me.dt740_025.TotRImpAgrColumn), Me.dt740_025.TotRImpAgrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotRNoImpAgr() As Long
            Get
                Return GetFieldLong(Me(Me.dt740_025.TotRNoImpAgrColumn), Me.dt740_025.TotRNoImpAgrColumn.ColumnName, false)
            End Get
            Set
                SetField(Me(Me.dt740_025.TotRNoImpAgrColumn), value, Me.dt740_025.TotRNoImpAgrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotRNoImpAgr(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(Me.dt740_025.TotRNoImpAgrColumn), Me.dt740_025.TotRNoImpAgrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R_AreaFab() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_025.R_AreaFabColumn), Me.dt740_025.R_AreaFabColumn.ColumnName)
            End Get
            Set
                If "0|1".Contains(value.ToString) = false Then
                    MsgBox(string.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R_AreaFab della tabella 740_025", value.ToString))
                Else
                    SetField(Me(Me.dt740_025.R_AreaFabColumn), value, Me.dt740_025.R_AreaFabColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property ValAreaFab() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_025.ValAreaFabColumn), Me.dt740_025.ValAreaFabColumn.ColumnName, false)
            End Get
            Set
                SetField(Me(Me.dt740_025.ValAreaFabColumn), value, Me.dt740_025.ValAreaFabColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ValAreaFab(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_025.ValAreaFabColumn), Me.dt740_025.ValAreaFabColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property StampaRed() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_025.StampaRedColumn), Me.dt740_025.StampaRedColumn.ColumnName)
            End Get
            Set
                If "0|1".Contains(value.ToString) = false Then
                    MsgBox(string.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna StampaRed della tabella 740_025", value.ToString))
                Else
                    SetField(Me(Me.dt740_025.StampaRedColumn), value, Me.dt740_025.StampaRedColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property Esonero() As String
            Get
                Return GetFieldString(Me(Me.dt740_025.EsoneroColumn), Me.dt740_025.EsoneroColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_025.EsoneroColumn), value, Me.dt740_025.EsoneroColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVarImm() As String
            Get
                Return GetFieldString(Me(Me.dt740_025.DatVarImmColumn), Me.dt740_025.DatVarImmColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_025.DatVarImmColumn), value, Me.dt740_025.DatVarImmColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVarImm() As String
            Get
                Return GetFieldString(Me(Me.dt740_025.OraVarImmColumn), Me.dt740_025.OraVarImmColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_025.OraVarImmColumn), value, Me.dt740_025.OraVarImmColumn.ColumnName)
            End Set
        End Property
        
        Public Property Acquisto() As String
            Get
                Return GetFieldString(Me(Me.dt740_025.AcquistoColumn), Me.dt740_025.AcquistoColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_025.AcquistoColumn), value, Me.dt740_025.AcquistoColumn.ColumnName)
            End Set
        End Property
        
        Public Property Vendita() As String
            Get
                Return GetFieldString(Me(Me.dt740_025.VenditaColumn), Me.dt740_025.VenditaColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_025.VenditaColumn), value, Me.dt740_025.VenditaColumn.ColumnName)
            End Set
        End Property
        
        Public Property ImmobileSeq() As String
            Get
                Return GetFieldString(Me(Me.dt740_025.ImmobileSeqColumn), Me.dt740_025.ImmobileSeqColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_025.ImmobileSeqColumn), value, Me.dt740_025.ImmobileSeqColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVarPoss() As String
            Get
                Return GetFieldString(Me(Me.dt740_025.DatVarPossColumn), Me.dt740_025.DatVarPossColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_025.DatVarPossColumn), value, Me.dt740_025.DatVarPossColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVarPoss() As String
            Get
                Return GetFieldString(Me(Me.dt740_025.OraVarPossColumn), Me.dt740_025.OraVarPossColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_025.OraVarPossColumn), value, Me.dt740_025.OraVarPossColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(Me.dt740_025.Sys_NumArcColumn), Me.dt740_025.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_025.Sys_NumArcColumn), value, Me.dt740_025.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(Me.dt740_025.Sys_IdentityColumn), Me.dt740_025.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_025.Sys_IdentityColumn), value, Me.dt740_025.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(Me.dt740_025.Sys_NumDicColumn), Me.dt740_025.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_025.Sys_NumDicColumn), value, Me.dt740_025.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
