' Defines a typed DataSet built around one table named "740_111", whose nested table class
' declares a large set of column reference fields and fixes the table name plus five base-class
' properties. A new instance gets its table from InitClass, while a deserialized instance rebuilds
' the table from the XML schema stored under "XmlSchema" in the serialization info and merges that
' schema in. After any path that swaps the table objects, deserialization or Clone, InitVars must
' run so that the dt740_111 field and the _740_111 property point at the table actually held in
' Tables. GetTabellaByType lets callers reach a table through DataTableBase by its exact runtime
' type.
Option Explicit On
Option Infer Off

Imports System
Imports System.Data
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase


<System.Serializable(), System.Diagnostics.DebuggerStepThrough()> Partial Public Class ds740_111
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

  ''' <summary>
  ''' Cached reference to the table inside Tables; it is set by InitClass or re-read by InitVars,
  ''' and can be Nothing when a deserialized schema had no "740_111" table.
  ''' </summary>
  Private dt740_111 As _740_111DataTable

  ''' <summary>
  ''' Default path: the base constructor runs first, then InitClass names the dataset and adds a
  ''' fresh table.
  ''' </summary>
  Public Sub New()
    MyBase.New()
    InitClass()
  End Sub

  ''' <summary>
  ''' Deserialization path, used in place of InitClass when the stored info carries a schema.
  ''' </summary>
  Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
    MyBase.New()

    Dim schema As String

    ' The schema travels as a plain XML schema string under the "XmlSchema" key; the branch below
    ' handles the case where none was recovered.
    schema = CStr(info.GetValue("XmlSchema", GetType(System.String)))
    If schema IsNot Nothing Then
      Dim _ds As New Data.DataSet
      ' The schema is read into a throwaway DataSet first, so that its tables, name and constraint
      ' setting can be copied over selectively.
      _ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(schema)))
      ' Only the table name is taken here; the wrapper constructor copies no columns, so the table
      ' starts empty and the columns come from the Merge below, matched by name.
      If _ds.Tables("740_111") IsNot Nothing Then Me.Tables.Add(New _740_111DataTable(_ds.Tables("740_111")))
      ' Name and constraint flag come from the stored schema, not from the InitClass defaults.
      Me.DataSetName = _ds.DataSetName
      Me.EnforceConstraints = _ds.EnforceConstraints
      ' MissingSchemaAction.Add copies every column, and any table missing from Me, across from
      ' the schema into this dataset; with preserveChanges False the incoming values win on
      ' conflict, though a schema-only DataSet carries no rows.
      Me.Merge(_ds, False, System.Data.MissingSchemaAction.Add)
      ' Must follow the Merge: only then does Tables hold the final "740_111" table for dt740_111
      ' to pick up.
      InitVars()
    Else
      ' With no schema the dataset falls back to the same layout a new instance gets.
      InitClass()
    End If

    ' Runs after the tables are in place, whichever branch was taken.
    MyBase.GetSerializationData(info, context)

  End Sub

#Region " Members interni della DataSet "

  ''' <summary>
  ''' Re-binds the cached field to whatever table named "740_111" is in Tables now; callers are the
  ''' deserialization constructor and Clone.
  ''' </summary>
  Friend Sub InitVars()
    ' CType on a lookup that finds nothing yields Nothing rather than throwing, so a dataset
    ' without the table leaves the field Nothing; a table of that name that is not a
    ' _740_111DataTable would throw InvalidCastException.
    dt740_111 = CType(Me.Tables("740_111"), _740_111DataTable)
    ' Skipped when the field is Nothing, so the table's own InitVars only runs on a real table.
    If (Not (dt740_111 Is Nothing)) Then
      dt740_111.InitVars()
    End If
  End Sub

  ''' <summary>
  ''' Builds the default layout: one _740_111DataTable with constraints enforced.
  ''' </summary>
  Private Sub InitClass()
    Me.DataSetName = "ds740_111"
    Me.EnforceConstraints = True

    ' The field and the Tables collection end up holding the same instance, which is the invariant
    ' InitVars restores on the other paths.
    dt740_111 = New _740_111DataTable()
    Me.Tables.Add(dt740_111)

  End Sub

  ''' <summary>
  ''' Returning False tells serialization machinery that consults this method not to persist the
  ''' Tables collection; the table is recreated by the constructors instead.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  'NB: non eliminare
  Protected Overrides Function ShouldSerializeRelations() As Boolean
    ' Same rule for Relations; InitClass creates none.
    Return False
  End Function

#End Region

  ''' <summary>
  ''' Scans Tables in order and returns the first table whose runtime type equals objtype exactly,
  ''' or Nothing if none does.
  ''' </summary>
  Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
    Dim tbl As DataTable
    For Each tbl In Me.Tables
      ' Object.Equals on Type objects requires the exact type, so passing a base type such as
      ' GetType(DataTableBase) matches nothing; for example, GetType(_740_111DataTable) on a
      ' dataset built by New returns the one table InitClass added.
      If Object.Equals(tbl.GetType(), objtype) Then Return CType(tbl, DataTableBase)
    Next
    ' Reached when no table matches, including on an empty Tables collection.
    Return Nothing
  End Function

  ''' <summary>
  ''' Returns the cached field rather than looking the table up, so it is only correct after
  ''' InitClass or InitVars has run on this instance.
  ''' </summary>
  Public ReadOnly Property _740_111() As _740_111DataTable
    Get
      Return dt740_111
    End Get
  End Property

  ''' <summary>
  ''' Shadows the base clone with the typed result plus a re-bind of the table field.
  ''' </summary>
  Public Overrides Function Clone() As DataSet
    ' The cast succeeds because the base clone creates an instance of the runtime type, ds740_111,
    ' and copies the schema into it.
    Dim cln As ds740_111 = CType(MyBase.Clone(), ds740_111)
    ' Without this the clone's _740_111 property would keep the table created by its constructor
    ' rather than the one now in its Tables collection.
    cln.InitVars()
    Return cln
  End Function

  <System.Diagnostics.DebuggerStepThrough()> Partial Public Class _740_111DataTable
    Inherits DataTableBase
    Implements System.Collections.IEnumerable

    ''' <summary>
    ''' Cached column references, one per column; the fields follow a pattern of a few standalone
    ''' columns, then six blocks prefixed N1_ to N6_ that each repeat the same suffix set, with many
    ''' suffixes also appearing once unprefixed and once with a Tot prefix.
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
    ''' <summary>
    ''' Start of the first of six same-shaped blocks; a column added to one block is mirrored in the
    ''' other five.
    ''' </summary>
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
    ''' <summary>
    ''' Columns declared after the six blocks, each again as an unprefixed field, a Tot field and
    ''' N1_ to N6_ variants.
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
    ''' Sys_-prefixed fields are kept apart from the prefixed blocks above.
    ''' </summary>
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn

    ''' <summary>
    ''' Used by ds740_111.InitClass; the name "740_111" passed to the base must match the name
    ''' ds740_111 looks up in InitVars and in the deserialization constructor, otherwise both
    ''' lookups return Nothing.
    ''' </summary>
    Friend Sub New()
      MyBase.New("740_111")
      ' The table's own InitClass runs before the base-class properties below are assigned.
      InitClass()
      ' Both constructors assign these five properties with identical values, so a change here has
      ' to be repeated in the other constructor to keep tables from both paths alike.
      Me.NomeDatabase = "TELROTRO-2025"
      Me.YearForDbUnico = "2025"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "daltadex"
    End Sub

    ''' <summary>
    ''' Used on the deserialization path: it takes only the table name from the given table and,
    ''' unlike New(), does not run InitClass; in ds740_111 the columns arrive afterwards through
    ''' Merge.
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
      MyBase.New(table.TableName)
      Me.NomeDatabase = "TELROTRO-2025"
      Me.YearForDbUnico = "2025"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "daltadex"
    End Sub

  End Class

End Class
