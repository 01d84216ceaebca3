' Defines a serializable typed DataSet holding a single typed table named "740_073", whose typed
' class caches one DataColumn field per column, including six numbered groups (N1 to N6) with the
' same column suffixes. A normal construction runs InitClass, which builds the typed table and
' adds it to Tables. Binary or remoting deserialization goes through the protected constructor
' instead: it rebuilds the schema from a stored XML string, merges it in, and then loads the row
' data. InitVars must run after any step that replaces or adds the table, so that the cached
' dt740_073 field and the _740_073 property point at the table actually in the Tables collection.
' Both table constructors assign the same inherited settings, so either construction path yields
' the same configuration.
Option Strict Off
Option Explicit On
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Partial Class ds740_073
    Inherits DataSetBase

    ''' <summary>
    ''' Cached typed reference to the table in Tables; it can be Nothing after deserialization when
    ''' the stored schema has no "740_073" table.
    ''' </summary>
    Private dt740_073 As _740_073DataTable

    ''' <summary>
    ''' Parameterless constructor used for fresh instances; the base constructor runs first, so
    ''' Tables is empty when InitClass adds the typed table.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor called through ISerializable; it builds the schema first and
    ''' loads the data last, so rows land in columns that already exist.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        ' GetValue returns Object, and the assignment to String relies on Option Strict Off for
        ' the implicit narrowing conversion; a missing "XmlSchema" entry makes GetValue throw
        ' SerializationException rather than return Nothing.
        Dim strSchema As String = info.GetValue("XmlSchema", GetType(System.String))

        ' The Else branch runs only when the entry exists but holds Nothing; then the default
        ' schema from InitClass is used instead of a stored one.
        If Not strSchema Is Nothing Then
            ' A throwaway DataSet receives the schema so its table definitions can be inspected
            ' before anything is added to this instance.
            Dim ds As System.Data.DataSet = New System.Data.DataSet
            ' The schema string is wrapped in a StringReader and an XmlTextReader because
            ' ReadXmlSchema takes a reader, not raw text.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' Only a table with exactly this name is wrapped in the typed class; any other table
            ' in the schema reaches this DataSet only through the Merge below, as a plain
            ' DataTable.
            If Not ds.Tables("740_073") Is Nothing Then
                ' The wrapping constructor copies only the table name, so the typed table is added
                ' with no columns at this point; the Merge that follows supplies them.
                Me.Tables.Add(New _740_073DataTable(ds.Tables("740_073")))
            End If

            ' The name and the constraint setting are copied from the stored schema, so they match
            ' what was serialized rather than the defaults set by InitClass.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' preserveChanges False plus MissingSchemaAction.Add adds every column, table and
            ' relation from the schema that is missing here; without it the typed table would stay
            ' empty of columns and GetSerializationData would have nowhere to put values.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Rebinds the cached field only after the Merge, so it refers to the table that now
            ' carries the merged columns.
            InitVars()
        Else
            InitClass()
        End If
        ' Loads the serialized row data into the schema built above; moving this before the schema
        ' steps would leave the data without matching columns.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Re-reads the cached table field from Tables by name; Clone and the deserialization
    ''' constructor call it after the collection has changed.
    ''' </summary>
    Friend Sub InitVars()
        ' CType of Nothing yields Nothing, so a missing table only leaves the field empty; a table
        ' with this name but another type would make the cast throw.
        dt740_073 = CType(Me.Tables("740_073"), _740_073DataTable)

        ' The guard lets a schema without this table pass without a NullReferenceException.
        If Not dt740_073 Is Nothing Then
            dt740_073.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Builds the default shape used by the parameterless constructor and by deserialization when
    ''' no stored schema is present.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds740_073"
        ' Constraints start switched on, so unique and foreign-key rules in the table are checked
        ' as soon as rows are added.
        Me.EnforceConstraints = True

        ' The parameterless table constructor is used here, not the wrapping one, so the table
        ' gets its full column set through its own InitClass.
        dt740_073 = New _740_073DataTable()
        ' Adding a second table with the same name would throw DuplicateNameException, so this
        ' runs only once per instance, on paths where Tables has no such table yet.
        Me.Tables.Add(dt740_073)
    End Sub

    ''' <summary>
    ''' Returning False keeps property-based serializers, such as designer code generation, from
    ''' writing out the Tables collection, which the constructors rebuild themselves.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same as ShouldSerializeTables, but for Relations; this class declares no relations of its
    ''' own.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Linear search that returns the first table whose runtime type is exactly objtype; derived
    ''' types don't match. For example, GetType(_740_073DataTable) finds the typed table, but
    ''' GetType(DataTableBase) returns Nothing, because no table's exact type is the base class.
    ''' </summary>
    Public Function GetTabellaByType(objtype As Type) As DataTableBase
        For Each dt As System.Data.DataTable In Me.Tables
            ' Object.Equals on Type objects compares type identity, so this is an exact-type test,
            ' unlike TypeOf...Is, which would also accept subclasses.
            If Object.Equals(dt.GetType, objtype) Then
                Return CType(dt, DataTableBase)
            End If
        Next
        ' Nothing is the not-found result, so callers must check for it before use.
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field without looking in Tables, so the result is correct only while
    ''' InitVars has run after the last change to the collection.
    ''' </summary>
    Public ReadOnly Property _740_073() As _740_073DataTable
        Get
            Return dt740_073
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the schema but not the rows, producing an instance of this same
    ''' runtime type that the CType can narrow.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As ds740_073 = CType(MyBase.Clone, ds740_073)

        ' Without this call the clone's field could refer to a table object other than the one in
        ' the clone's Tables collection, so _740_073 on the clone would return the wrong table.
        cln.InitVars()
        Return cln
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _740_073DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each field caches one DataColumn of the typed table. The unprefixed fields come first,
        ''' covering the record keys, the change date and time, FLAG and FlagEdit, and per-record
        ''' amounts. The Tot-prefixed fields that follow mostly mirror the amount suffixes that
        ''' repeat in each N-slot group.
        ''' </summary>
        Private dcFLAG As System.Data.DataColumn
        Private dcDatVar As System.Data.DataColumn
        Private dcOraVar As System.Data.DataColumn
        Private dcFlagEdit As System.Data.DataColumn
        ''' <summary>
        ''' ChiavePadreDic, ChiavePadreCustom and ChiaveCustom sit next to the Sys_ fields at the
        ''' end as the table's key-like columns; the code here enforces no relation between them.
        ''' </summary>
        Private dcChiavePadreDic As System.Data.DataColumn
        Private dcChiavePadreCustom As System.Data.DataColumn
        Private dcChiaveCustom As System.Data.DataColumn
        Private dcCalc_If As System.Data.DataColumn
        Private dcCodifNew As System.Data.DataColumn
        Private dcRedImp As System.Data.DataColumn
        Private dcRitenute As System.Data.DataColumn
        Private dcCredDiv As System.Data.DataColumn
        Private dcCreLim As System.Data.DataColumn
        Private dcEccImp As System.Data.DataColumn
        Private dcAccVers As System.Data.DataColumn
        Private dcImpContrEst As System.Data.DataColumn
        Private dcRedImpSostCPB As System.Data.DataColumn
        Private dcImpSostCPB As System.Data.DataColumn
        Private dcRedEffettCPB As System.Data.DataColumn
        Private dcSogliaCPB As System.Data.DataColumn
        Private dcMaggAccCPB As System.Data.DataColumn
        Private dcRedEffettCPB_Ires As System.Data.DataColumn
        Private dcRedImp_Ires As System.Data.DataColumn
        Private dcRedMin As System.Data.DataColumn
        Private dcRedMin_Ires As System.Data.DataColumn
        Private dcPercTit As System.Data.DataColumn
        ''' <summary>
        ''' The Tot-prefixed fields use the same suffixes as the per-slot amount columns, for
        ''' example TotQuoImp alongside N1_QuoImp through N6_QuoImp, so a new amount column usually
        ''' needs a Tot field and six slot fields.
        ''' </summary>
        Private dcTotQuoImp As System.Data.DataColumn
        Private dcTotReddEseZFU As System.Data.DataColumn
        Private dcTotQuoRit As System.Data.DataColumn
        Private dcTotQuoCre As System.Data.DataColumn
        Private dcUtiCreLim As System.Data.DataColumn
        Private dcTotEccImp As System.Data.DataColumn
        Private dcTotAccVers As System.Data.DataColumn
        Private dcTotQuoImp_Ires As System.Data.DataColumn
        Private dcTotQuoMin As System.Data.DataColumn
        Private dcTotQuoMin_Ires As System.Data.DataColumn
        Private dcTotDiCuiNoUti As System.Data.DataColumn
        Private dcTotACE As System.Data.DataColumn
        Private dcTotImpContrEst As System.Data.DataColumn
        Private dcTotQuoRedImpSostCPB As System.Data.DataColumn
        Private dcTotQuoImpSostCPB As System.Data.DataColumn
        Private dcTotQuoRedEffettCPB As System.Data.DataColumn
        Private dcTotQuoSogliaCPB As System.Data.DataColumn
        Private dcTotQuoMaggAccCPB As System.Data.DataColumn
        Private dcTotRedEffettCPB_Ires As System.Data.DataColumn
        ''' <summary>
        ''' The first of six slot groups, N1 to N6, each with the same 46 suffixes in the same
        ''' order: identity and contact data, then shares, days and the amount columns. A change to
        ''' one group's suffix list should be repeated in all six to keep them parallel.
        ''' </summary>
        Private dcN1_CodAna As System.Data.DataColumn
        Private dcN1_DatVarAna As System.Data.DataColumn
        Private dcN1_OraVarAna As System.Data.DataColumn
        Private dcN1_DatVarCar As System.Data.DataColumn
        Private dcN1_OraVarCar As System.Data.DataColumn
        Private dcN1_CodFis As System.Data.DataColumn
        Private dcN1_Cognome As System.Data.DataColumn
        Private dcN1_Nome As System.Data.DataColumn
        Private dcN1_Telefono As System.Data.DataColumn
        Private dcN1_CodComN As System.Data.DataColumn
        Private dcN1_ComNas As System.Data.DataColumn
        Private dcN1_ProNas As System.Data.DataColumn
        Private dcN1_DatNas As System.Data.DataColumn
        Private dcN1_Sesso As System.Data.DataColumn
        Private dcN1_CodComR As System.Data.DataColumn
        Private dcN1_ComRes As System.Data.DataColumn
        Private dcN1_ProRes As System.Data.DataColumn
        Private dcN1_IndRes As System.Data.DataColumn
        Private dcN1_CapRes As System.Data.DataColumn
        Private dcN1_CodComD As System.Data.DataColumn
        Private dcN1_ComDom As System.Data.DataColumn
        Private dcN1_ProDom As System.Data.DataColumn
        Private dcN1_IndDom As System.Data.DataColumn
        Private dcN1_CapDom As System.Data.DataColumn
        Private dcN1_Quota As System.Data.DataColumn
        Private dcN1_QuotaPer As System.Data.DataColumn
        Private dcN1_GGPer As System.Data.DataColumn
        Private dcN1_QuoImp As System.Data.DataColumn
        Private dcN1_ReddEseZFU As System.Data.DataColumn
        Private dcN1_QuoRit As System.Data.DataColumn
        Private dcN1_QuoCre As System.Data.DataColumn
        Private dcN1_UtiCreLim As System.Data.DataColumn
        Private dcN1_EccImp As System.Data.DataColumn
        Private dcN1_AccVers As System.Data.DataColumn
        Private dcN1_QuoImp_Ires As System.Data.DataColumn
        Private dcN1_QuoMin As System.Data.DataColumn
        Private dcN1_QuoMin_Ires As System.Data.DataColumn
        Private dcN1_DiCuiNoUti As System.Data.DataColumn
        Private dcN1_ACE As System.Data.DataColumn
        Private dcN1_ImpContrEst As System.Data.DataColumn
        Private dcN1_QuoRedImpSostCPB As System.Data.DataColumn
        Private dcN1_QuoImpSostCPB As System.Data.DataColumn
        Private dcN1_QuoRedEffettCPB As System.Data.DataColumn
        Private dcN1_QuoSogliaCPB As System.Data.DataColumn
        Private dcN1_QuoMaggAccCPB As System.Data.DataColumn
        Private dcN1_RedEffettCPB_Ires As System.Data.DataColumn
        ''' <summary>
        ''' The second slot group repeats the N1 suffix list exactly; only the prefix differs.
        ''' </summary>
        Private dcN2_CodAna As System.Data.DataColumn
        Private dcN2_DatVarAna As System.Data.DataColumn
        Private dcN2_OraVarAna As System.Data.DataColumn
        Private dcN2_DatVarCar As System.Data.DataColumn
        Private dcN2_OraVarCar As System.Data.DataColumn
        Private dcN2_CodFis As System.Data.DataColumn
        Private dcN2_Cognome As System.Data.DataColumn
        Private dcN2_Nome As System.Data.DataColumn
        Private dcN2_Telefono As System.Data.DataColumn
        Private dcN2_CodComN As System.Data.DataColumn
        Private dcN2_ComNas As System.Data.DataColumn
        Private dcN2_ProNas As System.Data.DataColumn
        Private dcN2_DatNas As System.Data.DataColumn
        Private dcN2_Sesso As System.Data.DataColumn
        Private dcN2_CodComR As System.Data.DataColumn
        Private dcN2_ComRes As System.Data.DataColumn
        Private dcN2_ProRes As System.Data.DataColumn
        Private dcN2_IndRes As System.Data.DataColumn
        Private dcN2_CapRes As System.Data.DataColumn
        Private dcN2_CodComD As System.Data.DataColumn
        Private dcN2_ComDom As System.Data.DataColumn
        Private dcN2_ProDom As System.Data.DataColumn
        Private dcN2_IndDom As System.Data.DataColumn
        Private dcN2_CapDom As System.Data.DataColumn
        Private dcN2_Quota As System.Data.DataColumn
        Private dcN2_QuotaPer As System.Data.DataColumn
        Private dcN2_GGPer As System.Data.DataColumn
        Private dcN2_QuoImp As System.Data.DataColumn
        Private dcN2_ReddEseZFU As System.Data.DataColumn
        Private dcN2_QuoRit As System.Data.DataColumn
        Private dcN2_QuoCre As System.Data.DataColumn
        Private dcN2_UtiCreLim As System.Data.DataColumn
        Private dcN2_EccImp As System.Data.DataColumn
        Private dcN2_AccVers As System.Data.DataColumn
        Private dcN2_QuoImp_Ires As System.Data.DataColumn
        Private dcN2_QuoMin As System.Data.DataColumn
        Private dcN2_QuoMin_Ires As System.Data.DataColumn
        Private dcN2_DiCuiNoUti As System.Data.DataColumn
        Private dcN2_ACE As System.Data.DataColumn
        Private dcN2_ImpContrEst As System.Data.DataColumn
        Private dcN2_QuoRedImpSostCPB As System.Data.DataColumn
        Private dcN2_QuoImpSostCPB As System.Data.DataColumn
        Private dcN2_QuoRedEffettCPB As System.Data.DataColumn
        Private dcN2_QuoSogliaCPB As System.Data.DataColumn
        Private dcN2_QuoMaggAccCPB As System.Data.DataColumn
        Private dcN2_RedEffettCPB_Ires As System.Data.DataColumn
        ''' <summary>
        ''' Third slot group, with the same suffix order as N1.
        ''' </summary>
        Private dcN3_CodAna As System.Data.DataColumn
        Private dcN3_DatVarAna As System.Data.DataColumn
        Private dcN3_OraVarAna As System.Data.DataColumn
        Private dcN3_DatVarCar As System.Data.DataColumn
        Private dcN3_OraVarCar As System.Data.DataColumn
        Private dcN3_CodFis As System.Data.DataColumn
        Private dcN3_Cognome As System.Data.DataColumn
        Private dcN3_Nome As System.Data.DataColumn
        Private dcN3_Telefono As System.Data.DataColumn
        Private dcN3_CodComN As System.Data.DataColumn
        Private dcN3_ComNas As System.Data.DataColumn
        Private dcN3_ProNas As System.Data.DataColumn
        Private dcN3_DatNas As System.Data.DataColumn
        Private dcN3_Sesso As System.Data.DataColumn
        Private dcN3_CodComR As System.Data.DataColumn
        Private dcN3_ComRes As System.Data.DataColumn
        Private dcN3_ProRes As System.Data.DataColumn
        Private dcN3_IndRes As System.Data.DataColumn
        Private dcN3_CapRes As System.Data.DataColumn
        Private dcN3_CodComD As System.Data.DataColumn
        Private dcN3_ComDom As System.Data.DataColumn
        Private dcN3_ProDom As System.Data.DataColumn
        Private dcN3_IndDom As System.Data.DataColumn
        Private dcN3_CapDom As System.Data.DataColumn
        Private dcN3_Quota As System.Data.DataColumn
        Private dcN3_QuotaPer As System.Data.DataColumn
        Private dcN3_GGPer As System.Data.DataColumn
        Private dcN3_QuoImp As System.Data.DataColumn
        Private dcN3_ReddEseZFU As System.Data.DataColumn
        Private dcN3_QuoRit As System.Data.DataColumn
        Private dcN3_QuoCre As System.Data.DataColumn
        Private dcN3_UtiCreLim As System.Data.DataColumn
        Private dcN3_EccImp As System.Data.DataColumn
        Private dcN3_AccVers As System.Data.DataColumn
        Private dcN3_QuoImp_Ires As System.Data.DataColumn
        Private dcN3_QuoMin As System.Data.DataColumn
        Private dcN3_QuoMin_Ires As System.Data.DataColumn
        Private dcN3_DiCuiNoUti As System.Data.DataColumn
        Private dcN3_ACE As System.Data.DataColumn
        Private dcN3_ImpContrEst As System.Data.DataColumn
        Private dcN3_QuoRedImpSostCPB As System.Data.DataColumn
        Private dcN3_QuoImpSostCPB As System.Data.DataColumn
        Private dcN3_QuoRedEffettCPB As System.Data.DataColumn
        Private dcN3_QuoSogliaCPB As System.Data.DataColumn
        Private dcN3_QuoMaggAccCPB As System.Data.DataColumn
        Private dcN3_RedEffettCPB_Ires As System.Data.DataColumn
        ''' <summary>
        ''' Fourth slot group, with the same suffix order as N1.
        ''' </summary>
        Private dcN4_CodAna As System.Data.DataColumn
        Private dcN4_DatVarAna As System.Data.DataColumn
        Private dcN4_OraVarAna As System.Data.DataColumn
        Private dcN4_DatVarCar As System.Data.DataColumn
        Private dcN4_OraVarCar As System.Data.DataColumn
        Private dcN4_CodFis As System.Data.DataColumn
        Private dcN4_Cognome As System.Data.DataColumn
        Private dcN4_Nome As System.Data.DataColumn
        Private dcN4_Telefono As System.Data.DataColumn
        Private dcN4_CodComN As System.Data.DataColumn
        Private dcN4_ComNas As System.Data.DataColumn
        Private dcN4_ProNas As System.Data.DataColumn
        Private dcN4_DatNas As System.Data.DataColumn
        Private dcN4_Sesso As System.Data.DataColumn
        Private dcN4_CodComR As System.Data.DataColumn
        Private dcN4_ComRes As System.Data.DataColumn
        Private dcN4_ProRes As System.Data.DataColumn
        Private dcN4_IndRes As System.Data.DataColumn
        Private dcN4_CapRes As System.Data.DataColumn
        Private dcN4_CodComD As System.Data.DataColumn
        Private dcN4_ComDom As System.Data.DataColumn
        Private dcN4_ProDom As System.Data.DataColumn
        Private dcN4_IndDom As System.Data.DataColumn
        Private dcN4_CapDom As System.Data.DataColumn
        Private dcN4_Quota As System.Data.DataColumn
        Private dcN4_QuotaPer As System.Data.DataColumn
        Private dcN4_GGPer As System.Data.DataColumn
        Private dcN4_QuoImp As System.Data.DataColumn
        Private dcN4_ReddEseZFU As System.Data.DataColumn
        Private dcN4_QuoRit As System.Data.DataColumn
        Private dcN4_QuoCre As System.Data.DataColumn
        Private dcN4_UtiCreLim As System.Data.DataColumn
        Private dcN4_EccImp As System.Data.DataColumn
        Private dcN4_AccVers As System.Data.DataColumn
        Private dcN4_QuoImp_Ires As System.Data.DataColumn
        Private dcN4_QuoMin As System.Data.DataColumn
        Private dcN4_QuoMin_Ires As System.Data.DataColumn
        Private dcN4_DiCuiNoUti As System.Data.DataColumn
        Private dcN4_ACE As System.Data.DataColumn
        Private dcN4_ImpContrEst As System.Data.DataColumn
        Private dcN4_QuoRedImpSostCPB As System.Data.DataColumn
        Private dcN4_QuoImpSostCPB As System.Data.DataColumn
        Private dcN4_QuoRedEffettCPB As System.Data.DataColumn
        Private dcN4_QuoSogliaCPB As System.Data.DataColumn
        Private dcN4_QuoMaggAccCPB As System.Data.DataColumn
        Private dcN4_RedEffettCPB_Ires As System.Data.DataColumn
        ''' <summary>
        ''' Fifth slot group, with the same suffix order as N1.
        ''' </summary>
        Private dcN5_CodAna As System.Data.DataColumn
        Private dcN5_DatVarAna As System.Data.DataColumn
        Private dcN5_OraVarAna As System.Data.DataColumn
        Private dcN5_DatVarCar As System.Data.DataColumn
        Private dcN5_OraVarCar As System.Data.DataColumn
        Private dcN5_CodFis As System.Data.DataColumn
        Private dcN5_Cognome As System.Data.DataColumn
        Private dcN5_Nome As System.Data.DataColumn
        Private dcN5_Telefono As System.Data.DataColumn
        Private dcN5_CodComN As System.Data.DataColumn
        Private dcN5_ComNas As System.Data.DataColumn
        Private dcN5_ProNas As System.Data.DataColumn
        Private dcN5_DatNas As System.Data.DataColumn
        Private dcN5_Sesso As System.Data.DataColumn
        Private dcN5_CodComR As System.Data.DataColumn
        Private dcN5_ComRes As System.Data.DataColumn
        Private dcN5_ProRes As System.Data.DataColumn
        Private dcN5_IndRes As System.Data.DataColumn
        Private dcN5_CapRes As System.Data.DataColumn
        Private dcN5_CodComD As System.Data.DataColumn
        Private dcN5_ComDom As System.Data.DataColumn
        Private dcN5_ProDom As System.Data.DataColumn
        Private dcN5_IndDom As System.Data.DataColumn
        Private dcN5_CapDom As System.Data.DataColumn
        Private dcN5_Quota As System.Data.DataColumn
        Private dcN5_QuotaPer As System.Data.DataColumn
        Private dcN5_GGPer As System.Data.DataColumn
        Private dcN5_QuoImp As System.Data.DataColumn
        Private dcN5_ReddEseZFU As System.Data.DataColumn
        Private dcN5_QuoRit As System.Data.DataColumn
        Private dcN5_QuoCre As System.Data.DataColumn
        Private dcN5_UtiCreLim As System.Data.DataColumn
        Private dcN5_EccImp As System.Data.DataColumn
        Private dcN5_AccVers As System.Data.DataColumn
        Private dcN5_QuoImp_Ires As System.Data.DataColumn
        Private dcN5_QuoMin As System.Data.DataColumn
        Private dcN5_QuoMin_Ires As System.Data.DataColumn
        Private dcN5_DiCuiNoUti As System.Data.DataColumn
        Private dcN5_ACE As System.Data.DataColumn
        Private dcN5_ImpContrEst As System.Data.DataColumn
        Private dcN5_QuoRedImpSostCPB As System.Data.DataColumn
        Private dcN5_QuoImpSostCPB As System.Data.DataColumn
        Private dcN5_QuoRedEffettCPB As System.Data.DataColumn
        Private dcN5_QuoSogliaCPB As System.Data.DataColumn
        Private dcN5_QuoMaggAccCPB As System.Data.DataColumn
        Private dcN5_RedEffettCPB_Ires As System.Data.DataColumn
        ''' <summary>
        ''' Sixth and last slot group; no N7 columns exist, so per-slot data is limited to six
        ''' entries per row.
        ''' </summary>
        Private dcN6_CodAna As System.Data.DataColumn
        Private dcN6_DatVarAna As System.Data.DataColumn
        Private dcN6_OraVarAna As System.Data.DataColumn
        Private dcN6_DatVarCar As System.Data.DataColumn
        Private dcN6_OraVarCar As System.Data.DataColumn
        Private dcN6_CodFis As System.Data.DataColumn
        Private dcN6_Cognome As System.Data.DataColumn
        Private dcN6_Nome As System.Data.DataColumn
        Private dcN6_Telefono As System.Data.DataColumn
        Private dcN6_CodComN As System.Data.DataColumn
        Private dcN6_ComNas As System.Data.DataColumn
        Private dcN6_ProNas As System.Data.DataColumn
        Private dcN6_DatNas As System.Data.DataColumn
        Private dcN6_Sesso As System.Data.DataColumn
        Private dcN6_CodComR As System.Data.DataColumn
        Private dcN6_ComRes As System.Data.DataColumn
        Private dcN6_ProRes As System.Data.DataColumn
        Private dcN6_IndRes As System.Data.DataColumn
        Private dcN6_CapRes As System.Data.DataColumn
        Private dcN6_CodComD As System.Data.DataColumn
        Private dcN6_ComDom As System.Data.DataColumn
        Private dcN6_ProDom As System.Data.DataColumn
        Private dcN6_IndDom As System.Data.DataColumn
        Private dcN6_CapDom As System.Data.DataColumn
        Private dcN6_Quota As System.Data.DataColumn
        Private dcN6_QuotaPer As System.Data.DataColumn
        Private dcN6_GGPer As System.Data.DataColumn
        Private dcN6_QuoImp As System.Data.DataColumn
        Private dcN6_ReddEseZFU As System.Data.DataColumn
        Private dcN6_QuoRit As System.Data.DataColumn
        Private dcN6_QuoCre As System.Data.DataColumn
        Private dcN6_UtiCreLim As System.Data.DataColumn
        Private dcN6_EccImp As System.Data.DataColumn
        Private dcN6_AccVers As System.Data.DataColumn
        Private dcN6_QuoImp_Ires As System.Data.DataColumn
        Private dcN6_QuoMin As System.Data.DataColumn
        Private dcN6_QuoMin_Ires As System.Data.DataColumn
        Private dcN6_DiCuiNoUti As System.Data.DataColumn
        Private dcN6_ACE As System.Data.DataColumn
        Private dcN6_ImpContrEst As System.Data.DataColumn
        Private dcN6_QuoRedImpSostCPB As System.Data.DataColumn
        Private dcN6_QuoImpSostCPB As System.Data.DataColumn
        Private dcN6_QuoRedEffettCPB As System.Data.DataColumn
        Private dcN6_QuoSogliaCPB As System.Data.DataColumn
        Private dcN6_QuoMaggAccCPB As System.Data.DataColumn
        Private dcN6_RedEffettCPB_Ires As System.Data.DataColumn
        ''' <summary>
        ''' The columns from here on come after the six slot groups instead of inside them, so the
        ''' suffixes ReddAgeZES, CredACEInn and RecAgeZES are missing from the 46-column lists
        ''' above.
        ''' </summary>
        Private dcPerPart As System.Data.DataColumn
        Private dcACE As System.Data.DataColumn
        Private dcReddEseZFU As System.Data.DataColumn
        ''' <summary>
        ''' Each later suffix comes as a block of eight: an unprefixed column, a Tot-prefixed column
        ''' and one column per slot N1 to N6, matching the layout of the earlier amount columns.
        ''' </summary>
        Private dcReddAgeZES As System.Data.DataColumn
        Private dcTotReddAgeZES As System.Data.DataColumn
        Private dcN1_ReddAgeZES As System.Data.DataColumn
        Private dcN2_ReddAgeZES As System.Data.DataColumn
        Private dcN3_ReddAgeZES As System.Data.DataColumn
        Private dcN4_ReddAgeZES As System.Data.DataColumn
        Private dcN5_ReddAgeZES As System.Data.DataColumn
        Private dcN6_ReddAgeZES As System.Data.DataColumn
        ''' <summary>
        ''' Same eight-column block layout as ReddAgeZES, for the CredACEInn suffix.
        ''' </summary>
        Private dcCredACEInn As System.Data.DataColumn
        Private dcTotCredACEInn As System.Data.DataColumn
        Private dcN1_CredACEInn As System.Data.DataColumn
        Private dcN2_CredACEInn As System.Data.DataColumn
        Private dcN3_CredACEInn As System.Data.DataColumn
        Private dcN4_CredACEInn As System.Data.DataColumn
        Private dcN5_CredACEInn As System.Data.DataColumn
        Private dcN6_CredACEInn As System.Data.DataColumn
        ''' <summary>
        ''' Same eight-column block layout, for the RecAgeZES suffix.
        ''' </summary>
        Private dcRecAgeZES As System.Data.DataColumn
        Private dcTotRecAgeZES As System.Data.DataColumn
        Private dcN1_RecAgeZES As System.Data.DataColumn
        Private dcN2_RecAgeZES As System.Data.DataColumn
        Private dcN3_RecAgeZES As System.Data.DataColumn
        Private dcN4_RecAgeZES As System.Data.DataColumn
        Private dcN5_RecAgeZES As System.Data.DataColumn
        Private dcN6_RecAgeZES As System.Data.DataColumn
        ''' <summary>
        ''' The three Sys_ columns end the list; their names set them apart as system fields rather
        ''' than slot data.
        ''' </summary>
        Private dcSys_NumArc As System.Data.DataColumn
        Private dcSys_Identity As System.Data.DataColumn
        Private dcSys_NumDic As System.Data.DataColumn

        ''' <summary>
        ''' Full constructor used by the DataSet's InitClass: it passes the fixed name "740_073" to
        ''' the base and then builds the columns through InitClass before assigning the inherited
        ''' settings.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_073")
            InitClass()
            ' NomeDatabase, YearForDbUnico, Schema, OrdineAggiornamento and ProgramNs are
            ' inherited from DataTableBase and are given literal values here; the wrapping
            ' constructor assigns the same five, so editing one constructor means editing the
            ' other.
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            ' Schema is set to an empty string, not left unassigned, so the inherited property
            ' holds a defined value on both construction paths.
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Wrapping constructor used during deserialization: it copies only table.TableName and
        ''' does not call InitClass, so the new table has no columns until the DataSet's Merge adds
        ''' them. A Nothing argument fails with NullReferenceException when TableName is read.
        ''' </summary>
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)
            ' Repeats the settings of the parameterless constructor so a deserialized table is
            ' configured the same as a freshly built one.
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

    End Class

End Class
