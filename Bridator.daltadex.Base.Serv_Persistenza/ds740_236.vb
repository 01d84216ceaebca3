' Defines a serializable typed DataSet that holds one table named 740_236, together with that
' table's typed class, which caches its column objects and fixes its persistence settings. A new
' instance builds the table through InitClass. A deserialized instance instead rebuilds its
' structure from the XmlSchema string in the serialization info, wraps the 740_236 table in the
' typed class, merges the schema in, and then passes the info to the base's GetSerializationData.
' InitVars points the dt740_236 field at the table named 740_236 in the Tables collection, so it
' must run after any step that replaces the tables, as the deserialization constructor and Clone
' both do. The literal name 740_236 ties the constructors, InitVars and the typed table together,
' so all of them must use the same name.
Option Strict Off
Option Explicit On

<System.Diagnostics.DebuggerStepThrough(), _
 Serializable()> _
Partial Public Class ds740_236
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Typed handle to the single table, set by InitClass or InitVars. It is Nothing when a
    ''' deserialized schema has no table named 740_236, and then the _740_236 property also returns
    ''' Nothing.
    ''' </summary>
    Private dt740_236 As _740_236DataTable

    ''' <summary>
    ''' Fresh instance: InitClass creates an empty typed table and registers it, so the property is
    ''' usable at once.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' There is no explicit MyBase.New call, so the language calls the base's parameterless
    ''' constructor first. The schema branch then rebuilds tables from the XML schema rather than
    ''' calling InitClass, which avoids creating a second 740_236 table.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' GetValue throws if the info has no XmlSchema entry. A stored Nothing converts to Nothing
        ' through CStr and falls through to the InitClass branch.
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If Not strSchema Is Nothing Then
            Dim ds As DataSet = New DataSet()
            ' Only the schema is read into a throwaway DataSet; rows are not read here.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            ' Looking up a name in DataTableCollection returns Nothing when it is absent, so a
            ' schema without this table skips the typed wrapper.
            If Not ds.Tables("740_236") Is Nothing Then
                ' The wrapping constructor passes only the table name to the base and does not
                ' call InitClass, so the typed table starts without the schema's columns; the
                ' Merge below adds them.
                Me.Tables.Add(New _740_236DataTable(ds.Tables("740_236")))
            End If
            Me.DataSetName = ds.DataSetName
            ' The name and the constraint flag are copied from the schema before the merge, so the
            ' merged structure is checked under the serialized setting, not this instance's
            ' default.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With MissingSchemaAction.Add, any column or table in the schema that Me lacks is
            ' added. This fills the columns of the typed table matched by name and brings in any
            ' other tables the schema holds. preserveChanges is False, but the temporary DataSet
            ' carries schema only.
            Me.Merge(ds, False, Data.MissingSchemaAction.Add)
            ' Must follow the merge so the cached field points at the typed table now in Tables.
            Me.InitVars()
        Else
            Me.InitClass()
        End If

        ' Runs last, after the tables and columns exist, so that whatever the base reads from the
        ' info can land in them.
        MyBase.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Re-binds the cached field by name. CType yields Nothing when no table has that name, and it
    ''' throws InvalidCastException if a table with that name is not a _740_236DataTable. The
    ''' table's own InitVars is called only when the table is present.
    ''' </summary>
    Friend Sub InitVars()

        Me.dt740_236 = CType(Me.Tables("740_236"), _740_236DataTable)

        If Not Me.dt740_236 Is Nothing Then
            Me.dt740_236.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Sets up a brand-new instance. It is used only when no schema came with the serialization
    ''' info, or by the public constructor.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds740_236"
        ' Constraints are enforced from the start for a new instance, whereas the deserialized
        ' path copies the flag from the schema.
        Me.EnforceConstraints = True

        ' The parameterless table constructor runs the table's InitClass and sets its persistence
        ' properties; see the summary on that constructor.
        Me.dt740_236 = New _740_236DataTable
        Me.Tables.Add(Me.dt740_236)
    End Sub

    ''' <summary>
    ''' Returning False tells DataSet not to persist the Tables collection as a property. The
    ''' structure comes back from InitClass or the schema instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same for Relations: nothing is persisted, and this class defines no relations.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Linear search that compares exact runtime types with Is, so a subclass of objtype never
    ''' matches. It returns the first match, or Nothing when none matches or the set is empty. The
    ''' DataTable is narrowed to DataTableBase implicitly, which Option Strict Off allows; a
    ''' matching table that is not a DataTableBase would throw at run time.
    ''' </summary>
    Public Overloads Function GetTabellaByType(ByVal objtype As Type) As Framework.Base.Serv_DefBase.DataTableBase
        Dim dt As DataTable

        For Each dt In Me.Tables
            If dt.GetType Is objtype Then
                Return dt
            End If
        Next dt
        Return Nothing
    End Function


    ''' <summary>
    ''' Returns the cached field rather than looking up Tables each time, so it is only correct
    ''' after InitClass or InitVars has run on this instance.
    ''' </summary>
    Public ReadOnly Property _740_236() As _740_236DataTable
        Get
            Return Me.dt740_236
        End Get
    End Property

    ''' <summary>
    ''' The base copy's field is not this method's concern. InitVars re-reads the table from the
    ''' clone's own Tables collection, so that the clone's _740_236 property returns the clone's
    ''' table and not Nothing or another instance's table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        ' The cast succeeds because DataSet.Clone creates an instance of the runtime type, here
        ' ds740_236.
        Dim cln As ds740_236 = CType(MyBase.Clone, ds740_236)
        cln.InitVars()
        Return cln
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _740_236DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        ''' <summary>
        ''' Cached references to the table's columns, one field per column name. Eight numbered
        ''' prefixes, N1 to N8, each repeat the same eighteen names in this first block.
        ''' </summary>
        Private dcFLAG As System.Data.DataColumn
        Private dcDatVar As System.Data.DataColumn
        Private dcOraVar As System.Data.DataColumn
        Private dcFlagEdit As System.Data.DataColumn
        Private dcChiavePadre As System.Data.DataColumn
        Private dcChiaveCustom As System.Data.DataColumn
        Private dcChiaveMov As System.Data.DataColumn
        Private dcRiporto As System.Data.DataColumn
        Private dcCalc_B As System.Data.DataColumn
        Private dcCodCom As System.Data.DataColumn
        Private dcFlagLoc As System.Data.DataColumn
        Private dcComune As System.Data.DataColumn
        Private dcIndir As System.Data.DataColumn
        Private dcCap As System.Data.DataColumn
        Private dcProv As System.Data.DataColumn
        Private dcCateg As System.Data.DataColumn
        Private dcR_Classe As System.Data.DataColumn
        Private dcR_Sezione As System.Data.DataColumn
        Private dcR_Foglio As System.Data.DataColumn
        Private dcParticella As System.Data.DataColumn
        Private dcR_Numero As System.Data.DataColumn
        Private dcR_SubAlt As System.Data.DataColumn
        Private dcR_NumProt As System.Data.DataColumn
        Private dcR_AnnoIci As System.Data.DataColumn
        Private dcIdFab As System.Data.DataColumn
        Private dcTitolo As System.Data.DataColumn
        Private dcIdImmobile As System.Data.DataColumn
        Private dcIdImmobileColl As System.Data.DataColumn
        Private dcComAltaDensAb As System.Data.DataColumn
        Private dcAnnota As System.Data.DataColumn
        Private dcN1_FabbPrec As System.Data.DataColumn
        Private dcN1_RendCat As System.Data.DataColumn
        Private dcN1_RendRiv As System.Data.DataColumn
        Private dcN1_Utilizzo As System.Data.DataColumn
        Private dcN1_Giorni As System.Data.DataColumn
        Private dcN1_QuotaPos As System.Data.DataColumn
        Private dcN1_CalcRid As System.Data.DataColumn
        Private dcN1_Canone As System.Data.DataColumn
        Private dcN1_RedEff As System.Data.DataColumn
        Private dcN1_CasiPar As System.Data.DataColumn
        Private dcN1_CedoSecca As System.Data.DataColumn
        Private dcN1_EseImu As System.Data.DataColumn
        Private dcN1_AltriDati As System.Data.DataColumn
        Private dcN1_SpeseMan As System.Data.DataColumn
        Private dcN1_SpeMan As System.Data.DataColumn
        Private dcN1_QuoReMagQuoCan As System.Data.DataColumn
        Private dcN1_OpzCedoSecca As System.Data.DataColumn
        Private dcN1_CanoneStab As System.Data.DataColumn
        Private dcN2_FabbPrec As System.Data.DataColumn
        Private dcN2_RendCat As System.Data.DataColumn
        Private dcN2_RendRiv As System.Data.DataColumn
        Private dcN2_Utilizzo As System.Data.DataColumn
        Private dcN2_Giorni As System.Data.DataColumn
        Private dcN2_QuotaPos As System.Data.DataColumn
        Private dcN2_CalcRid As System.Data.DataColumn
        Private dcN2_Canone As System.Data.DataColumn
        Private dcN2_RedEff As System.Data.DataColumn
        Private dcN2_CasiPar As System.Data.DataColumn
        Private dcN2_CedoSecca As System.Data.DataColumn
        Private dcN2_EseImu As System.Data.DataColumn
        Private dcN2_AltriDati As System.Data.DataColumn
        Private dcN2_SpeseMan As System.Data.DataColumn
        Private dcN2_SpeMan As System.Data.DataColumn
        Private dcN2_QuoReMagQuoCan As System.Data.DataColumn
        Private dcN2_OpzCedoSecca As System.Data.DataColumn
        Private dcN2_CanoneStab As System.Data.DataColumn
        Private dcN3_FabbPrec As System.Data.DataColumn
        Private dcN3_RendCat As System.Data.DataColumn
        Private dcN3_RendRiv As System.Data.DataColumn
        Private dcN3_Utilizzo As System.Data.DataColumn
        Private dcN3_Giorni As System.Data.DataColumn
        Private dcN3_QuotaPos As System.Data.DataColumn
        Private dcN3_CalcRid As System.Data.DataColumn
        Private dcN3_Canone As System.Data.DataColumn
        Private dcN3_RedEff As System.Data.DataColumn
        Private dcN3_CasiPar As System.Data.DataColumn
        Private dcN3_CedoSecca As System.Data.DataColumn
        Private dcN3_EseImu As System.Data.DataColumn
        Private dcN3_AltriDati As System.Data.DataColumn
        Private dcN3_SpeseMan As System.Data.DataColumn
        Private dcN3_SpeMan As System.Data.DataColumn
        Private dcN3_QuoReMagQuoCan As System.Data.DataColumn
        Private dcN3_OpzCedoSecca As System.Data.DataColumn
        Private dcN3_CanoneStab As System.Data.DataColumn
        Private dcN4_FabbPrec As System.Data.DataColumn
        Private dcN4_RendCat As System.Data.DataColumn
        Private dcN4_RendRiv As System.Data.DataColumn
        Private dcN4_Utilizzo As System.Data.DataColumn
        Private dcN4_Giorni As System.Data.DataColumn
        Private dcN4_QuotaPos As System.Data.DataColumn
        Private dcN4_CalcRid As System.Data.DataColumn
        Private dcN4_Canone As System.Data.DataColumn
        Private dcN4_RedEff As System.Data.DataColumn
        Private dcN4_CasiPar As System.Data.DataColumn
        Private dcN4_EseImu As System.Data.DataColumn
        Private dcN4_CedoSecca As System.Data.DataColumn
        Private dcN4_AltriDati As System.Data.DataColumn
        Private dcN4_SpeseMan As System.Data.DataColumn
        Private dcN4_SpeMan As System.Data.DataColumn
        Private dcN4_QuoReMagQuoCan As System.Data.DataColumn
        Private dcN4_OpzCedoSecca As System.Data.DataColumn
        Private dcN4_CanoneStab As System.Data.DataColumn
        Private dcN5_FabbPrec As System.Data.DataColumn
        Private dcN5_RendCat As System.Data.DataColumn
        Private dcN5_RendRiv As System.Data.DataColumn
        Private dcN5_Utilizzo As System.Data.DataColumn
        Private dcN5_Giorni As System.Data.DataColumn
        Private dcN5_QuotaPos As System.Data.DataColumn
        Private dcN5_CalcRid As System.Data.DataColumn
        Private dcN5_Canone As System.Data.DataColumn
        Private dcN5_RedEff As System.Data.DataColumn
        Private dcN5_CasiPar As System.Data.DataColumn
        Private dcN5_EseImu As System.Data.DataColumn
        Private dcN5_CedoSecca As System.Data.DataColumn
        Private dcN5_AltriDati As System.Data.DataColumn
        Private dcN5_SpeseMan As System.Data.DataColumn
        Private dcN5_SpeMan As System.Data.DataColumn
        Private dcN5_QuoReMagQuoCan As System.Data.DataColumn
        Private dcN5_OpzCedoSecca As System.Data.DataColumn
        Private dcN5_CanoneStab As System.Data.DataColumn
        Private dcN6_FabbPrec As System.Data.DataColumn
        Private dcN6_RendCat As System.Data.DataColumn
        Private dcN6_RendRiv As System.Data.DataColumn
        Private dcN6_Utilizzo As System.Data.DataColumn
        Private dcN6_Giorni As System.Data.DataColumn
        Private dcN6_QuotaPos As System.Data.DataColumn
        Private dcN6_CalcRid As System.Data.DataColumn
        Private dcN6_Canone As System.Data.DataColumn
        Private dcN6_RedEff As System.Data.DataColumn
        Private dcN6_CasiPar As System.Data.DataColumn
        Private dcN6_EseImu As System.Data.DataColumn
        Private dcN6_CedoSecca As System.Data.DataColumn
        Private dcN6_AltriDati As System.Data.DataColumn
        Private dcN6_SpeseMan As System.Data.DataColumn
        Private dcN6_SpeMan As System.Data.DataColumn
        Private dcN6_QuoReMagQuoCan As System.Data.DataColumn
        Private dcN6_OpzCedoSecca As System.Data.DataColumn
        Private dcN6_CanoneStab As System.Data.DataColumn
        Private dcN7_FabbPrec As System.Data.DataColumn
        Private dcN7_RendCat As System.Data.DataColumn
        Private dcN7_RendRiv As System.Data.DataColumn
        Private dcN7_Utilizzo As System.Data.DataColumn
        Private dcN7_Giorni As System.Data.DataColumn
        Private dcN7_QuotaPos As System.Data.DataColumn
        Private dcN7_CalcRid As System.Data.DataColumn
        Private dcN7_Canone As System.Data.DataColumn
        Private dcN7_RedEff As System.Data.DataColumn
        Private dcN7_CasiPar As System.Data.DataColumn
        Private dcN7_EseImu As System.Data.DataColumn
        Private dcN7_CedoSecca As System.Data.DataColumn
        Private dcN7_AltriDati As System.Data.DataColumn
        Private dcN7_SpeseMan As System.Data.DataColumn
        Private dcN7_SpeMan As System.Data.DataColumn
        Private dcN7_QuoReMagQuoCan As System.Data.DataColumn
        Private dcN7_OpzCedoSecca As System.Data.DataColumn
        Private dcN7_CanoneStab As System.Data.DataColumn
        Private dcN8_FabbPrec As System.Data.DataColumn
        Private dcN8_RendCat As System.Data.DataColumn
        Private dcN8_RendRiv As System.Data.DataColumn
        Private dcN8_Utilizzo As System.Data.DataColumn
        Private dcN8_Giorni As System.Data.DataColumn
        Private dcN8_QuotaPos As System.Data.DataColumn
        Private dcN8_CalcRid As System.Data.DataColumn
        Private dcN8_Canone As System.Data.DataColumn
        Private dcN8_RedEff As System.Data.DataColumn
        Private dcN8_CasiPar As System.Data.DataColumn
        Private dcN8_EseImu As System.Data.DataColumn
        Private dcN8_CedoSecca As System.Data.DataColumn
        Private dcN8_AltriDati As System.Data.DataColumn
        Private dcN8_SpeseMan As System.Data.DataColumn
        Private dcN8_SpeMan As System.Data.DataColumn
        Private dcN8_QuoReMagQuoCan As System.Data.DataColumn
        Private dcN8_OpzCedoSecca As System.Data.DataColumn
        Private dcN8_CanoneStab As System.Data.DataColumn
        ''' <summary>
        ''' A second repeated block: the same eleven names again for each prefix N1 to N8, kept
        ''' separate from the eighteen-name block above.
        ''' </summary>
        Private dcN1_Rigo As System.Data.DataColumn
        Private dcN1_DataEstr As System.Data.DataColumn
        Private dcN1_Serie As System.Data.DataColumn
        Private dcN1_NumEstr As System.Data.DataColumn
        Private dcN1_SottNum As System.Data.DataColumn
        Private dcN1_CodComUffReg As System.Data.DataColumn
        Private dcN1_SubCod As System.Data.DataColumn
        Private dcN1_ComUffReg As System.Data.DataColumn
        Private dcN1_CodIdContr As System.Data.DataColumn
        Private dcN1_No30GG As System.Data.DataColumn
        Private dcN1_AnnoPresEstr As System.Data.DataColumn
        Private dcN2_Rigo As System.Data.DataColumn
        Private dcN2_DataEstr As System.Data.DataColumn
        Private dcN2_Serie As System.Data.DataColumn
        Private dcN2_NumEstr As System.Data.DataColumn
        Private dcN2_SottNum As System.Data.DataColumn
        Private dcN2_CodComUffReg As System.Data.DataColumn
        Private dcN2_SubCod As System.Data.DataColumn
        Private dcN2_ComUffReg As System.Data.DataColumn
        Private dcN2_CodIdContr As System.Data.DataColumn
        Private dcN2_No30GG As System.Data.DataColumn
        Private dcN2_AnnoPresEstr As System.Data.DataColumn
        Private dcN3_Rigo As System.Data.DataColumn
        Private dcN3_DataEstr As System.Data.DataColumn
        Private dcN3_Serie As System.Data.DataColumn
        Private dcN3_NumEstr As System.Data.DataColumn
        Private dcN3_SottNum As System.Data.DataColumn
        Private dcN3_CodComUffReg As System.Data.DataColumn
        Private dcN3_SubCod As System.Data.DataColumn
        Private dcN3_ComUffReg As System.Data.DataColumn
        Private dcN3_CodIdContr As System.Data.DataColumn
        Private dcN3_No30GG As System.Data.DataColumn
        Private dcN3_AnnoPresEstr As System.Data.DataColumn
        Private dcN4_Rigo As System.Data.DataColumn
        Private dcN4_DataEstr As System.Data.DataColumn
        Private dcN4_Serie As System.Data.DataColumn
        Private dcN4_NumEstr As System.Data.DataColumn
        Private dcN4_SottNum As System.Data.DataColumn
        Private dcN4_CodComUffReg As System.Data.DataColumn
        Private dcN4_SubCod As System.Data.DataColumn
        Private dcN4_ComUffReg As System.Data.DataColumn
        Private dcN4_CodIdContr As System.Data.DataColumn
        Private dcN4_No30GG As System.Data.DataColumn
        Private dcN4_AnnoPresEstr As System.Data.DataColumn
        Private dcN5_Rigo As System.Data.DataColumn
        Private dcN5_DataEstr As System.Data.DataColumn
        Private dcN5_Serie As System.Data.DataColumn
        Private dcN5_NumEstr As System.Data.DataColumn
        Private dcN5_SottNum As System.Data.DataColumn
        Private dcN5_CodComUffReg As System.Data.DataColumn
        Private dcN5_SubCod As System.Data.DataColumn
        Private dcN5_ComUffReg As System.Data.DataColumn
        Private dcN5_CodIdContr As System.Data.DataColumn
        Private dcN5_No30GG As System.Data.DataColumn
        Private dcN5_AnnoPresEstr As System.Data.DataColumn
        Private dcN6_Rigo As System.Data.DataColumn
        Private dcN6_DataEstr As System.Data.DataColumn
        Private dcN6_Serie As System.Data.DataColumn
        Private dcN6_NumEstr As System.Data.DataColumn
        Private dcN6_SottNum As System.Data.DataColumn
        Private dcN6_CodComUffReg As System.Data.DataColumn
        Private dcN6_SubCod As System.Data.DataColumn
        Private dcN6_ComUffReg As System.Data.DataColumn
        Private dcN6_CodIdContr As System.Data.DataColumn
        Private dcN6_No30GG As System.Data.DataColumn
        Private dcN6_AnnoPresEstr As System.Data.DataColumn
        Private dcN7_Rigo As System.Data.DataColumn
        Private dcN7_DataEstr As System.Data.DataColumn
        Private dcN7_Serie As System.Data.DataColumn
        Private dcN7_NumEstr As System.Data.DataColumn
        Private dcN7_SottNum As System.Data.DataColumn
        Private dcN7_CodComUffReg As System.Data.DataColumn
        Private dcN7_SubCod As System.Data.DataColumn
        Private dcN7_ComUffReg As System.Data.DataColumn
        Private dcN7_CodIdContr As System.Data.DataColumn
        Private dcN7_No30GG As System.Data.DataColumn
        Private dcN7_AnnoPresEstr As System.Data.DataColumn
        Private dcN8_Rigo As System.Data.DataColumn
        Private dcN8_DataEstr As System.Data.DataColumn
        Private dcN8_Serie As System.Data.DataColumn
        Private dcN8_NumEstr As System.Data.DataColumn
        Private dcN8_SottNum As System.Data.DataColumn
        Private dcN8_CodComUffReg As System.Data.DataColumn
        Private dcN8_SubCod As System.Data.DataColumn
        Private dcN8_ComUffReg As System.Data.DataColumn
        Private dcN8_CodIdContr As System.Data.DataColumn
        Private dcN8_No30GG As System.Data.DataColumn
        Private dcN8_AnnoPresEstr As System.Data.DataColumn
        ''' <summary>
        ''' Unprefixed column handles that stand apart from the numbered N1 to N8 groups. Several of
        ''' them reuse names from those groups, such as RendRiv, SpeMan, RedEff and CalcRid, but
        ''' they are distinct columns.
        ''' </summary>
        Private dcRendRiv As System.Data.DataColumn
        Private dcSpeMan As System.Data.DataColumn
        Private dcRedEff As System.Data.DataColumn
        Private dcImpon As System.Data.DataColumn
        Private dcCedoSecca21 As System.Data.DataColumn
        Private dcCedoSecca19 As System.Data.DataColumn
        Private dcAbPrinc As System.Data.DataColumn
        Private dcImmNoLoc As System.Data.DataColumn
        Private dcAbPrincNoIMU As System.Data.DataColumn
        Private dcTerUrb As System.Data.DataColumn
        Private dcStampaRed As System.Data.DataColumn
        Private dcIntStor As System.Data.DataColumn
        Private dcDatVarImm As System.Data.DataColumn
        Private dcOraVarImm As System.Data.DataColumn
        Private dcAcquisto As System.Data.DataColumn
        Private dcVendita As System.Data.DataColumn
        Private dcImmobileSeq As System.Data.DataColumn
        Private dcEsenIrpef As System.Data.DataColumn
        Private dcDatVarPoss As System.Data.DataColumn
        Private dcOraVarPoss As System.Data.DataColumn
        Private dcPercRid As System.Data.DataColumn
        Private dcCalcRid As System.Data.DataColumn
        ''' <summary>
        ''' The Sys_ columns are declared like every other column; their contents are set nowhere in
        ''' the code here.
        ''' </summary>
        Private dcSys_Identity As System.Data.DataColumn
        Private dcSys_ProcessId As System.Data.DataColumn
        Private dcSys_UserNumber As System.Data.DataColumn


        ''' <summary>
        ''' InitClass runs first and defines the columns. Then the table is bound to the 2025
        ''' database and the daltadex program namespace, which the persistence base class reads.
        ''' </summary>
        Friend Sub New()
            ' The table name passed to the base is the literal that the dataset's InitVars and
            ' deserialization constructor look up. Changing it here without changing those lookups
            ' would leave the cached field Nothing.
            MyBase.New("740_236")
            Me.InitClass()
            ' These five assignments repeat exactly in the wrapping constructor below, so a table
            ' made either way carries the same persistence settings. A change to one list must be
            ' made in the other as well.
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub
        ''' <summary>
        ''' Used only when deserializing. It takes just the source table's name and skips InitClass,
        ''' so columns come from the later Merge rather than from this constructor.
        ''' </summary>
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)
            ' Identical to the persistence settings of the parameterless constructor, so a
            ' deserialized table binds to the same database, year value and program namespace as a
            ' new one.
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

    End Class

End Class
