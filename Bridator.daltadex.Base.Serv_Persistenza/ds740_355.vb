' A typed DataSet that holds one table named "740_355", whose row type is the nested
' `_740_355DataTable` class. The DataSet can be built empty, rebuilt from serialized data, or
' cloned. The field dt740_355 is state shared by these paths: InitClass sets it when the object is
' built new, and InitVars reads it again by name from Tables after deserialization or cloning. The
' `_740_355` property returns that field directly, so any path that replaces the table collection
' must call InitVars afterwards. The nested table class keeps one DataColumn field per column.
' Both of its constructors set the same database name, year, schema, update order and program
' namespace on the base table.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization
Imports System.IO
Imports System.Xml

<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Partial Public Class ds740_355
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the single typed table. It is read without a lookup, so InitClass or
    ''' InitVars must keep it pointing at the instance that is actually in Tables.
    ''' </summary>
    Private dt740_355 As _740_355DataTable

    ''' <summary>
    ''' Builds the default layout through InitClass: the DataSet name, constraint enforcement
    ''' switched on, and one new typed table with its columns.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Call InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. If a schema string was stored under "XmlSchema", the DataSet is
    ''' rebuilt from that schema; otherwise it falls back to the default layout. In both cases the
    ''' serialized content is then loaded onto the structure that was just built.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
        If Not strSchema Is Nothing Then
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
            ' Only a table named exactly "740_355" is wrapped in the typed class. The wrapper's
            ' DataTable-based constructor copies just the name, so the table starts with no
            ' columns here.
            If Not ds.Tables("740_355") Is Nothing Then _
                Me.Tables.Add(New _740_355DataTable(ds.Tables("740_355")))
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With MissingSchemaAction.Add, Merge copies into this DataSet every column and table
            ' from the parsed schema that is not already present. This includes the columns of the
            ' typed table added above and any other tables in the schema. Passing False for
            ' preserveChanges lets the incoming values take precedence.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitClass was not run on this branch, so the cached field is still unset until
            ' InitVars looks the table up by name.
            Call InitVars()
        Else
            Call InitClass()
        End If
        ' This call restores the serialized data into the tables. It has to come last, because the
        ' schema must already exist for the data to land in it.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached field to whatever table named "740_355" is currently in Tables, then lets
    ''' that table rebind its own members. If no such table exists, the field becomes Nothing and
    ''' the inner call is skipped.
    ''' </summary>
    Friend Sub InitVars()
        ' Tables(name) yields Nothing for a missing name. CType throws, however, if a table with
        ' that name exists but is not the typed class.
        dt740_355 = CType(Me.Tables("740_355"), _740_355DataTable)
        If Not dt740_355 Is Nothing Then
            Call dt740_355.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Used only when the object is built new or the serialized schema is absent. The table is
    ''' added to the collection and cached at the same time, so the two cannot diverge.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds740_355"
        Me.EnforceConstraints = True

        dt740_355 = New _740_355DataTable()
        Me.Tables.Add(dt740_355)
    End Sub

    ''' <summary>
    ''' Returning False tells callers of ShouldSerializeTables that the Tables property need not be
    ''' written out. The table layout comes from the constructors instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same as for Tables: relations are reported as not needing serialization.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Scans Tables in order and returns the first table whose runtime type equals objtype exactly,
    ''' cast to DataTableBase. A table of a derived type does not match. For example, passing
    ''' GetType(_740_355DataTable) returns the single typed table. Any type not present gives
    ''' Nothing. A match whose type does not derive from DataTableBase would make the cast throw.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Tables
            ' This resolves to the shared Object.Equals, which compares the two Type objects. Here
            ' that means an exact type identity check.
            If Equals(dt.GetType, objtype) Then
                Return CType(dt, DataTableBase)
            End If
        Next

        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field rather than searching Tables. It is Nothing when a deserialized
    ''' schema had no "740_355" table.
    ''' </summary>
    Public ReadOnly Property _740_355() As _740_355DataTable
        Get
            Return Me.dt740_355
        End Get
    End Property

    ''' <summary>
    ''' After the base copy, InitVars is called on the copy so that its cached field is looked up by
    ''' name in the copy's own Tables.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim valore As ds740_355 = CType(MyBase.Clone(), ds740_355)
        valore.InitVars()
        Return valore
    End Function

    <System.Diagnostics.DebuggerStepThrough()>
    Partial Public Class _740_355DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each column of the table has its own DataColumn field. In the numbered groups, every
        ''' code field is paired with a value field carrying the same number.
        ''' </summary>
        Private dcFLAG, dcChiavePadre, dcChiaveCustom, dcChiaveMov, dcF1Codif, dcF1_CausaEsclStudi As DataColumn
        Private dcF2_ImpScritCont As DataColumn
        'UTILI E PERDITE DI PERIODO
        Private dcF4_UtileEserc, dcF5_PerditaEserc, dcF6_CompPos_AmmortUni, dcF6_CompPos_RettifUni, dcF6_CompPos_AccantUni, dcF6_CompPos_TotUnico As DataColumn
        'QFULi-col2b-frame16---------------------------------
        Private dcF7_BarArt, dcF7_PlusvAut_c1, dcF7_PlusvAut As DataColumn
        Private dcF8_ContrAut As DataColumn
        Private dcF10_ReddImmobiliTOT, dcF11_SpeImmobili As DataColumn
        Private dcF12_AdegParStudi, dcF12_RicNoAnnotati As DataColumn
        Private dcF13_Rim92_92b_93_94 As DataColumn
        'QFULi-col2b-frame24- Interessi --------------------
        Private dcF15_IntArt_96_61, dcF15_IntTOT As DataColumn
        Private dcF16_ImpIndedTOT As DataColumn
        'QFULi-col2b-frame24-Oneri----------------------------
        Private dcF17_Oneri_c1, dcF17_OneriTOT As DataColumn
        Private dcF18_SpeseArt164 As DataColumn
        Private dcF19_MinusvNeg, dcF19_MinusvTOT As DataColumn
        Private dcF20_MinusvEsenti As DataColumn
        'QFULi-AMMORTAMENTI--------------------------------------'
        Private dcF21_AmmNoDed_c1, dcF21_AmmNoDed104, dcF21_AmmNoDedTOT As DataColumn
        Private dcF23_SpeseRapp_c1, dcF23_SpeseRapp_c2, dcF23_SpeseTOT As DataColumn
        'QFULi-SPESE--------------------------------------
        Private dcF24_SpManutenzione As DataColumn
        Private dcF25_Art105_c1, dcF25_Art106_c2, dcF25_AccSvalTOT As DataColumn
        Private dcF27_SpEccQuotaDed As DataColumn
        'QFULi-ALTRE VARIAZIONI ---------------------------------------------------------------------
        Private dcF28_DiffCambiAum As DataColumn
        Private dcF31_VarAumCod01, dcF31_VarAumVal01, dcF31_VarAumCod03, dcF31_VarAumVal03, dcF31_VarAumCod04, dcF31_VarAumVal04 As DataColumn
        Private dcF31_VarAumCod05, dcF31_VarAumVal05, dcF31_VarAumCod06, dcF31_VarAumVal06, dcF31_VarAumCod07, dcF31_VarAumVal07 As DataColumn
        Private dcF31_VarAumCod09, dcF31_VarAumVal09, dcF31_VarAumCod10, dcF31_VarAumVal10, dcF31_VarAumCod13, dcF31_VarAumVal13 As DataColumn
        Private dcF31_VarAumCod15, dcF31_VarAumVal15, dcF31_VarAumCod17, dcF31_VarAumVal17, dcF31_VarAumCod18, dcF31_VarAumVal18 As DataColumn
        Private dcF31_VarAumCod29, dcF31_VarAumVal29, dcF31_VarAumCod30, dcF31_VarAumVal30, dcF31_VarAumCod33, dcF31_VarAumVal33 As DataColumn
        Private dcF31_VarAumCod34, dcF31_VarAumVal34, dcF31_VarAumCod35, dcF31_VarAumVal35, dcF31_VarAumCod39, dcF31_VarAumVal39 As DataColumn
        Private dcF31_VarAumCod41, dcF31_VarAumVal41, dcF31_VarAumCod43, dcF31_VarAumVal43, dcF31_VarAumCod44, dcF31_VarAumVal44 As DataColumn
        Private dcF31_VarAumCod45, dcF31_VarAumVal45, dcF31_VarAumCod46, dcF31_VarAumVal46, dcF31_VarAumCod47, dcF31_VarAumVal47 As DataColumn
        Private dcF31_VarAumCod53, dcF31_VarAumVal53, dcF31_VarAumCod54, dcF31_VarAumVal54, dcF31_VarAumCod56, dcF31_VarAumVal56 As DataColumn
        Private dcF31_VarAumCod57, dcF31_VarAumVal57, dcF31_VarAumCod58, dcF31_VarAumVal58, dcF31_VarAumCod59, dcF31_VarAumVal59 As DataColumn
        Private dcF31_VarAumCod62, dcF31_VarAumVal62, dcF31_VarAumCod63, dcF31_VarAumVal63, dcF31_VarAumCod66, dcF31_VarAumVal66 As DataColumn
        Private dcF31_VarAumCod68, dcF31_VarAumVal68, dcF31_VarAumCod99, dcF31_VarAumVal99, dcF31_AltreVarAumTOT As DataColumn
        Private dcF32_VarAumTOT As DataColumn
        'QFULi-VARIAZIONI DIMINUZIONE-------------------------------------
        Private dcF34_PlusvDim_c1, dcF34_PlusvDim, dcFiller03 As DataColumn
        'QFULi-UTILI------------------------------------------------
        Private dcF36_UtiPar As DataColumn
        Private dcF38_UtiTraspUnico As DataColumn
        Private dcF39_ProvImmNoStrum, dcF40_Util95c6 As DataColumn
        Private dcF43_SpRapprDedC1, dcF43_SpRapprDedC2, dcF43_SpRapprDedC4 As DataColumn
        Private dcF44_ProvNoCompUnico As DataColumn
        Private dcF45_DiffCambiDim As DataColumn
        Private dcF46_PlusvPartEs_Blac, dcF46_PlusvPartEs_Unic As DataColumn
        Private dcF47_DivEsclusi_Black, dcF47_DivEsclusi_Unico As DataColumn
        Private dcF48_UtiPrivUnico As DataColumn
        Private dcF50_BonusCapEsente, dcF50_PatentBox_c2, dcF50_Documentazione, dcF50_EsNaviPescaC5, dcF50_NaviRegistroInt, dcF50_NaviCrociera, dcF50_ReddEsenteTOT As DataColumn
        'QFULi-DIMINUZIONI ------------------------------------------------------------------
        Private dcF55_VarDimCod01, dcF55_VarDimVal01, dcF55_VarDimCod03, dcF55_VarDimVal03, dcF55_VarDimCod04, dcF55_VarDimVal04 As DataColumn
        Private dcF55_VarDimCod05, dcF55_VarDimVal05, dcF55_VarDimCod06, dcF55_VarDimVal06, dcF55_VarDimCod10, dcF55_VarDimVal10 As DataColumn
        Private dcF55_VarDimCod12, dcF55_VarDimVal12, dcF55_VarDimCod14, dcF55_VarDimVal14, dcF55_VarDimCod15, dcF55_VarDimVal15 As DataColumn
        Private dcF55_VarDimCod21, dcF55_VarDimVal21, dcF55_VarDimCod24, dcF55_VarDimVal24, dcF55_VarDimCod25, dcF55_VarDimVal25 As DataColumn
        Private dcF55_VarDimCod28, dcF55_VarDimVal28, dcF55_VarDimCod31, dcF55_VarDimVal31, dcF55_VarDimCod32, dcF55_VarDimVal32 As DataColumn
        Private dcF55_VarDimCod33, dcF55_VarDimVal33, dcF55_VarDimCod34, dcF55_VarDimVal34, dcF55_VarDimCod40, dcF55_VarDimVal40 As DataColumn
        Private dcF55_VarDimCod41, dcF55_VarDimVal41, dcF55_VarDimCod43, dcF55_VarDimVal43, dcF55_VarDimCod44, dcF55_VarDimVal44 As DataColumn
        Private dcF55_VarDimCod47, dcF55_VarDimVal47, dcF55_VarDimCod50, dcF55_VarDimVal50, dcF55_VarDimCod53, dcF55_VarDimVal53 As DataColumn
        Private dcF55_VarDimCod55, dcF55_VarDimVal55, dcF55_VarDimCod56, dcF55_VarDimVal56, dcF55_VarDimCod57, dcF55_VarDimVal57 As DataColumn
        Private dcF55_VarDimCod58, dcF55_VarDimVal58, dcF55_VarDimCod59, dcF55_VarDimVal59, dcF55_VarDimCod60, dcF55_VarDimVal60 As DataColumn
        Private dcF55_VarDimCod61, dcF55_VarDimVal61, dcF55_VarDimCod62, dcF55_VarDimVal62, dcF55_VarDimCod63, dcF55_VarDimVal63 As DataColumn
        Private dcF55_VarDimCod67, dcF55_VarDimVal67, dcF55_VarDimCod68, dcF55_VarDimVal68, dcF55_VarDimCod69, dcF55_VarDimVal69 As DataColumn
        Private dcF55_VarDimCod71, dcF55_VarDimVal71, dcF55_VarDimCod75, dcF55_VarDimVal75, dcF55_VarDimCod76, dcF55_VarDimVal76 As DataColumn
        Private dcF55_VarDimCod77, dcF55_VarDimVal77, dcF55_VarDimCod79, dcF55_VarDimVal79, dcF55_VarDimCod80, dcF55_VarDimVal80 As DataColumn
        Private dcFiller06, dcFiller07 As DataColumn
        Private dcF55_VarDimCod85, dcF55_VarDimVal85, dcF55_VarDimCod99, dcF55_VarDimVal99, dcF55_AltreVarDimTOT As DataColumn
        Private dcF56_VarDimTOT As DataColumn
        Private dcF57_Impatriati, dcF57_SommaAlg As DataColumn
        Private dcF58_ReddPart_c1, dcF58_ReddPart_c2, dcF58_ReddPart_c3, dcF58_ReddPart_TOT As DataColumn
        Private dcF59_PerdPart_c1, dcF59_PerdPart_c2, dcF59_PerdPart_TOT As DataColumn
        Private dcF60_PerditeNoComp, dcF60_ReddLordo_c2 As DataColumn
        Private dcF61_ErogLib_c2 As DataColumn
        Private dcF62_ProvEse_c2 As DataColumn
        Private dcF63_ReddPerd_EncSpPf As DataColumn
        Private dcF65_AgevACE As DataColumn
        'QFULi-col2b-frame 2A - QUADRO FC ----------------------------------------------------------------------------------------
        Private dcF98_ConiugalePF As DataColumn
        Private dcF99_ReddEstero, dcF99_ReddImprPF As DataColumn
        Private dcF100_PerditeComp_c2, dcF100_PerditeComp_c3, dcF100_PerditeComp_c4, dcF101_Reddito_ENC_PF As DataColumn
        Private dcF102_Situazione, dcF102_AV_CreFondC2, dcF102_AV_CreEsteroC2, dcF102_AV_CreAltriC2, dcF102_F52c5 As DataColumn
        Private dcF102_AV_RitC2, dcF102_AV_EccTrasC2, dcF102_AV_AccTrasC2, dcF102_AV_ImpEstereC2 As DataColumn
        Private dcF130_Art167, dcF130_CodIdEst, dcF130_CodEst, dcF130_Periodo5, dcF130_Periodo4, dcF130_Periodo3, dcF130_Periodo2, dcF130_Periodo1, dcF130_PerdNetta, dcF130_ReddImp, dcF130_PerdNettaRes As DataColumn
        'QFULi-ALTRE VARIAZIONI 99----------------------------------------------------------------------------
        Private dcF31_VarAumCod67, dcF31_VarAumVal67, dcF31_VarAumCod69, dcF31_VarAumVal69 As DataColumn
        Private dcF55_VarDimCod29, dcF55_VarDimVal29, dcF55_VarDimCod86, dcF55_VarDimVal86, dcF55_VarDimCod89, dcF55_VarDimVal89 As DataColumn
        Private dcFiller01, dcFiller02 As DataColumn
        Private dcF31_VarAumCod70, dcF31_VarAumVal70, dcF31_VarAumCod71, dcF31_VarAumVal71 As DataColumn
        Private dcFiller04, dcFiller05 As DataColumn
        Private dcF55_VarDimCod91, dcF55_VarDimVal91, dcF55_VarDimCod92, dcF55_VarDimVal92, dcF55_VarDimCod93, dcF55_VarDimVal93, dcF55_VarDimCod94, dcF55_VarDimVal94 As DataColumn
        Private dcF99_ReddImpatriati As DataColumn
        Private dcF50_AttTrasfTerrStat As DataColumn
        Private dcF58_ReddPart_c3A, dcF58_ReddPart_c3B, dcF58_ReddPart_c3C, dcF58_ReddPartCPB As DataColumn
        Private dcF59_PerdPart_c2A As DataColumn
        Private dcF98_ConiugaleReddEff, dcF98_ConiugaleSoglCPB, dcF98_ConiugalePerdCPB As DataColumn

        ''' <summary>
        ''' The Sys_ fields hold the identity, process id and user number columns. They sit after
        ''' all the data columns.
        ''' </summary>
        Private dcSys_Identity As DataColumn
        Private dcSys_ProcessId As DataColumn
        Private dcSys_UserNumber As DataColumn

        ''' <summary>
        ''' Creates the table with the name "740_355", which is the name InitVars and the
        ''' deserialization constructor look for. InitClass runs before the base properties are
        ''' assigned.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_355")
            InitClass()
            'Pro-tempore-------------------------------------------------
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"

        End Sub

        ''' <summary>
        ''' Takes only the name of the given table and skips InitClass, so the new table has no
        ''' columns of its own. On the deserialization path, Merge adds the columns afterwards.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            'Pro-tempore-------------------------------------------------
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

    End Class


End Class
