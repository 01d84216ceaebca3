Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), _
 DebuggerStepThrough()> _
Public Class ds740_225
    Inherits DataSetBase

    ' TABLES
    Private dt740_225 As _740_225DataTable

    '******************************************************************************************
    ' Initialize the schema (tables, relations, constraints) and the different collections
    '******************************************************************************************
    Public Sub New()
        Call InitClass()
    End Sub

    '******************************************************************************************
    ' Serialization constructor 
    '******************************************************************************************
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As New DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("740_225")) Is Nothing) Then
                Me.Tables.Add(New _740_225DataTable(ds.Tables("740_225")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Call InitVars()
        Else
            InitClass()
        End If
        Me.GetSerializationData(info, context)

    End Sub

    Friend Sub InitVars()

        dt740_225 = CType(Me.Tables("740_225"), _740_225DataTable)

        If (Not (dt740_225) Is Nothing) Then dt740_225.InitVars()

    End Sub

    Private Sub InitClass()

        Me.DataSetName = "ds740_225"
        Me.EnforceConstraints = True

        dt740_225 = New _740_225DataTable
        Me.Tables.Add(dt740_225)

    End Sub ' InitClass

    '******************************************************************************************
    'ShouldSerializeTables : verifica presenza tavole in dataset 
    '******************************************************************************************
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    '******************************************************************************************
    'ShouldSerializeRelations : verifica la presenza di relazioni 
    '******************************************************************************************
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    '******************************************************************************************
    'GetTabellaByType : restituisce tabelle a partire dai tipi
    '******************************************************************************************
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        ' l'elenco delle tabelle utilizzate dichiarate in precedenza
        'verranno messe a confronto con il tipo della classe passata
        'se viene trovata restituisce la tavola 
        Dim ElencoTabelle As DataTable
        For Each ElencoTabelle In Tables
            If (Object.Equals(ElencoTabelle.GetType, objtype)) Then Return CType(ElencoTabelle, DataTableBase)
        Next
        Return Nothing
    End Function


    Public ReadOnly Property _740_225() As _740_225DataTable
        Get
            Return dt740_225
        End Get
    End Property

    '******************************************************************************************
    'Clone : overload della funzione clone in modo da mantenere il type del DataSet
    '******************************************************************************************
    Public Overrides Function Clone() As DataSet

        Dim cln As ds740_225 = CType(MyBase.Clone, ds740_225)
        Call cln.InitVars()
        Return cln

    End Function ' Clone

    '******************************************************************************************
    ' DATATABLE _740_225DataTable
    '******************************************************************************************
    <DebuggerStepThrough()> _
    Public Class _740_225DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ' COLUMNS
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcE_ImpFisso As DataColumn
        Private dcN1_E_ImpoIni As DataColumn
        Private dcN1_E_ImpoFin As DataColumn
        Private dcN1_Perc As DataColumn
        Private dcN1_E_Imposta As DataColumn
        Private dcN2_E_ImpoIni As DataColumn
        Private dcN2_E_ImpoFin As DataColumn
        Private dcN2_Perc As DataColumn
        Private dcN2_E_Imposta As DataColumn
        Private dcN3_E_ImpoIni As DataColumn
        Private dcN3_E_ImpoFin As DataColumn
        Private dcN3_Perc As DataColumn
        Private dcN3_E_Imposta As DataColumn
        Private dcN4_E_ImpoIni As DataColumn
        Private dcN4_E_ImpoFin As DataColumn
        Private dcN4_Perc As DataColumn
        Private dcN4_E_Imposta As DataColumn
        Private dcN5_E_ImpoIni As DataColumn
        Private dcN5_E_ImpoFin As DataColumn
        Private dcN5_Perc As DataColumn
        Private dcN5_E_Imposta As DataColumn
        Private dcN6_E_ImpoIni As DataColumn
        Private dcN6_E_ImpoFin As DataColumn
        Private dcN6_Perc As DataColumn
        Private dcN6_E_Imposta As DataColumn
        Private dcN7_E_ImpoIni As DataColumn
        Private dcN7_E_ImpoFin As DataColumn
        Private dcN7_Perc As DataColumn
        Private dcN7_E_Imposta As DataColumn
        Private dcN8_E_ImpoIni As DataColumn
        Private dcN8_E_ImpoFin As DataColumn
        Private dcN8_Perc As DataColumn
        Private dcN8_E_Imposta As DataColumn
        Private dcE_ImpMax As DataColumn
        Private dcE_ImpSpeciali As DataColumn
        Private dcE_SocSemplici As DataColumn
        Private dcE_SocArt16 As DataColumn
        Private dcE_UniLocEstere As DataColumn
        Private dcPercUniLoc As DataColumn
        Private dcE_MaxUniLoc As DataColumn
        Private dcIscrittoREA As DataColumn
        Private dcPercSocAgr As DataColumn
        Private dcPercRidDCam As DataColumn
        Private dcSys_Identity As DataColumn
        '******************************************************************************************
        'Initialize the table class, the schema (tables, relations, constraints) and the collections.
        '******************************************************************************************
        Friend Sub New()
            MyBase.New("740_225")
            InitClass()
            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub


        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub

        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadre = MyBase.Columns("ChiavePadre")
            dcE_ImpFisso = MyBase.Columns("E_ImpFisso")
            dcN1_E_ImpoIni = MyBase.Columns("N1_E_ImpoIni")
            dcN1_E_ImpoFin = MyBase.Columns("N1_E_ImpoFin")
            dcN1_Perc = MyBase.Columns("N1_Perc")
            dcN1_E_Imposta = MyBase.Columns("N1_E_Imposta")
            dcN2_E_ImpoIni = MyBase.Columns("N2_E_ImpoIni")
            dcN2_E_ImpoFin = MyBase.Columns("N2_E_ImpoFin")
            dcN2_Perc = MyBase.Columns("N2_Perc")
            dcN2_E_Imposta = MyBase.Columns("N2_E_Imposta")
            dcN3_E_ImpoIni = MyBase.Columns("N3_E_ImpoIni")
            dcN3_E_ImpoFin = MyBase.Columns("N3_E_ImpoFin")
            dcN3_Perc = MyBase.Columns("N3_Perc")
            dcN3_E_Imposta = MyBase.Columns("N3_E_Imposta")
            dcN4_E_ImpoIni = MyBase.Columns("N4_E_ImpoIni")
            dcN4_E_ImpoFin = MyBase.Columns("N4_E_ImpoFin")
            dcN4_Perc = MyBase.Columns("N4_Perc")
            dcN4_E_Imposta = MyBase.Columns("N4_E_Imposta")
            dcN5_E_ImpoIni = MyBase.Columns("N5_E_ImpoIni")
            dcN5_E_ImpoFin = MyBase.Columns("N5_E_ImpoFin")
            dcN5_Perc = MyBase.Columns("N5_Perc")
            dcN5_E_Imposta = MyBase.Columns("N5_E_Imposta")
            dcN6_E_ImpoIni = MyBase.Columns("N6_E_ImpoIni")
            dcN6_E_ImpoFin = MyBase.Columns("N6_E_ImpoFin")
            dcN6_Perc = MyBase.Columns("N6_Perc")
            dcN6_E_Imposta = MyBase.Columns("N6_E_Imposta")
            dcN7_E_ImpoIni = MyBase.Columns("N7_E_ImpoIni")
            dcN7_E_ImpoFin = MyBase.Columns("N7_E_ImpoFin")
            dcN7_Perc = MyBase.Columns("N7_Perc")
            dcN7_E_Imposta = MyBase.Columns("N7_E_Imposta")
            dcN8_E_ImpoIni = MyBase.Columns("N8_E_ImpoIni")
            dcN8_E_ImpoFin = MyBase.Columns("N8_E_ImpoFin")
            dcN8_Perc = MyBase.Columns("N8_Perc")
            dcN8_E_Imposta = MyBase.Columns("N8_E_Imposta")
            dcE_ImpMax = MyBase.Columns("E_ImpMax")
            dcE_ImpSpeciali = MyBase.Columns("E_ImpSpeciali")
            dcE_SocSemplici = MyBase.Columns("E_SocSemplici")
            dcE_SocArt16 = MyBase.Columns("E_SocArt16")
            dcE_UniLocEstere = MyBase.Columns("E_UniLocEstere")
            dcPercUniLoc = MyBase.Columns("PercUniLoc")
            dcE_MaxUniLoc = MyBase.Columns("E_MaxUniLoc")
            dcIscrittoREA = MyBase.Columns("IscrittoREA")
            dcPercSocAgr = MyBase.Columns("PercSocAgr")
            dcPercRidDCam = MyBase.Columns("PercRidDCam")
            dcSys_Identity = MyBase.Columns("Sys_Identity")

        End Sub

        Private Sub InitClass()

            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)


            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)


            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)


            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)


            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 3
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadre)


            dcE_ImpFisso = New DataColumn("E_ImpFisso", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_ImpFisso)


            dcN1_E_ImpoIni = New DataColumn("N1_E_ImpoIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN1_E_ImpoIni)


            dcN1_E_ImpoFin = New DataColumn("N1_E_ImpoFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN1_E_ImpoFin)


            dcN1_Perc = New DataColumn("N1_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN1_Perc)


            dcN1_E_Imposta = New DataColumn("N1_E_Imposta", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN1_E_Imposta)


            dcN2_E_ImpoIni = New DataColumn("N2_E_ImpoIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN2_E_ImpoIni)


            dcN2_E_ImpoFin = New DataColumn("N2_E_ImpoFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN2_E_ImpoFin)


            dcN2_Perc = New DataColumn("N2_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN2_Perc)


            dcN2_E_Imposta = New DataColumn("N2_E_Imposta", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN2_E_Imposta)


            dcN3_E_ImpoIni = New DataColumn("N3_E_ImpoIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN3_E_ImpoIni)


            dcN3_E_ImpoFin = New DataColumn("N3_E_ImpoFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN3_E_ImpoFin)


            dcN3_Perc = New DataColumn("N3_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN3_Perc)


            dcN3_E_Imposta = New DataColumn("N3_E_Imposta", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN3_E_Imposta)


            dcN4_E_ImpoIni = New DataColumn("N4_E_ImpoIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN4_E_ImpoIni)


            dcN4_E_ImpoFin = New DataColumn("N4_E_ImpoFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN4_E_ImpoFin)


            dcN4_Perc = New DataColumn("N4_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN4_Perc)


            dcN4_E_Imposta = New DataColumn("N4_E_Imposta", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN4_E_Imposta)


            dcN5_E_ImpoIni = New DataColumn("N5_E_ImpoIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN5_E_ImpoIni)


            dcN5_E_ImpoFin = New DataColumn("N5_E_ImpoFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN5_E_ImpoFin)


            dcN5_Perc = New DataColumn("N5_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN5_Perc)


            dcN5_E_Imposta = New DataColumn("N5_E_Imposta", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN5_E_Imposta)


            dcN6_E_ImpoIni = New DataColumn("N6_E_ImpoIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN6_E_ImpoIni)


            dcN6_E_ImpoFin = New DataColumn("N6_E_ImpoFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN6_E_ImpoFin)


            dcN6_Perc = New DataColumn("N6_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN6_Perc)


            dcN6_E_Imposta = New DataColumn("N6_E_Imposta", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN6_E_Imposta)


            dcN7_E_ImpoIni = New DataColumn("N7_E_ImpoIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN7_E_ImpoIni)


            dcN7_E_ImpoFin = New DataColumn("N7_E_ImpoFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN7_E_ImpoFin)


            dcN7_Perc = New DataColumn("N7_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN7_Perc)


            dcN7_E_Imposta = New DataColumn("N7_E_Imposta", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN7_E_Imposta)


            dcN8_E_ImpoIni = New DataColumn("N8_E_ImpoIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN8_E_ImpoIni)


            dcN8_E_ImpoFin = New DataColumn("N8_E_ImpoFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN8_E_ImpoFin)


            dcN8_Perc = New DataColumn("N8_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN8_Perc)


            dcN8_E_Imposta = New DataColumn("N8_E_Imposta", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN8_E_Imposta)


            dcE_ImpMax = New DataColumn("E_ImpMax", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_ImpMax)


            dcE_ImpSpeciali = New DataColumn("E_ImpSpeciali", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_ImpSpeciali)


            dcE_SocSemplici = New DataColumn("E_SocSemplici", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_SocSemplici)


            dcE_SocArt16 = New DataColumn("E_SocArt16", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_SocArt16)


            dcE_UniLocEstere = New DataColumn("E_UniLocEstere", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_UniLocEstere)


            dcPercUniLoc = New DataColumn("PercUniLoc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcPercUniLoc)


            dcE_MaxUniLoc = New DataColumn("E_MaxUniLoc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_MaxUniLoc)


            dcIscrittoREA = New DataColumn("IscrittoREA", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcIscrittoREA)


            dcPercSocAgr = New DataColumn("PercSocAgr", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcPercSocAgr)


            dcPercRidDCam = New DataColumn("PercRidDCam", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcPercRidDCam)


            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)


            MyBase.Constraints.Add(New UniqueConstraint("Uqc740_225", New DataColumn() {dcChiavePadre}, True))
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

        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property

        Public ReadOnly Property E_ImpFissoColumn() As DataColumn
            Get
                Return dcE_ImpFisso
            End Get
        End Property

        Public ReadOnly Property N1_E_ImpoIniColumn() As DataColumn
            Get
                Return dcN1_E_ImpoIni
            End Get
        End Property

        Public ReadOnly Property N1_E_ImpoFinColumn() As DataColumn
            Get
                Return dcN1_E_ImpoFin
            End Get
        End Property

        Public ReadOnly Property N1_PercColumn() As DataColumn
            Get
                Return dcN1_Perc
            End Get
        End Property

        Public ReadOnly Property N1_E_ImpostaColumn() As DataColumn
            Get
                Return dcN1_E_Imposta
            End Get
        End Property

        Public ReadOnly Property N2_E_ImpoIniColumn() As DataColumn
            Get
                Return dcN2_E_ImpoIni
            End Get
        End Property

        Public ReadOnly Property N2_E_ImpoFinColumn() As DataColumn
            Get
                Return dcN2_E_ImpoFin
            End Get
        End Property

        Public ReadOnly Property N2_PercColumn() As DataColumn
            Get
                Return dcN2_Perc
            End Get
        End Property

        Public ReadOnly Property N2_E_ImpostaColumn() As DataColumn
            Get
                Return dcN2_E_Imposta
            End Get
        End Property

        Public ReadOnly Property N3_E_ImpoIniColumn() As DataColumn
            Get
                Return dcN3_E_ImpoIni
            End Get
        End Property

        Public ReadOnly Property N3_E_ImpoFinColumn() As DataColumn
            Get
                Return dcN3_E_ImpoFin
            End Get
        End Property

        Public ReadOnly Property N3_PercColumn() As DataColumn
            Get
                Return dcN3_Perc
            End Get
        End Property

        Public ReadOnly Property N3_E_ImpostaColumn() As DataColumn
            Get
                Return dcN3_E_Imposta
            End Get
        End Property

        Public ReadOnly Property N4_E_ImpoIniColumn() As DataColumn
            Get
                Return dcN4_E_ImpoIni
            End Get
        End Property

        Public ReadOnly Property N4_E_ImpoFinColumn() As DataColumn
            Get
                Return dcN4_E_ImpoFin
            End Get
        End Property

        Public ReadOnly Property N4_PercColumn() As DataColumn
            Get
                Return dcN4_Perc
            End Get
        End Property

        Public ReadOnly Property N4_E_ImpostaColumn() As DataColumn
            Get
                Return dcN4_E_Imposta
            End Get
        End Property

        Public ReadOnly Property N5_E_ImpoIniColumn() As DataColumn
            Get
                Return dcN5_E_ImpoIni
            End Get
        End Property

        Public ReadOnly Property N5_E_ImpoFinColumn() As DataColumn
            Get
                Return dcN5_E_ImpoFin
            End Get
        End Property

        Public ReadOnly Property N5_PercColumn() As DataColumn
            Get
                Return dcN5_Perc
            End Get
        End Property

        Public ReadOnly Property N5_E_ImpostaColumn() As DataColumn
            Get
                Return dcN5_E_Imposta
            End Get
        End Property

        Public ReadOnly Property N6_E_ImpoIniColumn() As DataColumn
            Get
                Return dcN6_E_ImpoIni
            End Get
        End Property

        Public ReadOnly Property N6_E_ImpoFinColumn() As DataColumn
            Get
                Return dcN6_E_ImpoFin
            End Get
        End Property

        Public ReadOnly Property N6_PercColumn() As DataColumn
            Get
                Return dcN6_Perc
            End Get
        End Property

        Public ReadOnly Property N6_E_ImpostaColumn() As DataColumn
            Get
                Return dcN6_E_Imposta
            End Get
        End Property

        Public ReadOnly Property N7_E_ImpoIniColumn() As DataColumn
            Get
                Return dcN7_E_ImpoIni
            End Get
        End Property

        Public ReadOnly Property N7_E_ImpoFinColumn() As DataColumn
            Get
                Return dcN7_E_ImpoFin
            End Get
        End Property

        Public ReadOnly Property N7_PercColumn() As DataColumn
            Get
                Return dcN7_Perc
            End Get
        End Property

        Public ReadOnly Property N7_E_ImpostaColumn() As DataColumn
            Get
                Return dcN7_E_Imposta
            End Get
        End Property

        Public ReadOnly Property N8_E_ImpoIniColumn() As DataColumn
            Get
                Return dcN8_E_ImpoIni
            End Get
        End Property

        Public ReadOnly Property N8_E_ImpoFinColumn() As DataColumn
            Get
                Return dcN8_E_ImpoFin
            End Get
        End Property

        Public ReadOnly Property N8_PercColumn() As DataColumn
            Get
                Return dcN8_Perc
            End Get
        End Property

        Public ReadOnly Property N8_E_ImpostaColumn() As DataColumn
            Get
                Return dcN8_E_Imposta
            End Get
        End Property

        Public ReadOnly Property E_ImpMaxColumn() As DataColumn
            Get
                Return dcE_ImpMax
            End Get
        End Property

        Public ReadOnly Property E_ImpSpecialiColumn() As DataColumn
            Get
                Return dcE_ImpSpeciali
            End Get
        End Property

        Public ReadOnly Property E_SocSempliciColumn() As DataColumn
            Get
                Return dcE_SocSemplici
            End Get
        End Property

        Public ReadOnly Property E_SocArt16Column() As DataColumn
            Get
                Return dcE_SocArt16
            End Get
        End Property

        Public ReadOnly Property E_UniLocEstereColumn() As DataColumn
            Get
                Return dcE_UniLocEstere
            End Get
        End Property

        Public ReadOnly Property PercUniLocColumn() As DataColumn
            Get
                Return dcPercUniLoc
            End Get
        End Property

        Public ReadOnly Property E_MaxUniLocColumn() As DataColumn
            Get
                Return dcE_MaxUniLoc
            End Get
        End Property

        Public ReadOnly Property IscrittoREAColumn() As DataColumn
            Get
                Return dcIscrittoREA
            End Get
        End Property

        Public ReadOnly Property PercSocAgrColumn() As DataColumn
            Get
                Return dcPercSocAgr
            End Get
        End Property

        Public ReadOnly Property PercRidDCamColumn() As DataColumn
            Get
                Return dcPercRidDCam
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property


        Public ReadOnly Property Count() As Int32
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Int32) As _740_225Row
            Get
                Return CType(MyBase.Rows(index), _740_225Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable

            Dim cln As _740_225DataTable = CType(MyBase.Clone, _740_225DataTable)
            cln.InitVars()
            Return cln

        End Function

        Public Function New_740_225Row() As _740_225Row

            Return CType(MyBase.NewRow, _740_225Row)

        End Function

        Public Sub Remove_740_225Row(ByVal row As _740_225Row)

            MyBase.Rows.Remove(row)

        End Sub

        Public Sub Add_740_225Row(ByVal row As _740_225Row)

            MyBase.Rows.Add(row)

        End Sub


        '******************************************************************************************
        'Return an enumerator for iterating through the _740_225Row objects in the current _740_225DataTable object.
        '******************************************************************************************
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator

            Return MyBase.Rows.GetEnumerator()

        End Function

        '******************************************************************************************
        'Create a new _740_225Row based on row loded from datatable _740_225DataTable
        '******************************************************************************************
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow

            Return New _740_225Row(builder)

        End Function

        '******************************************************************************************
        'GetRowType : get the type of the row 
        '******************************************************************************************
        Protected Overrides Function GetRowType() As System.Type

            Return GetType(_740_225Row)

        End Function

        '******************************************************************************************
        'FindByKey : get the row in table 740_225 by the primary key 
        '******************************************************************************************
        Public Function FindByKey(ByVal ChiavePadre As String) As _740_225Row

            Return CType(Me.Rows.Find(New Object() {ChiavePadre}), _740_225Row)

        End Function

    End Class

    '******************************************************************************************
    ' DATAROW _740_225Row
    '******************************************************************************************
    <DebuggerStepThrough()> _
    Public Class _740_225Row
        Inherits DataRowBase

        Private dt740_225 As _740_225DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)

            MyBase.New(rb)
            dt740_225 = CType(MyBase.Table, _740_225DataTable)

        End Sub

        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_225.FLAGColumn), dt740_225.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_225.FLAGColumn), Value, dt740_225.FLAGColumn.ColumnName)
            End Set
        End Property


        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_225.DatVarColumn), dt740_225.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_225.DatVarColumn), Value, dt740_225.DatVarColumn.ColumnName)
            End Set
        End Property


        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_225.OraVarColumn), dt740_225.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_225.OraVarColumn), Value, dt740_225.OraVarColumn.ColumnName)
            End Set
        End Property


        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_225.FlagEditColumn), dt740_225.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_225.FlagEditColumn), Value, dt740_225.FlagEditColumn.ColumnName)
            End Set
        End Property


        Public Property ChiavePadre() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_225.ChiavePadreColumn), dt740_225.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_225.ChiavePadreColumn), Value, dt740_225.ChiavePadreColumn.ColumnName)
            End Set
        End Property


        Public Property E_ImpFisso() As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.E_ImpFissoColumn), dt740_225.E_ImpFissoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                MyBase.SetField(MyBase.Item(dt740_225.E_ImpFissoColumn), Value, dt740_225.E_ImpFissoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_ImpFisso(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.E_ImpFissoColumn), dt740_225.E_ImpFissoColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N1_E_ImpoIni() As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N1_E_ImpoIniColumn), dt740_225.N1_E_ImpoIniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                MyBase.SetField(MyBase.Item(dt740_225.N1_E_ImpoIniColumn), Value, dt740_225.N1_E_ImpoIniColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1_E_ImpoIni(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N1_E_ImpoIniColumn), dt740_225.N1_E_ImpoIniColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N1_E_ImpoFin() As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N1_E_ImpoFinColumn), dt740_225.N1_E_ImpoFinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                MyBase.SetField(MyBase.Item(dt740_225.N1_E_ImpoFinColumn), Value, dt740_225.N1_E_ImpoFinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1_E_ImpoFin(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N1_E_ImpoFinColumn), dt740_225.N1_E_ImpoFinColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N1_Perc() As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N1_PercColumn), dt740_225.N1_PercColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                MyBase.SetField(MyBase.Item(dt740_225.N1_PercColumn), Value, dt740_225.N1_PercColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1_Perc(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N1_PercColumn), dt740_225.N1_PercColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N1_E_Imposta() As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N1_E_ImpostaColumn), dt740_225.N1_E_ImpostaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                MyBase.SetField(MyBase.Item(dt740_225.N1_E_ImpostaColumn), Value, dt740_225.N1_E_ImpostaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1_E_Imposta(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N1_E_ImpostaColumn), dt740_225.N1_E_ImpostaColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N2_E_ImpoIni() As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N2_E_ImpoIniColumn), dt740_225.N2_E_ImpoIniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                MyBase.SetField(MyBase.Item(dt740_225.N2_E_ImpoIniColumn), Value, dt740_225.N2_E_ImpoIniColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N2_E_ImpoIni(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N2_E_ImpoIniColumn), dt740_225.N2_E_ImpoIniColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N2_E_ImpoFin() As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N2_E_ImpoFinColumn), dt740_225.N2_E_ImpoFinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                MyBase.SetField(MyBase.Item(dt740_225.N2_E_ImpoFinColumn), Value, dt740_225.N2_E_ImpoFinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N2_E_ImpoFin(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N2_E_ImpoFinColumn), dt740_225.N2_E_ImpoFinColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N2_Perc() As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N2_PercColumn), dt740_225.N2_PercColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                MyBase.SetField(MyBase.Item(dt740_225.N2_PercColumn), Value, dt740_225.N2_PercColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N2_Perc(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N2_PercColumn), dt740_225.N2_PercColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N2_E_Imposta() As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N2_E_ImpostaColumn), dt740_225.N2_E_ImpostaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                MyBase.SetField(MyBase.Item(dt740_225.N2_E_ImpostaColumn), Value, dt740_225.N2_E_ImpostaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N2_E_Imposta(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N2_E_ImpostaColumn), dt740_225.N2_E_ImpostaColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N3_E_ImpoIni() As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N3_E_ImpoIniColumn), dt740_225.N3_E_ImpoIniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                MyBase.SetField(MyBase.Item(dt740_225.N3_E_ImpoIniColumn), Value, dt740_225.N3_E_ImpoIniColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N3_E_ImpoIni(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N3_E_ImpoIniColumn), dt740_225.N3_E_ImpoIniColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N3_E_ImpoFin() As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N3_E_ImpoFinColumn), dt740_225.N3_E_ImpoFinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                MyBase.SetField(MyBase.Item(dt740_225.N3_E_ImpoFinColumn), Value, dt740_225.N3_E_ImpoFinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N3_E_ImpoFin(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N3_E_ImpoFinColumn), dt740_225.N3_E_ImpoFinColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N3_Perc() As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N3_PercColumn), dt740_225.N3_PercColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                MyBase.SetField(MyBase.Item(dt740_225.N3_PercColumn), Value, dt740_225.N3_PercColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N3_Perc(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N3_PercColumn), dt740_225.N3_PercColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N3_E_Imposta() As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N3_E_ImpostaColumn), dt740_225.N3_E_ImpostaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                MyBase.SetField(MyBase.Item(dt740_225.N3_E_ImpostaColumn), Value, dt740_225.N3_E_ImpostaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N3_E_Imposta(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N3_E_ImpostaColumn), dt740_225.N3_E_ImpostaColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N4_E_ImpoIni() As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N4_E_ImpoIniColumn), dt740_225.N4_E_ImpoIniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                MyBase.SetField(MyBase.Item(dt740_225.N4_E_ImpoIniColumn), Value, dt740_225.N4_E_ImpoIniColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N4_E_ImpoIni(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N4_E_ImpoIniColumn), dt740_225.N4_E_ImpoIniColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N4_E_ImpoFin() As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N4_E_ImpoFinColumn), dt740_225.N4_E_ImpoFinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                MyBase.SetField(MyBase.Item(dt740_225.N4_E_ImpoFinColumn), Value, dt740_225.N4_E_ImpoFinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N4_E_ImpoFin(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N4_E_ImpoFinColumn), dt740_225.N4_E_ImpoFinColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N4_Perc() As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N4_PercColumn), dt740_225.N4_PercColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                MyBase.SetField(MyBase.Item(dt740_225.N4_PercColumn), Value, dt740_225.N4_PercColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N4_Perc(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N4_PercColumn), dt740_225.N4_PercColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N4_E_Imposta() As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N4_E_ImpostaColumn), dt740_225.N4_E_ImpostaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                MyBase.SetField(MyBase.Item(dt740_225.N4_E_ImpostaColumn), Value, dt740_225.N4_E_ImpostaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N4_E_Imposta(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N4_E_ImpostaColumn), dt740_225.N4_E_ImpostaColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N5_E_ImpoIni() As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N5_E_ImpoIniColumn), dt740_225.N5_E_ImpoIniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                MyBase.SetField(MyBase.Item(dt740_225.N5_E_ImpoIniColumn), Value, dt740_225.N5_E_ImpoIniColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N5_E_ImpoIni(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N5_E_ImpoIniColumn), dt740_225.N5_E_ImpoIniColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N5_E_ImpoFin() As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N5_E_ImpoFinColumn), dt740_225.N5_E_ImpoFinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                MyBase.SetField(MyBase.Item(dt740_225.N5_E_ImpoFinColumn), Value, dt740_225.N5_E_ImpoFinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N5_E_ImpoFin(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N5_E_ImpoFinColumn), dt740_225.N5_E_ImpoFinColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N5_Perc() As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N5_PercColumn), dt740_225.N5_PercColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                MyBase.SetField(MyBase.Item(dt740_225.N5_PercColumn), Value, dt740_225.N5_PercColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N5_Perc(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N5_PercColumn), dt740_225.N5_PercColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N5_E_Imposta() As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N5_E_ImpostaColumn), dt740_225.N5_E_ImpostaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                MyBase.SetField(MyBase.Item(dt740_225.N5_E_ImpostaColumn), Value, dt740_225.N5_E_ImpostaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N5_E_Imposta(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N5_E_ImpostaColumn), dt740_225.N5_E_ImpostaColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N6_E_ImpoIni() As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N6_E_ImpoIniColumn), dt740_225.N6_E_ImpoIniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                MyBase.SetField(MyBase.Item(dt740_225.N6_E_ImpoIniColumn), Value, dt740_225.N6_E_ImpoIniColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6_E_ImpoIni(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N6_E_ImpoIniColumn), dt740_225.N6_E_ImpoIniColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N6_E_ImpoFin() As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N6_E_ImpoFinColumn), dt740_225.N6_E_ImpoFinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                MyBase.SetField(MyBase.Item(dt740_225.N6_E_ImpoFinColumn), Value, dt740_225.N6_E_ImpoFinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6_E_ImpoFin(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N6_E_ImpoFinColumn), dt740_225.N6_E_ImpoFinColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N6_Perc() As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N6_PercColumn), dt740_225.N6_PercColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                MyBase.SetField(MyBase.Item(dt740_225.N6_PercColumn), Value, dt740_225.N6_PercColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6_Perc(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N6_PercColumn), dt740_225.N6_PercColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N6_E_Imposta() As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N6_E_ImpostaColumn), dt740_225.N6_E_ImpostaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                MyBase.SetField(MyBase.Item(dt740_225.N6_E_ImpostaColumn), Value, dt740_225.N6_E_ImpostaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6_E_Imposta(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N6_E_ImpostaColumn), dt740_225.N6_E_ImpostaColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N7_E_ImpoIni() As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N7_E_ImpoIniColumn), dt740_225.N7_E_ImpoIniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                MyBase.SetField(MyBase.Item(dt740_225.N7_E_ImpoIniColumn), Value, dt740_225.N7_E_ImpoIniColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N7_E_ImpoIni(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N7_E_ImpoIniColumn), dt740_225.N7_E_ImpoIniColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N7_E_ImpoFin() As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N7_E_ImpoFinColumn), dt740_225.N7_E_ImpoFinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                MyBase.SetField(MyBase.Item(dt740_225.N7_E_ImpoFinColumn), Value, dt740_225.N7_E_ImpoFinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N7_E_ImpoFin(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N7_E_ImpoFinColumn), dt740_225.N7_E_ImpoFinColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N7_Perc() As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N7_PercColumn), dt740_225.N7_PercColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                MyBase.SetField(MyBase.Item(dt740_225.N7_PercColumn), Value, dt740_225.N7_PercColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N7_Perc(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N7_PercColumn), dt740_225.N7_PercColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N7_E_Imposta() As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N7_E_ImpostaColumn), dt740_225.N7_E_ImpostaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                MyBase.SetField(MyBase.Item(dt740_225.N7_E_ImpostaColumn), Value, dt740_225.N7_E_ImpostaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N7_E_Imposta(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N7_E_ImpostaColumn), dt740_225.N7_E_ImpostaColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N8_E_ImpoIni() As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N8_E_ImpoIniColumn), dt740_225.N8_E_ImpoIniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                MyBase.SetField(MyBase.Item(dt740_225.N8_E_ImpoIniColumn), Value, dt740_225.N8_E_ImpoIniColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N8_E_ImpoIni(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N8_E_ImpoIniColumn), dt740_225.N8_E_ImpoIniColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N8_E_ImpoFin() As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N8_E_ImpoFinColumn), dt740_225.N8_E_ImpoFinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                MyBase.SetField(MyBase.Item(dt740_225.N8_E_ImpoFinColumn), Value, dt740_225.N8_E_ImpoFinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N8_E_ImpoFin(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N8_E_ImpoFinColumn), dt740_225.N8_E_ImpoFinColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N8_Perc() As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N8_PercColumn), dt740_225.N8_PercColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                MyBase.SetField(MyBase.Item(dt740_225.N8_PercColumn), Value, dt740_225.N8_PercColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N8_Perc(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N8_PercColumn), dt740_225.N8_PercColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N8_E_Imposta() As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N8_E_ImpostaColumn), dt740_225.N8_E_ImpostaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                MyBase.SetField(MyBase.Item(dt740_225.N8_E_ImpostaColumn), Value, dt740_225.N8_E_ImpostaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N8_E_Imposta(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.N8_E_ImpostaColumn), dt740_225.N8_E_ImpostaColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property E_ImpMax() As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.E_ImpMaxColumn), dt740_225.E_ImpMaxColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                MyBase.SetField(MyBase.Item(dt740_225.E_ImpMaxColumn), Value, dt740_225.E_ImpMaxColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_ImpMax(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.E_ImpMaxColumn), dt740_225.E_ImpMaxColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property E_ImpSpeciali() As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.E_ImpSpecialiColumn), dt740_225.E_ImpSpecialiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                MyBase.SetField(MyBase.Item(dt740_225.E_ImpSpecialiColumn), Value, dt740_225.E_ImpSpecialiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_ImpSpeciali(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.E_ImpSpecialiColumn), dt740_225.E_ImpSpecialiColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property E_SocSemplici() As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.E_SocSempliciColumn), dt740_225.E_SocSempliciColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                MyBase.SetField(MyBase.Item(dt740_225.E_SocSempliciColumn), Value, dt740_225.E_SocSempliciColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_SocSemplici(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.E_SocSempliciColumn), dt740_225.E_SocSempliciColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property E_SocArt16() As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.E_SocArt16Column), dt740_225.E_SocArt16Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                MyBase.SetField(MyBase.Item(dt740_225.E_SocArt16Column), Value, dt740_225.E_SocArt16Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_SocArt16(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.E_SocArt16Column), dt740_225.E_SocArt16Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property E_UniLocEstere() As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.E_UniLocEstereColumn), dt740_225.E_UniLocEstereColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                MyBase.SetField(MyBase.Item(dt740_225.E_UniLocEstereColumn), Value, dt740_225.E_UniLocEstereColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_UniLocEstere(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.E_UniLocEstereColumn), dt740_225.E_UniLocEstereColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property PercUniLoc() As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.PercUniLocColumn), dt740_225.PercUniLocColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                MyBase.SetField(MyBase.Item(dt740_225.PercUniLocColumn), Value, dt740_225.PercUniLocColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PercUniLoc(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.PercUniLocColumn), dt740_225.PercUniLocColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property E_MaxUniLoc() As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.E_MaxUniLocColumn), dt740_225.E_MaxUniLocColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                MyBase.SetField(MyBase.Item(dt740_225.E_MaxUniLocColumn), Value, dt740_225.E_MaxUniLocColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_MaxUniLoc(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.E_MaxUniLocColumn), dt740_225.E_MaxUniLocColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property IscrittoREA() As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.IscrittoREAColumn), dt740_225.IscrittoREAColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                MyBase.SetField(MyBase.Item(dt740_225.IscrittoREAColumn), Value, dt740_225.IscrittoREAColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IscrittoREA(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.IscrittoREAColumn), dt740_225.IscrittoREAColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property PercSocAgr() As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.PercSocAgrColumn), dt740_225.PercSocAgrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                MyBase.SetField(MyBase.Item(dt740_225.PercSocAgrColumn), Value, dt740_225.PercSocAgrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PercSocAgr(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.PercSocAgrColumn), dt740_225.PercSocAgrColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property PercRidDCam() As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.PercRidDCamColumn), dt740_225.PercRidDCamColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                MyBase.SetField(MyBase.Item(dt740_225.PercRidDCamColumn), Value, dt740_225.PercRidDCamColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PercRidDCam(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_225.PercRidDCamColumn), dt740_225.PercRidDCamColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_Identity() As Int32
            Get
                Return MyBase.GetFieldInt(MyBase.Item(dt740_225.Sys_IdentityColumn), dt740_225.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                MyBase.SetField(MyBase.Item(dt740_225.Sys_IdentityColumn), Value, dt740_225.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
