Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_034
    Inherits DataSetBase

    Private dt740_034 As _740_034DataTable

    Public Sub New()
        MyBase.New
        Me.InitClass
    End Sub

    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            Dim schemaReader As Global.System.Xml.XmlTextReader = New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema))
            schemaReader.DtdProcessing = Global.System.Xml.DtdProcessing.Prohibit
            schemaReader.XmlResolver = Nothing
            ds.ReadXmlSchema(schemaReader)
            If (Not (ds.Tables("740_034")) Is Nothing) Then
                MyBase.Tables.Add(New _740_034DataTable(ds.Tables("740_034")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            MyBase.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.InitClass
        End If
        MyBase.GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()
        Me.dt740_034 = CType(MyBase.Tables("740_034"),_740_034DataTable)
        If (Not (Me.dt740_034) Is Nothing) Then
            Me.dt740_034.InitVars
        End If
    End Sub

    Private Sub InitClass()
        MyBase.DataSetName = "ds740_034"
        MyBase.EnforceConstraints = true
        Me.dt740_034 = New _740_034DataTable()
        MyBase.Tables.Add(Me.dt740_034)
    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function

    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        For Each CurrTable As DataTable In MyBase.Tables
            If (CurrTable.GetType.Equals(objtype)) Then
                Return CType(CurrTable,DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _740_034() As _740_034DataTable
        Get
            Return Me.dt740_034
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ds740_034 = CType(MyBase.Clone,ds740_034)
        cln.InitVars
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerStepThrough()>   _
    Public Class _740_034DataTable
        Inherits DataTableBase
        Implements Global.System.Collections.IEnumerable

        Private dcFLAG As Global.System.Data.DataColumn

        Private dcDatVar As Global.System.Data.DataColumn

        Private dcOraVar As Global.System.Data.DataColumn

        Private dcFlagEdit As Global.System.Data.DataColumn

        Private dcChiavePadreDic As Global.System.Data.DataColumn

        Private dcChiavePadreCustom As Global.System.Data.DataColumn

        Private dcChiaveCustom As Global.System.Data.DataColumn

        Private dcLII_ReddCompl_P As Global.System.Data.DataColumn

        Private dcLII_DedAbPrinc_P As Global.System.Data.DataColumn

        Private dcLII_OneriDed_P As Global.System.Data.DataColumn

        Private dcLII_ReddImpon_P As Global.System.Data.DataColumn

        Private dcLII_ImpLorda_P As Global.System.Data.DataColumn

        Private dcLII_TotDetrCrImp_P As Global.System.Data.DataColumn

        Private dcLII_ImpNetta_P As Global.System.Data.DataColumn

        Private dcLII_CredImp_P As Global.System.Data.DataColumn

        Private dcLII_RitTot_P As Global.System.Data.DataColumn

        Private dcLII_Diff_P As Global.System.Data.DataColumn

        Private dcLII_CrImprLavAut_P As Global.System.Data.DataColumn

        Private dcLII_EccImp_P As Global.System.Data.DataColumn

        Private dcLII_EccImpF24_P As Global.System.Data.DataColumn

        Private dcLII_Acc_P As Global.System.Data.DataColumn

        Private dcLII_ImpRimbBonus_P As Global.System.Data.DataColumn

        Private dcLII_ImpDeb_P As Global.System.Data.DataColumn

        Private dcLII_ImpCre_P As Global.System.Data.DataColumn

        Private dcLAR_ReddImpon_P As Global.System.Data.DataColumn

        Private dcLAR_AddDovuta_P As Global.System.Data.DataColumn

        Private dcLAR_AddTrattVers_P As Global.System.Data.DataColumn

        Private dcLAR_EccImp_P As Global.System.Data.DataColumn

        Private dcLAR_EccImpF24_P As Global.System.Data.DataColumn

        Private dcLAR_AddTrattRimb_P As Global.System.Data.DataColumn

        Private dcLAR_AddDeb_P As Global.System.Data.DataColumn

        Private dcLAR_AddCre_P As Global.System.Data.DataColumn

        Private dcLAC_AliqComune_P As Global.System.Data.DataColumn

        Private dcLAC_AddDovuta_P As Global.System.Data.DataColumn

        Private dcLAC_AddTrattVers_P As Global.System.Data.DataColumn

        Private dcLAC_EccImp_P As Global.System.Data.DataColumn

        Private dcLAC_EccImpF24_P As Global.System.Data.DataColumn

        Private dcLAC_AddTrattRimb_P As Global.System.Data.DataColumn

        Private dcLAC_AddDeb_P As Global.System.Data.DataColumn

        Private dcLAC_AddCre_P As Global.System.Data.DataColumn

        Private dcSys_NumArc As Global.System.Data.DataColumn

        Private dcSys_Identity As Global.System.Data.DataColumn

        Private dcSys_NumDic As Global.System.Data.DataColumn

        Friend Sub New()
            MyBase.New("740_034")
            Me.InitClass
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
            Me.dcLII_ReddCompl_P = MyBase.Columns("LII_ReddCompl_P")
            Me.dcLII_DedAbPrinc_P = MyBase.Columns("LII_DedAbPrinc_P")
            Me.dcLII_OneriDed_P = MyBase.Columns("LII_OneriDed_P")
            Me.dcLII_ReddImpon_P = MyBase.Columns("LII_ReddImpon_P")
            Me.dcLII_ImpLorda_P = MyBase.Columns("LII_ImpLorda_P")
            Me.dcLII_TotDetrCrImp_P = MyBase.Columns("LII_TotDetrCrImp_P")
            Me.dcLII_ImpNetta_P = MyBase.Columns("LII_ImpNetta_P")
            Me.dcLII_CredImp_P = MyBase.Columns("LII_CredImp_P")
            Me.dcLII_RitTot_P = MyBase.Columns("LII_RitTot_P")
            Me.dcLII_Diff_P = MyBase.Columns("LII_Diff_P")
            Me.dcLII_CrImprLavAut_P = MyBase.Columns("LII_CrImprLavAut_P")
            Me.dcLII_EccImp_P = MyBase.Columns("LII_EccImp_P")
            Me.dcLII_EccImpF24_P = MyBase.Columns("LII_EccImpF24_P")
            Me.dcLII_Acc_P = MyBase.Columns("LII_Acc_P")
            Me.dcLII_ImpRimbBonus_P = MyBase.Columns("LII_ImpRimbBonus_P")
            Me.dcLII_ImpDeb_P = MyBase.Columns("LII_ImpDeb_P")
            Me.dcLII_ImpCre_P = MyBase.Columns("LII_ImpCre_P")
            Me.dcLAR_ReddImpon_P = MyBase.Columns("LAR_ReddImpon_P")
            Me.dcLAR_AddDovuta_P = MyBase.Columns("LAR_AddDovuta_P")
            Me.dcLAR_AddTrattVers_P = MyBase.Columns("LAR_AddTrattVers_P")
            Me.dcLAR_EccImp_P = MyBase.Columns("LAR_EccImp_P")
            Me.dcLAR_EccImpF24_P = MyBase.Columns("LAR_EccImpF24_P")
            Me.dcLAR_AddTrattRimb_P = MyBase.Columns("LAR_AddTrattRimb_P")
            Me.dcLAR_AddDeb_P = MyBase.Columns("LAR_AddDeb_P")
            Me.dcLAR_AddCre_P = MyBase.Columns("LAR_AddCre_P")
            Me.dcLAC_AliqComune_P = MyBase.Columns("LAC_AliqComune_P")
            Me.dcLAC_AddDovuta_P = MyBase.Columns("LAC_AddDovuta_P")
            Me.dcLAC_AddTrattVers_P = MyBase.Columns("LAC_AddTrattVers_P")
            Me.dcLAC_EccImp_P = MyBase.Columns("LAC_EccImp_P")
            Me.dcLAC_EccImpF24_P = MyBase.Columns("LAC_EccImpF24_P")
            Me.dcLAC_AddTrattRimb_P = MyBase.Columns("LAC_AddTrattRimb_P")
            Me.dcLAC_AddDeb_P = MyBase.Columns("LAC_AddDeb_P")
            Me.dcLAC_AddCre_P = MyBase.Columns("LAC_AddCre_P")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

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
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New Global.System.Data.DataColumn("ChiavePadreCustom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New Global.System.Data.DataColumn("ChiaveCustom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcLII_ReddCompl_P = New Global.System.Data.DataColumn("LII_ReddCompl_P", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcLII_ReddCompl_P)
            Me.dcLII_DedAbPrinc_P = New Global.System.Data.DataColumn("LII_DedAbPrinc_P", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcLII_DedAbPrinc_P)
            Me.dcLII_OneriDed_P = New Global.System.Data.DataColumn("LII_OneriDed_P", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcLII_OneriDed_P)
            Me.dcLII_ReddImpon_P = New Global.System.Data.DataColumn("LII_ReddImpon_P", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcLII_ReddImpon_P)
            Me.dcLII_ImpLorda_P = New Global.System.Data.DataColumn("LII_ImpLorda_P", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcLII_ImpLorda_P)
            Me.dcLII_TotDetrCrImp_P = New Global.System.Data.DataColumn("LII_TotDetrCrImp_P", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcLII_TotDetrCrImp_P)
            Me.dcLII_ImpNetta_P = New Global.System.Data.DataColumn("LII_ImpNetta_P", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcLII_ImpNetta_P)
            Me.dcLII_CredImp_P = New Global.System.Data.DataColumn("LII_CredImp_P", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcLII_CredImp_P)
            Me.dcLII_RitTot_P = New Global.System.Data.DataColumn("LII_RitTot_P", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcLII_RitTot_P)
            Me.dcLII_Diff_P = New Global.System.Data.DataColumn("LII_Diff_P", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcLII_Diff_P)
            Me.dcLII_CrImprLavAut_P = New Global.System.Data.DataColumn("LII_CrImprLavAut_P", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcLII_CrImprLavAut_P)
            Me.dcLII_EccImp_P = New Global.System.Data.DataColumn("LII_EccImp_P", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcLII_EccImp_P)
            Me.dcLII_EccImpF24_P = New Global.System.Data.DataColumn("LII_EccImpF24_P", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcLII_EccImpF24_P)
            Me.dcLII_Acc_P = New Global.System.Data.DataColumn("LII_Acc_P", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcLII_Acc_P)
            Me.dcLII_ImpRimbBonus_P = New Global.System.Data.DataColumn("LII_ImpRimbBonus_P", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcLII_ImpRimbBonus_P)
            Me.dcLII_ImpDeb_P = New Global.System.Data.DataColumn("LII_ImpDeb_P", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcLII_ImpDeb_P)
            Me.dcLII_ImpCre_P = New Global.System.Data.DataColumn("LII_ImpCre_P", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcLII_ImpCre_P)
            Me.dcLAR_ReddImpon_P = New Global.System.Data.DataColumn("LAR_ReddImpon_P", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcLAR_ReddImpon_P)
            Me.dcLAR_AddDovuta_P = New Global.System.Data.DataColumn("LAR_AddDovuta_P", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcLAR_AddDovuta_P)
            Me.dcLAR_AddTrattVers_P = New Global.System.Data.DataColumn("LAR_AddTrattVers_P", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcLAR_AddTrattVers_P)
            Me.dcLAR_EccImp_P = New Global.System.Data.DataColumn("LAR_EccImp_P", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcLAR_EccImp_P)
            Me.dcLAR_EccImpF24_P = New Global.System.Data.DataColumn("LAR_EccImpF24_P", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcLAR_EccImpF24_P)
            Me.dcLAR_AddTrattRimb_P = New Global.System.Data.DataColumn("LAR_AddTrattRimb_P", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcLAR_AddTrattRimb_P)
            Me.dcLAR_AddDeb_P = New Global.System.Data.DataColumn("LAR_AddDeb_P", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcLAR_AddDeb_P)
            Me.dcLAR_AddCre_P = New Global.System.Data.DataColumn("LAR_AddCre_P", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcLAR_AddCre_P)
            Me.dcLAC_AliqComune_P = New Global.System.Data.DataColumn("LAC_AliqComune_P", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcLAC_AliqComune_P)
            Me.dcLAC_AddDovuta_P = New Global.System.Data.DataColumn("LAC_AddDovuta_P", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcLAC_AddDovuta_P)
            Me.dcLAC_AddTrattVers_P = New Global.System.Data.DataColumn("LAC_AddTrattVers_P", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcLAC_AddTrattVers_P)
            Me.dcLAC_EccImp_P = New Global.System.Data.DataColumn("LAC_EccImp_P", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcLAC_EccImp_P)
            Me.dcLAC_EccImpF24_P = New Global.System.Data.DataColumn("LAC_EccImpF24_P", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcLAC_EccImpF24_P)
            Me.dcLAC_AddTrattRimb_P = New Global.System.Data.DataColumn("LAC_AddTrattRimb_P", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcLAC_AddTrattRimb_P)
            Me.dcLAC_AddDeb_P = New Global.System.Data.DataColumn("LAC_AddDeb_P", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcLAC_AddDeb_P)
            Me.dcLAC_AddCre_P = New Global.System.Data.DataColumn("LAC_AddCre_P", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcLAC_AddCre_P)
            Me.dcSys_NumArc = New Global.System.Data.DataColumn("Sys_NumArc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_Identity = New Global.System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = false
            Me.dcSys_Identity.AutoIncrement = true
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New Global.System.Data.DataColumn("Sys_NumDic", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = false
            MyBase.Columns.Add(Me.dcSys_NumDic)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Uqc740_034", New Global.System.Data.DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc}, true))
        End Sub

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

        Public ReadOnly Property LII_ReddCompl_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLII_ReddCompl_P
            End Get
        End Property

        Public ReadOnly Property LII_DedAbPrinc_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLII_DedAbPrinc_P
            End Get
        End Property

        Public ReadOnly Property LII_OneriDed_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLII_OneriDed_P
            End Get
        End Property

        Public ReadOnly Property LII_ReddImpon_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLII_ReddImpon_P
            End Get
        End Property

        Public ReadOnly Property LII_ImpLorda_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLII_ImpLorda_P
            End Get
        End Property

        Public ReadOnly Property LII_TotDetrCrImp_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLII_TotDetrCrImp_P
            End Get
        End Property

        Public ReadOnly Property LII_ImpNetta_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLII_ImpNetta_P
            End Get
        End Property

        Public ReadOnly Property LII_CredImp_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLII_CredImp_P
            End Get
        End Property

        Public ReadOnly Property LII_RitTot_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLII_RitTot_P
            End Get
        End Property

        Public ReadOnly Property LII_Diff_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLII_Diff_P
            End Get
        End Property

        Public ReadOnly Property LII_CrImprLavAut_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLII_CrImprLavAut_P
            End Get
        End Property

        Public ReadOnly Property LII_EccImp_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLII_EccImp_P
            End Get
        End Property

        Public ReadOnly Property LII_EccImpF24_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLII_EccImpF24_P
            End Get
        End Property

        Public ReadOnly Property LII_Acc_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLII_Acc_P
            End Get
        End Property

        Public ReadOnly Property LII_ImpRimbBonus_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLII_ImpRimbBonus_P
            End Get
        End Property

        Public ReadOnly Property LII_ImpDeb_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLII_ImpDeb_P
            End Get
        End Property

        Public ReadOnly Property LII_ImpCre_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLII_ImpCre_P
            End Get
        End Property

        Public ReadOnly Property LAR_ReddImpon_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLAR_ReddImpon_P
            End Get
        End Property

        Public ReadOnly Property LAR_AddDovuta_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLAR_AddDovuta_P
            End Get
        End Property

        Public ReadOnly Property LAR_AddTrattVers_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLAR_AddTrattVers_P
            End Get
        End Property

        Public ReadOnly Property LAR_EccImp_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLAR_EccImp_P
            End Get
        End Property

        Public ReadOnly Property LAR_EccImpF24_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLAR_EccImpF24_P
            End Get
        End Property

        Public ReadOnly Property LAR_AddTrattRimb_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLAR_AddTrattRimb_P
            End Get
        End Property

        Public ReadOnly Property LAR_AddDeb_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLAR_AddDeb_P
            End Get
        End Property

        Public ReadOnly Property LAR_AddCre_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLAR_AddCre_P
            End Get
        End Property

        Public ReadOnly Property LAC_AliqComune_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLAC_AliqComune_P
            End Get
        End Property

        Public ReadOnly Property LAC_AddDovuta_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLAC_AddDovuta_P
            End Get
        End Property

        Public ReadOnly Property LAC_AddTrattVers_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLAC_AddTrattVers_P
            End Get
        End Property

        Public ReadOnly Property LAC_EccImp_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLAC_EccImp_P
            End Get
        End Property

        Public ReadOnly Property LAC_EccImpF24_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLAC_EccImpF24_P
            End Get
        End Property

        Public ReadOnly Property LAC_AddTrattRimb_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLAC_AddTrattRimb_P
            End Get
        End Property

        Public ReadOnly Property LAC_AddDeb_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLAC_AddDeb_P
            End Get
        End Property

        Public ReadOnly Property LAC_AddCre_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLAC_AddCre_P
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

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_034Row
            Get
                Return CType(Me.Rows(index),_740_034Row)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _740_034DataTable = CType(MyBase.Clone,_740_034DataTable)
            cln.InitVars
            Return cln
        End Function

        Public Function New_740_034Row() As _740_034Row
            Return CType(Me.NewRow,_740_034Row)
        End Function

        Public Sub Remove_740_034Row(ByVal row As _740_034Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_740_034Row(ByVal row As _740_034Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_034Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_740_034Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _740_034Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc}),_740_034Row)
        End Function
    End Class

    <Global.System.Diagnostics.DebuggerStepThrough()>   _
    Public Class _740_034Row
        Inherits DataRowBase

        Private dt740_034 As _740_034DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_034 = CType(Me.Table,_740_034DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Dim objValue = Me(Me.dt740_034.FLAGColumn)
                FLAG = Me.GetFieldString(objValue, Me.dt740_034.FLAGColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_034.FLAGColumn), objValue) Then Me(Me.dt740_034.FLAGColumn) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_034.FLAGColumn)
                Me.SetField(Of String)(objValue, Value, Me.dt740_034.FLAGColumn.ColumnName)
                Me(Me.dt740_034.FLAGColumn) = objValue
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Dim objValue = Me(Me.dt740_034.DatVarColumn)
                DatVar = Me.GetFieldString(objValue, Me.dt740_034.DatVarColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_034.DatVarColumn), objValue) Then Me(Me.dt740_034.DatVarColumn) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_034.DatVarColumn)
                Me.SetField(Of String)(objValue, Value, Me.dt740_034.DatVarColumn.ColumnName)
                Me(Me.dt740_034.DatVarColumn) = objValue
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Dim objValue = Me(Me.dt740_034.OraVarColumn)
                OraVar = Me.GetFieldString(objValue, Me.dt740_034.OraVarColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_034.OraVarColumn), objValue) Then Me(Me.dt740_034.OraVarColumn) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_034.OraVarColumn)
                Me.SetField(Of String)(objValue, Value, Me.dt740_034.OraVarColumn.ColumnName)
                Me(Me.dt740_034.OraVarColumn) = objValue
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Dim objValue = Me(Me.dt740_034.FlagEditColumn)
                FlagEdit = Me.GetFieldString(objValue, Me.dt740_034.FlagEditColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_034.FlagEditColumn), objValue) Then Me(Me.dt740_034.FlagEditColumn) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_034.FlagEditColumn)
                Me.SetField(Of String)(objValue, Value, Me.dt740_034.FlagEditColumn.ColumnName)
                Me(Me.dt740_034.FlagEditColumn) = objValue
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Dim objValue = Me(Me.dt740_034.ChiavePadreDicColumn)
                ChiavePadreDic = Me.GetFieldString(objValue, Me.dt740_034.ChiavePadreDicColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_034.ChiavePadreDicColumn), objValue) Then Me(Me.dt740_034.ChiavePadreDicColumn) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_034.ChiavePadreDicColumn)
                Me.SetField(Of String)(objValue, Value, Me.dt740_034.ChiavePadreDicColumn.ColumnName)
                Me(Me.dt740_034.ChiavePadreDicColumn) = objValue
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Dim objValue = Me(Me.dt740_034.ChiavePadreCustomColumn)
                ChiavePadreCustom = Me.GetFieldString(objValue, Me.dt740_034.ChiavePadreCustomColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_034.ChiavePadreCustomColumn), objValue) Then Me(Me.dt740_034.ChiavePadreCustomColumn) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_034.ChiavePadreCustomColumn)
                Me.SetField(Of String)(objValue, Value, Me.dt740_034.ChiavePadreCustomColumn.ColumnName)
                Me(Me.dt740_034.ChiavePadreCustomColumn) = objValue
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Dim objValue = Me(Me.dt740_034.ChiaveCustomColumn)
                ChiaveCustom = Me.GetFieldString(objValue, Me.dt740_034.ChiaveCustomColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_034.ChiaveCustomColumn), objValue) Then Me(Me.dt740_034.ChiaveCustomColumn) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_034.ChiaveCustomColumn)
                Me.SetField(Of String)(objValue, Value, Me.dt740_034.ChiaveCustomColumn.ColumnName)
                Me(Me.dt740_034.ChiaveCustomColumn) = objValue
            End Set
        End Property

        Public Property LII_ReddCompl_P() As Long
            Get
                Dim objValue = Me(Me.dt740_034.LII_ReddCompl_PColumn)
                LII_ReddCompl_P = Me.GetFieldlong(objValue, Me.dt740_034.LII_ReddCompl_PColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_034.LII_ReddCompl_PColumn), objValue) Then Me(Me.dt740_034.LII_ReddCompl_PColumn) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_034.LII_ReddCompl_PColumn)
                Me.SetField(Of Long)(objValue, Value, Me.dt740_034.LII_ReddCompl_PColumn.ColumnName)
                Me(Me.dt740_034.LII_ReddCompl_PColumn) = objValue
            End Set
        End Property

        Public ReadOnly Property LII_ReddCompl_P(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_034.LII_ReddCompl_PColumn)
                LII_ReddCompl_P = Me.GetFieldlong(objValue, Me.dt740_034.LII_ReddCompl_PColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_034.LII_ReddCompl_PColumn), objValue) Then Me(Me.dt740_034.LII_ReddCompl_PColumn) = objValue
            End Get
        End Property

        Public Property LII_DedAbPrinc_P() As Long
            Get
                Dim objValue = Me(Me.dt740_034.LII_DedAbPrinc_PColumn)
                LII_DedAbPrinc_P = Me.GetFieldlong(objValue, Me.dt740_034.LII_DedAbPrinc_PColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_034.LII_DedAbPrinc_PColumn), objValue) Then Me(Me.dt740_034.LII_DedAbPrinc_PColumn) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_034.LII_DedAbPrinc_PColumn)
                Me.SetField(Of Long)(objValue, Value, Me.dt740_034.LII_DedAbPrinc_PColumn.ColumnName)
                Me(Me.dt740_034.LII_DedAbPrinc_PColumn) = objValue
            End Set
        End Property

        Public ReadOnly Property LII_DedAbPrinc_P(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_034.LII_DedAbPrinc_PColumn)
                LII_DedAbPrinc_P = Me.GetFieldlong(objValue, Me.dt740_034.LII_DedAbPrinc_PColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_034.LII_DedAbPrinc_PColumn), objValue) Then Me(Me.dt740_034.LII_DedAbPrinc_PColumn) = objValue
            End Get
        End Property

        Public Property LII_OneriDed_P() As Long
            Get
                Dim objValue = Me(Me.dt740_034.LII_OneriDed_PColumn)
                LII_OneriDed_P = Me.GetFieldlong(objValue, Me.dt740_034.LII_OneriDed_PColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_034.LII_OneriDed_PColumn), objValue) Then Me(Me.dt740_034.LII_OneriDed_PColumn) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_034.LII_OneriDed_PColumn)
                Me.SetField(Of Long)(objValue, Value, Me.dt740_034.LII_OneriDed_PColumn.ColumnName)
                Me(Me.dt740_034.LII_OneriDed_PColumn) = objValue
            End Set
        End Property

        Public ReadOnly Property LII_OneriDed_P(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_034.LII_OneriDed_PColumn)
                LII_OneriDed_P = Me.GetFieldlong(objValue, Me.dt740_034.LII_OneriDed_PColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_034.LII_OneriDed_PColumn), objValue) Then Me(Me.dt740_034.LII_OneriDed_PColumn) = objValue
            End Get
        End Property

        Public Property LII_ReddImpon_P() As Long
            Get
                Dim objValue = Me(Me.dt740_034.LII_ReddImpon_PColumn)
                LII_ReddImpon_P = Me.GetFieldlong(objValue, Me.dt740_034.LII_ReddImpon_PColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_034.LII_ReddImpon_PColumn), objValue) Then Me(Me.dt740_034.LII_ReddImpon_PColumn) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_034.LII_ReddImpon_PColumn)
                Me.SetField(Of Long)(objValue, Value, Me.dt740_034.LII_ReddImpon_PColumn.ColumnName)
                Me(Me.dt740_034.LII_ReddImpon_PColumn) = objValue
            End Set
        End Property

        Public ReadOnly Property LII_ReddImpon_P(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_034.LII_ReddImpon_PColumn)
                LII_ReddImpon_P = Me.GetFieldlong(objValue, Me.dt740_034.LII_ReddImpon_PColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_034.LII_ReddImpon_PColumn), objValue) Then Me(Me.dt740_034.LII_ReddImpon_PColumn) = objValue
            End Get
        End Property

        Public Property LII_ImpLorda_P() As Long
            Get
                Dim objValue = Me(Me.dt740_034.LII_ImpLorda_PColumn)
                LII_ImpLorda_P = Me.GetFieldlong(objValue, Me.dt740_034.LII_ImpLorda_PColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_034.LII_ImpLorda_PColumn), objValue) Then Me(Me.dt740_034.LII_ImpLorda_PColumn) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_034.LII_ImpLorda_PColumn)
                Me.SetField(Of Long)(objValue, Value, Me.dt740_034.LII_ImpLorda_PColumn.ColumnName)
                Me(Me.dt740_034.LII_ImpLorda_PColumn) = objValue
            End Set
        End Property

        Public ReadOnly Property LII_ImpLorda_P(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_034.LII_ImpLorda_PColumn)
                LII_ImpLorda_P = Me.GetFieldlong(objValue, Me.dt740_034.LII_ImpLorda_PColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_034.LII_ImpLorda_PColumn), objValue) Then Me(Me.dt740_034.LII_ImpLorda_PColumn) = objValue
            End Get
        End Property

        Public Property LII_TotDetrCrImp_P() As Long
            Get
                Dim objValue = Me(Me.dt740_034.LII_TotDetrCrImp_PColumn)
                LII_TotDetrCrImp_P = Me.GetFieldlong(objValue, Me.dt740_034.LII_TotDetrCrImp_PColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_034.LII_TotDetrCrImp_PColumn), objValue) Then Me(Me.dt740_034.LII_TotDetrCrImp_PColumn) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_034.LII_TotDetrCrImp_PColumn)
                Me.SetField(Of Long)(objValue, Value, Me.dt740_034.LII_TotDetrCrImp_PColumn.ColumnName)
                Me(Me.dt740_034.LII_TotDetrCrImp_PColumn) = objValue
            End Set
        End Property

        Public ReadOnly Property LII_TotDetrCrImp_P(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_034.LII_TotDetrCrImp_PColumn)
                LII_TotDetrCrImp_P = Me.GetFieldlong(objValue, Me.dt740_034.LII_TotDetrCrImp_PColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_034.LII_TotDetrCrImp_PColumn), objValue) Then Me(Me.dt740_034.LII_TotDetrCrImp_PColumn) = objValue
            End Get
        End Property

        Public Property LII_ImpNetta_P() As Long
            Get
                Dim objValue = Me(Me.dt740_034.LII_ImpNetta_PColumn)
                LII_ImpNetta_P = Me.GetFieldlong(objValue, Me.dt740_034.LII_ImpNetta_PColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_034.LII_ImpNetta_PColumn), objValue) Then Me(Me.dt740_034.LII_ImpNetta_PColumn) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_034.LII_ImpNetta_PColumn)
                Me.SetField(Of Long)(objValue, Value, Me.dt740_034.LII_ImpNetta_PColumn.ColumnName)
                Me(Me.dt740_034.LII_ImpNetta_PColumn) = objValue
            End Set
        End Property

        Public ReadOnly Property LII_ImpNetta_P(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_034.LII_ImpNetta_PColumn)
                LII_ImpNetta_P = Me.GetFieldlong(objValue, Me.dt740_034.LII_ImpNetta_PColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_034.LII_ImpNetta_PColumn), objValue) Then Me(Me.dt740_034.LII_ImpNetta_PColumn) = objValue
            End Get
        End Property

        Public Property LII_CredImp_P() As Long
            Get
                Dim objValue = Me(Me.dt740_034.LII_CredImp_PColumn)
                LII_CredImp_P = Me.GetFieldlong(objValue, Me.dt740_034.LII_CredImp_PColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_034.LII_CredImp_PColumn), objValue) Then Me(Me.dt740_034.LII_CredImp_PColumn) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_034.LII_CredImp_PColumn)
                Me.SetField(Of Long)(objValue, Value, Me.dt740_034.LII_CredImp_PColumn.ColumnName)
                Me(Me.dt740_034.LII_CredImp_PColumn) = objValue
            End Set
        End Property

        Public ReadOnly Property LII_CredImp_P(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_034.LII_CredImp_PColumn)
                LII_CredImp_P = Me.GetFieldlong(objValue, Me.dt740_034.LII_CredImp_PColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_034.LII_CredImp_PColumn), objValue) Then Me(Me.dt740_034.LII_CredImp_PColumn) = objValue
            End Get
        End Property

        Public Property LII_RitTot_P() As Long
            Get
                Dim objValue = Me(Me.dt740_034.LII_RitTot_PColumn)
                LII_RitTot_P = Me.GetFieldlong(objValue, Me.dt740_034.LII_RitTot_PColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_034.LII_RitTot_PColumn), objValue) Then Me(Me.dt740_034.LII_RitTot_PColumn) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_034.LII_RitTot_PColumn)
                Me.SetField(Of Long)(objValue, Value, Me.dt740_034.LII_RitTot_PColumn.ColumnName)
                Me(Me.dt740_034.LII_RitTot_PColumn) = objValue
            End Set
        End Property

        Public ReadOnly Property LII_RitTot_P(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_034.LII_RitTot_PColumn)
                LII_RitTot_P = Me.GetFieldlong(objValue, Me.dt740_034.LII_RitTot_PColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_034.LII_RitTot_PColumn), objValue) Then Me(Me.dt740_034.LII_RitTot_PColumn) = objValue
            End Get
        End Property

        Public Property LII_Diff_P() As Long
            Get
                Dim objValue = Me(Me.dt740_034.LII_Diff_PColumn)
                LII_Diff_P = Me.GetFieldlong(objValue, Me.dt740_034.LII_Diff_PColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_034.LII_Diff_PColumn), objValue) Then Me(Me.dt740_034.LII_Diff_PColumn) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_034.LII_Diff_PColumn)
                Me.SetField(Of Long)(objValue, Value, Me.dt740_034.LII_Diff_PColumn.ColumnName)
                Me(Me.dt740_034.LII_Diff_PColumn) = objValue
            End Set
        End Property

        Public ReadOnly Property LII_Diff_P(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_034.LII_Diff_PColumn)
                LII_Diff_P = Me.GetFieldlong(objValue, Me.dt740_034.LII_Diff_PColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_034.LII_Diff_PColumn), objValue) Then Me(Me.dt740_034.LII_Diff_PColumn) = objValue
            End Get
        End Property

        Public Property LII_CrImprLavAut_P() As Long
            Get
                Dim objValue = Me(Me.dt740_034.LII_CrImprLavAut_PColumn)
                LII_CrImprLavAut_P = Me.GetFieldlong(objValue, Me.dt740_034.LII_CrImprLavAut_PColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_034.LII_CrImprLavAut_PColumn), objValue) Then Me(Me.dt740_034.LII_CrImprLavAut_PColumn) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_034.LII_CrImprLavAut_PColumn)
                Me.SetField(Of Long)(objValue, Value, Me.dt740_034.LII_CrImprLavAut_PColumn.ColumnName)
                Me(Me.dt740_034.LII_CrImprLavAut_PColumn) = objValue
            End Set
        End Property

        Public ReadOnly Property LII_CrImprLavAut_P(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_034.LII_CrImprLavAut_PColumn)
                LII_CrImprLavAut_P = Me.GetFieldlong(objValue, Me.dt740_034.LII_CrImprLavAut_PColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_034.LII_CrImprLavAut_PColumn), objValue) Then Me(Me.dt740_034.LII_CrImprLavAut_PColumn) = objValue
            End Get
        End Property

        Public Property LII_EccImp_P() As Long
            Get
                Dim objValue = Me(Me.dt740_034.LII_EccImp_PColumn)
                LII_EccImp_P = Me.GetFieldlong(objValue, Me.dt740_034.LII_EccImp_PColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_034.LII_EccImp_PColumn), objValue) Then Me(Me.dt740_034.LII_EccImp_PColumn) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_034.LII_EccImp_PColumn)
                Me.SetField(Of Long)(objValue, Value, Me.dt740_034.LII_EccImp_PColumn.ColumnName)
                Me(Me.dt740_034.LII_EccImp_PColumn) = objValue
            End Set
        End Property

        Public ReadOnly Property LII_EccImp_P(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_034.LII_EccImp_PColumn)
                LII_EccImp_P = Me.GetFieldlong(objValue, Me.dt740_034.LII_EccImp_PColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_034.LII_EccImp_PColumn), objValue) Then Me(Me.dt740_034.LII_EccImp_PColumn) = objValue
            End Get
        End Property

        Public Property LII_EccImpF24_P() As Long
            Get
                Dim objValue = Me(Me.dt740_034.LII_EccImpF24_PColumn)
                LII_EccImpF24_P = Me.GetFieldlong(objValue, Me.dt740_034.LII_EccImpF24_PColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_034.LII_EccImpF24_PColumn), objValue) Then Me(Me.dt740_034.LII_EccImpF24_PColumn) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_034.LII_EccImpF24_PColumn)
                Me.SetField(Of Long)(objValue, Value, Me.dt740_034.LII_EccImpF24_PColumn.ColumnName)
                Me(Me.dt740_034.LII_EccImpF24_PColumn) = objValue
            End Set
        End Property

        Public ReadOnly Property LII_EccImpF24_P(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_034.LII_EccImpF24_PColumn)
                LII_EccImpF24_P = Me.GetFieldlong(objValue, Me.dt740_034.LII_EccImpF24_PColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_034.LII_EccImpF24_PColumn), objValue) Then Me(Me.dt740_034.LII_EccImpF24_PColumn) = objValue
            End Get
        End Property

        Public Property LII_Acc_P() As Long
            Get
                Dim objValue = Me(Me.dt740_034.LII_Acc_PColumn)
                LII_Acc_P = Me.GetFieldlong(objValue, Me.dt740_034.LII_Acc_PColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_034.LII_Acc_PColumn), objValue) Then Me(Me.dt740_034.LII_Acc_PColumn) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_034.LII_Acc_PColumn)
                Me.SetField(Of Long)(objValue, Value, Me.dt740_034.LII_Acc_PColumn.ColumnName)
                Me(Me.dt740_034.LII_Acc_PColumn) = objValue
            End Set
        End Property

        Public ReadOnly Property LII_Acc_P(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_034.LII_Acc_PColumn)
                LII_Acc_P = Me.GetFieldlong(objValue, Me.dt740_034.LII_Acc_PColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_034.LII_Acc_PColumn), objValue) Then Me(Me.dt740_034.LII_Acc_PColumn) = objValue
            End Get
        End Property

        Public Property LII_ImpRimbBonus_P() As Long
            Get
                Dim objValue = Me(Me.dt740_034.LII_ImpRimbBonus_PColumn)
                LII_ImpRimbBonus_P = Me.GetFieldlong(objValue, Me.dt740_034.LII_ImpRimbBonus_PColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_034.LII_ImpRimbBonus_PColumn), objValue) Then Me(Me.dt740_034.LII_ImpRimbBonus_PColumn) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_034.LII_ImpRimbBonus_PColumn)
                Me.SetField(Of Long)(objValue, Value, Me.dt740_034.LII_ImpRimbBonus_PColumn.ColumnName)
                Me(Me.dt740_034.LII_ImpRimbBonus_PColumn) = objValue
            End Set
        End Property

        Public ReadOnly Property LII_ImpRimbBonus_P(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_034.LII_ImpRimbBonus_PColumn)
                LII_ImpRimbBonus_P = Me.GetFieldlong(objValue, Me.dt740_034.LII_ImpRimbBonus_PColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_034.LII_ImpRimbBonus_PColumn), objValue) Then Me(Me.dt740_034.LII_ImpRimbBonus_PColumn) = objValue
            End Get
        End Property

        Public Property LII_ImpDeb_P() As Long
            Get
                Dim objValue = Me(Me.dt740_034.LII_ImpDeb_PColumn)
                LII_ImpDeb_P = Me.GetFieldlong(objValue, Me.dt740_034.LII_ImpDeb_PColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_034.LII_ImpDeb_PColumn), objValue) Then Me(Me.dt740_034.LII_ImpDeb_PColumn) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_034.LII_ImpDeb_PColumn)
                Me.SetField(Of Long)(objValue, Value, Me.dt740_034.LII_ImpDeb_PColumn.ColumnName)
                Me(Me.dt740_034.LII_ImpDeb_PColumn) = objValue
            End Set
        End Property

        Public ReadOnly Property LII_ImpDeb_P(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_034.LII_ImpDeb_PColumn)
                LII_ImpDeb_P = Me.GetFieldlong(objValue, Me.dt740_034.LII_ImpDeb_PColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_034.LII_ImpDeb_PColumn), objValue) Then Me(Me.dt740_034.LII_ImpDeb_PColumn) = objValue
            End Get
        End Property

        Public Property LII_ImpCre_P() As Long
            Get
                Dim objValue = Me(Me.dt740_034.LII_ImpCre_PColumn)
                LII_ImpCre_P = Me.GetFieldlong(objValue, Me.dt740_034.LII_ImpCre_PColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_034.LII_ImpCre_PColumn), objValue) Then Me(Me.dt740_034.LII_ImpCre_PColumn) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_034.LII_ImpCre_PColumn)
                Me.SetField(Of Long)(objValue, Value, Me.dt740_034.LII_ImpCre_PColumn.ColumnName)
                Me(Me.dt740_034.LII_ImpCre_PColumn) = objValue
            End Set
        End Property

        Public ReadOnly Property LII_ImpCre_P(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_034.LII_ImpCre_PColumn)
                LII_ImpCre_P = Me.GetFieldlong(objValue, Me.dt740_034.LII_ImpCre_PColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_034.LII_ImpCre_PColumn), objValue) Then Me(Me.dt740_034.LII_ImpCre_PColumn) = objValue
            End Get
        End Property

        Public Property LAR_ReddImpon_P() As Long
            Get
                Dim objValue = Me(Me.dt740_034.LAR_ReddImpon_PColumn)
                LAR_ReddImpon_P = Me.GetFieldlong(objValue, Me.dt740_034.LAR_ReddImpon_PColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_034.LAR_ReddImpon_PColumn), objValue) Then Me(Me.dt740_034.LAR_ReddImpon_PColumn) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_034.LAR_ReddImpon_PColumn)
                Me.SetField(Of Long)(objValue, Value, Me.dt740_034.LAR_ReddImpon_PColumn.ColumnName)
                Me(Me.dt740_034.LAR_ReddImpon_PColumn) = objValue
            End Set
        End Property

        Public ReadOnly Property LAR_ReddImpon_P(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_034.LAR_ReddImpon_PColumn)
                LAR_ReddImpon_P = Me.GetFieldlong(objValue, Me.dt740_034.LAR_ReddImpon_PColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_034.LAR_ReddImpon_PColumn), objValue) Then Me(Me.dt740_034.LAR_ReddImpon_PColumn) = objValue
            End Get
        End Property

        Public Property LAR_AddDovuta_P() As Long
            Get
                Dim objValue = Me(Me.dt740_034.LAR_AddDovuta_PColumn)
                LAR_AddDovuta_P = Me.GetFieldlong(objValue, Me.dt740_034.LAR_AddDovuta_PColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_034.LAR_AddDovuta_PColumn), objValue) Then Me(Me.dt740_034.LAR_AddDovuta_PColumn) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_034.LAR_AddDovuta_PColumn)
                Me.SetField(Of Long)(objValue, Value, Me.dt740_034.LAR_AddDovuta_PColumn.ColumnName)
                Me(Me.dt740_034.LAR_AddDovuta_PColumn) = objValue
            End Set
        End Property

        Public ReadOnly Property LAR_AddDovuta_P(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_034.LAR_AddDovuta_PColumn)
                LAR_AddDovuta_P = Me.GetFieldlong(objValue, Me.dt740_034.LAR_AddDovuta_PColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_034.LAR_AddDovuta_PColumn), objValue) Then Me(Me.dt740_034.LAR_AddDovuta_PColumn) = objValue
            End Get
        End Property

        Public Property LAR_AddTrattVers_P() As Long
            Get
                Dim objValue = Me(Me.dt740_034.LAR_AddTrattVers_PColumn)
                LAR_AddTrattVers_P = Me.GetFieldlong(objValue, Me.dt740_034.LAR_AddTrattVers_PColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_034.LAR_AddTrattVers_PColumn), objValue) Then Me(Me.dt740_034.LAR_AddTrattVers_PColumn) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_034.LAR_AddTrattVers_PColumn)
                Me.SetField(Of Long)(objValue, Value, Me.dt740_034.LAR_AddTrattVers_PColumn.ColumnName)
                Me(Me.dt740_034.LAR_AddTrattVers_PColumn) = objValue
            End Set
        End Property

        Public ReadOnly Property LAR_AddTrattVers_P(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_034.LAR_AddTrattVers_PColumn)
                LAR_AddTrattVers_P = Me.GetFieldlong(objValue, Me.dt740_034.LAR_AddTrattVers_PColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_034.LAR_AddTrattVers_PColumn), objValue) Then Me(Me.dt740_034.LAR_AddTrattVers_PColumn) = objValue
            End Get
        End Property

        Public Property LAR_EccImp_P() As Long
            Get
                Dim objValue = Me(Me.dt740_034.LAR_EccImp_PColumn)
                LAR_EccImp_P = Me.GetFieldlong(objValue, Me.dt740_034.LAR_EccImp_PColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_034.LAR_EccImp_PColumn), objValue) Then Me(Me.dt740_034.LAR_EccImp_PColumn) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_034.LAR_EccImp_PColumn)
                Me.SetField(Of Long)(objValue, Value, Me.dt740_034.LAR_EccImp_PColumn.ColumnName)
                Me(Me.dt740_034.LAR_EccImp_PColumn) = objValue
            End Set
        End Property

        Public ReadOnly Property LAR_EccImp_P(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_034.LAR_EccImp_PColumn)
                LAR_EccImp_P = Me.GetFieldlong(objValue, Me.dt740_034.LAR_EccImp_PColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_034.LAR_EccImp_PColumn), objValue) Then Me(Me.dt740_034.LAR_EccImp_PColumn) = objValue
            End Get
        End Property

        Public Property LAR_EccImpF24_P() As Long
            Get
                Dim objValue = Me(Me.dt740_034.LAR_EccImpF24_PColumn)
                LAR_EccImpF24_P = Me.GetFieldlong(objValue, Me.dt740_034.LAR_EccImpF24_PColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_034.LAR_EccImpF24_PColumn), objValue) Then Me(Me.dt740_034.LAR_EccImpF24_PColumn) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_034.LAR_EccImpF24_PColumn)
                Me.SetField(Of Long)(objValue, Value, Me.dt740_034.LAR_EccImpF24_PColumn.ColumnName)
                Me(Me.dt740_034.LAR_EccImpF24_PColumn) = objValue
            End Set
        End Property

        Public ReadOnly Property LAR_EccImpF24_P(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_034.LAR_EccImpF24_PColumn)
                LAR_EccImpF24_P = Me.GetFieldlong(objValue, Me.dt740_034.LAR_EccImpF24_PColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_034.LAR_EccImpF24_PColumn), objValue) Then Me(Me.dt740_034.LAR_EccImpF24_PColumn) = objValue
            End Get
        End Property

        Public Property LAR_AddTrattRimb_P() As Long
            Get
                Dim objValue = Me(Me.dt740_034.LAR_AddTrattRimb_PColumn)
                LAR_AddTrattRimb_P = Me.GetFieldlong(objValue, Me.dt740_034.LAR_AddTrattRimb_PColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_034.LAR_AddTrattRimb_PColumn), objValue) Then Me(Me.dt740_034.LAR_AddTrattRimb_PColumn) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_034.LAR_AddTrattRimb_PColumn)
                Me.SetField(Of Long)(objValue, Value, Me.dt740_034.LAR_AddTrattRimb_PColumn.ColumnName)
                Me(Me.dt740_034.LAR_AddTrattRimb_PColumn) = objValue
            End Set
        End Property

        Public ReadOnly Property LAR_AddTrattRimb_P(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_034.LAR_AddTrattRimb_PColumn)
                LAR_AddTrattRimb_P = Me.GetFieldlong(objValue, Me.dt740_034.LAR_AddTrattRimb_PColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_034.LAR_AddTrattRimb_PColumn), objValue) Then Me(Me.dt740_034.LAR_AddTrattRimb_PColumn) = objValue
            End Get
        End Property

        Public Property LAR_AddDeb_P() As Long
            Get
                Dim objValue = Me(Me.dt740_034.LAR_AddDeb_PColumn)
                LAR_AddDeb_P = Me.GetFieldlong(objValue, Me.dt740_034.LAR_AddDeb_PColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_034.LAR_AddDeb_PColumn), objValue) Then Me(Me.dt740_034.LAR_AddDeb_PColumn) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_034.LAR_AddDeb_PColumn)
                Me.SetField(Of Long)(objValue, Value, Me.dt740_034.LAR_AddDeb_PColumn.ColumnName)
                Me(Me.dt740_034.LAR_AddDeb_PColumn) = objValue
            End Set
        End Property

        Public ReadOnly Property LAR_AddDeb_P(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_034.LAR_AddDeb_PColumn)
                LAR_AddDeb_P = Me.GetFieldlong(objValue, Me.dt740_034.LAR_AddDeb_PColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_034.LAR_AddDeb_PColumn), objValue) Then Me(Me.dt740_034.LAR_AddDeb_PColumn) = objValue
            End Get
        End Property

        Public Property LAR_AddCre_P() As Long
            Get
                Dim objValue = Me(Me.dt740_034.LAR_AddCre_PColumn)
                LAR_AddCre_P = Me.GetFieldlong(objValue, Me.dt740_034.LAR_AddCre_PColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_034.LAR_AddCre_PColumn), objValue) Then Me(Me.dt740_034.LAR_AddCre_PColumn) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_034.LAR_AddCre_PColumn)
                Me.SetField(Of Long)(objValue, Value, Me.dt740_034.LAR_AddCre_PColumn.ColumnName)
                Me(Me.dt740_034.LAR_AddCre_PColumn) = objValue
            End Set
        End Property

        Public ReadOnly Property LAR_AddCre_P(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_034.LAR_AddCre_PColumn)
                LAR_AddCre_P = Me.GetFieldlong(objValue, Me.dt740_034.LAR_AddCre_PColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_034.LAR_AddCre_PColumn), objValue) Then Me(Me.dt740_034.LAR_AddCre_PColumn) = objValue
            End Get
        End Property

        Public Property LAC_AliqComune_P() As Decimal
            Get
                Dim objValue = Me(Me.dt740_034.LAC_AliqComune_PColumn)
                LAC_AliqComune_P = Me.GetFieldDec(objValue, Me.dt740_034.LAC_AliqComune_PColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_034.LAC_AliqComune_PColumn), objValue) Then Me(Me.dt740_034.LAC_AliqComune_PColumn) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_034.LAC_AliqComune_PColumn)
                Me.SetField(Of Decimal)(objValue, Value, Me.dt740_034.LAC_AliqComune_PColumn.ColumnName)
                Me(Me.dt740_034.LAC_AliqComune_PColumn) = objValue
            End Set
        End Property

        Public ReadOnly Property LAC_AliqComune_P(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objValue = Me(Me.dt740_034.LAC_AliqComune_PColumn)
                LAC_AliqComune_P = Me.GetFieldDec(objValue, Me.dt740_034.LAC_AliqComune_PColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_034.LAC_AliqComune_PColumn), objValue) Then Me(Me.dt740_034.LAC_AliqComune_PColumn) = objValue
            End Get
        End Property

        Public Property LAC_AddDovuta_P() As Long
            Get
                Dim objValue = Me(Me.dt740_034.LAC_AddDovuta_PColumn)
                LAC_AddDovuta_P = Me.GetFieldlong(objValue, Me.dt740_034.LAC_AddDovuta_PColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_034.LAC_AddDovuta_PColumn), objValue) Then Me(Me.dt740_034.LAC_AddDovuta_PColumn) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_034.LAC_AddDovuta_PColumn)
                Me.SetField(Of Long)(objValue, Value, Me.dt740_034.LAC_AddDovuta_PColumn.ColumnName)
                Me(Me.dt740_034.LAC_AddDovuta_PColumn) = objValue
            End Set
        End Property

        Public ReadOnly Property LAC_AddDovuta_P(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_034.LAC_AddDovuta_PColumn)
                LAC_AddDovuta_P = Me.GetFieldlong(objValue, Me.dt740_034.LAC_AddDovuta_PColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_034.LAC_AddDovuta_PColumn), objValue) Then Me(Me.dt740_034.LAC_AddDovuta_PColumn) = objValue
            End Get
        End Property

        Public Property LAC_AddTrattVers_P() As Long
            Get
                Dim objValue = Me(Me.dt740_034.LAC_AddTrattVers_PColumn)
                LAC_AddTrattVers_P = Me.GetFieldlong(objValue, Me.dt740_034.LAC_AddTrattVers_PColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_034.LAC_AddTrattVers_PColumn), objValue) Then Me(Me.dt740_034.LAC_AddTrattVers_PColumn) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_034.LAC_AddTrattVers_PColumn)
                Me.SetField(Of Long)(objValue, Value, Me.dt740_034.LAC_AddTrattVers_PColumn.ColumnName)
                Me(Me.dt740_034.LAC_AddTrattVers_PColumn) = objValue
            End Set
        End Property

        Public ReadOnly Property LAC_AddTrattVers_P(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_034.LAC_AddTrattVers_PColumn)
                LAC_AddTrattVers_P = Me.GetFieldlong(objValue, Me.dt740_034.LAC_AddTrattVers_PColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_034.LAC_AddTrattVers_PColumn), objValue) Then Me(Me.dt740_034.LAC_AddTrattVers_PColumn) = objValue
            End Get
        End Property

        Public Property LAC_EccImp_P() As Long
            Get
                Dim objValue = Me(Me.dt740_034.LAC_EccImp_PColumn)
                LAC_EccImp_P = Me.GetFieldlong(objValue, Me.dt740_034.LAC_EccImp_PColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_034.LAC_EccImp_PColumn), objValue) Then Me(Me.dt740_034.LAC_EccImp_PColumn) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_034.LAC_EccImp_PColumn)
                Me.SetField(Of Long)(objValue, Value, Me.dt740_034.LAC_EccImp_PColumn.ColumnName)
                Me(Me.dt740_034.LAC_EccImp_PColumn) = objValue
            End Set
        End Property

        Public ReadOnly Property LAC_EccImp_P(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_034.LAC_EccImp_PColumn)
                LAC_EccImp_P = Me.GetFieldlong(objValue, Me.dt740_034.LAC_EccImp_PColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_034.LAC_EccImp_PColumn), objValue) Then Me(Me.dt740_034.LAC_EccImp_PColumn) = objValue
            End Get
        End Property

        Public Property LAC_EccImpF24_P() As Long
            Get
                Dim objValue = Me(Me.dt740_034.LAC_EccImpF24_PColumn)
                LAC_EccImpF24_P = Me.GetFieldlong(objValue, Me.dt740_034.LAC_EccImpF24_PColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_034.LAC_EccImpF24_PColumn), objValue) Then Me(Me.dt740_034.LAC_EccImpF24_PColumn) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_034.LAC_EccImpF24_PColumn)
                Me.SetField(Of Long)(objValue, Value, Me.dt740_034.LAC_EccImpF24_PColumn.ColumnName)
                Me(Me.dt740_034.LAC_EccImpF24_PColumn) = objValue
            End Set
        End Property

        Public ReadOnly Property LAC_EccImpF24_P(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_034.LAC_EccImpF24_PColumn)
                LAC_EccImpF24_P = Me.GetFieldlong(objValue, Me.dt740_034.LAC_EccImpF24_PColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_034.LAC_EccImpF24_PColumn), objValue) Then Me(Me.dt740_034.LAC_EccImpF24_PColumn) = objValue
            End Get
        End Property

        Public Property LAC_AddTrattRimb_P() As Long
            Get
                Dim objValue = Me(Me.dt740_034.LAC_AddTrattRimb_PColumn)
                LAC_AddTrattRimb_P = Me.GetFieldlong(objValue, Me.dt740_034.LAC_AddTrattRimb_PColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_034.LAC_AddTrattRimb_PColumn), objValue) Then Me(Me.dt740_034.LAC_AddTrattRimb_PColumn) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_034.LAC_AddTrattRimb_PColumn)
                Me.SetField(Of Long)(objValue, Value, Me.dt740_034.LAC_AddTrattRimb_PColumn.ColumnName)
                Me(Me.dt740_034.LAC_AddTrattRimb_PColumn) = objValue
            End Set
        End Property

        Public ReadOnly Property LAC_AddTrattRimb_P(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_034.LAC_AddTrattRimb_PColumn)
                LAC_AddTrattRimb_P = Me.GetFieldlong(objValue, Me.dt740_034.LAC_AddTrattRimb_PColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_034.LAC_AddTrattRimb_PColumn), objValue) Then Me(Me.dt740_034.LAC_AddTrattRimb_PColumn) = objValue
            End Get
        End Property

        Public Property LAC_AddDeb_P() As Long
            Get
                Dim objValue = Me(Me.dt740_034.LAC_AddDeb_PColumn)
                LAC_AddDeb_P = Me.GetFieldlong(objValue, Me.dt740_034.LAC_AddDeb_PColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_034.LAC_AddDeb_PColumn), objValue) Then Me(Me.dt740_034.LAC_AddDeb_PColumn) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_034.LAC_AddDeb_PColumn)
                Me.SetField(Of Long)(objValue, Value, Me.dt740_034.LAC_AddDeb_PColumn.ColumnName)
                Me(Me.dt740_034.LAC_AddDeb_PColumn) = objValue
            End Set
        End Property

        Public ReadOnly Property LAC_AddDeb_P(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_034.LAC_AddDeb_PColumn)
                LAC_AddDeb_P = Me.GetFieldlong(objValue, Me.dt740_034.LAC_AddDeb_PColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_034.LAC_AddDeb_PColumn), objValue) Then Me(Me.dt740_034.LAC_AddDeb_PColumn) = objValue
            End Get
        End Property

        Public Property LAC_AddCre_P() As Long
            Get
                Dim objValue = Me(Me.dt740_034.LAC_AddCre_PColumn)
                LAC_AddCre_P = Me.GetFieldlong(objValue, Me.dt740_034.LAC_AddCre_PColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_034.LAC_AddCre_PColumn), objValue) Then Me(Me.dt740_034.LAC_AddCre_PColumn) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_034.LAC_AddCre_PColumn)
                Me.SetField(Of Long)(objValue, Value, Me.dt740_034.LAC_AddCre_PColumn.ColumnName)
                Me(Me.dt740_034.LAC_AddCre_PColumn) = objValue
            End Set
        End Property

        Public ReadOnly Property LAC_AddCre_P(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_034.LAC_AddCre_PColumn)
                LAC_AddCre_P = Me.GetFieldlong(objValue, Me.dt740_034.LAC_AddCre_PColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_034.LAC_AddCre_PColumn), objValue) Then Me(Me.dt740_034.LAC_AddCre_PColumn) = objValue
            End Get
        End Property

        Public Property Sys_NumArc() As String
            Get
                Dim objValue = Me(Me.dt740_034.Sys_NumArcColumn)
                Sys_NumArc = Me.GetFieldString(objValue, Me.dt740_034.Sys_NumArcColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_034.Sys_NumArcColumn), objValue) Then Me(Me.dt740_034.Sys_NumArcColumn) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_034.Sys_NumArcColumn)
                Me.SetField(Of String)(objValue, Value, Me.dt740_034.Sys_NumArcColumn.ColumnName)
                Me(Me.dt740_034.Sys_NumArcColumn) = objValue
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Dim objValue = Me(Me.dt740_034.Sys_IdentityColumn)
                Sys_Identity = Me.GetFieldInt(objValue, Me.dt740_034.Sys_IdentityColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_034.Sys_IdentityColumn), objValue) Then Me(Me.dt740_034.Sys_IdentityColumn) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_034.Sys_IdentityColumn)
                Me.SetField(Of Integer)(objValue, Value, Me.dt740_034.Sys_IdentityColumn.ColumnName)
                Me(Me.dt740_034.Sys_IdentityColumn) = objValue
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Dim objValue = Me(Me.dt740_034.Sys_NumDicColumn)
                Sys_NumDic = Me.GetFieldInt(objValue, Me.dt740_034.Sys_NumDicColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_034.Sys_NumDicColumn), objValue) Then Me(Me.dt740_034.Sys_NumDicColumn) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_034.Sys_NumDicColumn)
                Me.SetField(Of Integer)(objValue, Value, Me.dt740_034.Sys_NumDicColumn.ColumnName)
                Me(Me.dt740_034.Sys_NumDicColumn) = objValue
            End Set
        End Property
    End Class

End Class
