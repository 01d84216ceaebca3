Imports Bridator.Framework.Base.Serv_DefBase
Imports Bridator.Framework.Base
Imports System.Data.SqlClient
Imports System.Runtime.Serialization

<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Partial Public Class ds740_116
    Inherits DataSetBase

    Private dt740_116 As _740_116DataTable


    Public Sub New()
		MyBase.New()
        InitClass()

    End Sub


    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))

        If Not strSchema Is Nothing Then
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not ds.Tables("740_116") Is Nothing) Then
                Me.Tables.Add(New _740_116DataTable(ds.Tables("740_116")))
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
        Me.dt740_116 = DirectCast(tables("740_116"), _740_116DataTable)
        If Not (Me.dt740_116 Is Nothing) Then
            Me.dt740_116.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        DataSetName = "ds740_116"
        Me.EnforceConstraints = True

        Me.dt740_116 = New _740_116DataTable()
        Me.tables.Add(Me.dt740_116)


    End Sub


    ' schema serialization code

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

  
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim tbl As DataTable
        For Each tbl In MyBase.Tables
            If tbl.GetType() Is objtype Then
                Return DirectCast(tbl, DataTableBase)
            End If
        Next
        Return Nothing
    End Function


    Public ReadOnly Property _740_116() As _740_116DataTable
        Get
            Return Me.dt740_116
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_116 = CType(MyBase.Clone, ds740_116)
        cln.InitVars()
        Return cln
    End Function
#Region "DataTable 740_116"
	<System.Diagnostics.DebuggerStepThrough()> _
	Partial Public Class _740_116DataTable
		Inherits DataTableBase
		Implements System.Collections.IEnumerable


        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcR1CodAzINPS As DataColumn
        Private dcR1AttPart As DataColumn
        Private dcR1QuoPart As DataColumn
        Private dcR2TipoIscritto As DataColumn
        Private dcR2CodFis As DataColumn
        Private dcR2CodAzINPS As DataColumn
        Private dcR2Red As DataColumn
        Private dcR2QuotaComp As DataColumn
        Private dcR2PerDal As DataColumn
        Private dcR2PerAl As DataColumn
        Private dcR2NoAnz As DataColumn
        Private dcR2Tipo As DataColumn
        Private dcR2DecDal As DataColumn
        Private dcR2DecAl As DataColumn
        Private dcR2ImpCol10 As DataColumn
        Private dcR2ImpCol11 As DataColumn
        Private dcR2ImpCol12 As DataColumn
        Private dcR2ImpCol13 As DataColumn
        Private dcR2ImpCol14 As DataColumn
        Private dcR2ImpCol15 As DataColumn
        Private dcR2ImpCol16 As DataColumn
        Private dcR2ImpCol17 As DataColumn
        Private dcR2ImpCol18 As DataColumn
        Private dcR2ImpCol19 As DataColumn
        Private dcR2ImpCol20 As DataColumn
        Private dcR2ImpCol21 As DataColumn
        Private dcR2ImpCol22 As DataColumn
        Private dcR2ImpCol24 As DataColumn
        Private dcR2ImpCol25 As DataColumn
        Private dcR2ImpCol26 As DataColumn
        Private dcR2ImpCol28 As DataColumn
        Private dcR2ImpCol29 As DataColumn
        Private dcR2ImpCol30 As DataColumn
        Private dcR2ImpCol31 As DataColumn
        Private dcR2ImpCol32 As DataColumn
        Private dcR2ImpCol33 As DataColumn
        Private dcR2ImpCol34 As DataColumn
        Private dcR2ImpCol35 As DataColumn
        Private dcR2ImpCol36 As DataColumn
        Private dcR3TipoIscritto As DataColumn
        Private dcR3CodFis As DataColumn
        Private dcR3CodAzINPS As DataColumn
        Private dcR3Red As DataColumn
        Private dcR3QuotaComp As DataColumn
        Private dcR3PerDal As DataColumn
        Private dcR3PerAl As DataColumn
        Private dcR3NoAnz As DataColumn
        Private dcR3Tipo As DataColumn
        Private dcR3DecDal As DataColumn
        Private dcR3DecAl As DataColumn
        Private dcR3ImpCol10 As DataColumn
        Private dcR3ImpCol11 As DataColumn
        Private dcR3ImpCol12 As DataColumn
        Private dcR3ImpCol13 As DataColumn
        Private dcR3ImpCol14 As DataColumn
        Private dcR3ImpCol15 As DataColumn
        Private dcR3ImpCol16 As DataColumn
        Private dcR3ImpCol17 As DataColumn
        Private dcR3ImpCol18 As DataColumn
        Private dcR3ImpCol19 As DataColumn
        Private dcR3ImpCol20 As DataColumn
        Private dcR3ImpCol21 As DataColumn
        Private dcR3ImpCol22 As DataColumn
        Private dcR3ImpCol24 As DataColumn
        Private dcR3ImpCol25 As DataColumn
        Private dcR3ImpCol26 As DataColumn
        Private dcR3ImpCol28 As DataColumn
        Private dcR3ImpCol29 As DataColumn
        Private dcR3ImpCol30 As DataColumn
        Private dcR3ImpCol31 As DataColumn
        Private dcR3ImpCol32 As DataColumn
        Private dcR3ImpCol33 As DataColumn
        Private dcR3ImpCol34 As DataColumn
        Private dcR3ImpCol35 As DataColumn
        Private dcR3ImpCol36 As DataColumn
        Private dcR4_Tot As DataColumn
        Private dcR4_Vers As DataColumn
        Private dcR4_Rimb As DataColumn
        Private dcR4_Comp As DataColumn
        Private dcR5CodiceReddito As DataColumn
        Private dcR5Reddito As DataColumn
        Private dcR5CodiceReddito_2 As DataColumn
        Private dcR5Reddito_2 As DataColumn
        Private dcR5CodiceReddito_3 As DataColumn
        Private dcR5Reddito_3 As DataColumn
        Private dcR5CodiceReddito_4 As DataColumn
        Private dcR5Reddito_4 As DataColumn
        Private dcR5CodiceReddito_5 As DataColumn
        Private dcR5Reddito_5 As DataColumn
        Private dcR5Red As DataColumn
        Private dcR5PerDal As DataColumn
        Private dcR5PerAl As DataColumn
        Private dcR5Codice As DataColumn
        Private dcR5Dov As DataColumn
        Private dcR5Vers As DataColumn
        Private dcR5CodiceContrSosp As DataColumn
        Private dcR5ContrSosp As DataColumn
        Private dcR6c1 As DataColumn
        Private dcR6c2 As DataColumn
        Private dcR7 As DataColumn
        Private dcR2ImpCol27 As DataColumn
        Private dcR3ImpCol27 As DataColumn
        Private dcR8c1 As DataColumn
        Private dcR8c2 As DataColumn
        Private dcR8c3 As DataColumn
        Private dcFiller01 As DataColumn
        Private dcFiller02 As DataColumn
        Private dcR9c1 As DataColumn
        Private dcR9c2 As DataColumn
        Private dcR9c3 As DataColumn
        Private dcR9c4 As DataColumn
        Private dcR9c5 As DataColumn
        Private dcR9c6 As DataColumn
        Private dcR9c7 As DataColumn
        Private dcR9c8 As DataColumn
        Private dcR9c9 As DataColumn
        Private dcR10 As DataColumn
        Private dcR11c1 As DataColumn
        Private dcR11c2 As DataColumn
        Private dcR11c3 As DataColumn
        Private dcR1RedEffQuota As DataColumn
        Private dcR2RedCPB As DataColumn
        Private dcR2RedMistaCPB As DataColumn
        Private dcR2RedEffettivo As DataColumn
        Private dcR3RedCPB As DataColumn
        Private dcR3RedMistaCPB As DataColumn
        Private dcR3RedEffettivo As DataColumn
        Private dcR5BaseImp As DataColumn
        Private dcR5RedCPB As DataColumn
        Private dcR5RedEffettivo As DataColumn
        Private dcR5RedMisto As DataColumn
        Private dcR12c1 As DataColumn
        Private dcR12c2 As DataColumn
        Private dcR12c3 As DataColumn
        Private dcR12c4 As DataColumn
        Private dcR12c5 As DataColumn
        Private dcR12c6 As DataColumn
        Private dcR12c7 As DataColumn
        Private dcR12c8 As DataColumn

        Private dcSys_Identity As DataColumn
        Private dcSys_ProcessId As DataColumn
        Private dcSys_UserNumber As DataColumn

        Friend Sub New()
            MyBase.New("740_116")
            InitClass()

            NomeDatabase = "TELROTRO-2025"

            YearForDbUnico = "2025"

            Schema = ""

            OrdineAggiornamento = 0

            ProgramNs = "daltadex"

        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            NomeDatabase = "TELROTRO-2025"

            YearForDbUnico = "2025"

            Schema = ""

            OrdineAggiornamento = 0

            ProgramNs = "daltadex"

        End Sub

       
        Friend Sub InitVars()
            dcFLAG = columns("FLAG")
            dcDatVar = columns("DatVar")
            dcOraVar = columns("OraVar")
            dcFlagEdit = columns("FlagEdit")
            dcChiavePadre = columns("ChiavePadre")
            dcChiaveCustom = columns("ChiaveCustom")
            dcChiaveMov = columns("ChiaveMov")
            dcR1CodAzINPS = columns("R1CodAzINPS")
            dcR1AttPart = columns("R1AttPart")
            dcR1QuoPart = columns("R1QuoPart")
            dcR2TipoIscritto = columns("R2TipoIscritto")
            dcR2CodFis = columns("R2CodFis")
            dcR2CodAzINPS = columns("R2CodAzINPS")
            dcR2Red = columns("R2Red")
            dcR2QuotaComp = columns("R2QuotaComp")
            dcR2PerDal = columns("R2PerDal")
            dcR2PerAl = columns("R2PerAl")
            dcR2NoAnz = columns("R2NoAnz")
            dcR2Tipo = columns("R2Tipo")
            dcR2DecDal = columns("R2DecDal")
            dcR2DecAl = columns("R2DecAl")
            dcR2ImpCol10 = columns("R2ImpCol10")
            dcR2ImpCol11 = columns("R2ImpCol11")
            dcR2ImpCol12 = columns("R2ImpCol12")
            dcR2ImpCol13 = columns("R2ImpCol13")
            dcR2ImpCol14 = columns("R2ImpCol14")
            dcR2ImpCol15 = columns("R2ImpCol15")
            dcR2ImpCol16 = columns("R2ImpCol16")
            dcR2ImpCol17 = columns("R2ImpCol17")
            dcR2ImpCol18 = columns("R2ImpCol18")
            dcR2ImpCol19 = columns("R2ImpCol19")
            dcR2ImpCol20 = columns("R2ImpCol20")
            dcR2ImpCol21 = columns("R2ImpCol21")
            dcR2ImpCol22 = columns("R2ImpCol22")
            dcR2ImpCol24 = columns("R2ImpCol24")
            dcR2ImpCol25 = columns("R2ImpCol25")
            dcR2ImpCol26 = columns("R2ImpCol26")
            dcR2ImpCol28 = columns("R2ImpCol28")
            dcR2ImpCol29 = columns("R2ImpCol29")
            dcR2ImpCol30 = columns("R2ImpCol30")
            dcR2ImpCol31 = columns("R2ImpCol31")
            dcR2ImpCol32 = columns("R2ImpCol32")
            dcR2ImpCol33 = columns("R2ImpCol33")
            dcR2ImpCol34 = columns("R2ImpCol34")
            dcR2ImpCol35 = columns("R2ImpCol35")
            dcR2ImpCol36 = columns("R2ImpCol36")
            dcR3TipoIscritto = columns("R3TipoIscritto")
            dcR3CodFis = columns("R3CodFis")
            dcR3CodAzINPS = columns("R3CodAzINPS")
            dcR3Red = columns("R3Red")
            dcR3QuotaComp = columns("R3QuotaComp")
            dcR3PerDal = columns("R3PerDal")
            dcR3PerAl = columns("R3PerAl")
            dcR3NoAnz = columns("R3NoAnz")
            dcR3Tipo = columns("R3Tipo")
            dcR3DecDal = columns("R3DecDal")
            dcR3DecAl = columns("R3DecAl")
            dcR3ImpCol10 = columns("R3ImpCol10")
            dcR3ImpCol11 = columns("R3ImpCol11")
            dcR3ImpCol12 = columns("R3ImpCol12")
            dcR3ImpCol13 = columns("R3ImpCol13")
            dcR3ImpCol14 = columns("R3ImpCol14")
            dcR3ImpCol15 = columns("R3ImpCol15")
            dcR3ImpCol16 = columns("R3ImpCol16")
            dcR3ImpCol17 = columns("R3ImpCol17")
            dcR3ImpCol18 = columns("R3ImpCol18")
            dcR3ImpCol19 = columns("R3ImpCol19")
            dcR3ImpCol20 = columns("R3ImpCol20")
            dcR3ImpCol21 = columns("R3ImpCol21")
            dcR3ImpCol22 = columns("R3ImpCol22")
            dcR3ImpCol24 = columns("R3ImpCol24")
            dcR3ImpCol25 = columns("R3ImpCol25")
            dcR3ImpCol26 = columns("R3ImpCol26")
            dcR3ImpCol28 = columns("R3ImpCol28")
            dcR3ImpCol29 = columns("R3ImpCol29")
            dcR3ImpCol30 = columns("R3ImpCol30")
            dcR3ImpCol31 = columns("R3ImpCol31")
            dcR3ImpCol32 = columns("R3ImpCol32")
            dcR3ImpCol33 = columns("R3ImpCol33")
            dcR3ImpCol34 = columns("R3ImpCol34")
            dcR3ImpCol35 = columns("R3ImpCol35")
            dcR3ImpCol36 = columns("R3ImpCol36")
            dcR4_Tot = columns("R4_Tot")
            dcR4_Vers = columns("R4_Vers")
            dcR4_Rimb = columns("R4_Rimb")
            dcR4_Comp = columns("R4_Comp")
            dcR5CodiceReddito = columns("R5CodiceReddito")
            dcR5Reddito = columns("R5Reddito")
            dcR5CodiceReddito_2 = columns("R5CodiceReddito_2")
            dcR5Reddito_2 = columns("R5Reddito_2")
            dcR5CodiceReddito_3 = columns("R5CodiceReddito_3")
            dcR5Reddito_3 = columns("R5Reddito_3")
            dcR5CodiceReddito_4 = columns("R5CodiceReddito_4")
            dcR5Reddito_4 = columns("R5Reddito_4")
            dcR5CodiceReddito_5 = columns("R5CodiceReddito_5")
            dcR5Reddito_5 = columns("R5Reddito_5")
            dcR5Red = columns("R5Red")
            dcR5PerDal = columns("R5PerDal")
            dcR5PerAl = columns("R5PerAl")
            dcR5Codice = columns("R5Codice")
            dcR5Dov = columns("R5Dov")
            dcR5Vers = columns("R5Vers")
            dcR5CodiceContrSosp = columns("R5CodiceContrSosp")
            dcR5ContrSosp = columns("R5ContrSosp")
            dcR6c1 = columns("R6c1")
            dcR6c2 = columns("R6c2")
            dcR7 = columns("R7")
            dcR2ImpCol27 = columns("R2ImpCol27")
            dcR3ImpCol27 = columns("R3ImpCol27")
            dcR8c1 = columns("R8c1")
            dcR8c2 = columns("R8c2")
            dcR8c3 = columns("R8c3")
            dcFiller01 = columns("Filler01")
            dcFiller02 = columns("Filler02")
            dcR9c1 = columns("R9c1")
            dcR9c2 = columns("R9c2")
            dcR9c3 = columns("R9c3")
            dcR9c4 = columns("R9c4")
            dcR9c5 = columns("R9c5")
            dcR9c6 = columns("R9c6")
            dcR9c7 = columns("R9c7")
            dcR9c8 = columns("R9c8")
            dcR9c9 = columns("R9c9")
            dcR10 = columns("R10")
            dcR11c1 = columns("R11c1")
            dcR11c2 = columns("R11c2")
            dcR11c3 = columns("R11c3")
            dcR1RedEffQuota = columns("R1RedEffQuota")
            dcR2RedCPB = columns("R2RedCPB")
            dcR2RedMistaCPB = columns("R2RedMistaCPB")
            dcR2RedEffettivo = columns("R2RedEffettivo")
            dcR3RedCPB = columns("R3RedCPB")
            dcR3RedMistaCPB = columns("R3RedMistaCPB")
            dcR3RedEffettivo = columns("R3RedEffettivo")
            dcR5BaseImp = columns("R5BaseImp")
            dcR5RedCPB = columns("R5RedCPB")
            dcR5RedEffettivo = columns("R5RedEffettivo")
            dcR5RedMisto = columns("R5RedMisto")
            dcR12c1 = columns("R12c1")
            dcR12c2 = columns("R12c2")
            dcR12c3 = columns("R12c3")
            dcR12c4 = columns("R12c4")
            dcR12c5 = columns("R12c5")
            dcR12c6 = columns("R12c6")
            dcR12c7 = columns("R12c7")
            dcR12c8 = columns("R12c8")
            dcSys_Identity = columns("Sys_Identity")
            dcSys_ProcessId = columns("Sys_ProcessId")
            dcSys_UserNumber = columns("Sys_UserNumber")
        End Sub

    End Class

#End Region

End Class
