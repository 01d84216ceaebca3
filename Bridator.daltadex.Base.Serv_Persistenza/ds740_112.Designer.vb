Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

<System.Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_112
    Inherits DataSetBase
    Private dt740_112 As _740_112DataTable
    
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub
    
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)),System.String)
        If ( Not (strSchema) Is Nothing) Then
            Dim ds As New DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("740_112")) Is Nothing) Then
                MyBase.Tables.Add(New _740_112DataTable(ds.Tables("740_112")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.InitClass
        End If
        Me.GetSerializationData(info, context)
    End Sub
    
    Friend Sub InitVars()
        dt740_112 = CType(MyBase.Tables("740_112"), _740_112DataTable)
        If ( Not (dt740_112) Is Nothing) Then
            dt740_112.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "ds740_112"
        Me.EnforceConstraints = True
        dt740_112 = New _740_112DataTable
        MyBase.Tables.Add(dt740_112)
    End Sub
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim uscita As DataTable
        For Each uscita In MyBase.Tables
            If (Object.Equals(uscita.GetType, objtype)) Then
                Return CType(uscita,DataTableBase)
            End If
        Next
        Return Nothing
    End Function
    
    Public ReadOnly Property _740_112() As _740_112DataTable
        Get
            Return dt740_112
        End Get
    End Property
    
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_112 = CType(MyBase.Clone,ds740_112)
        cln.InitVars
        Return cln
    End Function
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_112DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        
        Private dcFLAG As DataColumn
        
        Private dcDatVar As DataColumn
        
        Private dcOraVar As DataColumn
        
        Private dcFlagEdit As DataColumn
        
        Private dcChiavePadreDic As DataColumn
        
        Private dcChiavePadreCustom As DataColumn
        
        Private dcChiaveCustom As DataColumn
        
        Private dcCalc_AZ As DataColumn
        
        Private dcCodAna As DataColumn
        
        Private dcDatVarAna As DataColumn
        
        Private dcOraVarAna As DataColumn
        
        Private dcDatVarCar As DataColumn
        
        Private dcOraVarCar As DataColumn
        
        Private dcCodFis As DataColumn
        
        Private dcCognome As DataColumn
        
        Private dcNome As DataColumn
        
        Private dcCodifNew As DataColumn
        
        Private dcCodComRes As DataColumn
        
        Private dcComRes As DataColumn
        
        Private dcProRes As DataColumn
        
        Private dcIndRes As DataColumn
        
        Private dcCapRes As DataColumn
        
        Private dcBarCont As DataColumn
        
        Private dcPerdIll As DataColumn
        
        Private dcRedImpIrp As DataColumn
        
        Private dcQuoRedIrp As DataColumn
        
        Private dcQuoRitIrp As DataColumn
        
        Private dcQuoDiCuiNoUti As DataColumn
        
        Private dcCreImpIrp As DataColumn
        
        Private dcUtiCreLim As DataColumn
        
        Private dcEccImp As DataColumn
        
        Private dcAccVers As DataColumn
        
        Private dcRedImpIrp_Ires As DataColumn
        
        Private dcQuoRedIrp_Ires As DataColumn
        
        Private dcRedMin As DataColumn
        
        Private dcRedMin_Ires As DataColumn
        
        Private dcQuoMin As DataColumn
        
        Private dcQuoMin_Ires As DataColumn
        
        Private dcPerdNoComp As DataColumn
        
        Private dcPerdNoComp_Ires As DataColumn
        
        Private dcQuoPerdNoComp As DataColumn
        
        Private dcQuoPerdNoComp_Ires As DataColumn
        
        Private dcSesso As DataColumn
        
        Private dcPerPartCon As DataColumn
        
        Private dcQuoACE As DataColumn
        
        Private dcTelefono As DataColumn
        
        Private dcCodComN As DataColumn
        
        Private dcComNas As DataColumn
        
        Private dcProNas As DataColumn
        
        Private dcDatNas As DataColumn
        
        Private dcCodComD As DataColumn
        
        Private dcComDom As DataColumn
        
        Private dcProDom As DataColumn
        
        Private dcIndDom As DataColumn
        
        Private dcCapDom As DataColumn
        
        Private dcReddEseZFU As DataColumn
        
        Private dcQuoEseZFU As DataColumn
        
        Private dcImpContrEst As DataColumn
        
        Private dcReddAgeZES As DataColumn
        
        Private dcQuoAgeZES As DataColumn
        
        Private dcCredACEInn As DataColumn
        
        Private dcQuoCredACEInn As DataColumn
        
        Private dcRecAgeZES As DataColumn
        
        Private dcQuoRecAgeZES As DataColumn
        
        Private dcSys_NumArc As DataColumn
        
        Private dcSys_Identity As DataColumn
        
        Private dcSys_NumDic As DataColumn
        
        Friend Sub New()
            MyBase.New("740_112")
            InitClass
            MyBase.NomeDatabase = "TELROTRO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub
        
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            MyBase.NomeDatabase = "TELROTRO-2025"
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
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcCalc_AZ = MyBase.Columns("Calc_AZ")
            Me.dcCodAna = MyBase.Columns("CodAna")
            Me.dcDatVarAna = MyBase.Columns("DatVarAna")
            Me.dcOraVarAna = MyBase.Columns("OraVarAna")
            Me.dcDatVarCar = MyBase.Columns("DatVarCar")
            Me.dcOraVarCar = MyBase.Columns("OraVarCar")
            Me.dcCodFis = MyBase.Columns("CodFis")
            Me.dcCognome = MyBase.Columns("Cognome")
            Me.dcNome = MyBase.Columns("Nome")
            Me.dcCodifNew = MyBase.Columns("CodifNew")
            Me.dcCodComRes = MyBase.Columns("CodComRes")
            Me.dcComRes = MyBase.Columns("ComRes")
            Me.dcProRes = MyBase.Columns("ProRes")
            Me.dcIndRes = MyBase.Columns("IndRes")
            Me.dcCapRes = MyBase.Columns("CapRes")
            Me.dcBarCont = MyBase.Columns("BarCont")
            Me.dcPerdIll = MyBase.Columns("PerdIll")
            Me.dcRedImpIrp = MyBase.Columns("RedImpIrp")
            Me.dcQuoRedIrp = MyBase.Columns("QuoRedIrp")
            Me.dcQuoRitIrp = MyBase.Columns("QuoRitIrp")
            Me.dcQuoDiCuiNoUti = MyBase.Columns("QuoDiCuiNoUti")
            Me.dcCreImpIrp = MyBase.Columns("CreImpIrp")
            Me.dcUtiCreLim = MyBase.Columns("UtiCreLim")
            Me.dcEccImp = MyBase.Columns("EccImp")
            Me.dcAccVers = MyBase.Columns("AccVers")
            Me.dcRedImpIrp_Ires = MyBase.Columns("RedImpIrp_Ires")
            Me.dcQuoRedIrp_Ires = MyBase.Columns("QuoRedIrp_Ires")
            Me.dcRedMin = MyBase.Columns("RedMin")
            Me.dcRedMin_Ires = MyBase.Columns("RedMin_Ires")
            Me.dcQuoMin = MyBase.Columns("QuoMin")
            Me.dcQuoMin_Ires = MyBase.Columns("QuoMin_Ires")
            Me.dcPerdNoComp = MyBase.Columns("PerdNoComp")
            Me.dcPerdNoComp_Ires = MyBase.Columns("PerdNoComp_Ires")
            Me.dcQuoPerdNoComp = MyBase.Columns("QuoPerdNoComp")
            Me.dcQuoPerdNoComp_Ires = MyBase.Columns("QuoPerdNoComp_Ires")
            Me.dcSesso = MyBase.Columns("Sesso")
            Me.dcPerPartCon = MyBase.Columns("PerPartCon")
            Me.dcQuoACE = MyBase.Columns("QuoACE")
            Me.dcTelefono = MyBase.Columns("Telefono")
            Me.dcCodComN = MyBase.Columns("CodComN")
            Me.dcComNas = MyBase.Columns("ComNas")
            Me.dcProNas = MyBase.Columns("ProNas")
            Me.dcDatNas = MyBase.Columns("DatNas")
            Me.dcCodComD = MyBase.Columns("CodComD")
            Me.dcComDom = MyBase.Columns("ComDom")
            Me.dcProDom = MyBase.Columns("ProDom")
            Me.dcIndDom = MyBase.Columns("IndDom")
            Me.dcCapDom = MyBase.Columns("CapDom")
            Me.dcReddEseZFU = MyBase.Columns("ReddEseZFU")
            Me.dcQuoEseZFU = MyBase.Columns("QuoEseZFU")
            Me.dcImpContrEst = MyBase.Columns("ImpContrEst")
            Me.dcReddAgeZES = MyBase.Columns("ReddAgeZES")
            Me.dcQuoAgeZES = MyBase.Columns("QuoAgeZES")
            Me.dcCredACEInn = MyBase.Columns("CredACEInn")
            Me.dcQuoCredACEInn = MyBase.Columns("QuoCredACEInn")
            Me.dcRecAgeZES = MyBase.Columns("RecAgeZES")
            Me.dcQuoRecAgeZES = MyBase.Columns("QuoRecAgeZES")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub
        
        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(dcChiavePadreDic)
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(dcChiavePadreCustom)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(dcChiaveCustom)
            Me.dcCalc_AZ = New DataColumn("Calc_AZ", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_AZ)
            Me.dcCodAna = New DataColumn("CodAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodAna.MaxLength = 12
            MyBase.Columns.Add(dcCodAna)
            Me.dcDatVarAna = New DataColumn("DatVarAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarAna.MaxLength = 8
            MyBase.Columns.Add(dcDatVarAna)
            Me.dcOraVarAna = New DataColumn("OraVarAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarAna.MaxLength = 6
            MyBase.Columns.Add(dcOraVarAna)
            Me.dcDatVarCar = New DataColumn("DatVarCar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarCar.MaxLength = 8
            MyBase.Columns.Add(dcDatVarCar)
            Me.dcOraVarCar = New DataColumn("OraVarCar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarCar.MaxLength = 6
            MyBase.Columns.Add(dcOraVarCar)
            Me.dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFis.MaxLength = 16
            MyBase.Columns.Add(dcCodFis)
            Me.dcCognome = New DataColumn("Cognome", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCognome.MaxLength = 20
            MyBase.Columns.Add(dcCognome)
            Me.dcNome = New DataColumn("Nome", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNome.MaxLength = 18
            MyBase.Columns.Add(dcNome)
            Me.dcCodifNew = New DataColumn("CodifNew", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodifNew.MaxLength = 6
            MyBase.Columns.Add(dcCodifNew)
            Me.dcCodComRes = New DataColumn("CodComRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodComRes.MaxLength = 4
            MyBase.Columns.Add(dcCodComRes)
            Me.dcComRes = New DataColumn("ComRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComRes.MaxLength = 18
            MyBase.Columns.Add(dcComRes)
            Me.dcProRes = New DataColumn("ProRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcProRes.MaxLength = 2
            MyBase.Columns.Add(dcProRes)
            Me.dcIndRes = New DataColumn("IndRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcIndRes.MaxLength = 20
            MyBase.Columns.Add(dcIndRes)
            Me.dcCapRes = New DataColumn("CapRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCapRes.MaxLength = 5
            MyBase.Columns.Add(dcCapRes)
            Me.dcBarCont = New DataColumn("BarCont", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcBarCont.MaxLength = 1
            MyBase.Columns.Add(dcBarCont)
            Me.dcPerdIll = New DataColumn("PerdIll", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcPerdIll.MaxLength = 1
            MyBase.Columns.Add(dcPerdIll)
            Me.dcRedImpIrp = New DataColumn("RedImpIrp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRedImpIrp)
            Me.dcQuoRedIrp = New DataColumn("QuoRedIrp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoRedIrp)
            Me.dcQuoRitIrp = New DataColumn("QuoRitIrp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoRitIrp)
            Me.dcQuoDiCuiNoUti = New DataColumn("QuoDiCuiNoUti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoDiCuiNoUti)
            Me.dcCreImpIrp = New DataColumn("CreImpIrp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCreImpIrp)
            Me.dcUtiCreLim = New DataColumn("UtiCreLim", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcUtiCreLim)
            Me.dcEccImp = New DataColumn("EccImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcEccImp)
            Me.dcAccVers = New DataColumn("AccVers", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAccVers)
            Me.dcRedImpIrp_Ires = New DataColumn("RedImpIrp_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRedImpIrp_Ires)
            Me.dcQuoRedIrp_Ires = New DataColumn("QuoRedIrp_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoRedIrp_Ires)
            Me.dcRedMin = New DataColumn("RedMin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRedMin)
            Me.dcRedMin_Ires = New DataColumn("RedMin_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRedMin_Ires)
            Me.dcQuoMin = New DataColumn("QuoMin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoMin)
            Me.dcQuoMin_Ires = New DataColumn("QuoMin_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoMin_Ires)
            Me.dcPerdNoComp = New DataColumn("PerdNoComp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcPerdNoComp)
            Me.dcPerdNoComp_Ires = New DataColumn("PerdNoComp_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcPerdNoComp_Ires)
            Me.dcQuoPerdNoComp = New DataColumn("QuoPerdNoComp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoPerdNoComp)
            Me.dcQuoPerdNoComp_Ires = New DataColumn("QuoPerdNoComp_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoPerdNoComp_Ires)
            Me.dcSesso = New DataColumn("Sesso", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSesso.MaxLength = 1
            MyBase.Columns.Add(dcSesso)
            Me.dcPerPartCon = New DataColumn("PerPartCon", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcPerPartCon)
            Me.dcQuoACE = New DataColumn("QuoACE", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoACE)
            Me.dcTelefono = New DataColumn("Telefono", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcTelefono.MaxLength = 14
            MyBase.Columns.Add(dcTelefono)
            Me.dcCodComN = New DataColumn("CodComN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodComN.MaxLength = 4
            MyBase.Columns.Add(dcCodComN)
            Me.dcComNas = New DataColumn("ComNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComNas.MaxLength = 18
            MyBase.Columns.Add(dcComNas)
            Me.dcProNas = New DataColumn("ProNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcProNas.MaxLength = 2
            MyBase.Columns.Add(dcProNas)
            Me.dcDatNas = New DataColumn("DatNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatNas.MaxLength = 8
            MyBase.Columns.Add(dcDatNas)
            Me.dcCodComD = New DataColumn("CodComD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodComD.MaxLength = 4
            MyBase.Columns.Add(dcCodComD)
            Me.dcComDom = New DataColumn("ComDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComDom.MaxLength = 20
            MyBase.Columns.Add(dcComDom)
            Me.dcProDom = New DataColumn("ProDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcProDom.MaxLength = 2
            MyBase.Columns.Add(dcProDom)
            Me.dcIndDom = New DataColumn("IndDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcIndDom.MaxLength = 20
            MyBase.Columns.Add(dcIndDom)
            Me.dcCapDom = New DataColumn("CapDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCapDom.MaxLength = 5
            MyBase.Columns.Add(dcCapDom)
            Me.dcReddEseZFU = New DataColumn("ReddEseZFU", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcReddEseZFU)
            Me.dcQuoEseZFU = New DataColumn("QuoEseZFU", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoEseZFU)
            Me.dcImpContrEst = New DataColumn("ImpContrEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpContrEst)
            Me.dcReddAgeZES = New DataColumn("ReddAgeZES", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcReddAgeZES)
            Me.dcQuoAgeZES = New DataColumn("QuoAgeZES", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoAgeZES)
            Me.dcCredACEInn = New DataColumn("CredACEInn", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCredACEInn)
            Me.dcQuoCredACEInn = New DataColumn("QuoCredACEInn", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoCredACEInn)
            Me.dcRecAgeZES = New DataColumn("RecAgeZES", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRecAgeZES)
            Me.dcQuoRecAgeZES = New DataColumn("QuoRecAgeZES", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoRecAgeZES)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = false
            Me.dcSys_Identity.AutoIncrement = true
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = false
            MyBase.Columns.Add(dcSys_NumDic)
            Me.Constraints.Add(New UniqueConstraint("Uqc740_112", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc}, true))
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
        
        Public ReadOnly Property Calc_AZColumn() As DataColumn
            Get
                Return dcCalc_AZ
            End Get
        End Property
        
        Public ReadOnly Property CodAnaColumn() As DataColumn
            Get
                Return dcCodAna
            End Get
        End Property
        
        Public ReadOnly Property DatVarAnaColumn() As DataColumn
            Get
                Return dcDatVarAna
            End Get
        End Property
        
        Public ReadOnly Property OraVarAnaColumn() As DataColumn
            Get
                Return dcOraVarAna
            End Get
        End Property
        
        Public ReadOnly Property DatVarCarColumn() As DataColumn
            Get
                Return dcDatVarCar
            End Get
        End Property
        
        Public ReadOnly Property OraVarCarColumn() As DataColumn
            Get
                Return dcOraVarCar
            End Get
        End Property
        
        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return dcCodFis
            End Get
        End Property
        
        Public ReadOnly Property CognomeColumn() As DataColumn
            Get
                Return dcCognome
            End Get
        End Property
        
        Public ReadOnly Property NomeColumn() As DataColumn
            Get
                Return dcNome
            End Get
        End Property
        
        Public ReadOnly Property CodifNewColumn() As DataColumn
            Get
                Return dcCodifNew
            End Get
        End Property
        
        Public ReadOnly Property CodComResColumn() As DataColumn
            Get
                Return dcCodComRes
            End Get
        End Property
        
        Public ReadOnly Property ComResColumn() As DataColumn
            Get
                Return dcComRes
            End Get
        End Property
        
        Public ReadOnly Property ProResColumn() As DataColumn
            Get
                Return dcProRes
            End Get
        End Property
        
        Public ReadOnly Property IndResColumn() As DataColumn
            Get
                Return dcIndRes
            End Get
        End Property
        
        Public ReadOnly Property CapResColumn() As DataColumn
            Get
                Return dcCapRes
            End Get
        End Property
        
        Public ReadOnly Property BarContColumn() As DataColumn
            Get
                Return dcBarCont
            End Get
        End Property
        
        Public ReadOnly Property PerdIllColumn() As DataColumn
            Get
                Return dcPerdIll
            End Get
        End Property
        
        Public ReadOnly Property RedImpIrpColumn() As DataColumn
            Get
                Return dcRedImpIrp
            End Get
        End Property
        
        Public ReadOnly Property QuoRedIrpColumn() As DataColumn
            Get
                Return dcQuoRedIrp
            End Get
        End Property
        
        Public ReadOnly Property QuoRitIrpColumn() As DataColumn
            Get
                Return dcQuoRitIrp
            End Get
        End Property
        
        Public ReadOnly Property QuoDiCuiNoUtiColumn() As DataColumn
            Get
                Return dcQuoDiCuiNoUti
            End Get
        End Property
        
        Public ReadOnly Property CreImpIrpColumn() As DataColumn
            Get
                Return dcCreImpIrp
            End Get
        End Property
        
        Public ReadOnly Property UtiCreLimColumn() As DataColumn
            Get
                Return dcUtiCreLim
            End Get
        End Property
        
        Public ReadOnly Property EccImpColumn() As DataColumn
            Get
                Return dcEccImp
            End Get
        End Property
        
        Public ReadOnly Property AccVersColumn() As DataColumn
            Get
                Return dcAccVers
            End Get
        End Property
        
        Public ReadOnly Property RedImpIrp_IresColumn() As DataColumn
            Get
                Return dcRedImpIrp_Ires
            End Get
        End Property
        
        Public ReadOnly Property QuoRedIrp_IresColumn() As DataColumn
            Get
                Return dcQuoRedIrp_Ires
            End Get
        End Property
        
        Public ReadOnly Property RedMinColumn() As DataColumn
            Get
                Return dcRedMin
            End Get
        End Property
        
        Public ReadOnly Property RedMin_IresColumn() As DataColumn
            Get
                Return dcRedMin_Ires
            End Get
        End Property
        
        Public ReadOnly Property QuoMinColumn() As DataColumn
            Get
                Return dcQuoMin
            End Get
        End Property
        
        Public ReadOnly Property QuoMin_IresColumn() As DataColumn
            Get
                Return dcQuoMin_Ires
            End Get
        End Property
        
        Public ReadOnly Property PerdNoCompColumn() As DataColumn
            Get
                Return dcPerdNoComp
            End Get
        End Property
        
        Public ReadOnly Property PerdNoComp_IresColumn() As DataColumn
            Get
                Return dcPerdNoComp_Ires
            End Get
        End Property
        
        Public ReadOnly Property QuoPerdNoCompColumn() As DataColumn
            Get
                Return dcQuoPerdNoComp
            End Get
        End Property
        
        Public ReadOnly Property QuoPerdNoComp_IresColumn() As DataColumn
            Get
                Return dcQuoPerdNoComp_Ires
            End Get
        End Property
        
        Public ReadOnly Property SessoColumn() As DataColumn
            Get
                Return dcSesso
            End Get
        End Property
        
        Public ReadOnly Property PerPartConColumn() As DataColumn
            Get
                Return dcPerPartCon
            End Get
        End Property
        
        Public ReadOnly Property QuoACEColumn() As DataColumn
            Get
                Return dcQuoACE
            End Get
        End Property
        
        Public ReadOnly Property TelefonoColumn() As DataColumn
            Get
                Return dcTelefono
            End Get
        End Property
        
        Public ReadOnly Property CodComNColumn() As DataColumn
            Get
                Return dcCodComN
            End Get
        End Property
        
        Public ReadOnly Property ComNasColumn() As DataColumn
            Get
                Return dcComNas
            End Get
        End Property
        
        Public ReadOnly Property ProNasColumn() As DataColumn
            Get
                Return dcProNas
            End Get
        End Property
        
        Public ReadOnly Property DatNasColumn() As DataColumn
            Get
                Return dcDatNas
            End Get
        End Property
        
        Public ReadOnly Property CodComDColumn() As DataColumn
            Get
                Return dcCodComD
            End Get
        End Property
        
        Public ReadOnly Property ComDomColumn() As DataColumn
            Get
                Return dcComDom
            End Get
        End Property
        
        Public ReadOnly Property ProDomColumn() As DataColumn
            Get
                Return dcProDom
            End Get
        End Property
        
        Public ReadOnly Property IndDomColumn() As DataColumn
            Get
                Return dcIndDom
            End Get
        End Property
        
        Public ReadOnly Property CapDomColumn() As DataColumn
            Get
                Return dcCapDom
            End Get
        End Property
        
        Public ReadOnly Property ReddEseZFUColumn() As DataColumn
            Get
                Return dcReddEseZFU
            End Get
        End Property
        
        Public ReadOnly Property QuoEseZFUColumn() As DataColumn
            Get
                Return dcQuoEseZFU
            End Get
        End Property
        
        Public ReadOnly Property ImpContrEstColumn() As DataColumn
            Get
                Return dcImpContrEst
            End Get
        End Property
        
        Public ReadOnly Property ReddAgeZESColumn() As DataColumn
            Get
                Return dcReddAgeZES
            End Get
        End Property
        
        Public ReadOnly Property QuoAgeZESColumn() As DataColumn
            Get
                Return dcQuoAgeZES
            End Get
        End Property
        
        Public ReadOnly Property CredACEInnColumn() As DataColumn
            Get
                Return dcCredACEInn
            End Get
        End Property
        
        Public ReadOnly Property QuoCredACEInnColumn() As DataColumn
            Get
                Return dcQuoCredACEInn
            End Get
        End Property
        
        Public ReadOnly Property RecAgeZESColumn() As DataColumn
            Get
                Return dcRecAgeZES
            End Get
        End Property
        
        Public ReadOnly Property QuoRecAgeZESColumn() As DataColumn
            Get
                Return dcQuoRecAgeZES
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
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_112Row
            Get
                Return CType(Me.Rows(index),_740_112Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_112DataTable = CType(MyBase.Clone,_740_112DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_740_112Row() As _740_112Row
            Return CType(Me.NewRow,_740_112Row)
        End Function
        
        Public Sub Remove_740_112Row(ByVal row As _740_112Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_740_112Row(ByVal row As _740_112Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_112Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_112Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _740_112Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc}),_740_112Row)
        End Function
    End Class
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_112Row
        Inherits DataRowBase
        
        Private dt740_112 As _740_112DataTable
        
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_112 = CType(Me.Table,_740_112DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me.dt740_112.FLAGColumn.ColumnName)
            End Get
            Set (ByVal Value As String)
                Me.SetField(Me.dt740_112.FLAGColumn.ColumnName, Value)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me.dt740_112.DatVarColumn.ColumnName)
            End Get
            Set (ByVal Value As String)
                Me.SetField(Me.dt740_112.DatVarColumn.ColumnName, Value)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me.dt740_112.OraVarColumn.ColumnName)
            End Get
            Set (ByVal Value As String)
                Me.SetField(Me.dt740_112.OraVarColumn.ColumnName, Value)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me.dt740_112.FlagEditColumn.ColumnName)
            End Get
            Set (ByVal Value As String)
                Me.SetField(Me.dt740_112.FlagEditColumn.ColumnName, Value)
            End Set
        End Property
        
        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me.dt740_112.ChiavePadreDicColumn.ColumnName)
            End Get
            Set (ByVal Value As String)
                Me.SetField(Me.dt740_112.ChiavePadreDicColumn.ColumnName, Value)
            End Set
        End Property
        
        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me.dt740_112.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set (ByVal Value As String)
                Me.SetField(Me.dt740_112.ChiavePadreCustomColumn.ColumnName, Value)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me.dt740_112.ChiaveCustomColumn.ColumnName)
            End Get
            Set (ByVal Value As String)
                Me.SetField(Me.dt740_112.ChiaveCustomColumn.ColumnName, Value)
            End Set
        End Property
        
        Public Property Calc_AZ() As Short
            Get
                Return Me.GetFieldShort(Me.dt740_112.Calc_AZColumn.ColumnName)
            End Get
            Set (ByVal Value As Short)
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox( _
                        String.Format("Il valore {0} non è un valore ammesso nel combo associato alla colonna Calc_AZ della tabella 740_112",Value.ToString), _
                        MsgBoxStyle.OkOnly)
                Else
                    Me.SetField(Me.dt740_112.Calc_AZColumn.ColumnName, Value)
                End If
            End Set
        End Property
        
        Public Property CodAna() As String
            Get
                Return Me.GetFieldString(Me.dt740_112.CodAnaColumn.ColumnName)
            End Get
            Set (ByVal Value As String)
                Me.SetField(Me.dt740_112.CodAnaColumn.ColumnName, Value)
            End Set
        End Property
        
        Public Property DatVarAna() As String
            Get
                Return Me.GetFieldString(Me.dt740_112.DatVarAnaColumn.ColumnName)
            End Get
            Set (ByVal Value As String)
                Me.SetField(Me.dt740_112.DatVarAnaColumn.ColumnName, Value)
            End Set
        End Property
        
        Public Property OraVarAna() As String
            Get
                Return Me.GetFieldString(Me.dt740_112.OraVarAnaColumn.ColumnName)
            End Get
            Set (ByVal Value As String)
                Me.SetField(Me.dt740_112.OraVarAnaColumn.ColumnName, Value)
            End Set
        End Property
        
        Public Property DatVarCar() As String
            Get
                Return Me.GetFieldString(Me.dt740_112.DatVarCarColumn.ColumnName)
            End Get
            Set (ByVal Value As String)
                Me.SetField(Me.dt740_112.DatVarCarColumn.ColumnName, Value)
            End Set
        End Property
        
        Public Property OraVarCar() As String
            Get
                Return Me.GetFieldString(Me.dt740_112.OraVarCarColumn.ColumnName)
            End Get
            Set (ByVal Value As String)
                Me.SetField(Me.dt740_112.OraVarCarColumn.ColumnName, Value)
            End Set
        End Property
        
        Public Property CodFis() As String
            Get
                Return Me.GetFieldString(Me.dt740_112.CodFisColumn.ColumnName)
            End Get
            Set (ByVal Value As String)
                Me.SetField(Me.dt740_112.CodFisColumn.ColumnName, Value)
            End Set
        End Property
        
        Public Property Cognome() As String
            Get
                Return Me.GetFieldString(Me.dt740_112.CognomeColumn.ColumnName)
            End Get
            Set (ByVal Value As String)
                Me.SetField(Me.dt740_112.CognomeColumn.ColumnName, Value)
            End Set
        End Property
        
        Public Property Nome() As String
            Get
                Return Me.GetFieldString(Me.dt740_112.NomeColumn.ColumnName)
            End Get
            Set (ByVal Value As String)
                Me.SetField(Me.dt740_112.NomeColumn.ColumnName, Value)
            End Set
        End Property
        
        Public Property CodifNew() As String
            Get
                Return Me.GetFieldString(Me.dt740_112.CodifNewColumn.ColumnName)
            End Get
            Set (ByVal Value As String)
                Me.SetField(Me.dt740_112.CodifNewColumn.ColumnName, Value)
            End Set
        End Property
        
        Public Property CodComRes() As String
            Get
                Return Me.GetFieldString(Me.dt740_112.CodComResColumn.ColumnName)
            End Get
            Set (ByVal Value As String)
                Me.SetField(Me.dt740_112.CodComResColumn.ColumnName, Value)
            End Set
        End Property
        
        Public Property ComRes() As String
            Get
                Return Me.GetFieldString(Me.dt740_112.ComResColumn.ColumnName)
            End Get
            Set (ByVal Value As String)
                Me.SetField(Me.dt740_112.ComResColumn.ColumnName, Value)
            End Set
        End Property
        
        Public Property ProRes() As String
            Get
                Return Me.GetFieldString(Me.dt740_112.ProResColumn.ColumnName)
            End Get
            Set (ByVal Value As String)
                Me.SetField(Me.dt740_112.ProResColumn.ColumnName, Value)
            End Set
        End Property
        
        Public Property IndRes() As String
            Get
                Return Me.GetFieldString(Me.dt740_112.IndResColumn.ColumnName)
            End Get
            Set (ByVal Value As String)
                Me.SetField(Me.dt740_112.IndResColumn.ColumnName, Value)
            End Set
        End Property
        
        Public Property CapRes() As String
            Get
                Return Me.GetFieldString(Me.dt740_112.CapResColumn.ColumnName)
            End Get
            Set (ByVal Value As String)
                Me.SetField(Me.dt740_112.CapResColumn.ColumnName, Value)
            End Set
        End Property
        
        Public Property BarCont() As String
            Get
                Return Me.GetFieldString(Me.dt740_112.BarContColumn.ColumnName)
            End Get
            Set (ByVal Value As String)
                Me.SetField(Me.dt740_112.BarContColumn.ColumnName, Value)
            End Set
        End Property
        
        Public Property PerdIll() As String
            Get
                Return Me.GetFieldString(Me.dt740_112.PerdIllColumn.ColumnName)
            End Get
            Set (ByVal Value As String)
                Me.SetField(Me.dt740_112.PerdIllColumn.ColumnName, Value)
            End Set
        End Property
        
        Public Property RedImpIrp() As Long
            Get
                Return Me.GetFieldlong(Me.dt740_112.RedImpIrpColumn.ColumnName, False)
            End Get
            Set (ByVal Value As Long)
                Me.SetField(Me.dt740_112.RedImpIrpColumn.ColumnName, Value)
            End Set
        End Property
        
        Public ReadOnly Property RedImpIrp(ByVal bolNegative As Boolean) As Long
            Get
                Return CType(Me.GetFieldlong(Me.dt740_112.RedImpIrpColumn.ColumnName, bolNegative),Long)
            End Get
        End Property
        
        Public Property QuoRedIrp() As Long
            Get
                Return Me.GetFieldlong(Me.dt740_112.QuoRedIrpColumn.ColumnName, False)
            End Get
            Set (ByVal Value As Long)
                Me.SetField(Me.dt740_112.QuoRedIrpColumn.ColumnName, Value)
            End Set
        End Property
        
        Public ReadOnly Property QuoRedIrp(ByVal bolNegative As Boolean) As Long
            Get
                Return CType(Me.GetFieldlong(Me.dt740_112.QuoRedIrpColumn.ColumnName, bolNegative),Long)
            End Get
        End Property
        
        Public Property QuoRitIrp() As Long
            Get
                Return Me.GetFieldlong(Me.dt740_112.QuoRitIrpColumn.ColumnName, False)
            End Get
            Set (ByVal Value As Long)
                Me.SetField(Me.dt740_112.QuoRitIrpColumn.ColumnName, Value)
            End Set
        End Property
        
        Public ReadOnly Property QuoRitIrp(ByVal bolNegative As Boolean) As Long
            Get
                Return CType(Me.GetFieldlong(Me.dt740_112.QuoRitIrpColumn.ColumnName, bolNegative),Long)
            End Get
        End Property
        
        Public Property QuoDiCuiNoUti() As Long
            Get
                Return Me.GetFieldlong(Me.dt740_112.QuoDiCuiNoUtiColumn.ColumnName, False)
            End Get
            Set (ByVal Value As Long)
                Me.SetField(Me.dt740_112.QuoDiCuiNoUtiColumn.ColumnName, Value)
            End Set
        End Property
        
        Public ReadOnly Property QuoDiCuiNoUti(ByVal bolNegative As Boolean) As Long
            Get
                Return CType(Me.GetFieldlong(Me.dt740_112.QuoDiCuiNoUtiColumn.ColumnName, bolNegative),Long)
            End Get
        End Property
        
        Public Property CreImpIrp() As Long
            Get
                Return Me.GetFieldlong(Me.dt740_112.CreImpIrpColumn.ColumnName, False)
            End Get
            Set (ByVal Value As Long)
                Me.SetField(Me.dt740_112.CreImpIrpColumn.ColumnName, Value)
            End Set
        End Property
        
        Public ReadOnly Property CreImpIrp(ByVal bolNegative As Boolean) As Long
            Get
                Return CType(Me.GetFieldlong(Me.dt740_112.CreImpIrpColumn.ColumnName, bolNegative),Long)
            End Get
        End Property
        
        Public Property UtiCreLim() As Long
            Get
                Return Me.GetFieldlong(Me.dt740_112.UtiCreLimColumn.ColumnName, False)
            End Get
            Set (ByVal Value As Long)
                Me.SetField(Me.dt740_112.UtiCreLimColumn.ColumnName, Value)
            End Set
        End Property
        
        Public ReadOnly Property UtiCreLim(ByVal bolNegative As Boolean) As Long
            Get
                Return CType(Me.GetFieldlong(Me.dt740_112.UtiCreLimColumn.ColumnName, bolNegative),Long)
            End Get
        End Property
        
        Public Property EccImp() As Long
            Get
                Return Me.GetFieldlong(Me.dt740_112.EccImpColumn.ColumnName, False)
            End Get
            Set (ByVal Value As Long)
                Me.SetField(Me.dt740_112.EccImpColumn.ColumnName, Value)
            End Set
        End Property
        
        Public ReadOnly Property EccImp(ByVal bolNegative As Boolean) As Long
            Get
                Return CType(Me.GetFieldlong(Me.dt740_112.EccImpColumn.ColumnName, bolNegative),Long)
            End Get
        End Property
        
        Public Property AccVers() As Long
            Get
                Return Me.GetFieldlong(Me.dt740_112.AccVersColumn.ColumnName, False)
            End Get
            Set (ByVal Value As Long)
                Me.SetField(Me.dt740_112.AccVersColumn.ColumnName, Value)
            End Set
        End Property
        
        Public ReadOnly Property AccVers(ByVal bolNegative As Boolean) As Long
            Get
                Return CType(Me.GetFieldlong(Me.dt740_112.AccVersColumn.ColumnName, bolNegative),Long)
            End Get
        End Property
        
        Public Property RedImpIrp_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.dt740_112.RedImpIrp_IresColumn.ColumnName, False)
            End Get
            Set (ByVal Value As Long)
                Me.SetField(Me.dt740_112.RedImpIrp_IresColumn.ColumnName, Value)
            End Set
        End Property
        
        Public ReadOnly Property RedImpIrp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return CType(Me.GetFieldlong(Me.dt740_112.RedImpIrp_IresColumn.ColumnName, bolNegative),Long)
            End Get
        End Property
        
        Public Property QuoRedIrp_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.dt740_112.QuoRedIrp_IresColumn.ColumnName, False)
            End Get
            Set (ByVal Value As Long)
                Me.SetField(Me.dt740_112.QuoRedIrp_IresColumn.ColumnName, Value)
            End Set
        End Property
        
        Public ReadOnly Property QuoRedIrp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return CType(Me.GetFieldlong(Me.dt740_112.QuoRedIrp_IresColumn.ColumnName, bolNegative),Long)
            End Get
        End Property
        
        Public Property RedMin() As Long
            Get
                Return Me.GetFieldlong(Me.dt740_112.RedMinColumn.ColumnName, False)
            End Get
            Set (ByVal Value As Long)
                Me.SetField(Me.dt740_112.RedMinColumn.ColumnName, Value)
            End Set
        End Property
        
        Public ReadOnly Property RedMin(ByVal bolNegative As Boolean) As Long
            Get
                Return CType(Me.GetFieldlong(Me.dt740_112.RedMinColumn.ColumnName, bolNegative),Long)
            End Get
        End Property
        
        Public Property RedMin_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.dt740_112.RedMin_IresColumn.ColumnName, False)
            End Get
            Set (ByVal Value As Long)
                Me.SetField(Me.dt740_112.RedMin_IresColumn.ColumnName, Value)
            End Set
        End Property
        
        Public ReadOnly Property RedMin_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return CType(Me.GetFieldlong(Me.dt740_112.RedMin_IresColumn.ColumnName, bolNegative),Long)
            End Get
        End Property
        
        Public Property QuoMin() As Long
            Get
                Return Me.GetFieldlong(Me.dt740_112.QuoMinColumn.ColumnName, False)
            End Get
            Set (ByVal Value As Long)
                Me.SetField(Me.dt740_112.QuoMinColumn.ColumnName, Value)
            End Set
        End Property
        
        Public ReadOnly Property QuoMin(ByVal bolNegative As Boolean) As Long
            Get
                Return CType(Me.GetFieldlong(Me.dt740_112.QuoMinColumn.ColumnName, bolNegative),Long)
            End Get
        End Property
        
        Public Property QuoMin_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.dt740_112.QuoMin_IresColumn.ColumnName, False)
            End Get
            Set (ByVal Value As Long)
                Me.SetField(Me.dt740_112.QuoMin_IresColumn.ColumnName, Value)
            End Set
        End Property
        
        Public ReadOnly Property QuoMin_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return CType(Me.GetFieldlong(Me.dt740_112.QuoMin_IresColumn.ColumnName, bolNegative),Long)
            End Get
        End Property
        
        Public Property PerdNoComp() As Long
            Get
                Return Me.GetFieldlong(Me.dt740_112.PerdNoCompColumn.ColumnName, False)
            End Get
            Set (ByVal Value As Long)
                Me.SetField(Me.dt740_112.PerdNoCompColumn.ColumnName, Value)
            End Set
        End Property
        
        Public ReadOnly Property PerdNoComp(ByVal bolNegative As Boolean) As Long
            Get
                Return CType(Me.GetFieldlong(Me.dt740_112.PerdNoCompColumn.ColumnName, bolNegative),Long)
            End Get
        End Property
        
        Public Property PerdNoComp_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.dt740_112.PerdNoComp_IresColumn.ColumnName, False)
            End Get
            Set (ByVal Value As Long)
                Me.SetField(Me.dt740_112.PerdNoComp_IresColumn.ColumnName, Value)
            End Set
        End Property
        
        Public ReadOnly Property PerdNoComp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return CType(Me.GetFieldlong(Me.dt740_112.PerdNoComp_IresColumn.ColumnName, bolNegative),Long)
            End Get
        End Property
        
        Public Property QuoPerdNoComp() As Long
            Get
                Return Me.GetFieldlong(Me.dt740_112.QuoPerdNoCompColumn.ColumnName, False)
            End Get
            Set (ByVal Value As Long)
                Me.SetField(Me.dt740_112.QuoPerdNoCompColumn.ColumnName, Value)
            End Set
        End Property
        
        Public ReadOnly Property QuoPerdNoComp(ByVal bolNegative As Boolean) As Long
            Get
                Return CType(Me.GetFieldlong(Me.dt740_112.QuoPerdNoCompColumn.ColumnName, bolNegative),Long)
            End Get
        End Property
        
        Public Property QuoPerdNoComp_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.dt740_112.QuoPerdNoComp_IresColumn.ColumnName, False)
            End Get
            Set (ByVal Value As Long)
                Me.SetField(Me.dt740_112.QuoPerdNoComp_IresColumn.ColumnName, Value)
            End Set
        End Property
        
        Public ReadOnly Property QuoPerdNoComp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return CType(Me.GetFieldlong(Me.dt740_112.QuoPerdNoComp_IresColumn.ColumnName, bolNegative),Long)
            End Get
        End Property
        
        Public Property Sesso() As String
            Get
                Return Me.GetFieldString(Me.dt740_112.SessoColumn.ColumnName)
            End Get
            Set (ByVal Value As String)
                If Value <> "" AndAlso Array.IndexOf(" |M|F".Split("|"c), Value) < 0 Then
                    MsgBox( _
                        String.Format("Il valore {0} non è un valore ammesso nel combo associato alla colonna Sesso della tabella 740_112",Value.ToString), _
                        MsgBoxStyle.OkOnly)
                Else
                    Me.SetField(Me.dt740_112.SessoColumn.ColumnName, Value)
                End If
            End Set
        End Property
        
        Public Property PerPartCon() As Decimal
            Get
                Return Me.GetFieldDec(Me.dt740_112.PerPartConColumn.ColumnName, False)
            End Get
            Set (ByVal Value As Decimal)
                Me.SetField(Me.dt740_112.PerPartConColumn.ColumnName, Value)
            End Set
        End Property
        
        Public ReadOnly Property PerPartCon(ByVal bolNegative As Boolean) As Decimal
            Get
                Return CType(Me.GetFieldDec(Me.dt740_112.PerPartConColumn.ColumnName, bolNegative),Decimal)
            End Get
        End Property
        
        Public Property QuoACE() As Long
            Get
                Return Me.GetFieldlong(Me.dt740_112.QuoACEColumn.ColumnName, False)
            End Get
            Set (ByVal Value As Long)
                Me.SetField(Me.dt740_112.QuoACEColumn.ColumnName, Value)
            End Set
        End Property
        
        Public ReadOnly Property QuoACE(ByVal bolNegative As Boolean) As Long
            Get
                Return CType(Me.GetFieldlong(Me.dt740_112.QuoACEColumn.ColumnName, bolNegative),Long)
            End Get
        End Property
        
        Public Property Telefono() As String
            Get
                Return Me.GetFieldString(Me.dt740_112.TelefonoColumn.ColumnName)
            End Get
            Set (ByVal Value As String)
                Me.SetField(Me.dt740_112.TelefonoColumn.ColumnName, Value)
            End Set
        End Property
        
        Public Property CodComN() As String
            Get
                Return Me.GetFieldString(Me.dt740_112.CodComNColumn.ColumnName)
            End Get
            Set (ByVal Value As String)
                Me.SetField(Me.dt740_112.CodComNColumn.ColumnName, Value)
            End Set
        End Property
        
        Public Property ComNas() As String
            Get
                Return Me.GetFieldString(Me.dt740_112.ComNasColumn.ColumnName)
            End Get
            Set (ByVal Value As String)
                Me.SetField(Me.dt740_112.ComNasColumn.ColumnName, Value)
            End Set
        End Property
        
        Public Property ProNas() As String
            Get
                Return Me.GetFieldString(Me.dt740_112.ProNasColumn.ColumnName)
            End Get
            Set (ByVal Value As String)
                Me.SetField(Me.dt740_112.ProNasColumn.ColumnName, Value)
            End Set
        End Property
        
        Public Property DatNas() As String
            Get
                Return Me.GetFieldString(Me.dt740_112.DatNasColumn.ColumnName)
            End Get
            Set (ByVal Value As String)
                Me.SetField(Me.dt740_112.DatNasColumn.ColumnName, Value)
            End Set
        End Property
        
        Public Property CodComD() As String
            Get
                Return Me.GetFieldString(Me.dt740_112.CodComDColumn.ColumnName)
            End Get
            Set (ByVal Value As String)
                Me.SetField(Me.dt740_112.CodComDColumn.ColumnName, Value)
            End Set
        End Property
        
        Public Property ComDom() As String
            Get
                Return Me.GetFieldString(Me.dt740_112.ComDomColumn.ColumnName)
            End Get
            Set (ByVal Value As String)
                Me.SetField(Me.dt740_112.ComDomColumn.ColumnName, Value)
            End Set
        End Property
        
        Public Property ProDom() As String
            Get
                Return Me.GetFieldString(Me.dt740_112.ProDomColumn.ColumnName)
            End Get
            Set (ByVal Value As String)
                Me.SetField(Me.dt740_112.ProDomColumn.ColumnName, Value)
            End Set
        End Property
        
        Public Property IndDom() As String
            Get
                Return Me.GetFieldString(Me.dt740_112.IndDomColumn.ColumnName)
            End Get
            Set (ByVal Value As String)
                Me.SetField(Me.dt740_112.IndDomColumn.ColumnName, Value)
            End Set
        End Property
        
        Public Property CapDom() As String
            Get
                Return Me.GetFieldString(Me.dt740_112.CapDomColumn.ColumnName)
            End Get
            Set (ByVal Value As String)
                Me.SetField(Me.dt740_112.CapDomColumn.ColumnName, Value)
            End Set
        End Property
        
        Public Property ReddEseZFU() As Long
            Get
                Return Me.GetFieldlong(Me.dt740_112.ReddEseZFUColumn.ColumnName, False)
            End Get
            Set (ByVal Value As Long)
                Me.SetField(Me.dt740_112.ReddEseZFUColumn.ColumnName, Value)
            End Set
        End Property
        
        Public ReadOnly Property ReddEseZFU(ByVal bolNegative As Boolean) As Long
            Get
                Return CType(Me.GetFieldlong(Me.dt740_112.ReddEseZFUColumn.ColumnName, bolNegative),Long)
            End Get
        End Property
        
        Public Property QuoEseZFU() As Long
            Get
                Return Me.GetFieldlong(Me.dt740_112.QuoEseZFUColumn.ColumnName, False)
            End Get
            Set (ByVal Value As Long)
                Me.SetField(Me.dt740_112.QuoEseZFUColumn.ColumnName, Value)
            End Set
        End Property
        
        Public ReadOnly Property QuoEseZFU(ByVal bolNegative As Boolean) As Long
            Get
                Return CType(Me.GetFieldlong(Me.dt740_112.QuoEseZFUColumn.ColumnName, bolNegative),Long)
            End Get
        End Property
        
        Public Property ImpContrEst() As Long
            Get
                Return Me.GetFieldlong(Me.dt740_112.ImpContrEstColumn.ColumnName, False)
            End Get
            Set (ByVal Value As Long)
                Me.SetField(Me.dt740_112.ImpContrEstColumn.ColumnName, Value)
            End Set
        End Property
        
        Public ReadOnly Property ImpContrEst(ByVal bolNegative As Boolean) As Long
            Get
                Return CType(Me.GetFieldlong(Me.dt740_112.ImpContrEstColumn.ColumnName, bolNegative),Long)
            End Get
        End Property
        
        Public Property ReddAgeZES() As Long
            Get
                Return Me.GetFieldlong(Me.dt740_112.ReddAgeZESColumn.ColumnName, False)
            End Get
            Set (ByVal Value As Long)
                Me.SetField(Me.dt740_112.ReddAgeZESColumn.ColumnName, Value)
            End Set
        End Property
        
        Public ReadOnly Property ReddAgeZES(ByVal bolNegative As Boolean) As Long
            Get
                Return CType(Me.GetFieldlong(Me.dt740_112.ReddAgeZESColumn.ColumnName, bolNegative),Long)
            End Get
        End Property
        
        Public Property QuoAgeZES() As Long
            Get
                Return Me.GetFieldlong(Me.dt740_112.QuoAgeZESColumn.ColumnName, False)
            End Get
            Set (ByVal Value As Long)
                Me.SetField(Me.dt740_112.QuoAgeZESColumn.ColumnName, Value)
            End Set
        End Property
        
        Public ReadOnly Property QuoAgeZES(ByVal bolNegative As Boolean) As Long
            Get
                Return CType(Me.GetFieldlong(Me.dt740_112.QuoAgeZESColumn.ColumnName, bolNegative),Long)
            End Get
        End Property
        
        Public Property CredACEInn() As Long
            Get
                Return Me.GetFieldlong(Me.dt740_112.CredACEInnColumn.ColumnName, False)
            End Get
            Set (ByVal Value As Long)
                Me.SetField(Me.dt740_112.CredACEInnColumn.ColumnName, Value)
            End Set
        End Property
        
        Public ReadOnly Property CredACEInn(ByVal bolNegative As Boolean) As Long
            Get
                Return CType(Me.GetFieldlong(Me.dt740_112.CredACEInnColumn.ColumnName, bolNegative),Long)
            End Get
        End Property
        
        Public Property QuoCredACEInn() As Long
            Get
                Return Me.GetFieldlong(Me.dt740_112.QuoCredACEInnColumn.ColumnName, False)
            End Get
            Set (ByVal Value As Long)
                Me.SetField(Me.dt740_112.QuoCredACEInnColumn.ColumnName, Value)
            End Set
        End Property
        
        Public ReadOnly Property QuoCredACEInn(ByVal bolNegative As Boolean) As Long
            Get
                Return CType(Me.GetFieldlong(Me.dt740_112.QuoCredACEInnColumn.ColumnName, bolNegative),Long)
            End Get
        End Property
        
        Public Property RecAgeZES() As Long
            Get
                Return Me.GetFieldlong(Me.dt740_112.RecAgeZESColumn.ColumnName, False)
            End Get
            Set (ByVal Value As Long)
                Me.SetField(Me.dt740_112.RecAgeZESColumn.ColumnName, Value)
            End Set
        End Property
        
        Public ReadOnly Property RecAgeZES(ByVal bolNegative As Boolean) As Long
            Get
                Return CType(Me.GetFieldlong(Me.dt740_112.RecAgeZESColumn.ColumnName, bolNegative),Long)
            End Get
        End Property
        
        Public Property QuoRecAgeZES() As Long
            Get
                Return Me.GetFieldlong(Me.dt740_112.QuoRecAgeZESColumn.ColumnName, False)
            End Get
            Set (ByVal Value As Long)
                Me.SetField(Me.dt740_112.QuoRecAgeZESColumn.ColumnName, Value)
            End Set
        End Property
        
        Public ReadOnly Property QuoRecAgeZES(ByVal bolNegative As Boolean) As Long
            Get
                Return CType(Me.GetFieldlong(Me.dt740_112.QuoRecAgeZESColumn.ColumnName, bolNegative),Long)
            End Get
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me.dt740_112.Sys_NumArcColumn.ColumnName)
            End Get
            Set (ByVal Value As String)
                Me.SetField(Me.dt740_112.Sys_NumArcColumn.ColumnName, Value)
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me.dt740_112.Sys_IdentityColumn.ColumnName)
            End Get
            Set (ByVal Value As Integer)
                Me.SetField(Me.dt740_112.Sys_IdentityColumn.ColumnName, Value)
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me.dt740_112.Sys_NumDicColumn.ColumnName)
            End Get
            Set (ByVal Value As Integer)
                Me.SetField(Me.dt740_112.Sys_NumDicColumn.ColumnName, Value)
            End Set
        End Property
    End Class
    
End Class
