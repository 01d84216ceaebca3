Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization
Imports System.Xml
Imports System.IO
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_160
    Inherits Framework.Base.Serv_DefBase.DataSetBase

    Private dt740_160 As _740_160DataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()

        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
            If Not (ds.Tables("740_160") Is Nothing) Then
                Me.Tables.Add(New _740_160DataTable(ds.Tables("740_160")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        Me.GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()
        Me.dt740_160 = CType(Me.Tables("740_160"), _740_160DataTable)
        If (Not (Me.dt740_160) Is Nothing) Then
            Me.dt740_160.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds740_160"
        Me.EnforceConstraints = True
        dt740_160 = New _740_160DataTable()
        Me.Tables.Add(dt740_160)
    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(ByVal objtype As Type) As Framework.Base.Serv_DefBase.DataTableBase
        Dim dt As DataTable
        For Each dt In Me.Tables
            If Object.Equals(dt.GetType(), objtype) Then Return CType(dt, DataTableBase)
        Next
        Return Nothing
    End Function


    Public ReadOnly Property _740_160() As _740_160DataTable
        Get
            Return Me.dt740_160
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_160 = CType(MyBase.Clone, ds740_160)
        cln.InitVars()
        Return cln
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_160DataTable
        Inherits Framework.Base.Serv_DefBase.DataTableBase
        Implements IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCessazioneCPB As DataColumn
        Private dcDecadenzaCPB As DataColumn
        Private dcLM21c1 As DataColumn
        Private dcLM21c2 As DataColumn
        Private dcLM21c3 As DataColumn
        Private dcLM21c4 As DataColumn
        Private dcLM22c1 As DataColumn
        Private dcLM22c2 As DataColumn
        Private dcLM22c3 As DataColumn
        Private dcLM22c4 As DataColumn
        Private dcLM22c5 As DataColumn
        Private dcLM22LavAutImp As DataColumn
        Private dcLM22Casi As DataColumn
        Private dcLM23c1 As DataColumn
        Private dcLM23c2 As DataColumn
        Private dcLM23c3 As DataColumn
        Private dcLM23c4 As DataColumn
        Private dcLM23c5 As DataColumn
        Private dcLM23LavAutImp As DataColumn
        Private dcLM23Casi As DataColumn
        Private dcLM24c1 As DataColumn
        Private dcLM24c2 As DataColumn
        Private dcLM24c3 As DataColumn
        Private dcLM24c4 As DataColumn
        Private dcLM24c5 As DataColumn
        Private dcLM24LavAutImp As DataColumn
        Private dcLM24Casi As DataColumn
        Private dcLM25c1 As DataColumn
        Private dcLM25c2 As DataColumn
        Private dcLM25c3 As DataColumn
        Private dcLM25c4 As DataColumn
        Private dcLM25c5 As DataColumn
        Private dcLM25LavAutImp As DataColumn
        Private dcLM25Casi As DataColumn
        Private dcLM26c1 As DataColumn
        Private dcLM26c2 As DataColumn
        Private dcLM26c3 As DataColumn
        Private dcLM26c4 As DataColumn
        Private dcLM26c5 As DataColumn
        Private dcLM26LavAutImp As DataColumn
        Private dcLM26Casi As DataColumn
        Private dcLM27c1 As DataColumn
        Private dcLM27c2 As DataColumn
        Private dcLM27c3 As DataColumn
        Private dcLM27c4 As DataColumn
        Private dcLM27c5 As DataColumn
        Private dcLM27LavAutImp As DataColumn
        Private dcLM27Casi As DataColumn
        Private dcLM34c1 As DataColumn
        Private dcLM34c2 As DataColumn
        Private dcLM34c3 As DataColumn
        Private dcLM35c1 As DataColumn
        Private dcLM35c2 As DataColumn
        Private dcLM36 As DataColumn
        Private dcLM37c1 As DataColumn
        Private dcLM37c2 As DataColumn
        Private dcLM37c3 As DataColumn
        Private dcLM37c4 As DataColumn
        Private dcLM37c5 As DataColumn
        Private dcLM38 As DataColumn
        Private dcLM39c1 As DataColumn
        Private dcLM39 As DataColumn
        Private dcImpresa_II As DataColumn
        Private dcAutonomo_II As DataColumn
        Private dcImpFamBar_II As DataColumn
        Private dcLM22Categ As DataColumn
        Private dcLM23Categ As DataColumn
        Private dcLM24Categ As DataColumn
        Private dcLM25Categ As DataColumn
        Private dcLM26Categ As DataColumn
        Private dcLM27Categ As DataColumn
        Private dcLM35_AltContr As DataColumn
        Private dcLM35_CalcContrIVS As DataColumn
        Private dcLM35_ContrIVS As DataColumn
        Private dcLM37c3Flag As DataColumn
        Private dcLM37c4Flag As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        Friend Sub New()
            MyBase.New("740_160")
            InitClass()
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
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcCessazioneCPB = MyBase.Columns("CessazioneCPB")
            Me.dcDecadenzaCPB = MyBase.Columns("DecadenzaCPB")
            Me.dcLM21c1 = MyBase.Columns("LM21c1")
            Me.dcLM21c2 = MyBase.Columns("LM21c2")
            Me.dcLM21c3 = MyBase.Columns("LM21c3")
            Me.dcLM21c4 = MyBase.Columns("LM21c4")
            Me.dcLM22c1 = MyBase.Columns("LM22c1")
            Me.dcLM22c2 = MyBase.Columns("LM22c2")
            Me.dcLM22c3 = MyBase.Columns("LM22c3")
            Me.dcLM22c4 = MyBase.Columns("LM22c4")
            Me.dcLM22c5 = MyBase.Columns("LM22c5")
            Me.dcLM22LavAutImp = MyBase.Columns("LM22LavAutImp")
            Me.dcLM22Casi = MyBase.Columns("LM22Casi")
            Me.dcLM23c1 = MyBase.Columns("LM23c1")
            Me.dcLM23c2 = MyBase.Columns("LM23c2")
            Me.dcLM23c3 = MyBase.Columns("LM23c3")
            Me.dcLM23c4 = MyBase.Columns("LM23c4")
            Me.dcLM23c5 = MyBase.Columns("LM23c5")
            Me.dcLM23LavAutImp = MyBase.Columns("LM23LavAutImp")
            Me.dcLM23Casi = MyBase.Columns("LM23Casi")
            Me.dcLM24c1 = MyBase.Columns("LM24c1")
            Me.dcLM24c2 = MyBase.Columns("LM24c2")
            Me.dcLM24c3 = MyBase.Columns("LM24c3")
            Me.dcLM24c4 = MyBase.Columns("LM24c4")
            Me.dcLM24c5 = MyBase.Columns("LM24c5")
            Me.dcLM24LavAutImp = MyBase.Columns("LM24LavAutImp")
            Me.dcLM24Casi = MyBase.Columns("LM24Casi")
            Me.dcLM25c1 = MyBase.Columns("LM25c1")
            Me.dcLM25c2 = MyBase.Columns("LM25c2")
            Me.dcLM25c3 = MyBase.Columns("LM25c3")
            Me.dcLM25c4 = MyBase.Columns("LM25c4")
            Me.dcLM25c5 = MyBase.Columns("LM25c5")
            Me.dcLM25LavAutImp = MyBase.Columns("LM25LavAutImp")
            Me.dcLM25Casi = MyBase.Columns("LM25Casi")
            Me.dcLM26c1 = MyBase.Columns("LM26c1")
            Me.dcLM26c2 = MyBase.Columns("LM26c2")
            Me.dcLM26c3 = MyBase.Columns("LM26c3")
            Me.dcLM26c4 = MyBase.Columns("LM26c4")
            Me.dcLM26c5 = MyBase.Columns("LM26c5")
            Me.dcLM26LavAutImp = MyBase.Columns("LM26LavAutImp")
            Me.dcLM26Casi = MyBase.Columns("LM26Casi")
            Me.dcLM27c1 = MyBase.Columns("LM27c1")
            Me.dcLM27c2 = MyBase.Columns("LM27c2")
            Me.dcLM27c3 = MyBase.Columns("LM27c3")
            Me.dcLM27c4 = MyBase.Columns("LM27c4")
            Me.dcLM27c5 = MyBase.Columns("LM27c5")
            Me.dcLM27LavAutImp = MyBase.Columns("LM27LavAutImp")
            Me.dcLM27Casi = MyBase.Columns("LM27Casi")
            Me.dcLM34c1 = MyBase.Columns("LM34c1")
            Me.dcLM34c2 = MyBase.Columns("LM34c2")
            Me.dcLM34c3 = MyBase.Columns("LM34c3")
            Me.dcLM35c1 = MyBase.Columns("LM35c1")
            Me.dcLM35c2 = MyBase.Columns("LM35c2")
            Me.dcLM36 = MyBase.Columns("LM36")
            Me.dcLM37c1 = MyBase.Columns("LM37c1")
            Me.dcLM37c2 = MyBase.Columns("LM37c2")
            Me.dcLM37c3 = MyBase.Columns("LM37c3")
            Me.dcLM37c4 = MyBase.Columns("LM37c4")
            Me.dcLM37c5 = MyBase.Columns("LM37c5")
            Me.dcLM38 = MyBase.Columns("LM38")
            Me.dcLM39c1 = MyBase.Columns("LM39c1")
            Me.dcLM39 = MyBase.Columns("LM39")
            Me.dcImpresa_II = MyBase.Columns("Impresa_II")
            Me.dcAutonomo_II = MyBase.Columns("Autonomo_II")
            Me.dcImpFamBar_II = MyBase.Columns("ImpFamBar_II")
            Me.dcLM22Categ = MyBase.Columns("LM22Categ")
            Me.dcLM23Categ = MyBase.Columns("LM23Categ")
            Me.dcLM24Categ = MyBase.Columns("LM24Categ")
            Me.dcLM25Categ = MyBase.Columns("LM25Categ")
            Me.dcLM26Categ = MyBase.Columns("LM26Categ")
            Me.dcLM27Categ = MyBase.Columns("LM27Categ")
            Me.dcLM35_AltContr = MyBase.Columns("LM35_AltContr")
            Me.dcLM35_CalcContrIVS = MyBase.Columns("LM35_CalcContrIVS")
            Me.dcLM35_ContrIVS = MyBase.Columns("LM35_ContrIVS")
            Me.dcLM37c3Flag = MyBase.Columns("LM37c3Flag")
            Me.dcLM37c4Flag = MyBase.Columns("LM37c4Flag")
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
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            Me.dcCessazioneCPB = New DataColumn("CessazioneCPB", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCessazioneCPB)
            Me.dcDecadenzaCPB = New DataColumn("DecadenzaCPB", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDecadenzaCPB)
            Me.dcLM21c1 = New DataColumn("LM21c1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLM21c1.MaxLength = 1
            MyBase.Columns.Add(dcLM21c1)
            Me.dcLM21c2 = New DataColumn("LM21c2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLM21c2.MaxLength = 1
            MyBase.Columns.Add(dcLM21c2)
            Me.dcLM21c3 = New DataColumn("LM21c3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLM21c3.MaxLength = 1
            MyBase.Columns.Add(dcLM21c3)
            Me.dcLM21c4 = New DataColumn("LM21c4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLM21c4.MaxLength = 6
            MyBase.Columns.Add(dcLM21c4)
            Me.dcLM22c1 = New DataColumn("LM22c1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLM22c1.MaxLength = 6
            MyBase.Columns.Add(dcLM22c1)
            Me.dcLM22c2 = New DataColumn("LM22c2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM22c2)
            Me.dcLM22c3 = New DataColumn("LM22c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM22c3)
            Me.dcLM22c4 = New DataColumn("LM22c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM22c4)
            Me.dcLM22c5 = New DataColumn("LM22c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM22c5)
            Me.dcLM22LavAutImp = New DataColumn("LM22LavAutImp", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM22LavAutImp)
            Me.dcLM22Casi = New DataColumn("LM22Casi", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM22Casi)
            Me.dcLM23c1 = New DataColumn("LM23c1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLM23c1.MaxLength = 6
            MyBase.Columns.Add(dcLM23c1)
            Me.dcLM23c2 = New DataColumn("LM23c2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM23c2)
            Me.dcLM23c3 = New DataColumn("LM23c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM23c3)
            Me.dcLM23c4 = New DataColumn("LM23c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM23c4)
            Me.dcLM23c5 = New DataColumn("LM23c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM23c5)
            Me.dcLM23LavAutImp = New DataColumn("LM23LavAutImp", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM23LavAutImp)
            Me.dcLM23Casi = New DataColumn("LM23Casi", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM23Casi)
            Me.dcLM24c1 = New DataColumn("LM24c1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLM24c1.MaxLength = 6
            MyBase.Columns.Add(dcLM24c1)
            Me.dcLM24c2 = New DataColumn("LM24c2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM24c2)
            Me.dcLM24c3 = New DataColumn("LM24c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM24c3)
            Me.dcLM24c4 = New DataColumn("LM24c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM24c4)
            Me.dcLM24c5 = New DataColumn("LM24c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM24c5)
            Me.dcLM24LavAutImp = New DataColumn("LM24LavAutImp", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM24LavAutImp)
            Me.dcLM24Casi = New DataColumn("LM24Casi", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM24Casi)
            Me.dcLM25c1 = New DataColumn("LM25c1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLM25c1.MaxLength = 6
            MyBase.Columns.Add(dcLM25c1)
            Me.dcLM25c2 = New DataColumn("LM25c2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM25c2)
            Me.dcLM25c3 = New DataColumn("LM25c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM25c3)
            Me.dcLM25c4 = New DataColumn("LM25c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM25c4)
            Me.dcLM25c5 = New DataColumn("LM25c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM25c5)
            Me.dcLM25LavAutImp = New DataColumn("LM25LavAutImp", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM25LavAutImp)
            Me.dcLM25Casi = New DataColumn("LM25Casi", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM25Casi)
            Me.dcLM26c1 = New DataColumn("LM26c1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLM26c1.MaxLength = 6
            MyBase.Columns.Add(dcLM26c1)
            Me.dcLM26c2 = New DataColumn("LM26c2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM26c2)
            Me.dcLM26c3 = New DataColumn("LM26c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM26c3)
            Me.dcLM26c4 = New DataColumn("LM26c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM26c4)
            Me.dcLM26c5 = New DataColumn("LM26c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM26c5)
            Me.dcLM26LavAutImp = New DataColumn("LM26LavAutImp", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM26LavAutImp)
            Me.dcLM26Casi = New DataColumn("LM26Casi", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM26Casi)
            Me.dcLM27c1 = New DataColumn("LM27c1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLM27c1.MaxLength = 6
            MyBase.Columns.Add(dcLM27c1)
            Me.dcLM27c2 = New DataColumn("LM27c2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM27c2)
            Me.dcLM27c3 = New DataColumn("LM27c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM27c3)
            Me.dcLM27c4 = New DataColumn("LM27c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM27c4)
            Me.dcLM27c5 = New DataColumn("LM27c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM27c5)
            Me.dcLM27LavAutImp = New DataColumn("LM27LavAutImp", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM27LavAutImp)
            Me.dcLM27Casi = New DataColumn("LM27Casi", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM27Casi)
            Me.dcLM34c1 = New DataColumn("LM34c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM34c1)
            Me.dcLM34c2 = New DataColumn("LM34c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM34c2)
            Me.dcLM34c3 = New DataColumn("LM34c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM34c3)
            Me.dcLM35c1 = New DataColumn("LM35c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM35c1)
            Me.dcLM35c2 = New DataColumn("LM35c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM35c2)
            Me.dcLM36 = New DataColumn("LM36", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM36)
            Me.dcLM37c1 = New DataColumn("LM37c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM37c1)
            Me.dcLM37c2 = New DataColumn("LM37c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM37c2)
            Me.dcLM37c3 = New DataColumn("LM37c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM37c3)
            Me.dcLM37c4 = New DataColumn("LM37c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM37c4)
            Me.dcLM37c5 = New DataColumn("LM37c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM37c5)
            Me.dcLM38 = New DataColumn("LM38", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM38)
            Me.dcLM39c1 = New DataColumn("LM39c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM39c1)
            Me.dcLM39 = New DataColumn("LM39", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM39)
            Me.dcImpresa_II = New DataColumn("Impresa_II", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcImpresa_II.MaxLength = 1
            MyBase.Columns.Add(dcImpresa_II)
            Me.dcAutonomo_II = New DataColumn("Autonomo_II", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAutonomo_II.MaxLength = 1
            MyBase.Columns.Add(dcAutonomo_II)
            Me.dcImpFamBar_II = New DataColumn("ImpFamBar_II", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcImpFamBar_II.MaxLength = 1
            MyBase.Columns.Add(dcImpFamBar_II)
            Me.dcLM22Categ = New DataColumn("LM22Categ", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM22Categ)
            Me.dcLM23Categ = New DataColumn("LM23Categ", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM23Categ)
            Me.dcLM24Categ = New DataColumn("LM24Categ", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM24Categ)
            Me.dcLM25Categ = New DataColumn("LM25Categ", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM25Categ)
            Me.dcLM26Categ = New DataColumn("LM26Categ", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM26Categ)
            Me.dcLM27Categ = New DataColumn("LM27Categ", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM27Categ)
            Me.dcLM35_AltContr = New DataColumn("LM35_AltContr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM35_AltContr)
            Me.dcLM35_CalcContrIVS = New DataColumn("LM35_CalcContrIVS", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM35_CalcContrIVS)
            Me.dcLM35_ContrIVS = New DataColumn("LM35_ContrIVS", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM35_ContrIVS)
            Me.dcLM37c3Flag = New DataColumn("LM37c3Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM37c3Flag)
            Me.dcLM37c4Flag = New DataColumn("LM37c4Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLM37c4Flag)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)

            Dim arr740_160(3) As DataColumn
            arr740_160(0) = dcChiavePadreDic
            arr740_160(1) = dcChiavePadreCustom
            arr740_160(2) = dcChiaveCustom
            arr740_160(3) = dcSys_NumArc
            Constraints.Add(New UniqueConstraint("Uqc740_160", arr740_160, True))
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

        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property CessazioneCPBColumn() As DataColumn
            Get
                Return Me.dcCessazioneCPB
            End Get
        End Property

        Public ReadOnly Property DecadenzaCPBColumn() As DataColumn
            Get
                Return Me.dcDecadenzaCPB
            End Get
        End Property

        Public ReadOnly Property LM21c1Column() As DataColumn
            Get
                Return Me.dcLM21c1
            End Get
        End Property

        Public ReadOnly Property LM21c2Column() As DataColumn
            Get
                Return Me.dcLM21c2
            End Get
        End Property

        Public ReadOnly Property LM21c3Column() As DataColumn
            Get
                Return Me.dcLM21c3
            End Get
        End Property

        Public ReadOnly Property LM21c4Column() As DataColumn
            Get
                Return Me.dcLM21c4
            End Get
        End Property

        Public ReadOnly Property LM22c1Column() As DataColumn
            Get
                Return Me.dcLM22c1
            End Get
        End Property

        Public ReadOnly Property LM22c2Column() As DataColumn
            Get
                Return Me.dcLM22c2
            End Get
        End Property

        Public ReadOnly Property LM22c3Column() As DataColumn
            Get
                Return Me.dcLM22c3
            End Get
        End Property

        Public ReadOnly Property LM22c4Column() As DataColumn
            Get
                Return Me.dcLM22c4
            End Get
        End Property

        Public ReadOnly Property LM22c5Column() As DataColumn
            Get
                Return Me.dcLM22c5
            End Get
        End Property

        Public ReadOnly Property LM22LavAutImpColumn() As DataColumn
            Get
                Return Me.dcLM22LavAutImp
            End Get
        End Property

        Public ReadOnly Property LM22CasiColumn() As DataColumn
            Get
                Return Me.dcLM22Casi
            End Get
        End Property

        Public ReadOnly Property LM23c1Column() As DataColumn
            Get
                Return Me.dcLM23c1
            End Get
        End Property

        Public ReadOnly Property LM23c2Column() As DataColumn
            Get
                Return Me.dcLM23c2
            End Get
        End Property

        Public ReadOnly Property LM23c3Column() As DataColumn
            Get
                Return Me.dcLM23c3
            End Get
        End Property

        Public ReadOnly Property LM23c4Column() As DataColumn
            Get
                Return Me.dcLM23c4
            End Get
        End Property

        Public ReadOnly Property LM23c5Column() As DataColumn
            Get
                Return Me.dcLM23c5
            End Get
        End Property

        Public ReadOnly Property LM23LavAutImpColumn() As DataColumn
            Get
                Return Me.dcLM23LavAutImp
            End Get
        End Property

        Public ReadOnly Property LM23CasiColumn() As DataColumn
            Get
                Return Me.dcLM23Casi
            End Get
        End Property

        Public ReadOnly Property LM24c1Column() As DataColumn
            Get
                Return Me.dcLM24c1
            End Get
        End Property

        Public ReadOnly Property LM24c2Column() As DataColumn
            Get
                Return Me.dcLM24c2
            End Get
        End Property

        Public ReadOnly Property LM24c3Column() As DataColumn
            Get
                Return Me.dcLM24c3
            End Get
        End Property

        Public ReadOnly Property LM24c4Column() As DataColumn
            Get
                Return Me.dcLM24c4
            End Get
        End Property

        Public ReadOnly Property LM24c5Column() As DataColumn
            Get
                Return Me.dcLM24c5
            End Get
        End Property

        Public ReadOnly Property LM24LavAutImpColumn() As DataColumn
            Get
                Return Me.dcLM24LavAutImp
            End Get
        End Property

        Public ReadOnly Property LM24CasiColumn() As DataColumn
            Get
                Return Me.dcLM24Casi
            End Get
        End Property

        Public ReadOnly Property LM25c1Column() As DataColumn
            Get
                Return Me.dcLM25c1
            End Get
        End Property

        Public ReadOnly Property LM25c2Column() As DataColumn
            Get
                Return Me.dcLM25c2
            End Get
        End Property

        Public ReadOnly Property LM25c3Column() As DataColumn
            Get
                Return Me.dcLM25c3
            End Get
        End Property

        Public ReadOnly Property LM25c4Column() As DataColumn
            Get
                Return Me.dcLM25c4
            End Get
        End Property

        Public ReadOnly Property LM25c5Column() As DataColumn
            Get
                Return Me.dcLM25c5
            End Get
        End Property

        Public ReadOnly Property LM25LavAutImpColumn() As DataColumn
            Get
                Return Me.dcLM25LavAutImp
            End Get
        End Property

        Public ReadOnly Property LM25CasiColumn() As DataColumn
            Get
                Return Me.dcLM25Casi
            End Get
        End Property

        Public ReadOnly Property LM26c1Column() As DataColumn
            Get
                Return Me.dcLM26c1
            End Get
        End Property

        Public ReadOnly Property LM26c2Column() As DataColumn
            Get
                Return Me.dcLM26c2
            End Get
        End Property

        Public ReadOnly Property LM26c3Column() As DataColumn
            Get
                Return Me.dcLM26c3
            End Get
        End Property

        Public ReadOnly Property LM26c4Column() As DataColumn
            Get
                Return Me.dcLM26c4
            End Get
        End Property

        Public ReadOnly Property LM26c5Column() As DataColumn
            Get
                Return Me.dcLM26c5
            End Get
        End Property

        Public ReadOnly Property LM26LavAutImpColumn() As DataColumn
            Get
                Return Me.dcLM26LavAutImp
            End Get
        End Property

        Public ReadOnly Property LM26CasiColumn() As DataColumn
            Get
                Return Me.dcLM26Casi
            End Get
        End Property

        Public ReadOnly Property LM27c1Column() As DataColumn
            Get
                Return Me.dcLM27c1
            End Get
        End Property

        Public ReadOnly Property LM27c2Column() As DataColumn
            Get
                Return Me.dcLM27c2
            End Get
        End Property

        Public ReadOnly Property LM27c3Column() As DataColumn
            Get
                Return Me.dcLM27c3
            End Get
        End Property

        Public ReadOnly Property LM27c4Column() As DataColumn
            Get
                Return Me.dcLM27c4
            End Get
        End Property

        Public ReadOnly Property LM27c5Column() As DataColumn
            Get
                Return Me.dcLM27c5
            End Get
        End Property

        Public ReadOnly Property LM27LavAutImpColumn() As DataColumn
            Get
                Return Me.dcLM27LavAutImp
            End Get
        End Property

        Public ReadOnly Property LM27CasiColumn() As DataColumn
            Get
                Return Me.dcLM27Casi
            End Get
        End Property

        Public ReadOnly Property LM34c1Column() As DataColumn
            Get
                Return Me.dcLM34c1
            End Get
        End Property

        Public ReadOnly Property LM34c2Column() As DataColumn
            Get
                Return Me.dcLM34c2
            End Get
        End Property

        Public ReadOnly Property LM34c3Column() As DataColumn
            Get
                Return Me.dcLM34c3
            End Get
        End Property

        Public ReadOnly Property LM35c1Column() As DataColumn
            Get
                Return Me.dcLM35c1
            End Get
        End Property

        Public ReadOnly Property LM35c2Column() As DataColumn
            Get
                Return Me.dcLM35c2
            End Get
        End Property

        Public ReadOnly Property LM36Column() As DataColumn
            Get
                Return Me.dcLM36
            End Get
        End Property

        Public ReadOnly Property LM37c1Column() As DataColumn
            Get
                Return Me.dcLM37c1
            End Get
        End Property

        Public ReadOnly Property LM37c2Column() As DataColumn
            Get
                Return Me.dcLM37c2
            End Get
        End Property

        Public ReadOnly Property LM37c3Column() As DataColumn
            Get
                Return Me.dcLM37c3
            End Get
        End Property

        Public ReadOnly Property LM37c4Column() As DataColumn
            Get
                Return Me.dcLM37c4
            End Get
        End Property

        Public ReadOnly Property LM37c5Column() As DataColumn
            Get
                Return Me.dcLM37c5
            End Get
        End Property

        Public ReadOnly Property LM38Column() As DataColumn
            Get
                Return Me.dcLM38
            End Get
        End Property

        Public ReadOnly Property LM39c1Column() As DataColumn
            Get
                Return Me.dcLM39c1
            End Get
        End Property

        Public ReadOnly Property LM39Column() As DataColumn
            Get
                Return Me.dcLM39
            End Get
        End Property

        Public ReadOnly Property Impresa_IIColumn() As DataColumn
            Get
                Return Me.dcImpresa_II
            End Get
        End Property

        Public ReadOnly Property Autonomo_IIColumn() As DataColumn
            Get
                Return Me.dcAutonomo_II
            End Get
        End Property

        Public ReadOnly Property ImpFamBar_IIColumn() As DataColumn
            Get
                Return Me.dcImpFamBar_II
            End Get
        End Property

        Public ReadOnly Property LM22CategColumn() As DataColumn
            Get
                Return Me.dcLM22Categ
            End Get
        End Property

        Public ReadOnly Property LM23CategColumn() As DataColumn
            Get
                Return Me.dcLM23Categ
            End Get
        End Property

        Public ReadOnly Property LM24CategColumn() As DataColumn
            Get
                Return Me.dcLM24Categ
            End Get
        End Property

        Public ReadOnly Property LM25CategColumn() As DataColumn
            Get
                Return Me.dcLM25Categ
            End Get
        End Property

        Public ReadOnly Property LM26CategColumn() As DataColumn
            Get
                Return Me.dcLM26Categ
            End Get
        End Property

        Public ReadOnly Property LM27CategColumn() As DataColumn
            Get
                Return Me.dcLM27Categ
            End Get
        End Property

        Public ReadOnly Property LM35_AltContrColumn() As DataColumn
            Get
                Return Me.dcLM35_AltContr
            End Get
        End Property

        Public ReadOnly Property LM35_CalcContrIVSColumn() As DataColumn
            Get
                Return Me.dcLM35_CalcContrIVS
            End Get
        End Property

        Public ReadOnly Property LM35_ContrIVSColumn() As DataColumn
            Get
                Return Me.dcLM35_ContrIVS
            End Get
        End Property

        Public ReadOnly Property LM37c3FlagColumn() As DataColumn
            Get
                Return Me.dcLM37c3Flag
            End Get
        End Property

        Public ReadOnly Property LM37c4FlagColumn() As DataColumn
            Get
                Return Me.dcLM37c4Flag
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
                Return Me.Rows.Count()
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_160Row
            Get
                Return CType(Me.Rows(index), _740_160Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim cln As _740_160DataTable = CType(MyBase.Clone(), _740_160DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_740_160Row() As _740_160Row
            Return CType(Me.NewRow(), _740_160Row)
        End Function

        Public Sub Remove_740_160Row(ByVal row As _740_160Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_740_160Row(ByVal row As _740_160Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_160Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_160Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal Sys_NumArc As System.String) As _740_160Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc}), _740_160Row)
        End Function
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_160Row
        Inherits Framework.Base.Serv_DefBase.DataRowBase

        Private dt740_160 As _740_160DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_160 = CType(Me.Table, _740_160DataTable)
        End Sub

        Public Property FLAG() As System.String
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.FLAGColumn.ColumnName))
                Dim retVal As System.String = GetFieldString(currentValue, Me.dt740_160.FLAGColumn.ColumnName)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.FLAGColumn.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.FLAGColumn.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.String)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.FLAGColumn.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.FLAGColumn.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.FLAGColumn.ColumnName)) = currentValue
            End Set
        End Property

        Public Property DatVar() As System.String
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.DatVarColumn.ColumnName))
                Dim retVal As System.String = GetFieldString(currentValue, Me.dt740_160.DatVarColumn.ColumnName)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.DatVarColumn.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.DatVarColumn.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.String)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.DatVarColumn.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.DatVarColumn.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.DatVarColumn.ColumnName)) = currentValue
            End Set
        End Property

        Public Property OraVar() As System.String
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.OraVarColumn.ColumnName))
                Dim retVal As System.String = GetFieldString(currentValue, Me.dt740_160.OraVarColumn.ColumnName)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.OraVarColumn.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.OraVarColumn.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.String)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.OraVarColumn.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.OraVarColumn.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.OraVarColumn.ColumnName)) = currentValue
            End Set
        End Property

        Public Property FlagEdit() As System.String
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.FlagEditColumn.ColumnName))
                Dim retVal As System.String = GetFieldString(currentValue, Me.dt740_160.FlagEditColumn.ColumnName)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.FlagEditColumn.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.FlagEditColumn.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.String)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.FlagEditColumn.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.FlagEditColumn.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.FlagEditColumn.ColumnName)) = currentValue
            End Set
        End Property

        Public Property ChiavePadreDic() As System.String
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.ChiavePadreDicColumn.ColumnName))
                Dim retVal As System.String = GetFieldString(currentValue, Me.dt740_160.ChiavePadreDicColumn.ColumnName)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.ChiavePadreDicColumn.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.ChiavePadreDicColumn.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.String)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.ChiavePadreDicColumn.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.ChiavePadreDicColumn.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.ChiavePadreDicColumn.ColumnName)) = currentValue
            End Set
        End Property

        Public Property ChiavePadreCustom() As System.String
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.ChiavePadreCustomColumn.ColumnName))
                Dim retVal As System.String = GetFieldString(currentValue, Me.dt740_160.ChiavePadreCustomColumn.ColumnName)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.ChiavePadreCustomColumn.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.ChiavePadreCustomColumn.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.String)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.ChiavePadreCustomColumn.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.ChiavePadreCustomColumn.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.ChiavePadreCustomColumn.ColumnName)) = currentValue
            End Set
        End Property

        Public Property ChiaveCustom() As System.String
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.ChiaveCustomColumn.ColumnName))
                Dim retVal As System.String = GetFieldString(currentValue, Me.dt740_160.ChiaveCustomColumn.ColumnName)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.ChiaveCustomColumn.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.ChiaveCustomColumn.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.String)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.ChiaveCustomColumn.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.ChiaveCustomColumn.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.ChiaveCustomColumn.ColumnName)) = currentValue
            End Set
        End Property

        Public Property CessazioneCPB() As System.Int16
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.CessazioneCPBColumn.ColumnName))
                Dim retVal As System.Int16 = GetFieldShort(currentValue, Me.dt740_160.CessazioneCPBColumn.ColumnName)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.CessazioneCPBColumn.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.CessazioneCPBColumn.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int16)
                If Not "0|1|2|3|4".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CessazioneCPB della tabella 740_160", Value.ToString))
                Else
                    Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.CessazioneCPBColumn.ColumnName))
                    SetField(currentValue, Value, Me.dt740_160.CessazioneCPBColumn.ColumnName)
                    Me(Me.Table.Columns(Me.dt740_160.CessazioneCPBColumn.ColumnName)) = currentValue
                End If
            End Set
        End Property

        Public Property DecadenzaCPB() As System.Int16
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.DecadenzaCPBColumn.ColumnName))
                Dim retVal As System.Int16 = GetFieldShort(currentValue, Me.dt740_160.DecadenzaCPBColumn.ColumnName)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.DecadenzaCPBColumn.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.DecadenzaCPBColumn.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int16)
                If Not "0|1|2|3|4|5".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna DecadenzaCPB della tabella 740_160", Value.ToString))
                Else
                    Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.DecadenzaCPBColumn.ColumnName))
                    SetField(currentValue, Value, Me.dt740_160.DecadenzaCPBColumn.ColumnName)
                    Me(Me.Table.Columns(Me.dt740_160.DecadenzaCPBColumn.ColumnName)) = currentValue
                End If
            End Set
        End Property

        Public Property LM21c1() As System.String
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM21c1Column.ColumnName))
                Dim retVal As System.String = GetFieldString(currentValue, Me.dt740_160.LM21c1Column.ColumnName)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM21c1Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM21c1Column.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.String)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM21c1Column.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.LM21c1Column.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.LM21c1Column.ColumnName)) = currentValue
            End Set
        End Property

        Public Property LM21c2() As System.String
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM21c2Column.ColumnName))
                Dim retVal As System.String = GetFieldString(currentValue, Me.dt740_160.LM21c2Column.ColumnName)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM21c2Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM21c2Column.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.String)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM21c2Column.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.LM21c2Column.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.LM21c2Column.ColumnName)) = currentValue
            End Set
        End Property

        Public Property LM21c3() As System.String
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM21c3Column.ColumnName))
                Dim retVal As System.String = GetFieldString(currentValue, Me.dt740_160.LM21c3Column.ColumnName)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM21c3Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM21c3Column.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.String)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM21c3Column.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.LM21c3Column.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.LM21c3Column.ColumnName)) = currentValue
            End Set
        End Property

        Public Property LM21c4() As System.String
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM21c4Column.ColumnName))
                Dim retVal As System.String = GetFieldString(currentValue, Me.dt740_160.LM21c4Column.ColumnName)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM21c4Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM21c4Column.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.String)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM21c4Column.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.LM21c4Column.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.LM21c4Column.ColumnName)) = currentValue
            End Set
        End Property

        Public Property LM22c1() As System.String
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM22c1Column.ColumnName))
                Dim retVal As System.String = GetFieldString(currentValue, Me.dt740_160.LM22c1Column.ColumnName)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM22c1Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM22c1Column.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.String)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM22c1Column.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.LM22c1Column.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.LM22c1Column.ColumnName)) = currentValue
            End Set
        End Property

        Public Property LM22c2() As System.Decimal
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM22c2Column.ColumnName))
                Dim retVal As System.Decimal = GetFieldDec(currentValue, Me.dt740_160.LM22c2Column.ColumnName, False)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM22c2Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM22c2Column.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Decimal)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM22c2Column.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.LM22c2Column.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.LM22c2Column.ColumnName)) = currentValue
            End Set
        End Property

        Public ReadOnly Property LM22c2(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM22c2Column.ColumnName))
                Dim retVal As System.Decimal = GetFieldDec(currentValue, Me.dt740_160.LM22c2Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM22c2Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM22c2Column.ColumnName)) = currentValue
                Return retVal
            End Get
        End Property

        Public Property LM22c3() As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM22c3Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM22c3Column.ColumnName, False)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM22c3Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM22c3Column.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int64)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM22c3Column.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.LM22c3Column.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.LM22c3Column.ColumnName)) = currentValue
            End Set
        End Property

        Public ReadOnly Property LM22c3(ByVal bolNegative As Boolean) As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM22c3Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM22c3Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM22c3Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM22c3Column.ColumnName)) = currentValue
                Return retVal
            End Get
        End Property

        Public Property LM22c4() As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM22c4Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM22c4Column.ColumnName, False)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM22c4Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM22c4Column.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int64)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM22c4Column.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.LM22c4Column.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.LM22c4Column.ColumnName)) = currentValue
            End Set
        End Property

        Public ReadOnly Property LM22c4(ByVal bolNegative As Boolean) As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM22c4Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM22c4Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM22c4Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM22c4Column.ColumnName)) = currentValue
                Return retVal
            End Get
        End Property

        Public Property LM22c5() As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM22c5Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM22c5Column.ColumnName, False)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM22c5Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM22c5Column.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int64)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM22c5Column.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.LM22c5Column.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.LM22c5Column.ColumnName)) = currentValue
            End Set
        End Property

        Public ReadOnly Property LM22c5(ByVal bolNegative As Boolean) As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM22c5Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM22c5Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM22c5Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM22c5Column.ColumnName)) = currentValue
                Return retVal
            End Get
        End Property

        Public Property LM22LavAutImp() As System.Int16
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM22LavAutImpColumn.ColumnName))
                Dim retVal As System.Int16 = GetFieldShort(currentValue, Me.dt740_160.LM22LavAutImpColumn.ColumnName)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM22LavAutImpColumn.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM22LavAutImpColumn.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int16)
                If Not "0|1|2".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna LM22LavAutImp della tabella 740_160", Value.ToString))
                Else
                    Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM22LavAutImpColumn.ColumnName))
                    SetField(currentValue, Value, Me.dt740_160.LM22LavAutImpColumn.ColumnName)
                    Me(Me.Table.Columns(Me.dt740_160.LM22LavAutImpColumn.ColumnName)) = currentValue
                End If
            End Set
        End Property

        Public Property LM22Casi() As System.Int16
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM22CasiColumn.ColumnName))
                Dim retVal As System.Int16 = GetFieldShort(currentValue, Me.dt740_160.LM22CasiColumn.ColumnName)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM22CasiColumn.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM22CasiColumn.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int16)
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna LM22Casi della tabella 740_160", Value.ToString))
                Else
                    Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM22CasiColumn.ColumnName))
                    SetField(currentValue, Value, Me.dt740_160.LM22CasiColumn.ColumnName)
                    Me(Me.Table.Columns(Me.dt740_160.LM22CasiColumn.ColumnName)) = currentValue
                End If
            End Set
        End Property

        Public Property LM23c1() As System.String
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM23c1Column.ColumnName))
                Dim retVal As System.String = GetFieldString(currentValue, Me.dt740_160.LM23c1Column.ColumnName)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM23c1Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM23c1Column.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.String)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM23c1Column.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.LM23c1Column.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.LM23c1Column.ColumnName)) = currentValue
            End Set
        End Property

        Public Property LM23c2() As System.Decimal
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM23c2Column.ColumnName))
                Dim retVal As System.Decimal = GetFieldDec(currentValue, Me.dt740_160.LM23c2Column.ColumnName, False)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM23c2Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM23c2Column.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Decimal)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM23c2Column.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.LM23c2Column.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.LM23c2Column.ColumnName)) = currentValue
            End Set
        End Property

        Public ReadOnly Property LM23c2(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM23c2Column.ColumnName))
                Dim retVal As System.Decimal = GetFieldDec(currentValue, Me.dt740_160.LM23c2Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM23c2Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM23c2Column.ColumnName)) = currentValue
                Return retVal
            End Get
        End Property

        Public Property LM23c3() As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM23c3Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM23c3Column.ColumnName, False)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM23c3Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM23c3Column.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int64)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM23c3Column.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.LM23c3Column.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.LM23c3Column.ColumnName)) = currentValue
            End Set
        End Property

        Public ReadOnly Property LM23c3(ByVal bolNegative As Boolean) As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM23c3Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM23c3Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM23c3Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM23c3Column.ColumnName)) = currentValue
                Return retVal
            End Get
        End Property

        Public Property LM23c4() As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM23c4Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM23c4Column.ColumnName, False)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM23c4Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM23c4Column.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int64)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM23c4Column.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.LM23c4Column.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.LM23c4Column.ColumnName)) = currentValue
            End Set
        End Property

        Public ReadOnly Property LM23c4(ByVal bolNegative As Boolean) As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM23c4Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM23c4Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM23c4Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM23c4Column.ColumnName)) = currentValue
                Return retVal
            End Get
        End Property

        Public Property LM23c5() As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM23c5Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM23c5Column.ColumnName, False)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM23c5Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM23c5Column.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int64)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM23c5Column.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.LM23c5Column.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.LM23c5Column.ColumnName)) = currentValue
            End Set
        End Property

        Public ReadOnly Property LM23c5(ByVal bolNegative As Boolean) As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM23c5Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM23c5Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM23c5Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM23c5Column.ColumnName)) = currentValue
                Return retVal
            End Get
        End Property

        Public Property LM23LavAutImp() As System.Int16
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM23LavAutImpColumn.ColumnName))
                Dim retVal As System.Int16 = GetFieldShort(currentValue, Me.dt740_160.LM23LavAutImpColumn.ColumnName)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM23LavAutImpColumn.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM23LavAutImpColumn.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int16)
                If Not "0|1|2".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna LM23LavAutImp della tabella 740_160", Value.ToString))
                Else
                    Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM23LavAutImpColumn.ColumnName))
                    SetField(currentValue, Value, Me.dt740_160.LM23LavAutImpColumn.ColumnName)
                    Me(Me.Table.Columns(Me.dt740_160.LM23LavAutImpColumn.ColumnName)) = currentValue
                End If
            End Set
        End Property

        Public Property LM23Casi() As System.Int16
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM23CasiColumn.ColumnName))
                Dim retVal As System.Int16 = GetFieldShort(currentValue, Me.dt740_160.LM23CasiColumn.ColumnName)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM23CasiColumn.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM23CasiColumn.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int16)
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna LM23Casi della tabella 740_160", Value.ToString))
                Else
                    Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM23CasiColumn.ColumnName))
                    SetField(currentValue, Value, Me.dt740_160.LM23CasiColumn.ColumnName)
                    Me(Me.Table.Columns(Me.dt740_160.LM23CasiColumn.ColumnName)) = currentValue
                End If
            End Set
        End Property

        Public Property LM24c1() As System.String
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM24c1Column.ColumnName))
                Dim retVal As System.String = GetFieldString(currentValue, Me.dt740_160.LM24c1Column.ColumnName)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM24c1Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM24c1Column.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.String)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM24c1Column.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.LM24c1Column.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.LM24c1Column.ColumnName)) = currentValue
            End Set
        End Property

        Public Property LM24c2() As System.Decimal
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM24c2Column.ColumnName))
                Dim retVal As System.Decimal = GetFieldDec(currentValue, Me.dt740_160.LM24c2Column.ColumnName, False)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM24c2Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM24c2Column.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Decimal)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM24c2Column.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.LM24c2Column.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.LM24c2Column.ColumnName)) = currentValue
            End Set
        End Property

        Public ReadOnly Property LM24c2(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM24c2Column.ColumnName))
                Dim retVal As System.Decimal = GetFieldDec(currentValue, Me.dt740_160.LM24c2Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM24c2Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM24c2Column.ColumnName)) = currentValue
                Return retVal
            End Get
        End Property

        Public Property LM24c3() As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM24c3Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM24c3Column.ColumnName, False)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM24c3Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM24c3Column.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int64)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM24c3Column.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.LM24c3Column.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.LM24c3Column.ColumnName)) = currentValue
            End Set
        End Property

        Public ReadOnly Property LM24c3(ByVal bolNegative As Boolean) As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM24c3Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM24c3Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM24c3Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM24c3Column.ColumnName)) = currentValue
                Return retVal
            End Get
        End Property

        Public Property LM24c4() As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM24c4Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM24c4Column.ColumnName, False)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM24c4Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM24c4Column.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int64)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM24c4Column.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.LM24c4Column.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.LM24c4Column.ColumnName)) = currentValue
            End Set
        End Property

        Public ReadOnly Property LM24c4(ByVal bolNegative As Boolean) As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM24c4Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM24c4Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM24c4Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM24c4Column.ColumnName)) = currentValue
                Return retVal
            End Get
        End Property

        Public Property LM24c5() As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM24c5Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM24c5Column.ColumnName, False)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM24c5Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM24c5Column.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int64)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM24c5Column.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.LM24c5Column.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.LM24c5Column.ColumnName)) = currentValue
            End Set
        End Property

        Public ReadOnly Property LM24c5(ByVal bolNegative As Boolean) As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM24c5Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM24c5Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM24c5Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM24c5Column.ColumnName)) = currentValue
                Return retVal
            End Get
        End Property

        Public Property LM24LavAutImp() As System.Int16
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM24LavAutImpColumn.ColumnName))
                Dim retVal As System.Int16 = GetFieldShort(currentValue, Me.dt740_160.LM24LavAutImpColumn.ColumnName)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM24LavAutImpColumn.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM24LavAutImpColumn.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int16)
                If Not "0|1|2".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna LM24LavAutImp della tabella 740_160", Value.ToString))
                Else
                    Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM24LavAutImpColumn.ColumnName))
                    SetField(currentValue, Value, Me.dt740_160.LM24LavAutImpColumn.ColumnName)
                    Me(Me.Table.Columns(Me.dt740_160.LM24LavAutImpColumn.ColumnName)) = currentValue
                End If
            End Set
        End Property

        Public Property LM24Casi() As System.Int16
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM24CasiColumn.ColumnName))
                Dim retVal As System.Int16 = GetFieldShort(currentValue, Me.dt740_160.LM24CasiColumn.ColumnName)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM24CasiColumn.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM24CasiColumn.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int16)
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna LM24Casi della tabella 740_160", Value.ToString))
                Else
                    Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM24CasiColumn.ColumnName))
                    SetField(currentValue, Value, Me.dt740_160.LM24CasiColumn.ColumnName)
                    Me(Me.Table.Columns(Me.dt740_160.LM24CasiColumn.ColumnName)) = currentValue
                End If
            End Set
        End Property

        Public Property LM25c1() As System.String
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM25c1Column.ColumnName))
                Dim retVal As System.String = GetFieldString(currentValue, Me.dt740_160.LM25c1Column.ColumnName)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM25c1Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM25c1Column.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.String)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM25c1Column.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.LM25c1Column.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.LM25c1Column.ColumnName)) = currentValue
            End Set
        End Property

        Public Property LM25c2() As System.Decimal
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM25c2Column.ColumnName))
                Dim retVal As System.Decimal = GetFieldDec(currentValue, Me.dt740_160.LM25c2Column.ColumnName, False)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM25c2Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM25c2Column.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Decimal)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM25c2Column.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.LM25c2Column.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.LM25c2Column.ColumnName)) = currentValue
            End Set
        End Property

        Public ReadOnly Property LM25c2(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM25c2Column.ColumnName))
                Dim retVal As System.Decimal = GetFieldDec(currentValue, Me.dt740_160.LM25c2Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM25c2Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM25c2Column.ColumnName)) = currentValue
                Return retVal
            End Get
        End Property

        Public Property LM25c3() As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM25c3Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM25c3Column.ColumnName, False)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM25c3Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM25c3Column.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int64)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM25c3Column.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.LM25c3Column.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.LM25c3Column.ColumnName)) = currentValue
            End Set
        End Property

        Public ReadOnly Property LM25c3(ByVal bolNegative As Boolean) As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM25c3Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM25c3Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM25c3Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM25c3Column.ColumnName)) = currentValue
                Return retVal
            End Get
        End Property

        Public Property LM25c4() As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM25c4Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM25c4Column.ColumnName, False)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM25c4Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM25c4Column.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int64)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM25c4Column.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.LM25c4Column.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.LM25c4Column.ColumnName)) = currentValue
            End Set
        End Property

        Public ReadOnly Property LM25c4(ByVal bolNegative As Boolean) As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM25c4Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM25c4Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM25c4Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM25c4Column.ColumnName)) = currentValue
                Return retVal
            End Get
        End Property

        Public Property LM25c5() As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM25c5Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM25c5Column.ColumnName, False)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM25c5Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM25c5Column.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int64)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM25c5Column.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.LM25c5Column.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.LM25c5Column.ColumnName)) = currentValue
            End Set
        End Property

        Public ReadOnly Property LM25c5(ByVal bolNegative As Boolean) As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM25c5Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM25c5Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM25c5Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM25c5Column.ColumnName)) = currentValue
                Return retVal
            End Get
        End Property

        Public Property LM25LavAutImp() As System.Int16
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM25LavAutImpColumn.ColumnName))
                Dim retVal As System.Int16 = GetFieldShort(currentValue, Me.dt740_160.LM25LavAutImpColumn.ColumnName)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM25LavAutImpColumn.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM25LavAutImpColumn.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int16)
                If Not "0|1|2".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna LM25LavAutImp della tabella 740_160", Value.ToString))
                Else
                    Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM25LavAutImpColumn.ColumnName))
                    SetField(currentValue, Value, Me.dt740_160.LM25LavAutImpColumn.ColumnName)
                    Me(Me.Table.Columns(Me.dt740_160.LM25LavAutImpColumn.ColumnName)) = currentValue
                End If
            End Set
        End Property

        Public Property LM25Casi() As System.Int16
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM25CasiColumn.ColumnName))
                Dim retVal As System.Int16 = GetFieldShort(currentValue, Me.dt740_160.LM25CasiColumn.ColumnName)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM25CasiColumn.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM25CasiColumn.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int16)
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna LM25Casi della tabella 740_160", Value.ToString))
                Else
                    Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM25CasiColumn.ColumnName))
                    SetField(currentValue, Value, Me.dt740_160.LM25CasiColumn.ColumnName)
                    Me(Me.Table.Columns(Me.dt740_160.LM25CasiColumn.ColumnName)) = currentValue
                End If
            End Set
        End Property

        Public Property LM26c1() As System.String
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM26c1Column.ColumnName))
                Dim retVal As System.String = GetFieldString(currentValue, Me.dt740_160.LM26c1Column.ColumnName)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM26c1Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM26c1Column.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.String)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM26c1Column.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.LM26c1Column.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.LM26c1Column.ColumnName)) = currentValue
            End Set
        End Property

        Public Property LM26c2() As System.Decimal
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM26c2Column.ColumnName))
                Dim retVal As System.Decimal = GetFieldDec(currentValue, Me.dt740_160.LM26c2Column.ColumnName, False)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM26c2Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM26c2Column.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Decimal)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM26c2Column.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.LM26c2Column.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.LM26c2Column.ColumnName)) = currentValue
            End Set
        End Property

        Public ReadOnly Property LM26c2(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM26c2Column.ColumnName))
                Dim retVal As System.Decimal = GetFieldDec(currentValue, Me.dt740_160.LM26c2Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM26c2Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM26c2Column.ColumnName)) = currentValue
                Return retVal
            End Get
        End Property

        Public Property LM26c3() As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM26c3Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM26c3Column.ColumnName, False)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM26c3Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM26c3Column.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int64)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM26c3Column.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.LM26c3Column.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.LM26c3Column.ColumnName)) = currentValue
            End Set
        End Property

        Public ReadOnly Property LM26c3(ByVal bolNegative As Boolean) As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM26c3Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM26c3Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM26c3Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM26c3Column.ColumnName)) = currentValue
                Return retVal
            End Get
        End Property

        Public Property LM26c4() As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM26c4Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM26c4Column.ColumnName, False)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM26c4Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM26c4Column.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int64)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM26c4Column.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.LM26c4Column.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.LM26c4Column.ColumnName)) = currentValue
            End Set
        End Property

        Public ReadOnly Property LM26c4(ByVal bolNegative As Boolean) As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM26c4Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM26c4Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM26c4Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM26c4Column.ColumnName)) = currentValue
                Return retVal
            End Get
        End Property

        Public Property LM26c5() As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM26c5Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM26c5Column.ColumnName, False)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM26c5Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM26c5Column.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int64)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM26c5Column.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.LM26c5Column.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.LM26c5Column.ColumnName)) = currentValue
            End Set
        End Property

        Public ReadOnly Property LM26c5(ByVal bolNegative As Boolean) As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM26c5Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM26c5Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM26c5Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM26c5Column.ColumnName)) = currentValue
                Return retVal
            End Get
        End Property

        Public Property LM26LavAutImp() As System.Int16
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM26LavAutImpColumn.ColumnName))
                Dim retVal As System.Int16 = GetFieldShort(currentValue, Me.dt740_160.LM26LavAutImpColumn.ColumnName)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM26LavAutImpColumn.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM26LavAutImpColumn.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int16)
                If Not "0|1|2".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna LM26LavAutImp della tabella 740_160", Value.ToString))
                Else
                    Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM26LavAutImpColumn.ColumnName))
                    SetField(currentValue, Value, Me.dt740_160.LM26LavAutImpColumn.ColumnName)
                    Me(Me.Table.Columns(Me.dt740_160.LM26LavAutImpColumn.ColumnName)) = currentValue
                End If
            End Set
        End Property

        Public Property LM26Casi() As System.Int16
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM26CasiColumn.ColumnName))
                Dim retVal As System.Int16 = GetFieldShort(currentValue, Me.dt740_160.LM26CasiColumn.ColumnName)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM26CasiColumn.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM26CasiColumn.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int16)
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna LM26Casi della tabella 740_160", Value.ToString))
                Else
                    Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM26CasiColumn.ColumnName))
                    SetField(currentValue, Value, Me.dt740_160.LM26CasiColumn.ColumnName)
                    Me(Me.Table.Columns(Me.dt740_160.LM26CasiColumn.ColumnName)) = currentValue
                End If
            End Set
        End Property

        Public Property LM27c1() As System.String
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM27c1Column.ColumnName))
                Dim retVal As System.String = GetFieldString(currentValue, Me.dt740_160.LM27c1Column.ColumnName)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM27c1Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM27c1Column.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.String)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM27c1Column.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.LM27c1Column.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.LM27c1Column.ColumnName)) = currentValue
            End Set
        End Property

        Public Property LM27c2() As System.Decimal
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM27c2Column.ColumnName))
                Dim retVal As System.Decimal = GetFieldDec(currentValue, Me.dt740_160.LM27c2Column.ColumnName, False)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM27c2Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM27c2Column.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Decimal)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM27c2Column.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.LM27c2Column.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.LM27c2Column.ColumnName)) = currentValue
            End Set
        End Property

        Public ReadOnly Property LM27c2(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM27c2Column.ColumnName))
                Dim retVal As System.Decimal = GetFieldDec(currentValue, Me.dt740_160.LM27c2Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM27c2Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM27c2Column.ColumnName)) = currentValue
                Return retVal
            End Get
        End Property

        Public Property LM27c3() As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM27c3Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM27c3Column.ColumnName, False)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM27c3Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM27c3Column.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int64)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM27c3Column.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.LM27c3Column.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.LM27c3Column.ColumnName)) = currentValue
            End Set
        End Property

        Public ReadOnly Property LM27c3(ByVal bolNegative As Boolean) As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM27c3Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM27c3Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM27c3Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM27c3Column.ColumnName)) = currentValue
                Return retVal
            End Get
        End Property

        Public Property LM27c4() As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM27c4Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM27c4Column.ColumnName, False)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM27c4Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM27c4Column.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int64)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM27c4Column.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.LM27c4Column.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.LM27c4Column.ColumnName)) = currentValue
            End Set
        End Property

        Public ReadOnly Property LM27c4(ByVal bolNegative As Boolean) As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM27c4Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM27c4Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM27c4Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM27c4Column.ColumnName)) = currentValue
                Return retVal
            End Get
        End Property

        Public Property LM27c5() As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM27c5Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM27c5Column.ColumnName, False)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM27c5Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM27c5Column.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int64)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM27c5Column.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.LM27c5Column.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.LM27c5Column.ColumnName)) = currentValue
            End Set
        End Property

        Public ReadOnly Property LM27c5(ByVal bolNegative As Boolean) As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM27c5Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM27c5Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM27c5Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM27c5Column.ColumnName)) = currentValue
                Return retVal
            End Get
        End Property

        Public Property LM27LavAutImp() As System.Int16
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM27LavAutImpColumn.ColumnName))
                Dim retVal As System.Int16 = GetFieldShort(currentValue, Me.dt740_160.LM27LavAutImpColumn.ColumnName)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM27LavAutImpColumn.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM27LavAutImpColumn.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int16)
                If Not "0|1|2".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna LM27LavAutImp della tabella 740_160", Value.ToString))
                Else
                    Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM27LavAutImpColumn.ColumnName))
                    SetField(currentValue, Value, Me.dt740_160.LM27LavAutImpColumn.ColumnName)
                    Me(Me.Table.Columns(Me.dt740_160.LM27LavAutImpColumn.ColumnName)) = currentValue
                End If
            End Set
        End Property

        Public Property LM27Casi() As System.Int16
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM27CasiColumn.ColumnName))
                Dim retVal As System.Int16 = GetFieldShort(currentValue, Me.dt740_160.LM27CasiColumn.ColumnName)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM27CasiColumn.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM27CasiColumn.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int16)
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna LM27Casi della tabella 740_160", Value.ToString))
                Else
                    Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM27CasiColumn.ColumnName))
                    SetField(currentValue, Value, Me.dt740_160.LM27CasiColumn.ColumnName)
                    Me(Me.Table.Columns(Me.dt740_160.LM27CasiColumn.ColumnName)) = currentValue
                End If
            End Set
        End Property

        Public Property LM34c1() As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM34c1Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM34c1Column.ColumnName, False)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM34c1Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM34c1Column.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int64)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM34c1Column.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.LM34c1Column.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.LM34c1Column.ColumnName)) = currentValue
            End Set
        End Property

        Public ReadOnly Property LM34c1(ByVal bolNegative As Boolean) As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM34c1Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM34c1Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM34c1Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM34c1Column.ColumnName)) = currentValue
                Return retVal
            End Get
        End Property

        Public Property LM34c2() As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM34c2Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM34c2Column.ColumnName, False)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM34c2Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM34c2Column.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int64)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM34c2Column.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.LM34c2Column.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.LM34c2Column.ColumnName)) = currentValue
            End Set
        End Property

        Public ReadOnly Property LM34c2(ByVal bolNegative As Boolean) As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM34c2Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM34c2Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM34c2Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM34c2Column.ColumnName)) = currentValue
                Return retVal
            End Get
        End Property

        Public Property LM34c3() As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM34c3Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM34c3Column.ColumnName, False)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM34c3Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM34c3Column.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int64)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM34c3Column.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.LM34c3Column.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.LM34c3Column.ColumnName)) = currentValue
            End Set
        End Property

        Public ReadOnly Property LM34c3(ByVal bolNegative As Boolean) As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM34c3Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM34c3Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM34c3Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM34c3Column.ColumnName)) = currentValue
                Return retVal
            End Get
        End Property

        Public Property LM35c1() As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM35c1Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM35c1Column.ColumnName, False)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM35c1Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM35c1Column.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int64)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM35c1Column.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.LM35c1Column.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.LM35c1Column.ColumnName)) = currentValue
            End Set
        End Property

        Public ReadOnly Property LM35c1(ByVal bolNegative As Boolean) As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM35c1Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM35c1Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM35c1Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM35c1Column.ColumnName)) = currentValue
                Return retVal
            End Get
        End Property

        Public Property LM35c2() As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM35c2Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM35c2Column.ColumnName, False)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM35c2Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM35c2Column.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int64)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM35c2Column.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.LM35c2Column.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.LM35c2Column.ColumnName)) = currentValue
            End Set
        End Property

        Public ReadOnly Property LM35c2(ByVal bolNegative As Boolean) As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM35c2Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM35c2Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM35c2Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM35c2Column.ColumnName)) = currentValue
                Return retVal
            End Get
        End Property

        Public Property LM36() As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM36Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM36Column.ColumnName, False)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM36Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM36Column.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int64)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM36Column.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.LM36Column.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.LM36Column.ColumnName)) = currentValue
            End Set
        End Property

        Public ReadOnly Property LM36(ByVal bolNegative As Boolean) As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM36Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM36Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM36Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM36Column.ColumnName)) = currentValue
                Return retVal
            End Get
        End Property

        Public Property LM37c1() As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM37c1Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM37c1Column.ColumnName, False)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM37c1Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM37c1Column.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int64)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM37c1Column.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.LM37c1Column.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.LM37c1Column.ColumnName)) = currentValue
            End Set
        End Property

        Public ReadOnly Property LM37c1(ByVal bolNegative As Boolean) As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM37c1Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM37c1Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM37c1Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM37c1Column.ColumnName)) = currentValue
                Return retVal
            End Get
        End Property

        Public Property LM37c2() As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM37c2Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM37c2Column.ColumnName, False)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM37c2Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM37c2Column.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int64)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM37c2Column.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.LM37c2Column.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.LM37c2Column.ColumnName)) = currentValue
            End Set
        End Property

        Public ReadOnly Property LM37c2(ByVal bolNegative As Boolean) As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM37c2Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM37c2Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM37c2Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM37c2Column.ColumnName)) = currentValue
                Return retVal
            End Get
        End Property

        Public Property LM37c3() As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM37c3Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM37c3Column.ColumnName, False)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM37c3Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM37c3Column.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int64)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM37c3Column.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.LM37c3Column.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.LM37c3Column.ColumnName)) = currentValue
            End Set
        End Property

        Public ReadOnly Property LM37c3(ByVal bolNegative As Boolean) As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM37c3Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM37c3Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM37c3Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM37c3Column.ColumnName)) = currentValue
                Return retVal
            End Get
        End Property

        Public Property LM37c4() As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM37c4Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM37c4Column.ColumnName, False)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM37c4Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM37c4Column.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int64)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM37c4Column.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.LM37c4Column.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.LM37c4Column.ColumnName)) = currentValue
            End Set
        End Property

        Public ReadOnly Property LM37c4(ByVal bolNegative As Boolean) As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM37c4Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM37c4Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM37c4Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM37c4Column.ColumnName)) = currentValue
                Return retVal
            End Get
        End Property

        Public Property LM37c5() As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM37c5Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM37c5Column.ColumnName, False)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM37c5Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM37c5Column.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int64)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM37c5Column.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.LM37c5Column.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.LM37c5Column.ColumnName)) = currentValue
            End Set
        End Property

        Public ReadOnly Property LM37c5(ByVal bolNegative As Boolean) As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM37c5Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM37c5Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM37c5Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM37c5Column.ColumnName)) = currentValue
                Return retVal
            End Get
        End Property

        Public Property LM38() As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM38Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM38Column.ColumnName, False)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM38Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM38Column.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int64)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM38Column.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.LM38Column.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.LM38Column.ColumnName)) = currentValue
            End Set
        End Property

        Public ReadOnly Property LM38(ByVal bolNegative As Boolean) As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM38Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM38Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM38Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM38Column.ColumnName)) = currentValue
                Return retVal
            End Get
        End Property

        Public Property LM39c1() As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM39c1Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM39c1Column.ColumnName, False)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM39c1Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM39c1Column.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int64)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM39c1Column.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.LM39c1Column.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.LM39c1Column.ColumnName)) = currentValue
            End Set
        End Property

        Public ReadOnly Property LM39c1(ByVal bolNegative As Boolean) As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM39c1Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM39c1Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM39c1Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM39c1Column.ColumnName)) = currentValue
                Return retVal
            End Get
        End Property

        Public Property LM39() As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM39Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM39Column.ColumnName, False)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM39Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM39Column.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int64)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM39Column.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.LM39Column.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.LM39Column.ColumnName)) = currentValue
            End Set
        End Property

        Public ReadOnly Property LM39(ByVal bolNegative As Boolean) As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM39Column.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM39Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM39Column.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM39Column.ColumnName)) = currentValue
                Return retVal
            End Get
        End Property

        Public Property Impresa_II() As System.String
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.Impresa_IIColumn.ColumnName))
                Dim retVal As System.String = GetFieldString(currentValue, Me.dt740_160.Impresa_IIColumn.ColumnName)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.Impresa_IIColumn.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.Impresa_IIColumn.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.String)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.Impresa_IIColumn.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.Impresa_IIColumn.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.Impresa_IIColumn.ColumnName)) = currentValue
            End Set
        End Property

        Public Property Autonomo_II() As System.String
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.Autonomo_IIColumn.ColumnName))
                Dim retVal As System.String = GetFieldString(currentValue, Me.dt740_160.Autonomo_IIColumn.ColumnName)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.Autonomo_IIColumn.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.Autonomo_IIColumn.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.String)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.Autonomo_IIColumn.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.Autonomo_IIColumn.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.Autonomo_IIColumn.ColumnName)) = currentValue
            End Set
        End Property

        Public Property ImpFamBar_II() As System.String
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.ImpFamBar_IIColumn.ColumnName))
                Dim retVal As System.String = GetFieldString(currentValue, Me.dt740_160.ImpFamBar_IIColumn.ColumnName)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.ImpFamBar_IIColumn.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.ImpFamBar_IIColumn.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.String)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.ImpFamBar_IIColumn.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.ImpFamBar_IIColumn.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.ImpFamBar_IIColumn.ColumnName)) = currentValue
            End Set
        End Property

        Public Property LM22Categ() As System.Int16
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM22CategColumn.ColumnName))
                Dim retVal As System.Int16 = GetFieldShort(currentValue, Me.dt740_160.LM22CategColumn.ColumnName)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM22CategColumn.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM22CategColumn.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int16)
                If Not "0|1|2|3".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna LM22Categ della tabella 740_160", Value.ToString))
                Else
                    Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM22CategColumn.ColumnName))
                    SetField(currentValue, Value, Me.dt740_160.LM22CategColumn.ColumnName)
                    Me(Me.Table.Columns(Me.dt740_160.LM22CategColumn.ColumnName)) = currentValue
                End If
            End Set
        End Property

        Public Property LM23Categ() As System.Int16
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM23CategColumn.ColumnName))
                Dim retVal As System.Int16 = GetFieldShort(currentValue, Me.dt740_160.LM23CategColumn.ColumnName)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM23CategColumn.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM23CategColumn.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int16)
                If Not "0|1|2|3".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna LM23Categ della tabella 740_160", Value.ToString))
                Else
                    Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM23CategColumn.ColumnName))
                    SetField(currentValue, Value, Me.dt740_160.LM23CategColumn.ColumnName)
                    Me(Me.Table.Columns(Me.dt740_160.LM23CategColumn.ColumnName)) = currentValue
                End If
            End Set
        End Property

        Public Property LM24Categ() As System.Int16
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM24CategColumn.ColumnName))
                Dim retVal As System.Int16 = GetFieldShort(currentValue, Me.dt740_160.LM24CategColumn.ColumnName)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM24CategColumn.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM24CategColumn.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int16)
                If Not "0|1|2|3".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna LM24Categ della tabella 740_160", Value.ToString))
                Else
                    Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM24CategColumn.ColumnName))
                    SetField(currentValue, Value, Me.dt740_160.LM24CategColumn.ColumnName)
                    Me(Me.Table.Columns(Me.dt740_160.LM24CategColumn.ColumnName)) = currentValue
                End If
            End Set
        End Property

        Public Property LM25Categ() As System.Int16
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM25CategColumn.ColumnName))
                Dim retVal As System.Int16 = GetFieldShort(currentValue, Me.dt740_160.LM25CategColumn.ColumnName)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM25CategColumn.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM25CategColumn.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int16)
                If Not "0|1|2|3".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna LM25Categ della tabella 740_160", Value.ToString))
                Else
                    Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM25CategColumn.ColumnName))
                    SetField(currentValue, Value, Me.dt740_160.LM25CategColumn.ColumnName)
                    Me(Me.Table.Columns(Me.dt740_160.LM25CategColumn.ColumnName)) = currentValue
                End If
            End Set
        End Property

        Public Property LM26Categ() As System.Int16
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM26CategColumn.ColumnName))
                Dim retVal As System.Int16 = GetFieldShort(currentValue, Me.dt740_160.LM26CategColumn.ColumnName)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM26CategColumn.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM26CategColumn.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int16)
                If Not "0|1|2|3".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna LM26Categ della tabella 740_160", Value.ToString))
                Else
                    Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM26CategColumn.ColumnName))
                    SetField(currentValue, Value, Me.dt740_160.LM26CategColumn.ColumnName)
                    Me(Me.Table.Columns(Me.dt740_160.LM26CategColumn.ColumnName)) = currentValue
                End If
            End Set
        End Property

        Public Property LM27Categ() As System.Int16
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM27CategColumn.ColumnName))
                Dim retVal As System.Int16 = GetFieldShort(currentValue, Me.dt740_160.LM27CategColumn.ColumnName)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM27CategColumn.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM27CategColumn.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int16)
                If Not "0|1|2|3".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna LM27Categ della tabella 740_160", Value.ToString))
                Else
                    Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM27CategColumn.ColumnName))
                    SetField(currentValue, Value, Me.dt740_160.LM27CategColumn.ColumnName)
                    Me(Me.Table.Columns(Me.dt740_160.LM27CategColumn.ColumnName)) = currentValue
                End If
            End Set
        End Property

        Public Property LM35_AltContr() As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM35_AltContrColumn.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM35_AltContrColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM35_AltContrColumn.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM35_AltContrColumn.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int64)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM35_AltContrColumn.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.LM35_AltContrColumn.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.LM35_AltContrColumn.ColumnName)) = currentValue
            End Set
        End Property

        Public ReadOnly Property LM35_AltContr(ByVal bolNegative As Boolean) As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM35_AltContrColumn.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM35_AltContrColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM35_AltContrColumn.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM35_AltContrColumn.ColumnName)) = currentValue
                Return retVal
            End Get
        End Property

        Public Property LM35_CalcContrIVS() As System.Int16
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM35_CalcContrIVSColumn.ColumnName))
                Dim retVal As System.Int16 = GetFieldShort(currentValue, Me.dt740_160.LM35_CalcContrIVSColumn.ColumnName)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM35_CalcContrIVSColumn.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM35_CalcContrIVSColumn.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int16)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM35_CalcContrIVSColumn.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.LM35_CalcContrIVSColumn.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.LM35_CalcContrIVSColumn.ColumnName)) = currentValue
            End Set
        End Property

        Public Property LM35_ContrIVS() As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM35_ContrIVSColumn.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM35_ContrIVSColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM35_ContrIVSColumn.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM35_ContrIVSColumn.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int64)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM35_ContrIVSColumn.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.LM35_ContrIVSColumn.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.LM35_ContrIVSColumn.ColumnName)) = currentValue
            End Set
        End Property

        Public ReadOnly Property LM35_ContrIVS(ByVal bolNegative As Boolean) As System.Int64
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM35_ContrIVSColumn.ColumnName))
                Dim retVal As System.Int64 = GetFieldlong(currentValue, Me.dt740_160.LM35_ContrIVSColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM35_ContrIVSColumn.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM35_ContrIVSColumn.ColumnName)) = currentValue
                Return retVal
            End Get
        End Property

        Public Property LM37c3Flag() As System.Int16
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM37c3FlagColumn.ColumnName))
                Dim retVal As System.Int16 = GetFieldShort(currentValue, Me.dt740_160.LM37c3FlagColumn.ColumnName)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM37c3FlagColumn.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM37c3FlagColumn.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int16)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM37c3FlagColumn.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.LM37c3FlagColumn.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.LM37c3FlagColumn.ColumnName)) = currentValue
            End Set
        End Property

        Public Property LM37c4Flag() As System.Int16
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM37c4FlagColumn.ColumnName))
                Dim retVal As System.Int16 = GetFieldShort(currentValue, Me.dt740_160.LM37c4FlagColumn.ColumnName)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.LM37c4FlagColumn.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.LM37c4FlagColumn.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int16)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.LM37c4FlagColumn.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.LM37c4FlagColumn.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.LM37c4FlagColumn.ColumnName)) = currentValue
            End Set
        End Property

        Public Property Sys_NumArc() As System.String
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.Sys_NumArcColumn.ColumnName))
                Dim retVal As System.String = GetFieldString(currentValue, Me.dt740_160.Sys_NumArcColumn.ColumnName)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.Sys_NumArcColumn.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.Sys_NumArcColumn.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.String)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.Sys_NumArcColumn.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.Sys_NumArcColumn.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.Sys_NumArcColumn.ColumnName)) = currentValue
            End Set
        End Property

        Public Property Sys_Identity() As System.Int32
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.Sys_IdentityColumn.ColumnName))
                Dim retVal As System.Int32 = GetFieldInt(currentValue, Me.dt740_160.Sys_IdentityColumn.ColumnName)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.Sys_IdentityColumn.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.Sys_IdentityColumn.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int32)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.Sys_IdentityColumn.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.Sys_IdentityColumn.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.Sys_IdentityColumn.ColumnName)) = currentValue
            End Set
        End Property

        Public Property Sys_NumDic() As System.Int32
            Get
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.Sys_NumDicColumn.ColumnName))
                Dim retVal As System.Int32 = GetFieldInt(currentValue, Me.dt740_160.Sys_NumDicColumn.ColumnName)
                If Not Object.Equals(Me(Me.Table.Columns(Me.dt740_160.Sys_NumDicColumn.ColumnName)), currentValue) Then Me(Me.Table.Columns(Me.dt740_160.Sys_NumDicColumn.ColumnName)) = currentValue
                Return retVal
            End Get
            Set(ByVal Value As System.Int32)
                Dim currentValue As Object = Me(Me.Table.Columns(Me.dt740_160.Sys_NumDicColumn.ColumnName))
                SetField(currentValue, Value, Me.dt740_160.Sys_NumDicColumn.ColumnName)
                Me(Me.Table.Columns(Me.dt740_160.Sys_NumDicColumn.ColumnName)) = currentValue
            End Set
        End Property

    End Class

End Class
