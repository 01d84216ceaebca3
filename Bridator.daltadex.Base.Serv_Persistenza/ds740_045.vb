' Defines a typed DataSet holding one table named 740_045, whose nested table class derives from
' DataTableBase and declares a large set of column references. The parameterless constructor
' builds the table through InitClass. The serialization constructor instead parses an XmlSchema
' string, adds the typed table, merges the schema in, rebinds the cached dt740_045 field through
' InitVars and then loads the serialized content. InitVars must run whenever the Tables collection
' is rebuilt or copied, as Clone does, because the _740_045 property returns that cached field
' rather than looking the table up. GetTabellaByType offers a lookup by exact runtime type, and
' both table constructors set the same base-class settings.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System
Imports System.Data
Imports System.Xml.Serialization
Imports System.Runtime.Serialization

<Serializable(),
 DebuggerStepThrough()>
Partial Public Class ds740_045
    Inherits DataSetBase


    ''' <summary>
    ''' Cached reference to the table named 740_045 inside Tables. The _740_045 property returns
    ''' this field, so it falls out of step unless InitVars runs after the collection changes. It
    ''' stays Nothing when a deserialized schema held no such table.
    ''' </summary>
    Private dt740_045 As _740_045DataTable


#Region "Costruttori, inizializzatori e gestione della serializzazione"

    Public Sub New()
        MyBase.New()
        Me.InitClass()
    End Sub

    'In questo modo si inizializzano gli attributi della tabella
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' The XmlSchema entry carries the schema text. When it is absent, the dataset falls back
        ' to the same fresh layout as the parameterless constructor.
        Dim xs As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If xs IsNot Nothing Then
            ' A separate DataSet parses the schema, so its table name, dataset name and constraint
            ' setting can be read before anything is added to this instance.
            Dim ds As New DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(xs)))

            ' The typed table is created from the parsed table only for its name. Its columns
            ' arrive through the Merge below, which matches tables by name. If the schema lacks
            ' 740_045, no typed table is added and the cached field later stays Nothing.
            If ds.Tables("740_045") IsNot Nothing Then Tables.Add(New _740_045DataTable(ds.Tables("740_045")))

            ' Dataset-level settings are copied from the schema instead of taking the values
            ' InitClass would set, so a serialized dataset with EnforceConstraints False stays
            ' False here.
            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add adds every column, and any further table, that the schema
            ' defines but this instance lacks, so the typed table ends up with the serialized
            ' layout.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)

            ' Runs after Merge so the field binds to the table that now exists in Tables, with its
            ' merged columns.
            InitVars()
        Else
            Me.InitClass()
        End If
        ' Loads the serialized content into the tables prepared above. It therefore comes after
        ' the schema and merge steps in both branches.
        MyBase.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Re-reads the typed table from Tables by the name 740_045 and lets it refresh its own
    ''' references. If no table has that name, the field becomes Nothing and the table step is
    ''' skipped. A table of that name that is not a _740_045DataTable makes CType throw.
    ''' </summary>
    Friend Sub InitVars()
        dt740_045 = CType(Me.Tables("740_045"), _740_045DataTable)
        If Not dt740_045 Is Nothing Then dt740_045.InitVars()
    End Sub

    Private Sub InitClass()
        ' The dataset name and the table name 740_045 are fixed strings. The table name must stay
        ' in step with the lookups in InitVars and in the deserialization constructor.
        DataSetName = "ds740_045"

        EnforceConstraints = True

        ' The typed table's parameterless constructor runs the table's own InitClass before the
        ' table is added to the collection, and the field and the collection then hold the same
        ' instance.
        dt740_045 = New _740_045DataTable
        Tables.Add(dt740_045)

    End Sub


    ''' <summary>
    ''' Returning False tells DataSet that the Tables property need not be persisted. The typed
    ''' class recreates its table itself, in InitClass or from the XmlSchema entry.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' The same applies to Relations. InitClass adds no relations, so there is nothing of its own
    ''' to persist.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

#End Region

    ''' <summary>
    ''' Returns the first table whose runtime type equals objtype exactly. A table of a derived type
    ''' does not match, and Nothing comes back when no table matches. For example, passing
    ''' GetType(_740_045DataTable) returns the same instance held in dt740_045, as long as that
    ''' table is in Tables.
    ''' </summary>
    Public Function GetTabellaByType(objtype As Type) As DataTableBase
        For Each dt As DataTable In Me.Tables
            ' The CType succeeds only for tables deriving from DataTableBase. A match on a plain
            ' DataTable type would throw InvalidCastException instead of returning.
            If Equals(dt.GetType, objtype) Then Return CType(dt, DataTableBase)
        Next
        Return Nothing
    End Function


    ''' <summary>
    ''' Returns the cached field rather than searching Tables. It therefore reflects the collection
    ''' only as of the last InitClass or InitVars call.
    ''' </summary>
    Public ReadOnly Property _740_045() As _740_045DataTable
        Get
            Return dt740_045
        End Get
    End Property

    ''' <summary>
    ''' DataSet.Clone copies the structure, without rows, into a new ds740_045. InitVars then points
    ''' the clone's field at the clone's own copied table, so _740_045 on the clone does not return
    ''' the original's table.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As ds740_045 = CType(MyBase.Clone, ds740_045)
        cln.InitVars()
        Return cln
    End Function


    <DebuggerStepThrough()>
    Partial Public Class _740_045DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' One DataColumn reference for each column of the table. The groups prefixed N1 through N6
        ''' repeat the same set of suffixes, and many of these suffixes also appear unprefixed and
        ''' with a Tot prefix. Extending that pattern therefore means declaring the field in each of
        ''' those places.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_If As DataColumn
        Private dcCodifNew As DataColumn
        Private dcRedImp As DataColumn
        Private dcRitenute As DataColumn
        Private dcCredDiv As DataColumn
        Private dcCreLim As DataColumn
        Private dcEccImp As DataColumn
        Private dcAccVers As DataColumn
        Private dcImpContrEst As DataColumn
        Private dcRedImpSostCPB As DataColumn
        Private dcImpSostCPB As DataColumn
        Private dcRedEffettCPB As DataColumn
        Private dcSogliaCPB As DataColumn
        Private dcMaggAccCPB As DataColumn
        Private dcRedEffettCPB_Ires As DataColumn
        Private dcRedImp_Ires As DataColumn
        Private dcRedMin As DataColumn
        Private dcRedMin_Ires As DataColumn
        Private dcPercTit As DataColumn
        Private dcTotQuoImp As DataColumn
        Private dcTotReddEseZFU As DataColumn
        Private dcTotQuoRit As DataColumn
        Private dcTotQuoCre As DataColumn
        Private dcUtiCreLim As DataColumn
        Private dcTotEccImp As DataColumn
        Private dcTotAccVers As DataColumn
        Private dcTotQuoImp_Ires As DataColumn
        Private dcTotQuoMin As DataColumn
        Private dcTotQuoMin_Ires As DataColumn
        Private dcTotDiCuiNoUti As DataColumn
        Private dcTotACE As DataColumn
        Private dcTotImpContrEst As DataColumn
        Private dcTotQuoRedImpSostCPB As DataColumn
        Private dcTotQuoImpSostCPB As DataColumn
        Private dcTotQuoRedEffettCPB As DataColumn
        Private dcTotQuoSogliaCPB As DataColumn
        Private dcTotQuoMaggAccCPB As DataColumn
        Private dcTotRedEffettCPB_Ires As DataColumn
        Private dcN1_CodAna As DataColumn
        Private dcN1_DatVarAna As DataColumn
        Private dcN1_OraVarAna As DataColumn
        Private dcN1_DatVarCar As DataColumn
        Private dcN1_OraVarCar As DataColumn
        Private dcN1_CodFis As DataColumn
        Private dcN1_Cognome As DataColumn
        Private dcN1_Nome As DataColumn
        Private dcN1_Telefono As DataColumn
        Private dcN1_CodComN As DataColumn
        Private dcN1_ComNas As DataColumn
        Private dcN1_ProNas As DataColumn
        Private dcN1_DatNas As DataColumn
        Private dcN1_Sesso As DataColumn
        Private dcN1_CodComR As DataColumn
        Private dcN1_ComRes As DataColumn
        Private dcN1_ProRes As DataColumn
        Private dcN1_IndRes As DataColumn
        Private dcN1_CapRes As DataColumn
        Private dcN1_CodComD As DataColumn
        Private dcN1_ComDom As DataColumn
        Private dcN1_ProDom As DataColumn
        Private dcN1_IndDom As DataColumn
        Private dcN1_CapDom As DataColumn
        Private dcN1_Quota As DataColumn
        Private dcN1_QuotaPer As DataColumn
        Private dcN1_GGPer As DataColumn
        Private dcN1_QuoImp As DataColumn
        Private dcN1_ReddEseZFU As DataColumn
        Private dcN1_QuoRit As DataColumn
        Private dcN1_QuoCre As DataColumn
        Private dcN1_UtiCreLim As DataColumn
        Private dcN1_EccImp As DataColumn
        Private dcN1_AccVers As DataColumn
        Private dcN1_QuoImp_Ires As DataColumn
        Private dcN1_QuoMin As DataColumn
        Private dcN1_QuoMin_Ires As DataColumn
        Private dcN1_DiCuiNoUti As DataColumn
        Private dcN1_ACE As DataColumn
        Private dcN1_ImpContrEst As DataColumn
        Private dcN1_QuoRedImpSostCPB As DataColumn
        Private dcN1_QuoImpSostCPB As DataColumn
        Private dcN1_QuoRedEffettCPB As DataColumn
        Private dcN1_QuoSogliaCPB As DataColumn
        Private dcN1_QuoMaggAccCPB As DataColumn
        Private dcN1_RedEffettCPB_Ires As DataColumn
        Private dcN2_CodAna As DataColumn
        Private dcN2_DatVarAna As DataColumn
        Private dcN2_OraVarAna As DataColumn
        Private dcN2_DatVarCar As DataColumn
        Private dcN2_OraVarCar As DataColumn
        Private dcN2_CodFis As DataColumn
        Private dcN2_Cognome As DataColumn
        Private dcN2_Nome As DataColumn
        Private dcN2_Telefono As DataColumn
        Private dcN2_CodComN As DataColumn
        Private dcN2_ComNas As DataColumn
        Private dcN2_ProNas As DataColumn
        Private dcN2_DatNas As DataColumn
        Private dcN2_Sesso As DataColumn
        Private dcN2_CodComR As DataColumn
        Private dcN2_ComRes As DataColumn
        Private dcN2_ProRes As DataColumn
        Private dcN2_IndRes As DataColumn
        Private dcN2_CapRes As DataColumn
        Private dcN2_CodComD As DataColumn
        Private dcN2_ComDom As DataColumn
        Private dcN2_ProDom As DataColumn
        Private dcN2_IndDom As DataColumn
        Private dcN2_CapDom As DataColumn
        Private dcN2_Quota As DataColumn
        Private dcN2_QuotaPer As DataColumn
        Private dcN2_GGPer As DataColumn
        Private dcN2_QuoImp As DataColumn
        Private dcN2_ReddEseZFU As DataColumn
        Private dcN2_QuoRit As DataColumn
        Private dcN2_QuoCre As DataColumn
        Private dcN2_UtiCreLim As DataColumn
        Private dcN2_EccImp As DataColumn
        Private dcN2_AccVers As DataColumn
        Private dcN2_QuoImp_Ires As DataColumn
        Private dcN2_QuoMin As DataColumn
        Private dcN2_QuoMin_Ires As DataColumn
        Private dcN2_DiCuiNoUti As DataColumn
        Private dcN2_ACE As DataColumn
        Private dcN2_ImpContrEst As DataColumn
        Private dcN2_QuoRedImpSostCPB As DataColumn
        Private dcN2_QuoImpSostCPB As DataColumn
        Private dcN2_QuoRedEffettCPB As DataColumn
        Private dcN2_QuoSogliaCPB As DataColumn
        Private dcN2_QuoMaggAccCPB As DataColumn
        Private dcN2_RedEffettCPB_Ires As DataColumn
        Private dcN3_CodAna As DataColumn
        Private dcN3_DatVarAna As DataColumn
        Private dcN3_OraVarAna As DataColumn
        Private dcN3_DatVarCar As DataColumn
        Private dcN3_OraVarCar As DataColumn
        Private dcN3_CodFis As DataColumn
        Private dcN3_Cognome As DataColumn
        Private dcN3_Nome As DataColumn
        Private dcN3_Telefono As DataColumn
        Private dcN3_CodComN As DataColumn
        Private dcN3_ComNas As DataColumn
        Private dcN3_ProNas As DataColumn
        Private dcN3_DatNas As DataColumn
        Private dcN3_Sesso As DataColumn
        Private dcN3_CodComR As DataColumn
        Private dcN3_ComRes As DataColumn
        Private dcN3_ProRes As DataColumn
        Private dcN3_IndRes As DataColumn
        Private dcN3_CapRes As DataColumn
        Private dcN3_CodComD As DataColumn
        Private dcN3_ComDom As DataColumn
        Private dcN3_ProDom As DataColumn
        Private dcN3_IndDom As DataColumn
        Private dcN3_CapDom As DataColumn
        Private dcN3_Quota As DataColumn
        Private dcN3_QuotaPer As DataColumn
        Private dcN3_GGPer As DataColumn
        Private dcN3_QuoImp As DataColumn
        Private dcN3_ReddEseZFU As DataColumn
        Private dcN3_QuoRit As DataColumn
        Private dcN3_QuoCre As DataColumn
        Private dcN3_UtiCreLim As DataColumn
        Private dcN3_EccImp As DataColumn
        Private dcN3_AccVers As DataColumn
        Private dcN3_QuoImp_Ires As DataColumn
        Private dcN3_QuoMin As DataColumn
        Private dcN3_QuoMin_Ires As DataColumn
        Private dcN3_DiCuiNoUti As DataColumn
        Private dcN3_ACE As DataColumn
        Private dcN3_ImpContrEst As DataColumn
        Private dcN3_QuoRedImpSostCPB As DataColumn
        Private dcN3_QuoImpSostCPB As DataColumn
        Private dcN3_QuoRedEffettCPB As DataColumn
        Private dcN3_QuoSogliaCPB As DataColumn
        Private dcN3_QuoMaggAccCPB As DataColumn
        Private dcN3_RedEffettCPB_Ires As DataColumn
        Private dcN4_CodAna As DataColumn
        Private dcN4_DatVarAna As DataColumn
        Private dcN4_OraVarAna As DataColumn
        Private dcN4_DatVarCar As DataColumn
        Private dcN4_OraVarCar As DataColumn
        Private dcN4_CodFis As DataColumn
        Private dcN4_Cognome As DataColumn
        Private dcN4_Nome As DataColumn
        Private dcN4_Telefono As DataColumn
        Private dcN4_CodComN As DataColumn
        Private dcN4_ComNas As DataColumn
        Private dcN4_ProNas As DataColumn
        Private dcN4_DatNas As DataColumn
        Private dcN4_Sesso As DataColumn
        Private dcN4_CodComR As DataColumn
        Private dcN4_ComRes As DataColumn
        Private dcN4_ProRes As DataColumn
        Private dcN4_IndRes As DataColumn
        Private dcN4_CapRes As DataColumn
        Private dcN4_CodComD As DataColumn
        Private dcN4_ComDom As DataColumn
        Private dcN4_ProDom As DataColumn
        Private dcN4_IndDom As DataColumn
        Private dcN4_CapDom As DataColumn
        Private dcN4_Quota As DataColumn
        Private dcN4_QuotaPer As DataColumn
        Private dcN4_GGPer As DataColumn
        Private dcN4_QuoImp As DataColumn
        Private dcN4_ReddEseZFU As DataColumn
        Private dcN4_QuoRit As DataColumn
        Private dcN4_QuoCre As DataColumn
        Private dcN4_UtiCreLim As DataColumn
        Private dcN4_EccImp As DataColumn
        Private dcN4_AccVers As DataColumn
        Private dcN4_QuoImp_Ires As DataColumn
        Private dcN4_QuoMin As DataColumn
        Private dcN4_QuoMin_Ires As DataColumn
        Private dcN4_DiCuiNoUti As DataColumn
        Private dcN4_ACE As DataColumn
        Private dcN4_ImpContrEst As DataColumn
        Private dcN4_QuoRedImpSostCPB As DataColumn
        Private dcN4_QuoImpSostCPB As DataColumn
        Private dcN4_QuoRedEffettCPB As DataColumn
        Private dcN4_QuoSogliaCPB As DataColumn
        Private dcN4_QuoMaggAccCPB As DataColumn
        Private dcN4_RedEffettCPB_Ires As DataColumn
        Private dcN5_CodAna As DataColumn
        Private dcN5_DatVarAna As DataColumn
        Private dcN5_OraVarAna As DataColumn
        Private dcN5_DatVarCar As DataColumn
        Private dcN5_OraVarCar As DataColumn
        Private dcN5_CodFis As DataColumn
        Private dcN5_Cognome As DataColumn
        Private dcN5_Nome As DataColumn
        Private dcN5_Telefono As DataColumn
        Private dcN5_CodComN As DataColumn
        Private dcN5_ComNas As DataColumn
        Private dcN5_ProNas As DataColumn
        Private dcN5_DatNas As DataColumn
        Private dcN5_Sesso As DataColumn
        Private dcN5_CodComR As DataColumn
        Private dcN5_ComRes As DataColumn
        Private dcN5_ProRes As DataColumn
        Private dcN5_IndRes As DataColumn
        Private dcN5_CapRes As DataColumn
        Private dcN5_CodComD As DataColumn
        Private dcN5_ComDom As DataColumn
        Private dcN5_ProDom As DataColumn
        Private dcN5_IndDom As DataColumn
        Private dcN5_CapDom As DataColumn
        Private dcN5_Quota As DataColumn
        Private dcN5_QuotaPer As DataColumn
        Private dcN5_GGPer As DataColumn
        Private dcN5_QuoImp As DataColumn
        Private dcN5_ReddEseZFU As DataColumn
        Private dcN5_QuoRit As DataColumn
        Private dcN5_QuoCre As DataColumn
        Private dcN5_UtiCreLim As DataColumn
        Private dcN5_EccImp As DataColumn
        Private dcN5_AccVers As DataColumn
        Private dcN5_QuoImp_Ires As DataColumn
        Private dcN5_QuoMin As DataColumn
        Private dcN5_QuoMin_Ires As DataColumn
        Private dcN5_DiCuiNoUti As DataColumn
        Private dcN5_ACE As DataColumn
        Private dcN5_ImpContrEst As DataColumn
        Private dcN5_QuoRedImpSostCPB As DataColumn
        Private dcN5_QuoImpSostCPB As DataColumn
        Private dcN5_QuoRedEffettCPB As DataColumn
        Private dcN5_QuoSogliaCPB As DataColumn
        Private dcN5_QuoMaggAccCPB As DataColumn
        Private dcN5_RedEffettCPB_Ires As DataColumn
        Private dcN6_CodAna As DataColumn
        Private dcN6_DatVarAna As DataColumn
        Private dcN6_OraVarAna As DataColumn
        Private dcN6_DatVarCar As DataColumn
        Private dcN6_OraVarCar As DataColumn
        Private dcN6_CodFis As DataColumn
        Private dcN6_Cognome As DataColumn
        Private dcN6_Nome As DataColumn
        Private dcN6_Telefono As DataColumn
        Private dcN6_CodComN As DataColumn
        Private dcN6_ComNas As DataColumn
        Private dcN6_ProNas As DataColumn
        Private dcN6_DatNas As DataColumn
        Private dcN6_Sesso As DataColumn
        Private dcN6_CodComR As DataColumn
        Private dcN6_ComRes As DataColumn
        Private dcN6_ProRes As DataColumn
        Private dcN6_IndRes As DataColumn
        Private dcN6_CapRes As DataColumn
        Private dcN6_CodComD As DataColumn
        Private dcN6_ComDom As DataColumn
        Private dcN6_ProDom As DataColumn
        Private dcN6_IndDom As DataColumn
        Private dcN6_CapDom As DataColumn
        Private dcN6_Quota As DataColumn
        Private dcN6_QuotaPer As DataColumn
        Private dcN6_GGPer As DataColumn
        Private dcN6_QuoImp As DataColumn
        Private dcN6_ReddEseZFU As DataColumn
        Private dcN6_QuoRit As DataColumn
        Private dcN6_QuoCre As DataColumn
        Private dcN6_UtiCreLim As DataColumn
        Private dcN6_EccImp As DataColumn
        Private dcN6_AccVers As DataColumn
        Private dcN6_QuoImp_Ires As DataColumn
        Private dcN6_QuoMin As DataColumn
        Private dcN6_QuoMin_Ires As DataColumn
        Private dcN6_DiCuiNoUti As DataColumn
        Private dcN6_ACE As DataColumn
        Private dcN6_ImpContrEst As DataColumn
        Private dcN6_QuoRedImpSostCPB As DataColumn
        Private dcN6_QuoImpSostCPB As DataColumn
        Private dcN6_QuoRedEffettCPB As DataColumn
        Private dcN6_QuoSogliaCPB As DataColumn
        Private dcN6_QuoMaggAccCPB As DataColumn
        Private dcN6_RedEffettCPB_Ires As DataColumn
        ''' <summary>
        ''' Later declarations follow the same layout. ReddAgeZES, CredACEInn and RecAgeZES each
        ''' have an unprefixed field, a Tot field and six N-prefixed fields. PerPart has only an
        ''' unprefixed one, and ACE and ReddEseZFU complete groups started above.
        ''' </summary>
        Private dcPerPart As DataColumn
        Private dcACE As DataColumn
        Private dcReddEseZFU As DataColumn
        Private dcReddAgeZES As DataColumn
        Private dcTotReddAgeZES As DataColumn
        Private dcN1_ReddAgeZES As DataColumn
        Private dcN2_ReddAgeZES As DataColumn
        Private dcN3_ReddAgeZES As DataColumn
        Private dcN4_ReddAgeZES As DataColumn
        Private dcN5_ReddAgeZES As DataColumn
        Private dcN6_ReddAgeZES As DataColumn
        Private dcCredACEInn As DataColumn
        Private dcTotCredACEInn As DataColumn
        Private dcN1_CredACEInn As DataColumn
        Private dcN2_CredACEInn As DataColumn
        Private dcN3_CredACEInn As DataColumn
        Private dcN4_CredACEInn As DataColumn
        Private dcN5_CredACEInn As DataColumn
        Private dcN6_CredACEInn As DataColumn
        Private dcRecAgeZES As DataColumn
        Private dcTotRecAgeZES As DataColumn
        Private dcN1_RecAgeZES As DataColumn
        Private dcN2_RecAgeZES As DataColumn
        Private dcN3_RecAgeZES As DataColumn
        Private dcN4_RecAgeZES As DataColumn
        Private dcN5_RecAgeZES As DataColumn
        Private dcN6_RecAgeZES As DataColumn

        ''' <summary>
        ''' The Sys_ fields stand apart from the numbered groups and have no Tot or N-prefixed
        ''' counterparts.
        ''' </summary>
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Used by the dataset's InitClass. It passes the fixed table name to the base, then calls
        ''' the table's own InitClass before setting the base-class properties.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_045")
            InitClass()
            ' These five assignments are the same in both constructors, so a change to one must be
            ' copied to the other to keep fresh and deserialized tables alike.
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Used by the deserialization constructor. It takes only the name of the given table, not
        ''' its columns or rows, and does not call InitClass. The dataset's Merge supplies the
        ''' layout afterwards.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

    End Class

End Class
