Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Xml
Imports System.IO

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(), _
Global.System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_133
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Private dt740_133 As _740_133DataTable

#Region "Costruttore"

    Public Sub New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()

        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then

            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
            If (Not (ds.Tables("740_133")) Is Nothing) Then
                Me.Tables.Add(New _740_133DataTable(ds.Tables("740_133")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        GetSerializationData(info, context)

    End Sub

#End Region

#Region "InitVars"

    Friend Overloads Sub InitVars()
        Me.dt740_133 = CType(Me.Tables("740_133"), _740_133DataTable)
        If Not (Me.dt740_133 Is Nothing) Then
            Me.dt740_133.InitVars()
        End If
    End Sub

#End Region

#Region "InitClass"

    Private Sub InitClass()
        'INIZIO INIT SPECIFICA
        Me.DataSetName = "ds740_133"
        Me.EnforceConstraints = True
        Me.dt740_133 = New _740_133DataTable()
        Me.Tables.Add(Me.dt740_133)
        'FINE INIT SPECIFICA
    End Sub

#End Region

#Region "ShouldSerialize"

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

#End Region

#Region "GetTabellaByType"

    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase

        Dim dt As DataTable

        For Each dt In Me.Tables
            If Object.Equals(dt.GetType, objtype) Then
                Return dt
            End If
        Next

        Return Nothing
    End Function

#End Region

#Region "Tabelle"

    Public ReadOnly Property _740_133() As _740_133DataTable
        Get
            Return Me.dt740_133
        End Get
    End Property

#End Region

#Region "Clone"

    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_133 = CType(MyBase.Clone, ds740_133)
        cln.InitVars()
        Return cln

    End Function

#End Region

    '
    ' TABELLA ds740_133
    '
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_133DataTable
        Inherits DataTableBase
        Implements IEnumerable

#Region "dichiarazione campi"

        Private dcFLAG As DataColumn

        Private dcChiavePadre As DataColumn

        Private dcChiaveCustom As DataColumn

        Private dcChiaveMov As DataColumn

        Private dcRagSocTit As DataColumn

        Private dcCodFisTit As DataColumn

        Private dcCodAzINPSTit As DataColumn

        Private dcV_Nome As DataColumn

        Private dcCodFis As DataColumn

        Private dcTipoIscritto As DataColumn

        Private dcV_CodSog As DataColumn

        Private dcRed As DataColumn

        Private dcRedMin As DataColumn

        Private dcCredito As DataColumn

        Private dcDebCred As DataColumn

        Private dcNew_RedIvs1 As DataColumn

        Private dcNew_RedIvs2 As DataColumn

        Private dcNew_PerC1 As DataColumn

        Private dcNew_PerC2 As DataColumn

        Private dcNew_PerT1 As DataColumn

        Private dcNew_PerT2 As DataColumn

        Private dcNew_ConC1 As DataColumn

        Private dcNew_ConC2 As DataColumn

        Private dcNew_ConT1 As DataColumn

        Private dcNew_ConT2 As DataColumn

        Private dcNew_TConIvs As DataColumn

        Private dcAcc99 As DataColumn

        Private dcContrCompNoF24 As DataColumn

        Private dcConMinDeb As DataColumn

        Private dcConMinCre As DataColumn

        Private dcV_EccVers As DataColumn

        Private dcNew_TRedIvsTit As DataColumn

        Private dcRedMin_RMTit As DataColumn

        Private dcTotContributi_RMTit As DataColumn

        Private dcNew_RedIvs1Tit As DataColumn

        Private dcNew_RedIvs2Tit As DataColumn

        Private dcNew_PerC1Tit As DataColumn

        Private dcNew_PerC2Tit As DataColumn

        Private dcNew_PerT1Tit As DataColumn

        Private dcNew_PerT2Tit As DataColumn

        Private dcNew_ConC1Tit As DataColumn

        Private dcNew_ConC2Tit As DataColumn

        Private dcNew_ConT1Tit As DataColumn

        Private dcNew_ConT2Tit As DataColumn

        Private dcNew_TConIvsTit As DataColumn

        Private dcV_Rata1 As DataColumn

        Private dcV_Rata2 As DataColumn

        Private dcSys_Identity As DataColumn

        Private dcSys_ProcessId As DataColumn

        Private dcSys_UserNumber As DataColumn

#End Region

#Region "Costruttori"

        Friend Sub New()
            MyBase.New("740_133")

            'INIZIO INIT SPECIFICA
            Me.InitClass()
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
            'FINE INIT SPECIFICA

        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            'INIZIO INIT SPECIFICA
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
            'FINE INIT SPECIFICA
        End Sub

#End Region

#Region "InitVars"

        Friend Overloads Sub InitVars()

            Me.dcFLAG = Columns("FLAG")
            Me.dcChiavePadre = Columns("ChiavePadre")
            Me.dcChiaveCustom = Columns("ChiaveCustom")
            Me.dcChiaveMov = Columns("ChiaveMov")
            Me.dcRagSocTit = Columns("RagSocTit")
            Me.dcCodFisTit = Columns("CodFisTit")
            Me.dcCodAzINPSTit = Columns("CodAzINPSTit")
            Me.dcV_Nome = Columns("V_Nome")
            Me.dcCodFis = Columns("CodFis")
            Me.dcTipoIscritto = Columns("TipoIscritto")
            Me.dcV_CodSog = Columns("V_CodSog")
            Me.dcRed = Columns("Red")
            Me.dcRedMin = Columns("RedMin")
            Me.dcCredito = Columns("Credito")
            Me.dcDebCred = Columns("DebCred")
            Me.dcNew_RedIvs1 = Columns("New_RedIvs1")
            Me.dcNew_RedIvs2 = Columns("New_RedIvs2")
            Me.dcNew_PerC1 = Columns("New_PerC1")
            Me.dcNew_PerC2 = Columns("New_PerC2")
            Me.dcNew_PerT1 = Columns("New_PerT1")
            Me.dcNew_PerT2 = Columns("New_PerT2")
            Me.dcNew_ConC1 = Columns("New_ConC1")
            Me.dcNew_ConC2 = Columns("New_ConC2")
            Me.dcNew_ConT1 = Columns("New_ConT1")
            Me.dcNew_ConT2 = Columns("New_ConT2")
            Me.dcNew_TConIvs = Columns("New_TConIvs")
            Me.dcAcc99 = Columns("Acc99")
            Me.dcContrCompNoF24 = Columns("ContrCompNoF24")
            Me.dcConMinDeb = Columns("ConMinDeb")
            Me.dcConMinCre = Columns("ConMinCre")
            Me.dcV_EccVers = Columns("V_EccVers")
            Me.dcNew_TRedIvsTit = Columns("New_TRedIvsTit")
            Me.dcRedMin_RMTit = Columns("RedMin_RMTit")
            Me.dcTotContributi_RMTit = Columns("TotContributi_RMTit")
            Me.dcNew_RedIvs1Tit = Columns("New_RedIvs1Tit")
            Me.dcNew_RedIvs2Tit = Columns("New_RedIvs2Tit")
            Me.dcNew_PerC1Tit = Columns("New_PerC1Tit")
            Me.dcNew_PerC2Tit = Columns("New_PerC2Tit")
            Me.dcNew_PerT1Tit = Columns("New_PerT1Tit")
            Me.dcNew_PerT2Tit = Columns("New_PerT2Tit")
            Me.dcNew_ConC1Tit = Columns("New_ConC1Tit")
            Me.dcNew_ConC2Tit = Columns("New_ConC2Tit")
            Me.dcNew_ConT1Tit = Columns("New_ConT1Tit")
            Me.dcNew_ConT2Tit = Columns("New_ConT2Tit")
            Me.dcNew_TConIvsTit = Columns("New_TConIvsTit")
            Me.dcV_Rata1 = Columns("V_Rata1")
            Me.dcV_Rata2 = Columns("V_Rata2")
            Me.dcSys_Identity = Columns("Sys_Identity")
            Me.dcSys_ProcessId = Columns("Sys_ProcessId")
            Me.dcSys_UserNumber = Columns("Sys_UserNumber")

        End Sub

#End Region

#Region "InitClass"

        Private Sub InitClass()

            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            Columns.Add(Me.dcFLAG)

            Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 11
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            Columns.Add(Me.dcChiavePadre)

            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(Me.dcChiaveCustom)

            Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
            Columns.Add(Me.dcChiaveMov)

            Me.dcRagSocTit = New DataColumn("RagSocTit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRagSocTit.MaxLength = 41
            Columns.Add(Me.dcRagSocTit)

            Me.dcCodFisTit = New DataColumn("CodFisTit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFisTit.MaxLength = 16
            Columns.Add(Me.dcCodFisTit)

            Me.dcCodAzINPSTit = New DataColumn("CodAzINPSTit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodAzINPSTit.MaxLength = 10
            Columns.Add(Me.dcCodAzINPSTit)

            Me.dcV_Nome = New DataColumn("V_Nome", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcV_Nome.MaxLength = 28
            Columns.Add(Me.dcV_Nome)

            Me.dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFis.MaxLength = 16
            Columns.Add(Me.dcCodFis)

            Me.dcTipoIscritto = New DataColumn("TipoIscritto", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcTipoIscritto)

            Me.dcV_CodSog = New DataColumn("V_CodSog", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcV_CodSog.MaxLength = 2
            Columns.Add(Me.dcV_CodSog)

            Me.dcRed = New DataColumn("Red", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcRed)

            Me.dcRedMin = New DataColumn("RedMin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcRedMin)

            Me.dcCredito = New DataColumn("Credito", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcCredito)

            Me.dcDebCred = New DataColumn("DebCred", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcDebCred)

            Me.dcNew_RedIvs1 = New DataColumn("New_RedIvs1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcNew_RedIvs1)

            Me.dcNew_RedIvs2 = New DataColumn("New_RedIvs2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcNew_RedIvs2)

            Me.dcNew_PerC1 = New DataColumn("New_PerC1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcNew_PerC1)

            Me.dcNew_PerC2 = New DataColumn("New_PerC2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcNew_PerC2)

            Me.dcNew_PerT1 = New DataColumn("New_PerT1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcNew_PerT1)

            Me.dcNew_PerT2 = New DataColumn("New_PerT2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcNew_PerT2)

            Me.dcNew_ConC1 = New DataColumn("New_ConC1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcNew_ConC1)

            Me.dcNew_ConC2 = New DataColumn("New_ConC2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcNew_ConC2)

            Me.dcNew_ConT1 = New DataColumn("New_ConT1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcNew_ConT1)

            Me.dcNew_ConT2 = New DataColumn("New_ConT2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcNew_ConT2)

            Me.dcNew_TConIvs = New DataColumn("New_TConIvs", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcNew_TConIvs)

            Me.dcAcc99 = New DataColumn("Acc99", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcAcc99)

            Me.dcContrCompNoF24 = New DataColumn("ContrCompNoF24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcContrCompNoF24)

            Me.dcConMinDeb = New DataColumn("ConMinDeb", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcConMinDeb)

            Me.dcConMinCre = New DataColumn("ConMinCre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcConMinCre)

            Me.dcV_EccVers = New DataColumn("V_EccVers", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcV_EccVers)

            Me.dcNew_TRedIvsTit = New DataColumn("New_TRedIvsTit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcNew_TRedIvsTit)

            Me.dcRedMin_RMTit = New DataColumn("RedMin_RMTit", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcRedMin_RMTit)

            Me.dcTotContributi_RMTit = New DataColumn("TotContributi_RMTit", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcTotContributi_RMTit)

            Me.dcNew_RedIvs1Tit = New DataColumn("New_RedIvs1Tit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcNew_RedIvs1Tit)

            Me.dcNew_RedIvs2Tit = New DataColumn("New_RedIvs2Tit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcNew_RedIvs2Tit)

            Me.dcNew_PerC1Tit = New DataColumn("New_PerC1Tit", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcNew_PerC1Tit)

            Me.dcNew_PerC2Tit = New DataColumn("New_PerC2Tit", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcNew_PerC2Tit)

            Me.dcNew_PerT1Tit = New DataColumn("New_PerT1Tit", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcNew_PerT1Tit)

            Me.dcNew_PerT2Tit = New DataColumn("New_PerT2Tit", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcNew_PerT2Tit)

            Me.dcNew_ConC1Tit = New DataColumn("New_ConC1Tit", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcNew_ConC1Tit)

            Me.dcNew_ConC2Tit = New DataColumn("New_ConC2Tit", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcNew_ConC2Tit)

            Me.dcNew_ConT1Tit = New DataColumn("New_ConT1Tit", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcNew_ConT1Tit)

            Me.dcNew_ConT2Tit = New DataColumn("New_ConT2Tit", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcNew_ConT2Tit)

            Me.dcNew_TConIvsTit = New DataColumn("New_TConIvsTit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcNew_TConIvsTit)

            Me.dcV_Rata1 = New DataColumn("V_Rata1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcV_Rata1)

            Me.dcV_Rata2 = New DataColumn("V_Rata2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcV_Rata2)

            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(Me.dcSys_Identity)

            Me.dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcSys_ProcessId)

            Me.dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcSys_UserNumber)

            Constraints.Add(New UniqueConstraint("Uqc740_133", New System.Data.DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_ProcessId, Me.dcSys_UserNumber}, True))

        End Sub

#End Region

#Region "dichiarazione proprieta"

        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return Me.dcFLAG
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

        Public ReadOnly Property RagSocTitColumn() As DataColumn
            Get
                Return Me.dcRagSocTit
            End Get
        End Property

        Public ReadOnly Property CodFisTitColumn() As DataColumn
            Get
                Return Me.dcCodFisTit
            End Get
        End Property

        Public ReadOnly Property CodAzINPSTitColumn() As DataColumn
            Get
                Return Me.dcCodAzINPSTit
            End Get
        End Property

        Public ReadOnly Property V_NomeColumn() As DataColumn
            Get
                Return Me.dcV_Nome
            End Get
        End Property

        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return Me.dcCodFis
            End Get
        End Property

        Public ReadOnly Property TipoIscrittoColumn() As DataColumn
            Get
                Return Me.dcTipoIscritto
            End Get
        End Property

        Public ReadOnly Property V_CodSogColumn() As DataColumn
            Get
                Return Me.dcV_CodSog
            End Get
        End Property

        Public ReadOnly Property RedColumn() As DataColumn
            Get
                Return Me.dcRed
            End Get
        End Property

        Public ReadOnly Property RedMinColumn() As DataColumn
            Get
                Return Me.dcRedMin
            End Get
        End Property

        Public ReadOnly Property CreditoColumn() As DataColumn
            Get
                Return Me.dcCredito
            End Get
        End Property

        Public ReadOnly Property DebCredColumn() As DataColumn
            Get
                Return Me.dcDebCred
            End Get
        End Property

        Public ReadOnly Property New_RedIvs1Column() As DataColumn
            Get
                Return Me.dcNew_RedIvs1
            End Get
        End Property

        Public ReadOnly Property New_RedIvs2Column() As DataColumn
            Get
                Return Me.dcNew_RedIvs2
            End Get
        End Property

        Public ReadOnly Property New_PerC1Column() As DataColumn
            Get
                Return Me.dcNew_PerC1
            End Get
        End Property

        Public ReadOnly Property New_PerC2Column() As DataColumn
            Get
                Return Me.dcNew_PerC2
            End Get
        End Property

        Public ReadOnly Property New_PerT1Column() As DataColumn
            Get
                Return Me.dcNew_PerT1
            End Get
        End Property

        Public ReadOnly Property New_PerT2Column() As DataColumn
            Get
                Return Me.dcNew_PerT2
            End Get
        End Property

        Public ReadOnly Property New_ConC1Column() As DataColumn
            Get
                Return Me.dcNew_ConC1
            End Get
        End Property

        Public ReadOnly Property New_ConC2Column() As DataColumn
            Get
                Return Me.dcNew_ConC2
            End Get
        End Property

        Public ReadOnly Property New_ConT1Column() As DataColumn
            Get
                Return Me.dcNew_ConT1
            End Get
        End Property

        Public ReadOnly Property New_ConT2Column() As DataColumn
            Get
                Return Me.dcNew_ConT2
            End Get
        End Property

        Public ReadOnly Property New_TConIvsColumn() As DataColumn
            Get
                Return Me.dcNew_TConIvs
            End Get
        End Property

        Public ReadOnly Property Acc99Column() As DataColumn
            Get
                Return Me.dcAcc99
            End Get
        End Property

        Public ReadOnly Property ContrCompNoF24Column() As DataColumn
            Get
                Return Me.dcContrCompNoF24
            End Get
        End Property

        Public ReadOnly Property ConMinDebColumn() As DataColumn
            Get
                Return Me.dcConMinDeb
            End Get
        End Property

        Public ReadOnly Property ConMinCreColumn() As DataColumn
            Get
                Return Me.dcConMinCre
            End Get
        End Property

        Public ReadOnly Property V_EccVersColumn() As DataColumn
            Get
                Return Me.dcV_EccVers
            End Get
        End Property

        Public ReadOnly Property New_TRedIvsTitColumn() As DataColumn
            Get
                Return Me.dcNew_TRedIvsTit
            End Get
        End Property

        Public ReadOnly Property RedMin_RMTitColumn() As DataColumn
            Get
                Return Me.dcRedMin_RMTit
            End Get
        End Property

        Public ReadOnly Property TotContributi_RMTitColumn() As DataColumn
            Get
                Return Me.dcTotContributi_RMTit
            End Get
        End Property

        Public ReadOnly Property New_RedIvs1TitColumn() As DataColumn
            Get
                Return Me.dcNew_RedIvs1Tit
            End Get
        End Property

        Public ReadOnly Property New_RedIvs2TitColumn() As DataColumn
            Get
                Return Me.dcNew_RedIvs2Tit
            End Get
        End Property

        Public ReadOnly Property New_PerC1TitColumn() As DataColumn
            Get
                Return Me.dcNew_PerC1Tit
            End Get
        End Property

        Public ReadOnly Property New_PerC2TitColumn() As DataColumn
            Get
                Return Me.dcNew_PerC2Tit
            End Get
        End Property

        Public ReadOnly Property New_PerT1TitColumn() As DataColumn
            Get
                Return Me.dcNew_PerT1Tit
            End Get
        End Property

        Public ReadOnly Property New_PerT2TitColumn() As DataColumn
            Get
                Return Me.dcNew_PerT2Tit
            End Get
        End Property

        Public ReadOnly Property New_ConC1TitColumn() As DataColumn
            Get
                Return Me.dcNew_ConC1Tit
            End Get
        End Property

        Public ReadOnly Property New_ConC2TitColumn() As DataColumn
            Get
                Return Me.dcNew_ConC2Tit
            End Get
        End Property

        Public ReadOnly Property New_ConT1TitColumn() As DataColumn
            Get
                Return Me.dcNew_ConT1Tit
            End Get
        End Property

        Public ReadOnly Property New_ConT2TitColumn() As DataColumn
            Get
                Return Me.dcNew_ConT2Tit
            End Get
        End Property

        Public ReadOnly Property New_TConIvsTitColumn() As DataColumn
            Get
                Return Me.dcNew_TConIvsTit
            End Get
        End Property

        Public ReadOnly Property V_Rata1Column() As DataColumn
            Get
                Return Me.dcV_Rata1
            End Get
        End Property

        Public ReadOnly Property V_Rata2Column() As DataColumn
            Get
                Return Me.dcV_Rata2
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
            Get
                Return Me.dcSys_ProcessId
            End Get
        End Property

        Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
            Get
                Return Me.dcSys_UserNumber
            End Get
        End Property

#End Region

#Region "Items"

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_133Row
            Get
                Return CType(Me.Rows(index), _740_133Row)
            End Get
        End Property

#End Region

#Region "Clone"

        Public Overrides Function Clone() As DataTable
            Dim cln As _740_133DataTable = CType(MyBase.Clone, _740_133DataTable)
            cln.InitVars()
            Return cln

        End Function

#End Region

#Region "New, Remove and FindByKey Row"

        Public Function New_740_133Row() As _740_133Row

            Return CType(Me.NewRow, _740_133Row)

        End Function


        Public Sub Remove_740_133Row(ByVal row As _740_133Row)

            Me.Rows.Remove(row)

        End Sub

        Public Sub Add_740_133Row(ByVal row As _740_133Row)
            Me.Rows.Add(row)
        End Sub

#End Region

#Region "Enumerator Type-Safe"

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

#End Region

#Region "NewRowFromBuilder, GetRowType and FindByKey"

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow

            Return New _740_133Row(builder)

        End Function

        Protected Overrides Function GetRowType() As System.Type

            Return GetType(_740_133Row)

        End Function

        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _740_133Row

            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}), _740_133Row)

        End Function

#End Region

    End Class

    '
    ' RIGA ds740_133
    '
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_133Row
        Inherits DataRowBase

        Private dt740_133 As _740_133DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)

            Me.dt740_133 = CType(Me.Table, _740_133DataTable)

        End Sub

#Region "Proprieta"

        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_133.FLAGColumn), Me.dt740_133.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_133.FLAGColumn), Value, Me.dt740_133.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_133.ChiavePadreColumn), Me.dt740_133.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_133.ChiavePadreColumn), Value, Me.dt740_133.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_133.ChiaveCustomColumn), Me.dt740_133.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_133.ChiaveCustomColumn), Value, Me.dt740_133.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_133.ChiaveMovColumn), Me.dt740_133.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_133.ChiaveMovColumn), Value, Me.dt740_133.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property RagSocTit() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_133.RagSocTitColumn), Me.dt740_133.RagSocTitColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_133.RagSocTitColumn), Value, Me.dt740_133.RagSocTitColumn.ColumnName)
            End Set
        End Property

        Public Property CodFisTit() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_133.CodFisTitColumn), Me.dt740_133.CodFisTitColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_133.CodFisTitColumn), Value, Me.dt740_133.CodFisTitColumn.ColumnName)
            End Set
        End Property

        Public Property CodAzINPSTit() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_133.CodAzINPSTitColumn), Me.dt740_133.CodAzINPSTitColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_133.CodAzINPSTitColumn), Value, Me.dt740_133.CodAzINPSTitColumn.ColumnName)
            End Set
        End Property

        Public Property V_Nome() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_133.V_NomeColumn), Me.dt740_133.V_NomeColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_133.V_NomeColumn), Value, Me.dt740_133.V_NomeColumn.ColumnName)
            End Set
        End Property

        Public Property CodFis() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_133.CodFisColumn), Me.dt740_133.CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_133.CodFisColumn), Value, Me.dt740_133.CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property TipoIscritto() As Int16
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_133.TipoIscrittoColumn), Me.dt740_133.TipoIscrittoColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                MyBase.SetField(Me(Me.dt740_133.TipoIscrittoColumn), Value, Me.dt740_133.TipoIscrittoColumn.ColumnName)
            End Set
        End Property

        Public Property V_CodSog() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_133.V_CodSogColumn), Me.dt740_133.V_CodSogColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_133.V_CodSogColumn), Value, Me.dt740_133.V_CodSogColumn.ColumnName)
            End Set
        End Property

        Public Overloads Property Red() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_133.RedColumn), Me.dt740_133.RedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_133.RedColumn), Value, Me.dt740_133.RedColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Red(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_133.RedColumn), Me.dt740_133.RedColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property RedMin() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_133.RedMinColumn), Me.dt740_133.RedMinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_133.RedMinColumn), Value, Me.dt740_133.RedMinColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property RedMin(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_133.RedMinColumn), Me.dt740_133.RedMinColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property Credito() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_133.CreditoColumn), Me.dt740_133.CreditoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_133.CreditoColumn), Value, Me.dt740_133.CreditoColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Credito(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_133.CreditoColumn), Me.dt740_133.CreditoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property DebCred() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_133.DebCredColumn), Me.dt740_133.DebCredColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_133.DebCredColumn), Value, Me.dt740_133.DebCredColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property DebCred(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_133.DebCredColumn), Me.dt740_133.DebCredColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property New_RedIvs1() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_133.New_RedIvs1Column), Me.dt740_133.New_RedIvs1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_133.New_RedIvs1Column), Value, Me.dt740_133.New_RedIvs1Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property New_RedIvs1(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_133.New_RedIvs1Column), Me.dt740_133.New_RedIvs1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property New_RedIvs2() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_133.New_RedIvs2Column), Me.dt740_133.New_RedIvs2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_133.New_RedIvs2Column), Value, Me.dt740_133.New_RedIvs2Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property New_RedIvs2(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_133.New_RedIvs2Column), Me.dt740_133.New_RedIvs2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property New_PerC1() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_133.New_PerC1Column), Me.dt740_133.New_PerC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(Me.dt740_133.New_PerC1Column), Value, Me.dt740_133.New_PerC1Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property New_PerC1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_133.New_PerC1Column), Me.dt740_133.New_PerC1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property New_PerC2() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_133.New_PerC2Column), Me.dt740_133.New_PerC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(Me.dt740_133.New_PerC2Column), Value, Me.dt740_133.New_PerC2Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property New_PerC2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_133.New_PerC2Column), Me.dt740_133.New_PerC2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property New_PerT1() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_133.New_PerT1Column), Me.dt740_133.New_PerT1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(Me.dt740_133.New_PerT1Column), Value, Me.dt740_133.New_PerT1Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property New_PerT1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_133.New_PerT1Column), Me.dt740_133.New_PerT1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property New_PerT2() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_133.New_PerT2Column), Me.dt740_133.New_PerT2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(Me.dt740_133.New_PerT2Column), Value, Me.dt740_133.New_PerT2Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property New_PerT2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_133.New_PerT2Column), Me.dt740_133.New_PerT2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property New_ConC1() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_133.New_ConC1Column), Me.dt740_133.New_ConC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(Me.dt740_133.New_ConC1Column), Value, Me.dt740_133.New_ConC1Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property New_ConC1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_133.New_ConC1Column), Me.dt740_133.New_ConC1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property New_ConC2() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_133.New_ConC2Column), Me.dt740_133.New_ConC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(Me.dt740_133.New_ConC2Column), Value, Me.dt740_133.New_ConC2Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property New_ConC2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_133.New_ConC2Column), Me.dt740_133.New_ConC2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property New_ConT1() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_133.New_ConT1Column), Me.dt740_133.New_ConT1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(Me.dt740_133.New_ConT1Column), Value, Me.dt740_133.New_ConT1Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property New_ConT1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_133.New_ConT1Column), Me.dt740_133.New_ConT1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property New_ConT2() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_133.New_ConT2Column), Me.dt740_133.New_ConT2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(Me.dt740_133.New_ConT2Column), Value, Me.dt740_133.New_ConT2Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property New_ConT2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_133.New_ConT2Column), Me.dt740_133.New_ConT2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property New_TConIvs() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_133.New_TConIvsColumn), Me.dt740_133.New_TConIvsColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_133.New_TConIvsColumn), Value, Me.dt740_133.New_TConIvsColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property New_TConIvs(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_133.New_TConIvsColumn), Me.dt740_133.New_TConIvsColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property Acc99() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_133.Acc99Column), Me.dt740_133.Acc99Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_133.Acc99Column), Value, Me.dt740_133.Acc99Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Acc99(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_133.Acc99Column), Me.dt740_133.Acc99Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property ContrCompNoF24() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_133.ContrCompNoF24Column), Me.dt740_133.ContrCompNoF24Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_133.ContrCompNoF24Column), Value, Me.dt740_133.ContrCompNoF24Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property ContrCompNoF24(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_133.ContrCompNoF24Column), Me.dt740_133.ContrCompNoF24Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property ConMinDeb() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_133.ConMinDebColumn), Me.dt740_133.ConMinDebColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_133.ConMinDebColumn), Value, Me.dt740_133.ConMinDebColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property ConMinDeb(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_133.ConMinDebColumn), Me.dt740_133.ConMinDebColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property ConMinCre() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_133.ConMinCreColumn), Me.dt740_133.ConMinCreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_133.ConMinCreColumn), Value, Me.dt740_133.ConMinCreColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property ConMinCre(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_133.ConMinCreColumn), Me.dt740_133.ConMinCreColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property V_EccVers() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_133.V_EccVersColumn), Me.dt740_133.V_EccVersColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_133.V_EccVersColumn), Value, Me.dt740_133.V_EccVersColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property V_EccVers(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_133.V_EccVersColumn), Me.dt740_133.V_EccVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property New_TRedIvsTit() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_133.New_TRedIvsTitColumn), Me.dt740_133.New_TRedIvsTitColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_133.New_TRedIvsTitColumn), Value, Me.dt740_133.New_TRedIvsTitColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property New_TRedIvsTit(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_133.New_TRedIvsTitColumn), Me.dt740_133.New_TRedIvsTitColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property RedMin_RMTit() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_133.RedMin_RMTitColumn), Me.dt740_133.RedMin_RMTitColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(Me.dt740_133.RedMin_RMTitColumn), Value, Me.dt740_133.RedMin_RMTitColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property RedMin_RMTit(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_133.RedMin_RMTitColumn), Me.dt740_133.RedMin_RMTitColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property TotContributi_RMTit() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_133.TotContributi_RMTitColumn), Me.dt740_133.TotContributi_RMTitColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(Me.dt740_133.TotContributi_RMTitColumn), Value, Me.dt740_133.TotContributi_RMTitColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TotContributi_RMTit(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_133.TotContributi_RMTitColumn), Me.dt740_133.TotContributi_RMTitColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property New_RedIvs1Tit() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_133.New_RedIvs1TitColumn), Me.dt740_133.New_RedIvs1TitColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_133.New_RedIvs1TitColumn), Value, Me.dt740_133.New_RedIvs1TitColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property New_RedIvs1Tit(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_133.New_RedIvs1TitColumn), Me.dt740_133.New_RedIvs1TitColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property New_RedIvs2Tit() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_133.New_RedIvs2TitColumn), Me.dt740_133.New_RedIvs2TitColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_133.New_RedIvs2TitColumn), Value, Me.dt740_133.New_RedIvs2TitColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property New_RedIvs2Tit(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_133.New_RedIvs2TitColumn), Me.dt740_133.New_RedIvs2TitColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property New_PerC1Tit() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_133.New_PerC1TitColumn), Me.dt740_133.New_PerC1TitColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(Me.dt740_133.New_PerC1TitColumn), Value, Me.dt740_133.New_PerC1TitColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property New_PerC1Tit(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_133.New_PerC1TitColumn), Me.dt740_133.New_PerC1TitColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property New_PerC2Tit() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_133.New_PerC2TitColumn), Me.dt740_133.New_PerC2TitColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(Me.dt740_133.New_PerC2TitColumn), Value, Me.dt740_133.New_PerC2TitColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property New_PerC2Tit(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_133.New_PerC2TitColumn), Me.dt740_133.New_PerC2TitColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property New_PerT1Tit() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_133.New_PerT1TitColumn), Me.dt740_133.New_PerT1TitColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(Me.dt740_133.New_PerT1TitColumn), Value, Me.dt740_133.New_PerT1TitColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property New_PerT1Tit(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_133.New_PerT1TitColumn), Me.dt740_133.New_PerT1TitColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property New_PerT2Tit() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_133.New_PerT2TitColumn), Me.dt740_133.New_PerT2TitColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(Me.dt740_133.New_PerT2TitColumn), Value, Me.dt740_133.New_PerT2TitColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property New_PerT2Tit(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_133.New_PerT2TitColumn), Me.dt740_133.New_PerT2TitColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property New_ConC1Tit() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_133.New_ConC1TitColumn), Me.dt740_133.New_ConC1TitColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(Me.dt740_133.New_ConC1TitColumn), Value, Me.dt740_133.New_ConC1TitColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property New_ConC1Tit(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_133.New_ConC1TitColumn), Me.dt740_133.New_ConC1TitColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property New_ConC2Tit() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_133.New_ConC2TitColumn), Me.dt740_133.New_ConC2TitColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(Me.dt740_133.New_ConC2TitColumn), Value, Me.dt740_133.New_ConC2TitColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property New_ConC2Tit(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_133.New_ConC2TitColumn), Me.dt740_133.New_ConC2TitColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property New_ConT1Tit() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_133.New_ConT1TitColumn), Me.dt740_133.New_ConT1TitColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(Me.dt740_133.New_ConT1TitColumn), Value, Me.dt740_133.New_ConT1TitColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property New_ConT1Tit(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_133.New_ConT1TitColumn), Me.dt740_133.New_ConT1TitColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property New_ConT2Tit() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_133.New_ConT2TitColumn), Me.dt740_133.New_ConT2TitColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(Me.dt740_133.New_ConT2TitColumn), Value, Me.dt740_133.New_ConT2TitColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property New_ConT2Tit(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_133.New_ConT2TitColumn), Me.dt740_133.New_ConT2TitColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property New_TConIvsTit() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_133.New_TConIvsTitColumn), Me.dt740_133.New_TConIvsTitColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_133.New_TConIvsTitColumn), Value, Me.dt740_133.New_TConIvsTitColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property New_TConIvsTit(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_133.New_TConIvsTitColumn), Me.dt740_133.New_TConIvsTitColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property V_Rata1() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_133.V_Rata1Column), Me.dt740_133.V_Rata1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(Me.dt740_133.V_Rata1Column), Value, Me.dt740_133.V_Rata1Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property V_Rata1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_133.V_Rata1Column), Me.dt740_133.V_Rata1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property V_Rata2() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_133.V_Rata2Column), Me.dt740_133.V_Rata2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(Me.dt740_133.V_Rata2Column), Value, Me.dt740_133.V_Rata2Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property V_Rata2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_133.V_Rata2Column), Me.dt740_133.V_Rata2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property Sys_Identity() As Int32
            Get
                Return MyBase.GetFieldInt(Me(Me.dt740_133.Sys_IdentityColumn), Me.dt740_133.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                MyBase.SetField(Me(Me.dt740_133.Sys_IdentityColumn), Value, Me.dt740_133.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Overloads Property Sys_ProcessId() As Int32
            Get
                Return MyBase.GetFieldInt(Me(Me.dt740_133.Sys_ProcessIdColumn), Me.dt740_133.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                MyBase.SetField(Me(Me.dt740_133.Sys_ProcessIdColumn), Value, Me.dt740_133.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property

        Public Overloads Property Sys_UserNumber() As Int32
            Get
                Return MyBase.GetFieldInt(Me(Me.dt740_133.Sys_UserNumberColumn), Me.dt740_133.Sys_UserNumberColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                MyBase.SetField(Me(Me.dt740_133.Sys_UserNumberColumn), Value, Me.dt740_133.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class

End Class
