' Defines a typed DataSet holding one table named 740_155, and the typed table class that keeps
' one DataColumn field per column. The parameterless constructor builds the structure through
' InitClass. The serialization constructor rebuilds the structure from the stored XmlSchema string
' and then loads the data. Both paths end with dt740_155 pointing at the table inside Tables.
' InitVars must run whenever Tables is rebuilt, as Clone and the deserializing path do, because
' the typed accessor returns a cached reference rather than looking the table up.
Imports System.Data

<System.Diagnostics.DebuggerStepThrough()>
<Serializable()>
Partial Public Class ds740_155
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

''' <summary>
''' Cached typed reference to the table in Tables, returned by the _740_155 property. InitClass and
''' InitVars set it, and it stays Nothing when a deserialized schema has no 740_155 table.
''' </summary>
Private dt740_155 As _740_155DataTable

''' <summary>
''' Fresh instance: InitClass names the DataSet, turns constraints on and adds a new typed table.
''' </summary>
Public Sub New()
  MyBase.New()
  InitClass()
End Sub

''' <summary>
''' Deserialization constructor. It calls the plain base constructor so that the structure is built
''' here from the schema string before any rows are read.
''' </summary>
Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
  MyBase.New()
  'get the structure from the serialized schema
  Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
  If Not (strSchema Is Nothing) Then
    Dim ds As DataSet = New DataSet
    ' The schema is read into a scratch DataSet first, so the typed table can be added before the
    ' rest of the schema is merged in.
    Dim xr As New Xml.XmlTextReader(New System.IO.StringReader(strSchema))
    ' Prohibit makes a schema string that carries a DTD throw on reading instead of having the DTD
    ' processed.
    xr.DtdProcessing = Xml.DtdProcessing.Prohibit
    ds.ReadXmlSchema(xr)
    ' The typed table is added only when the schema names a 740_155 table; otherwise Tables gets
    ' only what the merge below brings.
    If Not (ds.Tables("740_155") Is Nothing) Then
      ' This constructor takes only the name from the scratch table. The Merge with
      ' MissingSchemaAction.Add then adds the scratch table's columns to this existing typed
      ' table.
      MyBase.Tables.Add(New _740_155DataTable(ds.Tables("740_155")))
    End If
    ' Name and constraint flag come from the serialized schema rather than from InitClass, which
    ' this path does not run.
    DataSetName = ds.DataSetName
    EnforceConstraints = ds.EnforceConstraints
    ' preserveChanges False and MissingSchemaAction.Add bring in every table, column and
    ' constraint in the schema that is not already present.
    MyBase.Merge(ds, False, System.Data.MissingSchemaAction.Add)
    ' Rebinds dt740_155 to the table the merge produced, since InitClass was skipped on this path.
    InitVars()
  Else
    InitClass()
  End If

  ' Standard DataSet step that reads the serialized data into the structure built above. It must
  ' come last so rows land in the typed table.
  MyBase.GetSerializationData(info, context)
End Sub

''' <summary>
''' Repoints the cached field at whatever table named 740_155 is now in Tables. Callers use it after
''' Tables has been rebuilt.
''' </summary>
Friend Sub InitVars()
  ' If the table is absent, the field becomes Nothing. If a table with that name is not a
  ' _740_155DataTable, the CType throws InvalidCastException.
  dt740_155 = CType(Me.Tables("740_155"), _740_155DataTable)
  If Not dt740_155 Is Nothing Then
    ' Forwards the call to the table's own InitVars only when the table exists, so a schema
    ' without it passes through quietly.
    dt740_155.InitVars()
  End If
End Sub

''' <summary>
''' Used only for instances not built from a serialized schema; it creates the single typed table
''' and keeps the field and Tables in step.
''' </summary>
Private Sub InitClass()
  MyBase.DataSetName = "ds740_155"
  EnforceConstraints = True

  dt740_155 = New _740_155DataTable()
  MyBase.Tables.Add(dt740_155)
End Sub

''' <summary>
''' Returning False tells designer serialization not to persist the Tables collection as a property;
''' the constructors recreate the table instead.
''' </summary>
Protected Overrides Function ShouldSerializeTables() As Boolean
  Return False
End Function

''' <summary>
''' As with Tables, relations are not persisted as a property.
''' </summary>
Protected Overrides Function ShouldSerializeRelations() As Boolean
  Return False
End Function

'//	Call the GetTabellaByType function in this typed DataSet
'//	ONLY if you are certain the ObjType is correct. Use
'//	with caution.
Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
  ' Scans tables in collection order and returns the first whose runtime type equals objtype
  ' exactly. A subclass of objtype does not match, and passing Nothing matches no table.
  For Each tablevar As DataTable In MyBase.Tables
    ' Equals with two arguments is the shared Object.Equals, so two Type objects match only when
    ' they describe the same type. For example, GetType(_740_155DataTable) finds the typed table.
    If Equals(tablevar.GetType, objtype) Then
      ' A matching table whose type does not derive from DataTableBase would make this cast throw.
      Return CType(tablevar, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
    End If
  Next
  ' No table of that exact type: the caller gets Nothing and must check for it.
  Return Nothing
End Function

'//	Typed Table Accessors
Public ReadOnly Property _740_155() As _740_155DataTable
  Get
    ' Returns the cached field without looking up Tables. It is Nothing after deserializing a
    ' schema that lacked 740_155.
    Return dt740_155
  End Get
End Property

''' <summary>
''' DataSet.Clone copies structure but not rows.
''' </summary>
Public Overrides Function Clone() As System.Data.DataSet
  ' The base clone already has this class's runtime type, so the CType succeeds.
  Dim dsx As ds740_155 = CType(MyBase.Clone, ds740_155)
  ' Without this call the clone's typed field would not point at the clone's own table.
  dsx.InitVars()
  Return dsx
End Function

'//	Typed DataTable for 740_155
<System.Diagnostics.DebuggerStepThrough()>
Partial Public Class _740_155DataTable
  Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
  Implements System.Collections.IEnumerable

  ''' <summary>
  ''' Friend, so only code in this assembly can create the table. The DataSet does this from
  ''' InitClass.
  ''' </summary>
  Friend Sub New()
    ' The table name passed here must match the 740_155 key that InitVars and the deserialization
    ' constructor look up.
    MyBase.New("740_155")
    InitClass()
    ' Both constructors assign the same five base properties; a change to one must be made to the
    ' other.
    Me.NomeDatabase = "TELROTRO-2025"
    Me.YearForDbUnico = "2025"
    Me.Schema = ""
    Me.OrdineAggiornamento = 0
    Me.ProgramNs = "daltadex"
  End Sub

  ''' <summary>
  ''' Used by deserialization. It copies only the name of the given table; columns reach this table
  ''' through the later Merge, not through this constructor.
  ''' </summary>
  Friend Sub New(ByVal table As DataTable)
    MyBase.New(table.TableName)
    Me.NomeDatabase = "TELROTRO-2025"
    Me.YearForDbUnico = "2025"
    Me.Schema = ""
    Me.OrdineAggiornamento = 0
    Me.ProgramNs = "daltadex"
  End Sub

  Private dcFLAG As DataColumn
  Private dcDatVar As DataColumn
  Private dcOraVar As DataColumn
  Private dcFlagEdit As DataColumn
  Private dcChiavePadreDic As DataColumn
  Private dcChiavePadreCustom As DataColumn
  Private dcChiaveCustom As DataColumn
  Private dcTipoIns As DataColumn
  ''' <summary>
  ''' Start of block A. In the triangle, period nn owns columns 11 up to 11 plus (nn minus 07):
  ''' period 07 has 07_11 only, and period 09 has 09_11, 09_12 and 09_13.
  ''' </summary>
  Private dcCalc_A As DataColumn
  Private dcA_Calc_07 As DataColumn
  Private dcA_Calc_08 As DataColumn
  Private dcA_Calc_09 As DataColumn
  Private dcA_Calc_10 As DataColumn
  Private dcA_Calc_11 As DataColumn
  Private dcA_Imp_07 As DataColumn
  Private dcA_Imp_08 As DataColumn
  Private dcA_Imp_09 As DataColumn
  Private dcA_Imp_10 As DataColumn
  Private dcA_Imp_11 As DataColumn
  Private dcA_Plus_11 As DataColumn
  Private dcA_Plus_12 As DataColumn
  Private dcA_Plus_13 As DataColumn
  Private dcA_Plus_14 As DataColumn
  Private dcA_Plus_15 As DataColumn
  Private dcCalc_A_07 As DataColumn
  Private dcA_07_11 As DataColumn
  Private dcCalc_A_08 As DataColumn
  Private dcA_08_11 As DataColumn
  Private dcA_08_12 As DataColumn
  Private dcCalc_A_09 As DataColumn
  Private dcA_09_11 As DataColumn
  Private dcA_09_12 As DataColumn
  Private dcA_09_13 As DataColumn
  Private dcCalc_A_10 As DataColumn
  Private dcA_10_11 As DataColumn
  Private dcA_10_12 As DataColumn
  Private dcA_10_13 As DataColumn
  Private dcA_10_14 As DataColumn
  Private dcCalc_A_11 As DataColumn
  Private dcA_11_11 As DataColumn
  Private dcA_11_12 As DataColumn
  Private dcA_11_13 As DataColumn
  Private dcA_11_14 As DataColumn
  Private dcA_11_15 As DataColumn
  Private dcA_Tot_11 As DataColumn
  Private dcA_Tot_12 As DataColumn
  Private dcA_Tot_13 As DataColumn
  Private dcA_Tot_14 As DataColumn
  Private dcA_Tot_15 As DataColumn
  Private dcA_Annota1 As DataColumn
  Private dcA_Annota2 As DataColumn
  ''' <summary>
  ''' Block B has the same layout as block A, column for column.
  ''' </summary>
  Private dcCalc_B As DataColumn
  Private dcB_Calc_07 As DataColumn
  Private dcB_Calc_08 As DataColumn
  Private dcB_Calc_09 As DataColumn
  Private dcB_Calc_10 As DataColumn
  Private dcB_Calc_11 As DataColumn
  Private dcB_Imp_07 As DataColumn
  Private dcB_Imp_08 As DataColumn
  Private dcB_Imp_09 As DataColumn
  Private dcB_Imp_10 As DataColumn
  Private dcB_Imp_11 As DataColumn
  Private dcB_Plus_11 As DataColumn
  Private dcB_Plus_12 As DataColumn
  Private dcB_Plus_13 As DataColumn
  Private dcB_Plus_14 As DataColumn
  Private dcB_Plus_15 As DataColumn
  Private dcCalc_B_07 As DataColumn
  Private dcB_07_11 As DataColumn
  Private dcCalc_B_08 As DataColumn
  Private dcB_08_11 As DataColumn
  Private dcB_08_12 As DataColumn
  Private dcCalc_B_09 As DataColumn
  Private dcB_09_11 As DataColumn
  Private dcB_09_12 As DataColumn
  Private dcB_09_13 As DataColumn
  Private dcCalc_B_10 As DataColumn
  Private dcB_10_11 As DataColumn
  Private dcB_10_12 As DataColumn
  Private dcB_10_13 As DataColumn
  Private dcB_10_14 As DataColumn
  Private dcCalc_B_11 As DataColumn
  Private dcB_11_11 As DataColumn
  Private dcB_11_12 As DataColumn
  Private dcB_11_13 As DataColumn
  Private dcB_11_14 As DataColumn
  Private dcB_11_15 As DataColumn
  Private dcB_Tot_11 As DataColumn
  Private dcB_Tot_12 As DataColumn
  Private dcB_Tot_13 As DataColumn
  Private dcB_Tot_14 As DataColumn
  Private dcB_Tot_15 As DataColumn
  Private dcB_Annota1 As DataColumn
  Private dcB_Annota2 As DataColumn
  ''' <summary>
  ''' Block C is wider. It has GGPeriodo and GGAnnoSol for periods 06 to 11, then Cos, Spe, Ded and
  ''' Res for each of 5, 11, 15 and 25 per period: 6 × 4 × 4 = 96 columns.
  ''' </summary>
  Private dcCalc_C As DataColumn
  Private dcC_GGPeriodo_06 As DataColumn
  Private dcC_GGAnnoSol_06 As DataColumn
  Private dcC_GGPeriodo_07 As DataColumn
  Private dcC_GGAnnoSol_07 As DataColumn
  Private dcC_GGPeriodo_08 As DataColumn
  Private dcC_GGAnnoSol_08 As DataColumn
  Private dcC_GGPeriodo_09 As DataColumn
  Private dcC_GGAnnoSol_09 As DataColumn
  Private dcC_GGPeriodo_10 As DataColumn
  Private dcC_GGAnnoSol_10 As DataColumn
  Private dcC_GGPeriodo_11 As DataColumn
  Private dcC_GGAnnoSol_11 As DataColumn
  Private dcC_Cos5_06 As DataColumn
  Private dcC_Spe5_06 As DataColumn
  Private dcC_Ded5_06 As DataColumn
  Private dcC_Res5_06 As DataColumn
  Private dcC_Cos11_06 As DataColumn
  Private dcC_Spe11_06 As DataColumn
  Private dcC_Ded11_06 As DataColumn
  Private dcC_Res11_06 As DataColumn
  Private dcC_Cos15_06 As DataColumn
  Private dcC_Spe15_06 As DataColumn
  Private dcC_Ded15_06 As DataColumn
  Private dcC_Res15_06 As DataColumn
  Private dcC_Cos25_06 As DataColumn
  Private dcC_Spe25_06 As DataColumn
  Private dcC_Ded25_06 As DataColumn
  Private dcC_Res25_06 As DataColumn
  Private dcC_Cos5_07 As DataColumn
  Private dcC_Spe5_07 As DataColumn
  Private dcC_Ded5_07 As DataColumn
  Private dcC_Res5_07 As DataColumn
  Private dcC_Cos11_07 As DataColumn
  Private dcC_Spe11_07 As DataColumn
  Private dcC_Ded11_07 As DataColumn
  Private dcC_Res11_07 As DataColumn
  Private dcC_Cos15_07 As DataColumn
  Private dcC_Spe15_07 As DataColumn
  Private dcC_Ded15_07 As DataColumn
  Private dcC_Res15_07 As DataColumn
  Private dcC_Cos25_07 As DataColumn
  Private dcC_Spe25_07 As DataColumn
  Private dcC_Ded25_07 As DataColumn
  Private dcC_Res25_07 As DataColumn
  Private dcC_Cos5_08 As DataColumn
  Private dcC_Spe5_08 As DataColumn
  Private dcC_Ded5_08 As DataColumn
  Private dcC_Res5_08 As DataColumn
  Private dcC_Cos11_08 As DataColumn
  Private dcC_Spe11_08 As DataColumn
  Private dcC_Ded11_08 As DataColumn
  Private dcC_Res11_08 As DataColumn
  Private dcC_Cos15_08 As DataColumn
  Private dcC_Spe15_08 As DataColumn
  Private dcC_Ded15_08 As DataColumn
  Private dcC_Res15_08 As DataColumn
  Private dcC_Cos25_08 As DataColumn
  Private dcC_Spe25_08 As DataColumn
  Private dcC_Ded25_08 As DataColumn
  Private dcC_Res25_08 As DataColumn
  Private dcC_Cos5_09 As DataColumn
  Private dcC_Spe5_09 As DataColumn
  Private dcC_Ded5_09 As DataColumn
  Private dcC_Res5_09 As DataColumn
  Private dcC_Cos11_09 As DataColumn
  Private dcC_Spe11_09 As DataColumn
  Private dcC_Ded11_09 As DataColumn
  Private dcC_Res11_09 As DataColumn
  Private dcC_Cos15_09 As DataColumn
  Private dcC_Spe15_09 As DataColumn
  Private dcC_Ded15_09 As DataColumn
  Private dcC_Res15_09 As DataColumn
  Private dcC_Cos25_09 As DataColumn
  Private dcC_Spe25_09 As DataColumn
  Private dcC_Ded25_09 As DataColumn
  Private dcC_Res25_09 As DataColumn
  Private dcC_Cos5_10 As DataColumn
  Private dcC_Spe5_10 As DataColumn
  Private dcC_Ded5_10 As DataColumn
  Private dcC_Res5_10 As DataColumn
  Private dcC_Cos11_10 As DataColumn
  Private dcC_Spe11_10 As DataColumn
  Private dcC_Ded11_10 As DataColumn
  Private dcC_Res11_10 As DataColumn
  Private dcC_Cos15_10 As DataColumn
  Private dcC_Spe15_10 As DataColumn
  Private dcC_Ded15_10 As DataColumn
  Private dcC_Res15_10 As DataColumn
  Private dcC_Cos25_10 As DataColumn
  Private dcC_Spe25_10 As DataColumn
  Private dcC_Ded25_10 As DataColumn
  Private dcC_Res25_10 As DataColumn
  Private dcC_Cos5_11 As DataColumn
  Private dcC_Spe5_11 As DataColumn
  Private dcC_Ded5_11 As DataColumn
  Private dcC_Res5_11 As DataColumn
  Private dcC_Cos11_11 As DataColumn
  Private dcC_Spe11_11 As DataColumn
  Private dcC_Ded11_11 As DataColumn
  Private dcC_Res11_11 As DataColumn
  Private dcC_Cos15_11 As DataColumn
  Private dcC_Spe15_11 As DataColumn
  Private dcC_Ded15_11 As DataColumn
  Private dcC_Res15_11 As DataColumn
  Private dcC_Cos25_11 As DataColumn
  Private dcC_Spe25_11 As DataColumn
  Private dcC_Ded25_11 As DataColumn
  Private dcC_Res25_11 As DataColumn
  ''' <summary>
  ''' Block C runs its periods to 12 and its Plus and Tot columns to 16. Period 12 starts at 12,
  ''' giving 12_12 to 12_16, while periods 07 to 11 start at 11.
  ''' </summary>
  Private dcCalc_C_07 As DataColumn
  Private dcCalc_C_08 As DataColumn
  Private dcCalc_C_09 As DataColumn
  Private dcCalc_C_10 As DataColumn
  Private dcCalc_C_11 As DataColumn
  Private dcCalc_C_12 As DataColumn
  Private dcC_Plus_11 As DataColumn
  Private dcC_Plus_12 As DataColumn
  Private dcC_Plus_13 As DataColumn
  Private dcC_Plus_14 As DataColumn
  Private dcC_Plus_15 As DataColumn
  Private dcC_Plus_16 As DataColumn
  Private dcC_07_11 As DataColumn
  Private dcC_08_11 As DataColumn
  Private dcC_08_12 As DataColumn
  Private dcC_09_11 As DataColumn
  Private dcC_09_12 As DataColumn
  Private dcC_09_13 As DataColumn
  Private dcC_10_11 As DataColumn
  Private dcC_10_12 As DataColumn
  Private dcC_10_13 As DataColumn
  Private dcC_10_14 As DataColumn
  Private dcC_11_11 As DataColumn
  Private dcC_11_12 As DataColumn
  Private dcC_11_13 As DataColumn
  Private dcC_11_14 As DataColumn
  Private dcC_11_15 As DataColumn
  Private dcC_12_12 As DataColumn
  Private dcC_12_13 As DataColumn
  Private dcC_12_14 As DataColumn
  Private dcC_12_15 As DataColumn
  Private dcC_12_16 As DataColumn
  Private dcC_Tot_11 As DataColumn
  Private dcC_Tot_12 As DataColumn
  Private dcC_Tot_13 As DataColumn
  Private dcC_Tot_14 As DataColumn
  Private dcC_Tot_15 As DataColumn
  Private dcC_Tot_16 As DataColumn
  Private dcC_Annota1 As DataColumn
  Private dcC_Annota2 As DataColumn
  ''' <summary>
  ''' Block D pairs Imp with Cod for each period 07 to 11; the rest follows block A.
  ''' </summary>
  Private dcCalc_D As DataColumn
  Private dcD_Imp_07 As DataColumn
  Private dcD_Cod_07 As DataColumn
  Private dcD_Imp_08 As DataColumn
  Private dcD_Cod_08 As DataColumn
  Private dcD_Imp_09 As DataColumn
  Private dcD_Cod_09 As DataColumn
  Private dcD_Imp_10 As DataColumn
  Private dcD_Cod_10 As DataColumn
  Private dcD_Imp_11 As DataColumn
  Private dcD_Cod_11 As DataColumn
  Private dcD_Plus_11 As DataColumn
  Private dcD_Plus_12 As DataColumn
  Private dcD_Plus_13 As DataColumn
  Private dcD_Plus_14 As DataColumn
  Private dcD_Plus_15 As DataColumn
  Private dcCalc_D_07 As DataColumn
  Private dcD_07_11 As DataColumn
  Private dcCalc_D_08 As DataColumn
  Private dcD_08_11 As DataColumn
  Private dcD_08_12 As DataColumn
  Private dcCalc_D_09 As DataColumn
  Private dcD_09_11 As DataColumn
  Private dcD_09_12 As DataColumn
  Private dcD_09_13 As DataColumn
  Private dcCalc_D_10 As DataColumn
  Private dcD_10_11 As DataColumn
  Private dcD_10_12 As DataColumn
  Private dcD_10_13 As DataColumn
  Private dcD_10_14 As DataColumn
  Private dcCalc_D_11 As DataColumn
  Private dcD_11_11 As DataColumn
  Private dcD_11_12 As DataColumn
  Private dcD_11_13 As DataColumn
  Private dcD_11_14 As DataColumn
  Private dcD_11_15 As DataColumn
  Private dcD_Tot_11 As DataColumn
  Private dcD_Tot_12 As DataColumn
  Private dcD_Tot_13 As DataColumn
  Private dcD_Tot_14 As DataColumn
  Private dcD_Tot_15 As DataColumn
  Private dcD_Annota1 As DataColumn
  Private dcD_Annota2 As DataColumn
  ''' <summary>
  ''' Block E adds an Imp column at the Plus, per-period and Tot levels (Plus_Imp, nn_Imp, Tot_Imp)
  ''' beside the usual triangle.
  ''' </summary>
  Private dcCalc_E As DataColumn
  Private dcE_Plus_Imp As DataColumn
  Private dcE_Plus_11 As DataColumn
  Private dcE_Plus_12 As DataColumn
  Private dcE_Plus_13 As DataColumn
  Private dcE_Plus_14 As DataColumn
  Private dcE_Plus_15 As DataColumn
  Private dcCalc_E_07 As DataColumn
  Private dcE_07_Imp As DataColumn
  Private dcE_07_11 As DataColumn
  Private dcCalc_E_08 As DataColumn
  Private dcE_08_Imp As DataColumn
  Private dcE_08_11 As DataColumn
  Private dcE_08_12 As DataColumn
  Private dcCalc_E_09 As DataColumn
  Private dcE_09_Imp As DataColumn
  Private dcE_09_11 As DataColumn
  Private dcE_09_12 As DataColumn
  Private dcE_09_13 As DataColumn
  Private dcCalc_E_10 As DataColumn
  Private dcE_10_Imp As DataColumn
  Private dcE_10_11 As DataColumn
  Private dcE_10_12 As DataColumn
  Private dcE_10_13 As DataColumn
  Private dcE_10_14 As DataColumn
  Private dcCalc_E_11 As DataColumn
  Private dcE_11_Imp As DataColumn
  Private dcE_11_11 As DataColumn
  Private dcE_11_12 As DataColumn
  Private dcE_11_13 As DataColumn
  Private dcE_11_14 As DataColumn
  Private dcE_11_15 As DataColumn
  Private dcE_Tot_Imp As DataColumn
  Private dcE_Tot_11 As DataColumn
  Private dcE_Tot_12 As DataColumn
  Private dcE_Tot_13 As DataColumn
  Private dcE_Tot_14 As DataColumn
  Private dcE_Tot_15 As DataColumn
  Private dcE_Annota1 As DataColumn
  Private dcE_Annota2 As DataColumn
  ''' <summary>
  ''' Block F has period 07 only, with Imp, Spe and 11. Its Plus and Tot rows have Imp, Spe, 11 and
  ''' 12.
  ''' </summary>
  Private dcCalc_F As DataColumn
  Private dcF_Plus_Imp As DataColumn
  Private dcF_Plus_Spe As DataColumn
  Private dcF_Plus_11 As DataColumn
  Private dcF_Plus_12 As DataColumn
  Private dcCalc_F_07 As DataColumn
  Private dcF_07_Imp As DataColumn
  Private dcF_07_Spe As DataColumn
  Private dcF_07_11 As DataColumn
  Private dcF_Tot_Imp As DataColumn
  Private dcF_Tot_Spe As DataColumn
  Private dcF_Tot_11 As DataColumn
  Private dcF_Tot_12 As DataColumn
  Private dcF_Annota1 As DataColumn
  Private dcF_Annota2 As DataColumn
  ''' <summary>
  ''' Block G has the same layout as block A.
  ''' </summary>
  Private dcCalc_G As DataColumn
  Private dcG_Calc_07 As DataColumn
  Private dcG_Calc_08 As DataColumn
  Private dcG_Calc_09 As DataColumn
  Private dcG_Calc_10 As DataColumn
  Private dcG_Calc_11 As DataColumn
  Private dcG_Imp_07 As DataColumn
  Private dcG_Imp_08 As DataColumn
  Private dcG_Imp_09 As DataColumn
  Private dcG_Imp_10 As DataColumn
  Private dcG_Imp_11 As DataColumn
  Private dcG_Plus_11 As DataColumn
  Private dcG_Plus_12 As DataColumn
  Private dcG_Plus_13 As DataColumn
  Private dcG_Plus_14 As DataColumn
  Private dcG_Plus_15 As DataColumn
  Private dcCalc_G_07 As DataColumn
  Private dcG_07_11 As DataColumn
  Private dcCalc_G_08 As DataColumn
  Private dcG_08_11 As DataColumn
  Private dcG_08_12 As DataColumn
  Private dcCalc_G_09 As DataColumn
  Private dcG_09_11 As DataColumn
  Private dcG_09_12 As DataColumn
  Private dcG_09_13 As DataColumn
  Private dcCalc_G_10 As DataColumn
  Private dcG_10_11 As DataColumn
  Private dcG_10_12 As DataColumn
  Private dcG_10_13 As DataColumn
  Private dcG_10_14 As DataColumn
  Private dcCalc_G_11 As DataColumn
  Private dcG_11_11 As DataColumn
  Private dcG_11_12 As DataColumn
  Private dcG_11_13 As DataColumn
  Private dcG_11_14 As DataColumn
  Private dcG_11_15 As DataColumn
  Private dcG_Tot_11 As DataColumn
  Private dcG_Tot_12 As DataColumn
  Private dcG_Tot_13 As DataColumn
  Private dcG_Tot_14 As DataColumn
  Private dcG_Tot_15 As DataColumn
  Private dcG_Annota1 As DataColumn
  Private dcG_Annota2 As DataColumn
  Private dcCalc_I As DataColumn
  Private dcI_Calc_07 As DataColumn
  Private dcI_Calc_08 As DataColumn
  Private dcI_Calc_09 As DataColumn
  Private dcI_Calc_10 As DataColumn
  Private dcI_Calc_11 As DataColumn
  Private dcI_Imp_07 As DataColumn
  Private dcI_Imp_08 As DataColumn
  Private dcI_Imp_09 As DataColumn
  Private dcI_Imp_10 As DataColumn
  Private dcI_Imp_11 As DataColumn
  Private dcI_Plus_11 As DataColumn
  Private dcI_Plus_12 As DataColumn
  Private dcI_Plus_13 As DataColumn
  Private dcI_Plus_14 As DataColumn
  Private dcI_Plus_15 As DataColumn
  Private dcCalc_I_07 As DataColumn
  Private dcI_07_11 As DataColumn
  Private dcCalc_I_08 As DataColumn
  Private dcI_08_11 As DataColumn
  Private dcI_08_12 As DataColumn
  Private dcCalc_I_09 As DataColumn
  Private dcI_09_11 As DataColumn
  Private dcI_09_12 As DataColumn
  Private dcI_09_13 As DataColumn
  Private dcCalc_I_10 As DataColumn
  Private dcI_10_11 As DataColumn
  Private dcI_10_12 As DataColumn
  Private dcI_10_13 As DataColumn
  Private dcI_10_14 As DataColumn
  Private dcCalc_I_11 As DataColumn
  Private dcI_11_11 As DataColumn
  Private dcI_11_12 As DataColumn
  Private dcI_11_13 As DataColumn
  Private dcI_11_14 As DataColumn
  Private dcI_11_15 As DataColumn
  Private dcI_Tot_11 As DataColumn
  Private dcI_Tot_12 As DataColumn
  Private dcI_Tot_13 As DataColumn
  Private dcI_Tot_14 As DataColumn
  Private dcI_Tot_15 As DataColumn
  Private dcI_Annota1 As DataColumn
  Private dcI_Annota2 As DataColumn
  ''' <summary>
  ''' Three Sys_ columns close the table after block I.
  ''' </summary>
  Private dcSys_NumArc As DataColumn
  Private dcSys_Identity As DataColumn
  Private dcSys_NumDic As DataColumn

End Class

End Class
