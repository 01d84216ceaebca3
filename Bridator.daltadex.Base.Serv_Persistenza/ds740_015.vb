' Holds one typed table named "740_015" and keeps a typed reference to it and to each of its
' columns. A new instance builds that table through InitClass. A deserialized instance rebuilds it
' from the "XmlSchema" entry, merges in the rest of that schema, binds the references through
' InitVars and then loads the stored rows. Clone and the deserializing path both depend on
' InitVars to re-point the cached table field and the table's column fields, so InitVars must run
' whenever the Tables collection is rebuilt outside InitClass. The nested table type sets the
' base-class properties NomeDatabase, YearForDbUnico, Schema, OrdineAggiornamento and ProgramNs to
' fixed values in both of its constructors.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Partial Public Class ds740_015
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached typed reference to the "740_015" table, written only by InitClass and InitVars; it is
    ''' Nothing when the Tables collection has no table of that name.
    ''' </summary>
    Private dt740_015 As _740_015DataTable

    ''' <summary>
    ''' Fresh-instance path: the base constructor runs first, then InitClass creates and registers
    ''' the empty typed table, so the _740_015 property is usable at once.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.InitClass
    End Sub

    ''' <summary>
    ''' Deserializing constructor. It calls the parameterless base constructor instead of the base
    ''' deserializing one, so it rebuilds the schema itself before handing the row data to
    ''' GetSerializationData.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New
        ' info.GetValue throws if the entry is absent; a present entry holding Nothing sends
        ' control to the InitClass branch below.
        Dim schema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Not (schema) Is Nothing) Then
            ' The schema is first read into a throwaway untyped DataSet so its table definitions
            ' can be inspected and merged, rather than being read straight into this typed
            ' instance.
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(schema)))
            ' The typed table is added only when the schema defines "740_015". Any other tables in
            ' the schema arrive later through Merge as plain DataTables, and InitVars then leaves
            ' dt740_015 as Nothing if this one is absent.
            If (Not (ds.Tables("740_015")) Is Nothing) Then
                ' The DataTable-taking constructor copies only the table name, so at this point
                ' the typed table has no columns; the Merge two lines below supplies them.
                Me.Tables.Add(New _740_015DataTable(ds.Tables("740_015")))
            End If
            ' Name and constraint enforcement are copied from the schema before Merge, so the
            ' merged constraints are checked under the same EnforceConstraints setting the
            ' serialized DataSet had.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With MissingSchemaAction.Add, every column, table and constraint in ds that this
            ' instance lacks is added, which fills the name-only typed table created above;
            ' preserveChanges False is irrelevant here because ds holds no rows.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Must follow the Merge: InitVars looks columns up by name, and before the Merge none
            ' of them exist, so every column field would stay Nothing.
            Me.InitVars
        Else
            ' No schema was stored, so the same empty typed table as in the parameterless
            ' constructor is built.
            Me.InitClass
        End If
        ' Row data is loaded only after the schema and the typed references are in place, so
        ' incoming rows land in columns that already exist.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Re-points dt740_015 and the table's column fields at whatever currently sits in the Tables
    ''' collection. Called after deserialization and after Clone, when tables were created without
    ''' going through InitClass.
    ''' </summary>
    Friend Overloads Sub InitVars()
        ' Tables(name) returns Nothing when no such table exists, and the cast then yields
        ' Nothing. A table of that name that is not a _740_015DataTable makes the CType throw
        ' InvalidCastException.
        Me.dt740_015 = CType(Me.Tables("740_015"),_740_015DataTable)
        ' The guard avoids a NullReferenceException when the schema had no "740_015" table; in
        ' that case the column fields are left untouched.
        If (Not (Me.dt740_015) Is Nothing) Then
            Me.dt740_015.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Builds the default layout: sets the DataSet name, turns constraint checking on, and creates
    ''' and registers the typed table, whose own constructor calls its InitClass before setting its
    ''' metadata.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds740_015"
        ' True means constraint violations raise exceptions as rows are changed, instead of being
        ' caught only when enforcement is switched back on.
        Me.EnforceConstraints = true
        ' The field is assigned before the Tables.Add call, so the cached reference and the
        ' collection entry are the same object from the start.
        Me.dt740_015 = New _740_015DataTable
        Me.Tables.Add(Me.dt740_015)
    End Sub

    ''' <summary>
    ''' False keeps the Tables property out of property-based serialization; the table layout
    ''' travels in the "XmlSchema" entry that the deserializing constructor reads instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function

    ''' <summary>
    ''' Same rule as for Tables: relations, if any, are carried by the serialized schema and
    ''' restored by the Merge in the deserializing constructor.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function

    ''' <summary>
    ''' Linear scan of Tables in collection order, returning the first table whose runtime type
    ''' equals objtype exactly. Example: passing GetType(_740_015DataTable) returns the table held
    ''' in dt740_015. Passing a base type such as DataTableBase matches nothing, and passing Nothing
    ''' returns Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim tb As DataTable
        For Each tb In Me.Tables
            ' Object.Equals on the two Type objects is an exact-type test, so derived table types
            ' do not match a base-type argument. With Option Strict Off, the return on a match is
            ' an implicit narrowing conversion to DataTableBase, which throws if the matched type
            ' does not derive from it.
            If (Object.Equals(tb.GetType, objtype)) Then
                Return tb
            End If
        Next
        ' Reached on an empty Tables collection or when no table has exactly that type; callers
        ' must handle Nothing.
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field, not a fresh lookup, so its result is only as current as the last
    ''' InitClass or InitVars call.
    ''' </summary>
    Public ReadOnly Property _740_015() As _740_015DataTable
        Get
            Return Me.dt740_015
        End Get
    End Property

    ''' <summary>
    ''' Produces a copy with the same schema and no rows, then rebinds the copy's typed references.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base Clone creates an instance of this same derived type, so the narrowing cast
        ' succeeds; the local deliberately shares the class name.
        Dim ds740_015 As ds740_015 = CType(MyBase.Clone,ds740_015)
        ' Without this call the copy's _740_015 property and column fields would not refer to the
        ' copy's own table and columns.
        ds740_015.InitVars
        Return ds740_015
    End Function

    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _740_015DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Each dc field caches the column whose name equals the field name without the "dc" prefix
        ''' (dcFLAG holds "FLAG"). In this class they are assigned only in InitVars, and a field
        ''' stays Nothing when its column is missing from the table.
        ''' </summary>
        Private dcFLAG As Global.System.Data.DataColumn

        Private dcDatVar As Global.System.Data.DataColumn

        Private dcOraVar As Global.System.Data.DataColumn

        Private dcFlagEdit As Global.System.Data.DataColumn

        Private dcChiavePadre As Global.System.Data.DataColumn

        Private dcChiaveCustom As Global.System.Data.DataColumn

        Private dcCalc_E As Global.System.Data.DataColumn

        Private dcForzaQuadro As Global.System.Data.DataColumn

        Private dcQuadroChiuso As Global.System.Data.DataColumn

        Private dcE1Codif As Global.System.Data.DataColumn

        Private dcE1DesAt As Global.System.Data.DataColumn

        Private dcE1CauseStu As Global.System.Data.DataColumn

        Private dcBarNonAplli As Global.System.Data.DataColumn

        Private dcContrMin As Global.System.Data.DataColumn

        Private dcSoggIVS As Global.System.Data.DataColumn

        Private dcRiformaSport As Global.System.Data.DataColumn

        Private dcReddCassaPrev As Global.System.Data.DataColumn

        Private dcImpatriati As Global.System.Data.DataColumn

        Private dcCodComAt As Global.System.Data.DataColumn

        Private dcComAt As Global.System.Data.DataColumn

        Private dcProAt As Global.System.Data.DataColumn

        Private dcIndAt As Global.System.Data.DataColumn

        Private dcCapAt As Global.System.Data.DataColumn

        Private dcDatCessAtt As Global.System.Data.DataColumn

        Private dcCodAteco As Global.System.Data.DataColumn

        Private dcDesAteco As Global.System.Data.DataColumn

        Private dcQ80c1 As Global.System.Data.DataColumn

        Private dcQ80c2 As Global.System.Data.DataColumn

        Private dcE2CUCausale As Global.System.Data.DataColumn

        Private dcE2AltriComp As Global.System.Data.DataColumn

        Private dcE2Red As Global.System.Data.DataColumn

        Private dcE2 As Global.System.Data.DataColumn

        Private dcE3AltreSpe As Global.System.Data.DataColumn

        Private dcE3Corr As Global.System.Data.DataColumn

        Private dcE3 As Global.System.Data.DataColumn

        Private dcE4 As Global.System.Data.DataColumn

        Private dcE5Altro As Global.System.Data.DataColumn

        Private dcE5DiCuiPar As Global.System.Data.DataColumn

        Private dcE5 As Global.System.Data.DataColumn

        Private dcE6 As Global.System.Data.DataColumn

        Private dcE7QuoteAmm As Global.System.Data.DataColumn

        Private dcE7c1 As Global.System.Data.DataColumn

        Private dcE7 As Global.System.Data.DataColumn

        Private dcE8Oneri As Global.System.Data.DataColumn

        Private dcE8c1 As Global.System.Data.DataColumn

        Private dcE8 As Global.System.Data.DataColumn

        Private dcE9 As Global.System.Data.DataColumn

        Private dcE10AltreSpe As Global.System.Data.DataColumn

        Private dcE10SpManDed As Global.System.Data.DataColumn

        Private dcE10DiCuiBeni As Global.System.Data.DataColumn

        Private dcE10 As Global.System.Data.DataColumn

        Private dcE10AQuoAmm1 As Global.System.Data.DataColumn

        Private dcE10AQuoAmm2 As Global.System.Data.DataColumn

        Private dcE10A As Global.System.Data.DataColumn

        Private dcE11AltreSpese As Global.System.Data.DataColumn

        Private dcE11CoCoCo As Global.System.Data.DataColumn

        Private dcE11MaggPers As Global.System.Data.DataColumn

        Private dcE11SpeseDip As Global.System.Data.DataColumn

        Private dcE11 As Global.System.Data.DataColumn

        Private dcE12 As Global.System.Data.DataColumn

        Private dcE13 As Global.System.Data.DataColumn

        Private dcE14 As Global.System.Data.DataColumn

        Private dcE15Altre As Global.System.Data.DataColumn

        Private dcE15Altre75 As Global.System.Data.DataColumn

        Private dcE15AltreCalc As Global.System.Data.DataColumn

        Private dcE15SpeseAdd As Global.System.Data.DataColumn

        Private dcE15 As Global.System.Data.DataColumn

        Private dcE16Man As Global.System.Data.DataColumn

        Private dcE16DiCui As Global.System.Data.DataColumn

        Private dcE16Altre As Global.System.Data.DataColumn

        Private dcE16_Ded As Global.System.Data.DataColumn

        Private dcE17DiCui As Global.System.Data.DataColumn

        Private dcE17AltreSpeForm As Global.System.Data.DataColumn

        Private dcE17Altre As Global.System.Data.DataColumn

        Private dcE17Man As Global.System.Data.DataColumn

        Private dcE17SpFormazione As Global.System.Data.DataColumn

        Private dcE17CertComp As Global.System.Data.DataColumn

        Private dcE17_Ded As Global.System.Data.DataColumn

        Private dcE18 As Global.System.Data.DataColumn

        Private dcE19Costi As Global.System.Data.DataColumn

        Private dcE19Div As Global.System.Data.DataColumn

        Private dcE19Flag As Global.System.Data.DataColumn

        Private dcE19c1 As Global.System.Data.DataColumn

        Private dcE19c2 As Global.System.Data.DataColumn

        Private dcE19c3 As Global.System.Data.DataColumn

        Private dcE19c4 As Global.System.Data.DataColumn

        Private dcDocRic As Global.System.Data.DataColumn

        Private dcE20 As Global.System.Data.DataColumn

        Private dcE21Estero As Global.System.Data.DataColumn

        Private dcE21DiCui As Global.System.Data.DataColumn

        Private dcE21Esodati As Global.System.Data.DataColumn

        Private dcE21Agev As Global.System.Data.DataColumn

        Private dcE21 As Global.System.Data.DataColumn

        Private dcE23 As Global.System.Data.DataColumn

        Private dcE24 As Global.System.Data.DataColumn

        Private dcE25_Flag As Global.System.Data.DataColumn

        Private dcE25 As Global.System.Data.DataColumn

        Private dcE26CUCausale As Global.System.Data.DataColumn

        Private dcE26AltreRit As Global.System.Data.DataColumn

        Private dcE26 As Global.System.Data.DataColumn

        ''' <summary>
        ''' The C_ fields run in numbered series: GGPeriodo, GGAnnoSol, Cos5, Spe5, Ded5, Res5,
        ''' Plus, Calc_C and Tot each have suffixes 1 through 6. When adding an index, add the
        ''' field, the binding in InitVars and the column together.
        ''' </summary>
        Private dcC_GGPeriodo_1 As Global.System.Data.DataColumn

        Private dcC_GGAnnoSol_1 As Global.System.Data.DataColumn

        Private dcC_GGPeriodo_2 As Global.System.Data.DataColumn

        Private dcC_GGAnnoSol_2 As Global.System.Data.DataColumn

        Private dcC_GGPeriodo_3 As Global.System.Data.DataColumn

        Private dcC_GGAnnoSol_3 As Global.System.Data.DataColumn

        Private dcC_GGPeriodo_4 As Global.System.Data.DataColumn

        Private dcC_GGAnnoSol_4 As Global.System.Data.DataColumn

        Private dcC_GGPeriodo_5 As Global.System.Data.DataColumn

        Private dcC_GGAnnoSol_5 As Global.System.Data.DataColumn

        Private dcC_GGPeriodo_6 As Global.System.Data.DataColumn

        Private dcC_GGAnnoSol_6 As Global.System.Data.DataColumn

        Private dcC_Cos5_1 As Global.System.Data.DataColumn

        Private dcC_Spe5_1 As Global.System.Data.DataColumn

        Private dcC_Ded5_1 As Global.System.Data.DataColumn

        Private dcC_Res5_1 As Global.System.Data.DataColumn

        Private dcC_Cos5_2 As Global.System.Data.DataColumn

        Private dcC_Spe5_2 As Global.System.Data.DataColumn

        Private dcC_Ded5_2 As Global.System.Data.DataColumn

        Private dcC_Res5_2 As Global.System.Data.DataColumn

        Private dcC_Cos5_3 As Global.System.Data.DataColumn

        Private dcC_Spe5_3 As Global.System.Data.DataColumn

        Private dcC_Ded5_3 As Global.System.Data.DataColumn

        Private dcC_Res5_3 As Global.System.Data.DataColumn

        Private dcC_Cos5_4 As Global.System.Data.DataColumn

        Private dcC_Spe5_4 As Global.System.Data.DataColumn

        Private dcC_Ded5_4 As Global.System.Data.DataColumn

        Private dcC_Res5_4 As Global.System.Data.DataColumn

        Private dcC_Cos5_5 As Global.System.Data.DataColumn

        Private dcC_Spe5_5 As Global.System.Data.DataColumn

        Private dcC_Ded5_5 As Global.System.Data.DataColumn

        Private dcC_Res5_5 As Global.System.Data.DataColumn

        Private dcC_Cos5_6 As Global.System.Data.DataColumn

        Private dcC_Spe5_6 As Global.System.Data.DataColumn

        Private dcC_Ded5_6 As Global.System.Data.DataColumn

        Private dcC_Res5_6 As Global.System.Data.DataColumn

        Private dcC_Plus_1 As Global.System.Data.DataColumn

        Private dcC_Plus_2 As Global.System.Data.DataColumn

        Private dcC_Plus_3 As Global.System.Data.DataColumn

        Private dcC_Plus_4 As Global.System.Data.DataColumn

        Private dcC_Plus_5 As Global.System.Data.DataColumn

        Private dcC_Plus_6 As Global.System.Data.DataColumn

        Private dcCalc_C_1 As Global.System.Data.DataColumn

        Private dcCalc_C_2 As Global.System.Data.DataColumn

        Private dcCalc_C_3 As Global.System.Data.DataColumn

        Private dcCalc_C_4 As Global.System.Data.DataColumn

        Private dcCalc_C_5 As Global.System.Data.DataColumn

        Private dcCalc_C_6 As Global.System.Data.DataColumn

        ''' <summary>
        ''' The two-index C_ fields are not a full grid: the first index 1 has one second index, 2
        ''' has two, 3 has three, 4 has four, and both 5 and 6 have five.
        ''' </summary>
        Private dcC_1_1 As Global.System.Data.DataColumn

        Private dcC_2_1 As Global.System.Data.DataColumn

        Private dcC_2_2 As Global.System.Data.DataColumn

        Private dcC_3_1 As Global.System.Data.DataColumn

        Private dcC_3_2 As Global.System.Data.DataColumn

        Private dcC_3_3 As Global.System.Data.DataColumn

        Private dcC_4_1 As Global.System.Data.DataColumn

        Private dcC_4_2 As Global.System.Data.DataColumn

        Private dcC_4_3 As Global.System.Data.DataColumn

        Private dcC_4_4 As Global.System.Data.DataColumn

        Private dcC_5_1 As Global.System.Data.DataColumn

        Private dcC_5_2 As Global.System.Data.DataColumn

        Private dcC_5_3 As Global.System.Data.DataColumn

        Private dcC_5_4 As Global.System.Data.DataColumn

        Private dcC_5_5 As Global.System.Data.DataColumn

        Private dcC_6_1 As Global.System.Data.DataColumn

        Private dcC_6_2 As Global.System.Data.DataColumn

        Private dcC_6_3 As Global.System.Data.DataColumn

        Private dcC_6_4 As Global.System.Data.DataColumn

        Private dcC_6_5 As Global.System.Data.DataColumn

        Private dcC_Tot_1 As Global.System.Data.DataColumn

        Private dcC_Tot_2 As Global.System.Data.DataColumn

        Private dcC_Tot_3 As Global.System.Data.DataColumn

        Private dcC_Tot_4 As Global.System.Data.DataColumn

        Private dcC_Tot_5 As Global.System.Data.DataColumn

        Private dcC_Tot_6 As Global.System.Data.DataColumn

        Private dcC_Annota1 As Global.System.Data.DataColumn

        Private dcC_Annota2 As Global.System.Data.DataColumn

        Private dcRipE23 As Global.System.Data.DataColumn

        Private dcMaggDedNuoAss_Ires As Global.System.Data.DataColumn

        Private dcRedditRideterm_Ires As Global.System.Data.DataColumn

        Private dcE24_Ires As Global.System.Data.DataColumn

        Private dcE25_Ires As Global.System.Data.DataColumn

        Private dcE7Magg As Global.System.Data.DataColumn

        Private dcE7Magg_29 As Global.System.Data.DataColumn

        Private dcE8Magg As Global.System.Data.DataColumn

        Private dcE8Magg_29 As Global.System.Data.DataColumn

        Private dcH_ValBeniStr As Global.System.Data.DataColumn

        Private dcEsenteIva As Global.System.Data.DataColumn

        Private dcVolAff As Global.System.Data.DataColumn

        Private dcAltreOp As Global.System.Data.DataColumn

        Private dcG17_StudiB As Global.System.Data.DataColumn

        Private dcIva As Global.System.Data.DataColumn

        Private dcSplitPayment As Global.System.Data.DataColumn

        Private dcIvaDiCuiAnniPrec As Global.System.Data.DataColumn

        Private dcIvaDiCuiAnnoCorr As Global.System.Data.DataColumn

        Private dcG19_StudiC As Global.System.Data.DataColumn

        Private dcAltraIva As Global.System.Data.DataColumn

        Private dcE2CUCausaleFlag As Global.System.Data.DataColumn

        Private dcE_Tipologia As Global.System.Data.DataColumn

        Private dcRedditoCPB_25 As Global.System.Data.DataColumn

        Private dcFlagE21 As Global.System.Data.DataColumn

        Private dcAccettProposta As Global.System.Data.DataColumn

        Private dcTassReddConc_Calc As Global.System.Data.DataColumn

        Private dcTassReddConc_Combo As Global.System.Data.DataColumn

        Private dcP04Reddito As Global.System.Data.DataColumn

        Private dcCP2ReddConcNM As Global.System.Data.DataColumn

        Private dcCP2ReddCPBNM As Global.System.Data.DataColumn

        Private dcCP2TassazioneNM As Global.System.Data.DataColumn

        Private dcSoggOutRegimeF As Global.System.Data.DataColumn

        Private dcCP2ReddConc As Global.System.Data.DataColumn

        Private dcCP2ReddCPB As Global.System.Data.DataColumn

        Private dcCP2Imponibile As Global.System.Data.DataColumn

        Private dcCP2IndiceISA As Global.System.Data.DataColumn

        Private dcCP2Aliquota_Flag As Global.System.Data.DataColumn

        Private dcCP2Aliquota As Global.System.Data.DataColumn

        Private dcCP2Imposta As Global.System.Data.DataColumn

        Private dcCP2Imposta31 As Global.System.Data.DataColumn

        Private dcCP3NumMod As Global.System.Data.DataColumn

        Private dcCP3TotImp As Global.System.Data.DataColumn

        Private dcCalcCP8Plusvalenze As Global.System.Data.DataColumn

        Private dcCP8Plusvalenze As Global.System.Data.DataColumn

        Private dcCP8RedditiPartec As Global.System.Data.DataColumn

        Private dcCalcCP8CessClie As Global.System.Data.DataColumn

        Private dcCP8CessClie As Global.System.Data.DataColumn

        Private dcCalcCP8Minusvalenze As Global.System.Data.DataColumn

        Private dcCP8Minusvalenze As Global.System.Data.DataColumn

        Private dcCP9RedditConc As Global.System.Data.DataColumn

        Private dcCP9Variazioni As Global.System.Data.DataColumn

        Private dcCP9RedditoConcVar As Global.System.Data.DataColumn

        Private dcCP9PerdNonComp As Global.System.Data.DataColumn

        Private dcCP12Cessazione As Global.System.Data.DataColumn

        Private dcCP12Decadenza As Global.System.Data.DataColumn

        Private dcCP12Anno As Global.System.Data.DataColumn

        Private dcRedditoCPB25 As Global.System.Data.DataColumn

        Private dcRedditoCPB_26 As Global.System.Data.DataColumn

        ''' <summary>
        ''' The Sys_ columns are bound the same way as the others. Nothing in this class reads or
        ''' writes them beyond the name lookup in InitVars.
        ''' </summary>
        Private dcSys_NumArc As Global.System.Data.DataColumn

        Private dcSys_Identity As Global.System.Data.DataColumn

        Private dcSys_NumDic As Global.System.Data.DataColumn

        ''' <summary>
        ''' Used by InitClass of the enclosing DataSet. The table is named "740_015" through the
        ''' base constructor, the table's own InitClass runs, and the fixed base-class properties
        ''' are set only afterwards.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_015")
            ' The metadata properties below are assigned after InitClass, so any value InitClass
            ' gives them is overwritten.
            Me.InitClass
            ' The same five assignments appear in both constructors with identical values; a
            ' change to one must be copied to the other, or fresh and deserialized tables will
            ' disagree.
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Used only by the deserializing constructor. It copies just the TableName and does not
        ''' call InitClass, so the table starts with no columns; the DataSet's Merge adds them
        ''' later. A Nothing argument throws NullReferenceException when TableName is read.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            ' The name comes from the source table instead of the fixed "740_015", but the only
            ' caller passes the table found under that name, so the two agree.
            MyBase.New(table.TableName)
            ' Metadata matches the parameterless constructor exactly, so the base-class properties
            ' are the same for a new table and a rebuilt one.
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Binds every dc field to the column of the matching name. Columns(name) returns Nothing
        ''' for an absent name, so a table with fewer columns binds partially without raising an
        ''' error. It must run after the columns exist; the enclosing DataSet's InitVars calls it
        ''' after Merge and after Clone.
        ''' </summary>
        Friend Sub InitVars()
            ' Lookup is by the literal column name, so renaming a column in the schema without
            ' changing this string leaves the field Nothing, and any code reading it then fails
            ' with a NullReferenceException.
            Me.dcFLAG = Me.Columns("FLAG")
            Me.dcDatVar = Me.Columns("DatVar")
            Me.dcOraVar = Me.Columns("OraVar")
            Me.dcFlagEdit = Me.Columns("FlagEdit")
            Me.dcChiavePadre = Me.Columns("ChiavePadre")
            Me.dcChiaveCustom = Me.Columns("ChiaveCustom")
            Me.dcCalc_E = Me.Columns("Calc_E")
            Me.dcForzaQuadro = Me.Columns("ForzaQuadro")
            Me.dcQuadroChiuso = Me.Columns("QuadroChiuso")
            Me.dcE1Codif = Me.Columns("E1Codif")
            Me.dcE1DesAt = Me.Columns("E1DesAt")
            Me.dcE1CauseStu = Me.Columns("E1CauseStu")
            Me.dcBarNonAplli = Me.Columns("BarNonAplli")
            Me.dcContrMin = Me.Columns("ContrMin")
            Me.dcSoggIVS = Me.Columns("SoggIVS")
            Me.dcRiformaSport = Me.Columns("RiformaSport")
            Me.dcReddCassaPrev = Me.Columns("ReddCassaPrev")
            Me.dcImpatriati = Me.Columns("Impatriati")
            Me.dcCodComAt = Me.Columns("CodComAt")
            Me.dcComAt = Me.Columns("ComAt")
            Me.dcProAt = Me.Columns("ProAt")
            Me.dcIndAt = Me.Columns("IndAt")
            Me.dcCapAt = Me.Columns("CapAt")
            Me.dcDatCessAtt = Me.Columns("DatCessAtt")
            Me.dcCodAteco = Me.Columns("CodAteco")
            Me.dcDesAteco = Me.Columns("DesAteco")
            Me.dcQ80c1 = Me.Columns("Q80c1")
            Me.dcQ80c2 = Me.Columns("Q80c2")
            Me.dcE2CUCausale = Me.Columns("E2CUCausale")
            Me.dcE2AltriComp = Me.Columns("E2AltriComp")
            Me.dcE2Red = Me.Columns("E2Red")
            Me.dcE2 = Me.Columns("E2")
            Me.dcE3AltreSpe = Me.Columns("E3AltreSpe")
            Me.dcE3Corr = Me.Columns("E3Corr")
            Me.dcE3 = Me.Columns("E3")
            Me.dcE4 = Me.Columns("E4")
            Me.dcE5Altro = Me.Columns("E5Altro")
            Me.dcE5DiCuiPar = Me.Columns("E5DiCuiPar")
            Me.dcE5 = Me.Columns("E5")
            Me.dcE6 = Me.Columns("E6")
            Me.dcE7QuoteAmm = Me.Columns("E7QuoteAmm")
            Me.dcE7c1 = Me.Columns("E7c1")
            Me.dcE7 = Me.Columns("E7")
            Me.dcE8Oneri = Me.Columns("E8Oneri")
            Me.dcE8c1 = Me.Columns("E8c1")
            Me.dcE8 = Me.Columns("E8")
            Me.dcE9 = Me.Columns("E9")
            Me.dcE10AltreSpe = Me.Columns("E10AltreSpe")
            Me.dcE10SpManDed = Me.Columns("E10SpManDed")
            Me.dcE10DiCuiBeni = Me.Columns("E10DiCuiBeni")
            Me.dcE10 = Me.Columns("E10")
            Me.dcE10AQuoAmm1 = Me.Columns("E10AQuoAmm1")
            Me.dcE10AQuoAmm2 = Me.Columns("E10AQuoAmm2")
            Me.dcE10A = Me.Columns("E10A")
            Me.dcE11AltreSpese = Me.Columns("E11AltreSpese")
            Me.dcE11CoCoCo = Me.Columns("E11CoCoCo")
            Me.dcE11MaggPers = Me.Columns("E11MaggPers")
            Me.dcE11SpeseDip = Me.Columns("E11SpeseDip")
            Me.dcE11 = Me.Columns("E11")
            Me.dcE12 = Me.Columns("E12")
            Me.dcE13 = Me.Columns("E13")
            Me.dcE14 = Me.Columns("E14")
            Me.dcE15Altre = Me.Columns("E15Altre")
            Me.dcE15Altre75 = Me.Columns("E15Altre75")
            Me.dcE15AltreCalc = Me.Columns("E15AltreCalc")
            Me.dcE15SpeseAdd = Me.Columns("E15SpeseAdd")
            Me.dcE15 = Me.Columns("E15")
            Me.dcE16Man = Me.Columns("E16Man")
            Me.dcE16DiCui = Me.Columns("E16DiCui")
            Me.dcE16Altre = Me.Columns("E16Altre")
            Me.dcE16_Ded = Me.Columns("E16_Ded")
            Me.dcE17DiCui = Me.Columns("E17DiCui")
            Me.dcE17AltreSpeForm = Me.Columns("E17AltreSpeForm")
            Me.dcE17Altre = Me.Columns("E17Altre")
            Me.dcE17Man = Me.Columns("E17Man")
            Me.dcE17SpFormazione = Me.Columns("E17SpFormazione")
            Me.dcE17CertComp = Me.Columns("E17CertComp")
            Me.dcE17_Ded = Me.Columns("E17_Ded")
            Me.dcE18 = Me.Columns("E18")
            Me.dcE19Costi = Me.Columns("E19Costi")
            Me.dcE19Div = Me.Columns("E19Div")
            Me.dcE19Flag = Me.Columns("E19Flag")
            Me.dcE19c1 = Me.Columns("E19c1")
            Me.dcE19c2 = Me.Columns("E19c2")
            Me.dcE19c3 = Me.Columns("E19c3")
            Me.dcE19c4 = Me.Columns("E19c4")
            Me.dcDocRic = Me.Columns("DocRic")
            Me.dcE20 = Me.Columns("E20")
            Me.dcE21Estero = Me.Columns("E21Estero")
            Me.dcE21DiCui = Me.Columns("E21DiCui")
            Me.dcE21Esodati = Me.Columns("E21Esodati")
            Me.dcE21Agev = Me.Columns("E21Agev")
            Me.dcE21 = Me.Columns("E21")
            Me.dcE23 = Me.Columns("E23")
            Me.dcE24 = Me.Columns("E24")
            Me.dcE25_Flag = Me.Columns("E25_Flag")
            Me.dcE25 = Me.Columns("E25")
            Me.dcE26CUCausale = Me.Columns("E26CUCausale")
            Me.dcE26AltreRit = Me.Columns("E26AltreRit")
            Me.dcE26 = Me.Columns("E26")
            ' The numbered series are bound in the same order as the fields are declared, making
            ' it easy to check that each suffix from 1 to 6 is present for every series.
            Me.dcC_GGPeriodo_1 = Me.Columns("C_GGPeriodo_1")
            Me.dcC_GGAnnoSol_1 = Me.Columns("C_GGAnnoSol_1")
            Me.dcC_GGPeriodo_2 = Me.Columns("C_GGPeriodo_2")
            Me.dcC_GGAnnoSol_2 = Me.Columns("C_GGAnnoSol_2")
            Me.dcC_GGPeriodo_3 = Me.Columns("C_GGPeriodo_3")
            Me.dcC_GGAnnoSol_3 = Me.Columns("C_GGAnnoSol_3")
            Me.dcC_GGPeriodo_4 = Me.Columns("C_GGPeriodo_4")
            Me.dcC_GGAnnoSol_4 = Me.Columns("C_GGAnnoSol_4")
            Me.dcC_GGPeriodo_5 = Me.Columns("C_GGPeriodo_5")
            Me.dcC_GGAnnoSol_5 = Me.Columns("C_GGAnnoSol_5")
            Me.dcC_GGPeriodo_6 = Me.Columns("C_GGPeriodo_6")
            Me.dcC_GGAnnoSol_6 = Me.Columns("C_GGAnnoSol_6")
            Me.dcC_Cos5_1 = Me.Columns("C_Cos5_1")
            Me.dcC_Spe5_1 = Me.Columns("C_Spe5_1")
            Me.dcC_Ded5_1 = Me.Columns("C_Ded5_1")
            Me.dcC_Res5_1 = Me.Columns("C_Res5_1")
            Me.dcC_Cos5_2 = Me.Columns("C_Cos5_2")
            Me.dcC_Spe5_2 = Me.Columns("C_Spe5_2")
            Me.dcC_Ded5_2 = Me.Columns("C_Ded5_2")
            Me.dcC_Res5_2 = Me.Columns("C_Res5_2")
            Me.dcC_Cos5_3 = Me.Columns("C_Cos5_3")
            Me.dcC_Spe5_3 = Me.Columns("C_Spe5_3")
            Me.dcC_Ded5_3 = Me.Columns("C_Ded5_3")
            Me.dcC_Res5_3 = Me.Columns("C_Res5_3")
            Me.dcC_Cos5_4 = Me.Columns("C_Cos5_4")
            Me.dcC_Spe5_4 = Me.Columns("C_Spe5_4")
            Me.dcC_Ded5_4 = Me.Columns("C_Ded5_4")
            Me.dcC_Res5_4 = Me.Columns("C_Res5_4")
            Me.dcC_Cos5_5 = Me.Columns("C_Cos5_5")
            Me.dcC_Spe5_5 = Me.Columns("C_Spe5_5")
            Me.dcC_Ded5_5 = Me.Columns("C_Ded5_5")
            Me.dcC_Res5_5 = Me.Columns("C_Res5_5")
            Me.dcC_Cos5_6 = Me.Columns("C_Cos5_6")
            Me.dcC_Spe5_6 = Me.Columns("C_Spe5_6")
            Me.dcC_Ded5_6 = Me.Columns("C_Ded5_6")
            Me.dcC_Res5_6 = Me.Columns("C_Res5_6")
            Me.dcC_Plus_1 = Me.Columns("C_Plus_1")
            Me.dcC_Plus_2 = Me.Columns("C_Plus_2")
            Me.dcC_Plus_3 = Me.Columns("C_Plus_3")
            Me.dcC_Plus_4 = Me.Columns("C_Plus_4")
            Me.dcC_Plus_5 = Me.Columns("C_Plus_5")
            Me.dcC_Plus_6 = Me.Columns("C_Plus_6")
            Me.dcCalc_C_1 = Me.Columns("Calc_C_1")
            Me.dcCalc_C_2 = Me.Columns("Calc_C_2")
            Me.dcCalc_C_3 = Me.Columns("Calc_C_3")
            Me.dcCalc_C_4 = Me.Columns("Calc_C_4")
            Me.dcCalc_C_5 = Me.Columns("Calc_C_5")
            Me.dcCalc_C_6 = Me.Columns("Calc_C_6")
            Me.dcC_1_1 = Me.Columns("C_1_1")
            Me.dcC_2_1 = Me.Columns("C_2_1")
            Me.dcC_2_2 = Me.Columns("C_2_2")
            Me.dcC_3_1 = Me.Columns("C_3_1")
            Me.dcC_3_2 = Me.Columns("C_3_2")
            Me.dcC_3_3 = Me.Columns("C_3_3")
            Me.dcC_4_1 = Me.Columns("C_4_1")
            Me.dcC_4_2 = Me.Columns("C_4_2")
            Me.dcC_4_3 = Me.Columns("C_4_3")
            Me.dcC_4_4 = Me.Columns("C_4_4")
            Me.dcC_5_1 = Me.Columns("C_5_1")
            Me.dcC_5_2 = Me.Columns("C_5_2")
            Me.dcC_5_3 = Me.Columns("C_5_3")
            Me.dcC_5_4 = Me.Columns("C_5_4")
            Me.dcC_5_5 = Me.Columns("C_5_5")
            Me.dcC_6_1 = Me.Columns("C_6_1")
            Me.dcC_6_2 = Me.Columns("C_6_2")
            Me.dcC_6_3 = Me.Columns("C_6_3")
            Me.dcC_6_4 = Me.Columns("C_6_4")
            Me.dcC_6_5 = Me.Columns("C_6_5")
            Me.dcC_Tot_1 = Me.Columns("C_Tot_1")
            Me.dcC_Tot_2 = Me.Columns("C_Tot_2")
            Me.dcC_Tot_3 = Me.Columns("C_Tot_3")
            Me.dcC_Tot_4 = Me.Columns("C_Tot_4")
            Me.dcC_Tot_5 = Me.Columns("C_Tot_5")
            Me.dcC_Tot_6 = Me.Columns("C_Tot_6")
            Me.dcC_Annota1 = Me.Columns("C_Annota1")
            Me.dcC_Annota2 = Me.Columns("C_Annota2")
            Me.dcRipE23 = Me.Columns("RipE23")
            Me.dcMaggDedNuoAss_Ires = Me.Columns("MaggDedNuoAss_Ires")
            Me.dcRedditRideterm_Ires = Me.Columns("RedditRideterm_Ires")
            Me.dcE24_Ires = Me.Columns("E24_Ires")
            Me.dcE25_Ires = Me.Columns("E25_Ires")
            Me.dcE7Magg = Me.Columns("E7Magg")
            Me.dcE7Magg_29 = Me.Columns("E7Magg_29")
            Me.dcE8Magg = Me.Columns("E8Magg")
            Me.dcE8Magg_29 = Me.Columns("E8Magg_29")
            Me.dcH_ValBeniStr = Me.Columns("H_ValBeniStr")
            Me.dcEsenteIva = Me.Columns("EsenteIva")
            Me.dcVolAff = Me.Columns("VolAff")
            Me.dcAltreOp = Me.Columns("AltreOp")
            Me.dcG17_StudiB = Me.Columns("G17_StudiB")
            Me.dcIva = Me.Columns("Iva")
            Me.dcSplitPayment = Me.Columns("SplitPayment")
            Me.dcIvaDiCuiAnniPrec = Me.Columns("IvaDiCuiAnniPrec")
            Me.dcIvaDiCuiAnnoCorr = Me.Columns("IvaDiCuiAnnoCorr")
            Me.dcG19_StudiC = Me.Columns("G19_StudiC")
            Me.dcAltraIva = Me.Columns("AltraIva")
            Me.dcE2CUCausaleFlag = Me.Columns("E2CUCausaleFlag")
            Me.dcE_Tipologia = Me.Columns("E_Tipologia")
            Me.dcRedditoCPB_25 = Me.Columns("RedditoCPB_25")
            Me.dcFlagE21 = Me.Columns("FlagE21")
            Me.dcAccettProposta = Me.Columns("AccettProposta")
            Me.dcTassReddConc_Calc = Me.Columns("TassReddConc_Calc")
            Me.dcTassReddConc_Combo = Me.Columns("TassReddConc_Combo")
            Me.dcP04Reddito = Me.Columns("P04Reddito")
            Me.dcCP2ReddConcNM = Me.Columns("CP2ReddConcNM")
            Me.dcCP2ReddCPBNM = Me.Columns("CP2ReddCPBNM")
            Me.dcCP2TassazioneNM = Me.Columns("CP2TassazioneNM")
            Me.dcSoggOutRegimeF = Me.Columns("SoggOutRegimeF")
            Me.dcCP2ReddConc = Me.Columns("CP2ReddConc")
            Me.dcCP2ReddCPB = Me.Columns("CP2ReddCPB")
            Me.dcCP2Imponibile = Me.Columns("CP2Imponibile")
            Me.dcCP2IndiceISA = Me.Columns("CP2IndiceISA")
            Me.dcCP2Aliquota_Flag = Me.Columns("CP2Aliquota_Flag")
            Me.dcCP2Aliquota = Me.Columns("CP2Aliquota")
            Me.dcCP2Imposta = Me.Columns("CP2Imposta")
            Me.dcCP2Imposta31 = Me.Columns("CP2Imposta31")
            Me.dcCP3NumMod = Me.Columns("CP3NumMod")
            Me.dcCP3TotImp = Me.Columns("CP3TotImp")
            Me.dcCalcCP8Plusvalenze = Me.Columns("CalcCP8Plusvalenze")
            Me.dcCP8Plusvalenze = Me.Columns("CP8Plusvalenze")
            Me.dcCP8RedditiPartec = Me.Columns("CP8RedditiPartec")
            Me.dcCalcCP8CessClie = Me.Columns("CalcCP8CessClie")
            Me.dcCP8CessClie = Me.Columns("CP8CessClie")
            Me.dcCalcCP8Minusvalenze = Me.Columns("CalcCP8Minusvalenze")
            Me.dcCP8Minusvalenze = Me.Columns("CP8Minusvalenze")
            Me.dcCP9RedditConc = Me.Columns("CP9RedditConc")
            Me.dcCP9Variazioni = Me.Columns("CP9Variazioni")
            Me.dcCP9RedditoConcVar = Me.Columns("CP9RedditoConcVar")
            Me.dcCP9PerdNonComp = Me.Columns("CP9PerdNonComp")
            Me.dcCP12Cessazione = Me.Columns("CP12Cessazione")
            Me.dcCP12Decadenza = Me.Columns("CP12Decadenza")
            Me.dcCP12Anno = Me.Columns("CP12Anno")
            Me.dcRedditoCPB25 = Me.Columns("RedditoCPB25")
            Me.dcRedditoCPB_26 = Me.Columns("RedditoCPB_26")
            ' The last three bindings cover the Sys_ columns; like every other field here, they
            ' are Nothing when the table was rebuilt from a schema that lacks them.
            Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
            Me.dcSys_Identity = Me.Columns("Sys_Identity")
            Me.dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub

    End Class

End Class
