' Defines a typed DataSet that holds a single table named "740_086". Its nested table class keeps
' one DataColumn field for each column and binds them by name. A new instance gets its table from
' InitClass. A deserialized instance rebuilds its structure from the schema stored in the
' serialization info, merges it in, and then loads the data. After deserialization and after
' Clone, InitVars must run once the table is in Tables, so that the dataset field and then the
' table's column fields point at the live objects. Callers reach the table through the _740_086
' property or through GetTabellaByType.
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Partial Public Class ds740_086
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the typed table, set by InitClass or by InitVars. It stays Nothing when
    ''' a deserialized schema has no table named "740_086".
    ''' </summary>
    Private dt740_086 As _740_086DataTable

#Region "Costruttori"

    ''' <summary>
    ''' Builds a dataset holding its one typed table; no rows are loaded here.
    ''' </summary>
    Public Sub New()

        InitClass()

    End Sub

    ''' <summary>
    ''' Serialization constructor: rebuilds the structure from the "XmlSchema" entry, then lets the
    ''' base DataSet read the serialized data. The order matters, because the typed table and its
    ''' merged columns must exist before GetSerializationData runs.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' GetValue throws if the info has no "XmlSchema" entry; a stored Nothing takes the
        ' InitClass branch below.
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If strSchema IsNot Nothing Then
            ' Temporary DataSet used only to parse the schema; ReadXmlSchema loads structure
            ' without rows, and that structure is copied into this instance by the Merge below.
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            ' The typed wrapper is added only when the schema names this table; otherwise nothing
            ' is added and InitVars leaves dt740_086 as Nothing.
            If ds.Tables("740_086") IsNot Nothing Then
                ' This constructor copies only the table name, so the wrapper starts without the
                ' schema's columns; the Merge below matches tables by name and adds them.
                Me.Tables.Add(New _740_086DataTable(ds.Tables("740_086")))
            End If

            ' Name and constraint setting come from the schema, not from the values InitClass
            ' would assign.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add copies into this instance the columns, constraints and any
            ' other tables from the schema. preserveChanges is False, but the schema dataset holds
            ' no rows, so nothing is overwritten.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must follow the merge so that the column lookups in the table's InitVars find the
            ' merged columns.
            InitVars()
        Else
            ' No schema string: fall back to the same layout as the parameterless constructor.
            InitClass()
        End If
        ' Runs on both branches, so the data is read only after the structure is in place.
        Me.GetSerializationData(info, context)

    End Sub

#End Region

#Region "Supporto all'Inizializzazione"

    ''' <summary>
    ''' Rebinds the cached table field by name, then the table's column fields; it is used after
    ''' deserialization and by Clone. The CType throws if a table named "740_086" exists but is not
    ''' a _740_086DataTable.
    ''' </summary>
    Friend Sub InitVars()

        Me.dt740_086 = CType(Me.Tables("740_086"), _740_086DataTable)

        ' Skipped when the table is missing, so the _740_086 property then returns Nothing.
        If (dt740_086 IsNot Nothing) Then dt740_086.InitVars()

    End Sub

#End Region

#Region "Gestione interna delle Tabelle"

    ''' <summary>
    ''' Default structure: sets the dataset name, turns constraint checking on and registers a table
    ''' built by the typed table's parameterless constructor. The field is assigned directly here,
    ''' so InitVars is not called on this path.
    ''' </summary>
    Private Sub InitClass()

        Me.DataSetName = "ds740_086"
        Me.EnforceConstraints = True

        dt740_086 = New _740_086DataTable
        Me.Tables.Add(dt740_086)

    End Sub

    ''' <summary>
    ''' Returning False tells designer serialization not to persist the Tables collection; the
    ''' constructors rebuild the structure instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean

        Return False

    End Function

    ''' <summary>
    ''' Same for Relations; InitClass defines none.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean

        Return False

    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type is exactly objtype, or Nothing. Subclasses and
    ''' base types do not match. For example, GetType(_740_086DataTable) returns the table, but
    ''' GetType(DataTableBase) returns Nothing, because the table's own type is _740_086DataTable.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase

        Dim dtb As DataTableBase = Nothing
        For Each dbt As DataTable In Tables
            If Equals(dbt.GetType, objtype) Then
                ' Reached only on an exact type match; the cast throws if objtype is a DataTable
                ' type that does not derive from DataTableBase.
                dtb = CType(dbt, DataTableBase)
                Exit For
            End If
        Next
        ' Nothing when no table matches or when objtype is Nothing, since Equals with Nothing is
        ' False.
        Return dtb

    End Function

#End Region

#Region "Supporto alla serializzazione"

    ''' <summary>
    ''' Typed access to the single table. It returns the cached field, so it reflects the last run
    ''' of InitClass or InitVars.
    ''' </summary>
    Public ReadOnly Property _740_086() As _740_086DataTable
        Get
            Return dt740_086
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies structure without rows into a new instance of the same runtime type.
    ''' InitVars then looks the table up by name inside the clone, so that the clone's field and
    ''' column references belong to the clone's own table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet

        ' The cast holds because the base Clone creates an instance of this same runtime type.
        Dim cln As ds740_086 = CType(MyBase.Clone, ds740_086)
        cln.InitVars()

        Return cln

    End Function

#End Region

#Region "DataTables"

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _740_086DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' One cached DataColumn per column, each filled by InitVars from the column's name. Each
        ''' stays Nothing until InitVars runs, and stays Nothing afterwards if its name is absent
        ''' from Columns.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCodComp As DataColumn
        Private dcScaricato As DataColumn
        Private dcCompPrec As DataColumn
        Private dcCalcolo As DataColumn
        Private dcA_Base As DataColumn
        Private dcA_NumTotQuaComp As DataColumn
        Private dcA_Tariffa As DataColumn
        Private dcA_Compenso As DataColumn
        Private dcA_BarQuoImmCS As DataColumn
        Private dcA_ImpQuoImmCS As DataColumn
        Private dcA_ImpQuoStudi As DataColumn
        Private dcA_Scelta2 As DataColumn
        Private dcA_Scelta5 As DataColumn
        Private dcA_Scelta8 As DataColumn
        Private dcA_CompensoScelta258 As DataColumn
        Private dcA_ImpQuoInvioDicRed As DataColumn
        Private dcA_ImpQuoLM As DataColumn
        Private dcA_ImpQuoRF As DataColumn
        Private dcA_IrpefIAcc As DataColumn
        Private dcA_IrpefIIAcc As DataColumn
        Private dcA_CedSeccaIAcc As DataColumn
        Private dcA_CedSeccaIIAcc As DataColumn
        Private dcA_LMIAcc As DataColumn
        Private dcA_LMIIAcc As DataColumn
        Private dcA_EticaIAcc As DataColumn
        Private dcA_EticaIIAcc As DataColumn
        Private dcA_RMIAcc As DataColumn
        Private dcA_RMIIAcc As DataColumn
        Private dcA_RMXVII_IAcc As DataColumn
        Private dcA_RMXVII_IIAcc As DataColumn
        Private dcA_IVAFEIAcc As DataColumn
        Private dcA_IVAFEIIAcc As DataColumn
        Private dcA_IVIEIAcc As DataColumn
        Private dcA_IVIEIIAcc As DataColumn
        Private dcA_Totale As DataColumn
        Private dcB_ReddEuro As DataColumn
        Private dcB_Perc As DataColumn
        Private dcB_Minimo As DataColumn
        Private dcB_Massimo As DataColumn
        Private dcB_CalTotale As DataColumn
        Private dcB_Totale As DataColumn
        Private dcC_Num_Fam As DataColumn
        Private dcC_ImpFam As DataColumn
        Private dcC_Num_Ter As DataColumn
        Private dcC_ImpTer As DataColumn
        Private dcC_Num_Fab As DataColumn
        Private dcC_ImpFab As DataColumn
        Private dcC_Num_RC As DataColumn
        Private dcC_ImpRC As DataColumn
        Private dcC_Num_CR As DataColumn
        Private dcC_ImpCR As DataColumn
        Private dcC_Num_RH As DataColumn
        Private dcC_ImpRH As DataColumn
        Private dcC_Num_RL As DataColumn
        Private dcC_ImpRL As DataColumn
        Private dcC_Num_RM As DataColumn
        Private dcC_ImpRM As DataColumn
        Private dcC_Num_RP As DataColumn
        Private dcC_ImpRP As DataColumn
        Private dcC_Num_RR_Art As DataColumn
        Private dcC_ImpRR_Art As DataColumn
        Private dcC_Num_RR_Prof As DataColumn
        Private dcC_ImpRR_Prof As DataColumn
        Private dcC_Num_RW As DataColumn
        Private dcC_ImpRW As DataColumn
        Private dcC_FraFam As DataColumn
        Private dcC_FraTer As DataColumn
        Private dcC_FraFab As DataColumn
        Private dcC_FraRC As DataColumn
        Private dcC_FraCR As DataColumn
        Private dcC_FraRH As DataColumn
        Private dcC_FraRL As DataColumn
        Private dcC_FraRM As DataColumn
        Private dcC_FraRP As DataColumn
        Private dcC_FraRR_Art As DataColumn
        Private dcC_FraRR_Prof As DataColumn
        Private dcC_FraRW As DataColumn
        Private dcC_Totale As DataColumn
        Private dcD_Fam As DataColumn
        Private dcD_RA As DataColumn
        Private dcD_RB As DataColumn
        Private dcD_RC As DataColumn
        Private dcD_RP As DataColumn
        Private dcD_RV As DataColumn
        Private dcD_CR As DataColumn
        Private dcD_RX As DataColumn
        Private dcD_RD As DataColumn
        Private dcD_RE As DataColumn
        Private dcD_RF As DataColumn
        Private dcD_RG As DataColumn
        Private dcD_RH As DataColumn
        Private dcD_CE As DataColumn
        Private dcD_TR As DataColumn
        Private dcD_RL As DataColumn
        Private dcD_RM As DataColumn
        Private dcD_RQ As DataColumn
        Private dcD_RR As DataColumn
        Private dcD_RS As DataColumn
        Private dcD_RT As DataColumn
        Private dcD_RU As DataColumn
        Private dcD_RW As DataColumn
        Private dcD_FC As DataColumn
        Private dcD_AC As DataColumn
        Private dcD_VO As DataColumn
        Private dcD_DI As DataColumn
        Private dcD_LC As DataColumn
        Private dcD_LM As DataColumn
        Private dcD_ImpIVSCollab As DataColumn
        Private dcD_ImpRN As DataColumn
        Private dcD_Studi As DataColumn
        Private dcD_NR As DataColumn
        Private dcD_NumModFam As DataColumn
        Private dcD_NumModRA As DataColumn
        Private dcD_NumModRB As DataColumn
        Private dcD_NumModRC As DataColumn
        Private dcD_NumModRP As DataColumn
        Private dcD_NumModRV As DataColumn
        Private dcD_NumModCR As DataColumn
        Private dcD_NumModRX As DataColumn
        Private dcD_NumModRD As DataColumn
        Private dcD_NumModRE As DataColumn
        Private dcD_NumModRF As DataColumn
        Private dcD_NumModRG As DataColumn
        Private dcD_NumModRH As DataColumn
        Private dcD_NumModCE As DataColumn
        Private dcD_NumModTR As DataColumn
        Private dcD_NumModRL As DataColumn
        Private dcD_NumModRM As DataColumn
        Private dcD_NumModRQ As DataColumn
        Private dcD_NumModRR As DataColumn
        Private dcD_NumModRS As DataColumn
        Private dcD_NumModRT As DataColumn
        Private dcD_NumModRU As DataColumn
        Private dcD_NumModRW As DataColumn
        Private dcD_NumModFC As DataColumn
        Private dcD_NumModAC As DataColumn
        Private dcD_NumModVO As DataColumn
        Private dcD_NumModDI As DataColumn
        Private dcD_NumModLC As DataColumn
        Private dcD_NumModLM As DataColumn
        Private dcD_NumModIVSCollab As DataColumn
        Private dcD_NumModRN As DataColumn
        Private dcD_NumModStudi As DataColumn
        Private dcD_NumModNR As DataColumn
        Private dcD_Totale As DataColumn
        Private dcCalcTot As DataColumn
        Private dcMaxComp As DataColumn
        Private dcComp_A As DataColumn
        Private dcComp_B As DataColumn
        Private dcComp_C As DataColumn
        Private dcComp_D As DataColumn
        Private dcCompenso As DataColumn
        Private dcPagato As DataColumn
        Private dcA_ICIAcc As DataColumn
        Private dcA_ICIIAcc As DataColumn
        Private dcD_NumModCP As DataColumn
        Private dcD_CP As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

#Region "Costruttori e Proprieta'"

        ''' <summary>
        ''' Used by InitClass for a new dataset. Unlike the DataTable constructor below, it calls
        ''' InitClass before setting the base-class properties.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_086")
            InitClass()
            ' These five property values are set identically in both constructors; a change here
            ' must be repeated in the constructor below, or deserialized tables will differ from
            ' new ones.
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Used when rebuilding from a serialized schema. It takes only TableName from the given
        ''' table and does not call InitClass, so the columns come from the merge in the dataset's
        ''' serialization constructor.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

#End Region

#Region "Supporto all'Inizializzazione"

        ''' <summary>
        ''' Looks each column up by name in Columns. The collection returns Nothing for an unknown
        ''' name rather than throwing, so a renamed or missing column silently leaves its field
        ''' Nothing. This must run after the columns exist, which is why the dataset's InitVars
        ''' calls it only after the merge.
        ''' </summary>
        Friend Sub InitVars()

            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadre = Columns("ChiavePadre")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcCodComp = Columns("CodComp")
            dcScaricato = Columns("Scaricato")
            dcCompPrec = Columns("CompPrec")
            dcCalcolo = Columns("Calcolo")
            dcA_Base = Columns("A_Base")
            dcA_NumTotQuaComp = Columns("A_NumTotQuaComp")
            dcA_Tariffa = Columns("A_Tariffa")
            dcA_Compenso = Columns("A_Compenso")
            dcA_BarQuoImmCS = Columns("A_BarQuoImmCS")
            dcA_ImpQuoImmCS = Columns("A_ImpQuoImmCS")
            dcA_ImpQuoStudi = Columns("A_ImpQuoStudi")
            dcA_Scelta2 = Columns("A_Scelta2")
            dcA_Scelta5 = Columns("A_Scelta5")
            dcA_Scelta8 = Columns("A_Scelta8")
            dcA_CompensoScelta258 = Columns("A_CompensoScelta258")
            dcA_ImpQuoInvioDicRed = Columns("A_ImpQuoInvioDicRed")
            dcA_ImpQuoLM = Columns("A_ImpQuoLM")
            dcA_ImpQuoRF = Columns("A_ImpQuoRF")
            ' Lookup by name ignores case when only one column matches, so a schema differing only
            ' in letter case still binds these fields.
            dcA_IrpefIAcc = Columns("A_IrpefIAcc")
            dcA_IrpefIIAcc = Columns("A_IrpefIIAcc")
            dcA_CedSeccaIAcc = Columns("A_CedSeccaIAcc")
            dcA_CedSeccaIIAcc = Columns("A_CedSeccaIIAcc")
            dcA_LMIAcc = Columns("A_LMIAcc")
            dcA_LMIIAcc = Columns("A_LMIIAcc")
            dcA_EticaIAcc = Columns("A_EticaIAcc")
            dcA_EticaIIAcc = Columns("A_EticaIIAcc")
            dcA_RMIAcc = Columns("A_RMIAcc")
            dcA_RMIIAcc = Columns("A_RMIIAcc")
            dcA_RMXVII_IAcc = Columns("A_RMXVII_IAcc")
            dcA_RMXVII_IIAcc = Columns("A_RMXVII_IIAcc")
            dcA_IVAFEIAcc = Columns("A_IVAFEIAcc")
            dcA_IVAFEIIAcc = Columns("A_IVAFEIIAcc")
            dcA_IVIEIAcc = Columns("A_IVIEIAcc")
            dcA_IVIEIIAcc = Columns("A_IVIEIIAcc")
            dcA_Totale = Columns("A_Totale")
            dcB_ReddEuro = Columns("B_ReddEuro")
            dcB_Perc = Columns("B_Perc")
            dcB_Minimo = Columns("B_Minimo")
            dcB_Massimo = Columns("B_Massimo")
            dcB_CalTotale = Columns("B_CalTotale")
            dcB_Totale = Columns("B_Totale")
            dcC_Num_Fam = Columns("C_Num_Fam")
            dcC_ImpFam = Columns("C_ImpFam")
            dcC_Num_Ter = Columns("C_Num_Ter")
            dcC_ImpTer = Columns("C_ImpTer")
            dcC_Num_Fab = Columns("C_Num_Fab")
            dcC_ImpFab = Columns("C_ImpFab")
            dcC_Num_RC = Columns("C_Num_RC")
            dcC_ImpRC = Columns("C_ImpRC")
            dcC_Num_CR = Columns("C_Num_CR")
            dcC_ImpCR = Columns("C_ImpCR")
            dcC_Num_RH = Columns("C_Num_RH")
            dcC_ImpRH = Columns("C_ImpRH")
            dcC_Num_RL = Columns("C_Num_RL")
            dcC_ImpRL = Columns("C_ImpRL")
            dcC_Num_RM = Columns("C_Num_RM")
            dcC_ImpRM = Columns("C_ImpRM")
            dcC_Num_RP = Columns("C_Num_RP")
            dcC_ImpRP = Columns("C_ImpRP")
            dcC_Num_RR_Art = Columns("C_Num_RR_Art")
            dcC_ImpRR_Art = Columns("C_ImpRR_Art")
            dcC_Num_RR_Prof = Columns("C_Num_RR_Prof")
            dcC_ImpRR_Prof = Columns("C_ImpRR_Prof")
            dcC_Num_RW = Columns("C_Num_RW")
            dcC_ImpRW = Columns("C_ImpRW")
            dcC_FraFam = Columns("C_FraFam")
            dcC_FraTer = Columns("C_FraTer")
            dcC_FraFab = Columns("C_FraFab")
            dcC_FraRC = Columns("C_FraRC")
            dcC_FraCR = Columns("C_FraCR")
            dcC_FraRH = Columns("C_FraRH")
            dcC_FraRL = Columns("C_FraRL")
            dcC_FraRM = Columns("C_FraRM")
            dcC_FraRP = Columns("C_FraRP")
            dcC_FraRR_Art = Columns("C_FraRR_Art")
            dcC_FraRR_Prof = Columns("C_FraRR_Prof")
            dcC_FraRW = Columns("C_FraRW")
            dcC_Totale = Columns("C_Totale")
            dcD_Fam = Columns("D_Fam")
            dcD_RA = Columns("D_RA")
            dcD_RB = Columns("D_RB")
            dcD_RC = Columns("D_RC")
            dcD_RP = Columns("D_RP")
            dcD_RV = Columns("D_RV")
            dcD_CR = Columns("D_CR")
            dcD_RX = Columns("D_RX")
            dcD_RD = Columns("D_RD")
            dcD_RE = Columns("D_RE")
            dcD_RF = Columns("D_RF")
            dcD_RG = Columns("D_RG")
            dcD_RH = Columns("D_RH")
            dcD_CE = Columns("D_CE")
            dcD_TR = Columns("D_TR")
            dcD_RL = Columns("D_RL")
            dcD_RM = Columns("D_RM")
            dcD_RQ = Columns("D_RQ")
            dcD_RR = Columns("D_RR")
            dcD_RS = Columns("D_RS")
            dcD_RT = Columns("D_RT")
            dcD_RU = Columns("D_RU")
            dcD_RW = Columns("D_RW")
            dcD_FC = Columns("D_FC")
            dcD_AC = Columns("D_AC")
            dcD_VO = Columns("D_VO")
            dcD_DI = Columns("D_DI")
            dcD_LC = Columns("D_LC")
            dcD_LM = Columns("D_LM")
            dcD_ImpIVSCollab = Columns("D_ImpIVSCollab")
            dcD_ImpRN = Columns("D_ImpRN")
            dcD_Studi = Columns("D_Studi")
            dcD_NR = Columns("D_NR")
            dcD_NumModFam = Columns("D_NumModFam")
            dcD_NumModRA = Columns("D_NumModRA")
            dcD_NumModRB = Columns("D_NumModRB")
            dcD_NumModRC = Columns("D_NumModRC")
            dcD_NumModRP = Columns("D_NumModRP")
            dcD_NumModRV = Columns("D_NumModRV")
            dcD_NumModCR = Columns("D_NumModCR")
            dcD_NumModRX = Columns("D_NumModRX")
            dcD_NumModRD = Columns("D_NumModRD")
            dcD_NumModRE = Columns("D_NumModRE")
            dcD_NumModRF = Columns("D_NumModRF")
            dcD_NumModRG = Columns("D_NumModRG")
            dcD_NumModRH = Columns("D_NumModRH")
            dcD_NumModCE = Columns("D_NumModCE")
            dcD_NumModTR = Columns("D_NumModTR")
            dcD_NumModRL = Columns("D_NumModRL")
            dcD_NumModRM = Columns("D_NumModRM")
            dcD_NumModRQ = Columns("D_NumModRQ")
            dcD_NumModRR = Columns("D_NumModRR")
            dcD_NumModRS = Columns("D_NumModRS")
            dcD_NumModRT = Columns("D_NumModRT")
            dcD_NumModRU = Columns("D_NumModRU")
            dcD_NumModRW = Columns("D_NumModRW")
            dcD_NumModFC = Columns("D_NumModFC")
            dcD_NumModAC = Columns("D_NumModAC")
            dcD_NumModVO = Columns("D_NumModVO")
            dcD_NumModDI = Columns("D_NumModDI")
            dcD_NumModLC = Columns("D_NumModLC")
            dcD_NumModLM = Columns("D_NumModLM")
            dcD_NumModIVSCollab = Columns("D_NumModIVSCollab")
            dcD_NumModRN = Columns("D_NumModRN")
            dcD_NumModStudi = Columns("D_NumModStudi")
            dcD_NumModNR = Columns("D_NumModNR")
            dcD_Totale = Columns("D_Totale")
            dcCalcTot = Columns("CalcTot")
            dcMaxComp = Columns("MaxComp")
            dcComp_A = Columns("Comp_A")
            dcComp_B = Columns("Comp_B")
            dcComp_C = Columns("Comp_C")
            dcComp_D = Columns("Comp_D")
            dcCompenso = Columns("Compenso")
            dcPagato = Columns("Pagato")
            dcA_ICIAcc = Columns("A_ICIAcc")
            dcA_ICIIAcc = Columns("A_ICIIAcc")
            dcD_NumModCP = Columns("D_NumModCP")
            dcD_CP = Columns("D_CP")
            ' The trailing columns are bound in the same way as the others; adding a column to the
            ' table needs both a field above and a matching lookup here.
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")

        End Sub

#End Region

    End Class

#End Region

End Class
