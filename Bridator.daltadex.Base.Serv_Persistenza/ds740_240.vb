' Defines a typed ADO.NET DataSet holding one table named 740_240, plus the typed table and row
' classes that expose its columns as named members. A new set runs InitClass, which creates the
' table; the table's own InitClass defines every column and a five-column primary key. Callers
' build rows with New_740_240Row, fill them through the row properties (which hand the cell and
' column name to base-class GetField/SetField helpers), attach them with Add_740_240Row, and find
' them with FindByKey or the indexer. The set caches its table, the table its columns and each row
' its table, so after a clone or deserialization InitVars must rebind those caches by name.
Imports Bridator.Framework.Base.Serv_DefBase


''' <summary>
''' Serializable works with the protected constructor below, which restores the set from a
''' SerializationInfo. DebuggerStepThrough makes the debugger step over these members instead of
''' into them.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_240
  Inherits DataSetBase

  ''' <summary>
  ''' Cached reference to the one typed table. InitClass sets it for a new set, and InitVars sets it
  ''' after a clone or deserialization. The _740_240 property returns it unchanged.
  ''' </summary>
  Private dt740_240 As _740_240DataTable

  ''' <summary>
  ''' Constructor for a new, empty set. After it returns, the typed table and all its columns
  ''' already exist, so the _740_240 property can be used straight away.
  ''' </summary>
  Public Sub New()
    ' The base DataSet must finish constructing before InitClass adds anything to its Tables
    ' collection.
    MyBase.New
    InitClass
  End Sub
  
  ''' <summary>
  ''' Deserialization constructor used by the runtime's ISerializable support. It rebuilds the
  ''' schema from the stored XML schema text, or uses the default schema when that text is Nothing,
  ''' and only then loads the stored data. This order means the data always lands in a table whose
  ''' columns already exist.
  ''' </summary>
  Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)            
      Dim xds As System.data.DataSet
      ' SerializationInfo.GetValue throws when there is no XmlSchema entry at all. The Else branch
      ' below therefore runs only when the entry exists but holds Nothing.
      Dim MyXmlSchema As String = CType(info.GetValue("XmlSchema",GetType(String)),String)
      ' Not applies to the whole Is comparison, so the condition reads as "the schema text is not
      ' Nothing".
      If (Not (MyXmlSchema) Is Nothing) Then
        xds = New System.data.DataSet
        ' A scratch DataSet parses the schema text. Only its structure is used here, since it
        ' holds no rows.
        xds.ReadXmlSchema(New System.xml.XmlTextReader(New System.IO.StringReader(MyXmlSchema)))
        ' The typed table is added with just the name of the parsed table, and its columns arrive
        ' later through the Merge. If the parsed schema has no table with this name, no typed
        ' table is added, and the cached field stays Nothing after InitVars.
        If Not (xds.Tables("740_240") Is Nothing) Then Tables.Add(New _740_240DataTable(xds.Tables("740_240")))
        ' The set's name and constraint switch come from the parsed schema rather than from
        ' InitClass's defaults. A set serialized with constraints turned off comes back the same
        ' way.
        Me.DataSetName = xds.DataSetName
        Me.EnforceConstraints = xds.EnforceConstraints
        ' Merging with MissingSchemaAction.Add copies the scratch set's columns, constraints and
        ' any extra tables into this set. The typed table added above is matched by name and
        ' receives the columns, while other tables arrive as plain DataTables. PreserveChanges is
        ' False, but the scratch set has no rows anyway.
        Me.Merge(xds, False, Data.MissingSchemaAction.Add)
        ' This call must come after the Merge, because only now do the columns exist. InitVars can
        ' then bind the cached table and column fields to them by name.
        InitVars()
      Else
        ' No schema text was stored, so the set gets the same default schema a new set would have.
        InitClass
      End If
      ' Reads the serialized data last, after either branch has finished the schema, so the stored
      ' rows are loaded into the typed table and its columns.
      Me.GetSerializationData(info, context)
    End Sub

  ''' <summary>
  ''' Rebinds the cached table field to whatever table named 740_240 the set now holds, then lets
  ''' that table rebind its own column fields. Clone and the deserialization constructor call it
  ''' after the base class has replaced the schema objects. Without it, the typed members would
  ''' point at objects that are no longer in this set.
  ''' </summary>
  Friend Sub InitVars()
    ' The cast throws if a table with this name exists but is not a _740_240DataTable. Both paths
    ' shown here add the typed class, so the cast holds for them.
    dt740_240 = CType(Tables("740_240"),_740_240DataTable)
    ' The Tables indexer returns Nothing for an unknown name. A set without this table therefore
    ' leaves the field Nothing instead of failing here.
    If Not dt740_240 Is Nothing Then dt740_240.InitVars
  End Sub

  ''' <summary>
  ''' Builds the default schema for a new set. The deserialization constructor also uses it when no
  ''' schema text was stored.
  ''' </summary>
  Private Sub InitClass()
    ' DataSetName becomes the root element name when the set is written out as XML.
    Me.DataSetName = "ds740_240"
    ' With EnforceConstraints on, the table's five-column unique key is checked as rows are added
    ' or changed.
    Me.EnforceConstraints = True
    ' Creating the typed table runs its own InitClass, so every column and the primary key exist
    ' before the table joins the set.
    dt740_240 = New _740_240DataTable
    Tables.Add(dt740_240)
  End Sub

  ''' <summary>
  ''' Returning False tells design-time serialization not to write the Tables collection, because
  ''' the constructors rebuild it whenever the set is created.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
      Return False
  End Function

  ''' <summary>
  ''' Relations are likewise left out of design-time serialization. InitClass adds none, so there is
  ''' nothing there to persist.
  ''' </summary>
  Protected Overrides Function ShouldSerializeRelations() As Boolean
      Return False
  End Function

  ''' <summary>
  ''' Returns the first table whose runtime type is exactly objtype, or Nothing when none matches.
  ''' Type.Equals is used, so a subclass of the requested type does not match. Passing
  ''' GetType(ds740_240._740_240DataTable) returns the table created by InitClass. A Nothing objtype
  ''' throws as soon as there is at least one table to compare.
  ''' </summary>
  Public Overloads Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
      Dim dtb As DataTable
      ' Scans Tables in collection order and stops at the first match. InitClass creates a single
      ' table, but a merged schema can bring in more, and those are compared in turn.
      For Each dtb In Me.Tables
        If objtype.Equals(dtb.GetType()) Then
          Return dtb
        End If
      Next
      ' Reached on an empty Tables collection or when no table's type is equal to objtype.
      Return Nothing
  End Function

  ''' <summary>
  ''' Returns whatever InitClass or InitVars last stored. It is Nothing when a deserialized schema
  ''' had no table named 740_240.
  ''' </summary>
  Public ReadOnly Property _740_240() As _740_240DataTable
    Get
      Return dt740_240
   End Get
  End Property

  ''' <summary>
  ''' Copies the schema but not the data. The base Clone creates a new instance of this same class
  ''' and fills its tables. The clone's cached field is then rebound by InitVars, so cln._740_240
  ''' refers to a table that is actually in cln.Tables.
  ''' </summary>
  Public Overrides Function Clone() As DataSet
    ' The cast holds because the base Clone creates an instance of the derived type rather than a
    ' plain DataSet.
    Dim cln As ds740_240 = CType(MyBase.Clone, ds740_240)
    ' InitVars runs on the clone only. This set's own cached field is left untouched.
    cln.InitVars()
    Return cln
  End Function

  ''' <summary>
  ''' Typed table class. It holds the column definitions, the primary key used by FindByKey, and the
  ''' overrides that make DataTable create typed rows. It also implements IEnumerable over its rows.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _740_240DataTable
    Inherits DataTableBase
    Implements System.Collections.IEnumerable

    ''' <summary>
    ''' Cached DataColumn references, one per column, declared in schema order. InitClass fills them
    ''' as it creates the columns, and InitVars refills them by name after a clone or
    ''' deserialization. Typed rows reach every cell through these fields, so a field left Nothing
    ''' breaks the matching row property.
    ''' </summary>
    Private dcFLAG As DataColumn
    Private dcChiavePadre As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcChiaveMov As DataColumn
    Private dcTR01_Plusvalenze As DataColumn
    Private dcTR01_PluSos As DataColumn
    Private dcTR01_Tassazione As DataColumn
    Private dcTR02_PluRic As DataColumn
    Private dcTR02_PluSos As DataColumn
    Private dcTR02_Tassazione As DataColumn
    Private dcTR02_CodFis As DataColumn
    Private dcTR03_Plusv As DataColumn
    Private dcTR03_PlusvSos As DataColumn
    Private dcTR03_PlusvSep As DataColumn
    Private dcTR03_AccDov As DataColumn
    Private dcTR04_PlusvRat As DataColumn
    Private dcTR04_AliMedia As DataColumn
    Private dcTR04_ImpRat As DataColumn
    Private dcTR04_Rata As DataColumn
    Private dcTR05_PluCompl As DataColumn
    Private dcTR05_PatrNetto As DataColumn
    Private dcTR05_PluSos As DataColumn
    Private dcTR05_ImpSos As DataColumn
    Private dcTR05_PluReal As DataColumn
    Private dcTR05_ImpDov As DataColumn
    Private dcTR05_CodFis As DataColumn
    Private dcTR06_CodFis As DataColumn
    Private dcTR06_PluSos As DataColumn
    Private dcTR11_CodId As DataColumn
    Private dcTR11_Denom As DataColumn
    Private dcTR11_CodEst As DataColumn
    Private dcTR11_AccPrev As DataColumn
    Private dcTR12_Descr As DataColumn
    Private dcTR12_ValAtt As DataColumn
    Private dcTR12_ValPass As DataColumn
    Private dcTR12_NumMod As DataColumn
    Private dcTR13_Descr As DataColumn
    Private dcTR13_ValAtt As DataColumn
    Private dcTR13_ValPass As DataColumn
    Private dcTR13_NumMod As DataColumn
    Private dcTR14_Descr As DataColumn
    Private dcTR14_ValAtt As DataColumn
    Private dcTR14_ValPass As DataColumn
    Private dcTR14_NumMod As DataColumn
    Private dcTR15_Descr As DataColumn
    Private dcTR15_ValAtt As DataColumn
    Private dcTR15_ValPass As DataColumn
    Private dcTR15_NumMod As DataColumn
    Private dcTR16_Descr As DataColumn
    Private dcTR16_ValAtt As DataColumn
    Private dcTR16_ValPass As DataColumn
    Private dcTR16_NumMod As DataColumn
    Private dcTR17_Descr As DataColumn
    Private dcTR17_ValAtt As DataColumn
    Private dcTR17_ValPass As DataColumn
    Private dcTR17_NumMod As DataColumn
    Private dcTR18_Descr As DataColumn
    Private dcTR18_ValAtt As DataColumn
    Private dcTR18_ValPass As DataColumn
    Private dcTR18_NumMod As DataColumn
    Private dcTR19_Descr As DataColumn
    Private dcTR19_ValAtt As DataColumn
    Private dcTR19_ValPass As DataColumn
    Private dcTR19_NumMod As DataColumn
    Private dcTR20_Descr As DataColumn
    Private dcTR20_ValAtt As DataColumn
    Private dcTR20_ValPass As DataColumn
    Private dcTR20_NumMod As DataColumn
    Private dcTR00_StabOrg As DataColumn
    ''' <summary>
    ''' The three Sys_ columns close the schema. Sys_Identity numbers rows automatically, and
    ''' Sys_ProcessId and Sys_UserNumber join the three Chiave columns in the primary key.
    ''' </summary>
    Private dcSys_Identity As DataColumn
    Private dcSys_ProcessId As DataColumn
    Private dcSys_UserNumber As DataColumn


    ''' <summary>
    ''' Constructor for a fresh table. It names the table, builds all columns and the key through
    ''' InitClass, then sets five inherited base-class fields to fixed values.
    ''' </summary>
    Friend Sub New()
      ' The set's InitVars and the deserialization constructor look up this same name. Renaming it
      ' in one place breaks the lookup in the others.
      MyBase.New("740_240")
      ' Must run before any row is created, because NewRow and every typed row property rely on
      ' the column fields assigned here.
      InitClass
      ' The five values set from here on match the second constructor line for line. A table
      ' rebuilt from a deserialized schema therefore carries the same settings as a fresh one.
      nomeDatabase = "BNSTUDIO-2025"
      yearForDbUnico = "2025"
      schema = ""
      ordineAggiornamento = 0
      ProgramNs="daltadex"
    End Sub

    ''' <summary>
    ''' Constructor used during deserialization. Only the source table's name is read; its columns
    ''' and rows are ignored, and InitClass is not called, so the table starts with no columns. The
    ''' columns must come from the caller's Merge, followed by InitVars. Any typed access before
    ''' then finds Nothing in the column fields.
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
      ' table.TableName is read directly, so a Nothing argument throws here.
      MyBase.New(table.TableName)
      ' Same fixed base-field values as the parameterless constructor.
      nomeDatabase = "BNSTUDIO-2025"
      yearForDbUnico = "2025"
      schema = ""
      ordineAggiornamento = 0
      ProgramNs="daltadex"
    End Sub

    ''' <summary>
    ''' Looks up each column by name in the current Columns collection and caches it. A missing name
    ''' quietly yields Nothing for that field, so a schema without some column fails only later,
    ''' when the matching row property is used. The set's InitVars and this table's Clone both call
    ''' it.
    ''' </summary>
    Friend Sub InitVars()
      dcFLAG = MyBase.Columns("FLAG")
      dcChiavePadre = MyBase.Columns("ChiavePadre")
      dcChiaveCustom = MyBase.Columns("ChiaveCustom")
      dcChiaveMov = MyBase.Columns("ChiaveMov")
      dcTR01_Plusvalenze = MyBase.Columns("TR01_Plusvalenze")
      dcTR01_PluSos = MyBase.Columns("TR01_PluSos")
      dcTR01_Tassazione = MyBase.Columns("TR01_Tassazione")
      dcTR02_PluRic = MyBase.Columns("TR02_PluRic")
      dcTR02_PluSos = MyBase.Columns("TR02_PluSos")
      dcTR02_Tassazione = MyBase.Columns("TR02_Tassazione")
      dcTR02_CodFis = MyBase.Columns("TR02_CodFis")
      dcTR03_Plusv = MyBase.Columns("TR03_Plusv")
      dcTR03_PlusvSos = MyBase.Columns("TR03_PlusvSos")
      dcTR03_PlusvSep = MyBase.Columns("TR03_PlusvSep")
      dcTR03_AccDov = MyBase.Columns("TR03_AccDov")
      dcTR04_PlusvRat = MyBase.Columns("TR04_PlusvRat")
      dcTR04_AliMedia = MyBase.Columns("TR04_AliMedia")
      dcTR04_ImpRat = MyBase.Columns("TR04_ImpRat")
      dcTR04_Rata = MyBase.Columns("TR04_Rata")
      dcTR05_PluCompl = MyBase.Columns("TR05_PluCompl")
      dcTR05_PatrNetto = MyBase.Columns("TR05_PatrNetto")
      dcTR05_PluSos = MyBase.Columns("TR05_PluSos")
      dcTR05_ImpSos = MyBase.Columns("TR05_ImpSos")
      dcTR05_PluReal = MyBase.Columns("TR05_PluReal")
      dcTR05_ImpDov = MyBase.Columns("TR05_ImpDov")
      dcTR05_CodFis = MyBase.Columns("TR05_CodFis")
      dcTR06_CodFis = MyBase.Columns("TR06_CodFis")
      dcTR06_PluSos = MyBase.Columns("TR06_PluSos")
      dcTR11_CodId = MyBase.Columns("TR11_CodId")
      dcTR11_Denom = MyBase.Columns("TR11_Denom")
      dcTR11_CodEst = MyBase.Columns("TR11_CodEst")
      dcTR11_AccPrev = MyBase.Columns("TR11_AccPrev")
      dcTR12_Descr = MyBase.Columns("TR12_Descr")
      dcTR12_ValAtt = MyBase.Columns("TR12_ValAtt")
      dcTR12_ValPass = MyBase.Columns("TR12_ValPass")
      dcTR12_NumMod = MyBase.Columns("TR12_NumMod")
      dcTR13_Descr = MyBase.Columns("TR13_Descr")
      dcTR13_ValAtt = MyBase.Columns("TR13_ValAtt")
      dcTR13_ValPass = MyBase.Columns("TR13_ValPass")
      dcTR13_NumMod = MyBase.Columns("TR13_NumMod")
      dcTR14_Descr = MyBase.Columns("TR14_Descr")
      dcTR14_ValAtt = MyBase.Columns("TR14_ValAtt")
      dcTR14_ValPass = MyBase.Columns("TR14_ValPass")
      dcTR14_NumMod = MyBase.Columns("TR14_NumMod")
      dcTR15_Descr = MyBase.Columns("TR15_Descr")
      dcTR15_ValAtt = MyBase.Columns("TR15_ValAtt")
      dcTR15_ValPass = MyBase.Columns("TR15_ValPass")
      dcTR15_NumMod = MyBase.Columns("TR15_NumMod")
      dcTR16_Descr = MyBase.Columns("TR16_Descr")
      dcTR16_ValAtt = MyBase.Columns("TR16_ValAtt")
      dcTR16_ValPass = MyBase.Columns("TR16_ValPass")
      dcTR16_NumMod = MyBase.Columns("TR16_NumMod")
      dcTR17_Descr = MyBase.Columns("TR17_Descr")
      dcTR17_ValAtt = MyBase.Columns("TR17_ValAtt")
      dcTR17_ValPass = MyBase.Columns("TR17_ValPass")
      dcTR17_NumMod = MyBase.Columns("TR17_NumMod")
      dcTR18_Descr = MyBase.Columns("TR18_Descr")
      dcTR18_ValAtt = MyBase.Columns("TR18_ValAtt")
      dcTR18_ValPass = MyBase.Columns("TR18_ValPass")
      dcTR18_NumMod = MyBase.Columns("TR18_NumMod")
      dcTR19_Descr = MyBase.Columns("TR19_Descr")
      dcTR19_ValAtt = MyBase.Columns("TR19_ValAtt")
      dcTR19_ValPass = MyBase.Columns("TR19_ValPass")
      dcTR19_NumMod = MyBase.Columns("TR19_NumMod")
      dcTR20_Descr = MyBase.Columns("TR20_Descr")
      dcTR20_ValAtt = MyBase.Columns("TR20_ValAtt")
      dcTR20_ValPass = MyBase.Columns("TR20_ValPass")
      dcTR20_NumMod = MyBase.Columns("TR20_NumMod")
      ' TR00_StabOrg is bound here, after the TR20 block, matching where InitClass creates it.
      dcTR00_StabOrg = MyBase.Columns("TR00_StabOrg")
      dcSys_Identity = MyBase.Columns("Sys_Identity")
      dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
      dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
    End Sub

    ''' <summary>
    ''' Creates every column in a fixed order and then the primary key. Each column maps as an XML
    ''' element and has no expression. Text columns get a MaxLength, which DataColumn enforces by
    ''' rejecting longer values when they are assigned. Numeric columns are typed Int64, Int16,
    ''' Decimal or Int32 as declared. No column sets a DefaultValue, so a new row holds DBNull
    ''' everywhere except Sys_Identity.
    ''' </summary>
    Private Sub InitClass()
      ' Passing Nothing as the expression keeps the column a stored value rather than a computed
      ' one. With MaxLength 1, assigning a value such as "AB" raises an exception instead of
      ' truncating.
      dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcFLAG.MaxLength = 1
      MyBase.Columns.Add(dcFLAG)
      ' First of the three text key columns, limited to 4 characters.
      dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiavePadre.MaxLength = 4
      ' The "PK" entry in ExtendedProperties is metadata for other code to read. It does not by
      ' itself put the column in a key; the UniqueConstraint at the end of this method does that,
      ' for five columns rather than three.
      dcChiavePadre.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiavePadre)
      ' MaxLength 3 here, against 4 for ChiavePadre and ChiaveMov. A value such as "ABCD" fits
      ' those two columns but is rejected by this one.
      dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiaveCustom.MaxLength = 3
      dcChiaveCustom.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiaveCustom)
      dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiaveMov.MaxLength = 4
      dcChiaveMov.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiaveMov)
      ' The TRnn columns start here. The numeric ones have no MaxLength and begin as DBNull in
      ' every new row.
      dcTR01_Plusvalenze = New DataColumn("TR01_Plusvalenze", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTR01_Plusvalenze)
      dcTR01_PluSos = New DataColumn("TR01_PluSos", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTR01_PluSos)
      ' Int16 column, holding -32768 to 32767. A larger number cannot be stored here.
      dcTR01_Tassazione = New DataColumn("TR01_Tassazione", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTR01_Tassazione)
      dcTR02_PluRic = New DataColumn("TR02_PluRic", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTR02_PluRic)
      dcTR02_PluSos = New DataColumn("TR02_PluSos", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTR02_PluSos)
      dcTR02_Tassazione = New DataColumn("TR02_Tassazione", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTR02_Tassazione)
      dcTR02_CodFis = New DataColumn("TR02_CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
      ' The three CodFis columns (TR02, TR05 and TR06) share the same 11-character limit.
      dcTR02_CodFis.MaxLength = 11
      MyBase.Columns.Add(dcTR02_CodFis)
      dcTR03_Plusv = New DataColumn("TR03_Plusv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTR03_Plusv)
      dcTR03_PlusvSos = New DataColumn("TR03_PlusvSos", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTR03_PlusvSos)
      dcTR03_PlusvSep = New DataColumn("TR03_PlusvSep", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTR03_PlusvSep)
      dcTR03_AccDov = New DataColumn("TR03_AccDov", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTR03_AccDov)
      dcTR04_PlusvRat = New DataColumn("TR04_PlusvRat", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTR04_PlusvRat)
      ' The only Decimal column in the table. Its row properties read through GetFieldDec, while
      ' the Int64 columns read through GetFieldlong.
      dcTR04_AliMedia = New DataColumn("TR04_AliMedia", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTR04_AliMedia)
      dcTR04_ImpRat = New DataColumn("TR04_ImpRat", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTR04_ImpRat)
      dcTR04_Rata = New DataColumn("TR04_Rata", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTR04_Rata)
      dcTR05_PluCompl = New DataColumn("TR05_PluCompl", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTR05_PluCompl)
      dcTR05_PatrNetto = New DataColumn("TR05_PatrNetto", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTR05_PatrNetto)
      dcTR05_PluSos = New DataColumn("TR05_PluSos", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTR05_PluSos)
      dcTR05_ImpSos = New DataColumn("TR05_ImpSos", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTR05_ImpSos)
      dcTR05_PluReal = New DataColumn("TR05_PluReal", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTR05_PluReal)
      dcTR05_ImpDov = New DataColumn("TR05_ImpDov", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTR05_ImpDov)
      dcTR05_CodFis = New DataColumn("TR05_CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcTR05_CodFis.MaxLength = 11
      MyBase.Columns.Add(dcTR05_CodFis)
      dcTR06_CodFis = New DataColumn("TR06_CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcTR06_CodFis.MaxLength = 11
      MyBase.Columns.Add(dcTR06_CodFis)
      dcTR06_PluSos = New DataColumn("TR06_PluSos", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTR06_PluSos)
      ' The TR11 group is all text, limited to 20, 60, 3 and 1 characters in that order.
      dcTR11_CodId = New DataColumn("TR11_CodId", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcTR11_CodId.MaxLength = 20
      MyBase.Columns.Add(dcTR11_CodId)
      dcTR11_Denom = New DataColumn("TR11_Denom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcTR11_Denom.MaxLength = 60
      MyBase.Columns.Add(dcTR11_Denom)
      dcTR11_CodEst = New DataColumn("TR11_CodEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcTR11_CodEst.MaxLength = 3
      MyBase.Columns.Add(dcTR11_CodEst)
      dcTR11_AccPrev = New DataColumn("TR11_AccPrev", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcTR11_AccPrev.MaxLength = 1
      MyBase.Columns.Add(dcTR11_AccPrev)
      ' Blocks TR12 to TR20 repeat one shape: a 40-character Descr, two Int64 columns ValAtt and
      ' ValPass, and an Int16 NumMod. Changing one block means changing its fields, its InitVars
      ' lines, its Column properties and its row properties together.
      dcTR12_Descr = New DataColumn("TR12_Descr", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcTR12_Descr.MaxLength = 40
      MyBase.Columns.Add(dcTR12_Descr)
      ' ValAtt and ValPass are Int64 in every block and stay DBNull in a new row until set.
      dcTR12_ValAtt = New DataColumn("TR12_ValAtt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTR12_ValAtt)
      dcTR12_ValPass = New DataColumn("TR12_ValPass", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTR12_ValPass)
      ' NumMod is Int16 in every block, with the same range as the Tassazione columns.
      dcTR12_NumMod = New DataColumn("TR12_NumMod", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTR12_NumMod)
      dcTR13_Descr = New DataColumn("TR13_Descr", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcTR13_Descr.MaxLength = 40
      MyBase.Columns.Add(dcTR13_Descr)
      dcTR13_ValAtt = New DataColumn("TR13_ValAtt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTR13_ValAtt)
      dcTR13_ValPass = New DataColumn("TR13_ValPass", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTR13_ValPass)
      dcTR13_NumMod = New DataColumn("TR13_NumMod", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTR13_NumMod)
      dcTR14_Descr = New DataColumn("TR14_Descr", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcTR14_Descr.MaxLength = 40
      MyBase.Columns.Add(dcTR14_Descr)
      dcTR14_ValAtt = New DataColumn("TR14_ValAtt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTR14_ValAtt)
      dcTR14_ValPass = New DataColumn("TR14_ValPass", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTR14_ValPass)
      dcTR14_NumMod = New DataColumn("TR14_NumMod", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTR14_NumMod)
      dcTR15_Descr = New DataColumn("TR15_Descr", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcTR15_Descr.MaxLength = 40
      MyBase.Columns.Add(dcTR15_Descr)
      dcTR15_ValAtt = New DataColumn("TR15_ValAtt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTR15_ValAtt)
      dcTR15_ValPass = New DataColumn("TR15_ValPass", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTR15_ValPass)
      dcTR15_NumMod = New DataColumn("TR15_NumMod", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTR15_NumMod)
      dcTR16_Descr = New DataColumn("TR16_Descr", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcTR16_Descr.MaxLength = 40
      MyBase.Columns.Add(dcTR16_Descr)
      dcTR16_ValAtt = New DataColumn("TR16_ValAtt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTR16_ValAtt)
      dcTR16_ValPass = New DataColumn("TR16_ValPass", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTR16_ValPass)
      dcTR16_NumMod = New DataColumn("TR16_NumMod", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTR16_NumMod)
      dcTR17_Descr = New DataColumn("TR17_Descr", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcTR17_Descr.MaxLength = 40
      MyBase.Columns.Add(dcTR17_Descr)
      dcTR17_ValAtt = New DataColumn("TR17_ValAtt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTR17_ValAtt)
      dcTR17_ValPass = New DataColumn("TR17_ValPass", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTR17_ValPass)
      dcTR17_NumMod = New DataColumn("TR17_NumMod", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTR17_NumMod)
      dcTR18_Descr = New DataColumn("TR18_Descr", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcTR18_Descr.MaxLength = 40
      MyBase.Columns.Add(dcTR18_Descr)
      dcTR18_ValAtt = New DataColumn("TR18_ValAtt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTR18_ValAtt)
      dcTR18_ValPass = New DataColumn("TR18_ValPass", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTR18_ValPass)
      dcTR18_NumMod = New DataColumn("TR18_NumMod", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTR18_NumMod)
      dcTR19_Descr = New DataColumn("TR19_Descr", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcTR19_Descr.MaxLength = 40
      MyBase.Columns.Add(dcTR19_Descr)
      dcTR19_ValAtt = New DataColumn("TR19_ValAtt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTR19_ValAtt)
      dcTR19_ValPass = New DataColumn("TR19_ValPass", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTR19_ValPass)
      dcTR19_NumMod = New DataColumn("TR19_NumMod", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTR19_NumMod)
      dcTR20_Descr = New DataColumn("TR20_Descr", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcTR20_Descr.MaxLength = 40
      MyBase.Columns.Add(dcTR20_Descr)
      dcTR20_ValAtt = New DataColumn("TR20_ValAtt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTR20_ValAtt)
      dcTR20_ValPass = New DataColumn("TR20_ValPass", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTR20_ValPass)
      dcTR20_NumMod = New DataColumn("TR20_NumMod", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTR20_NumMod)
      ' TR00_StabOrg is created after the TR20 block, although its prefix sorts first. Column
      ' position affects index-based access and the element order of XML output, so moving this
      ' column changes both.
      dcTR00_StabOrg = New DataColumn("TR00_StabOrg", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcTR00_StabOrg.MaxLength = 1
      MyBase.Columns.Add(dcTR00_StabOrg)
      ' Sys_Identity is filled automatically. AllowDBNull False means a row can never hold DBNull
      ' in it. It is not part of the primary key, so it does not prevent two rows from sharing the
      ' same five key values.
      dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      dcSys_Identity.AllowDBNull = False
      ' With seed 1 and step 1, three rows created in turn receive 1, 2 and 3. The count is kept
      ' per table instance.
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1
      MyBase.Columns.Add(dcSys_Identity)
      ' Sys_ProcessId and Sys_UserNumber have no default. Once the constraint below makes them key
      ' columns they refuse DBNull, so both must be set before the row is added.
      dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcSys_ProcessId)
      dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcSys_UserNumber)
      ' A UniqueConstraint with isPrimaryKey True makes these five columns the table's primary
      ' key, in this order: ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber.
      ' All five then refuse DBNull. A row whose five values equal an existing row's raises a
      ' ConstraintException while constraints are enforced. FindByKey relies on both this key and
      ' this column order.
      MyBase.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_240", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcChiaveMov, dcSys_ProcessId, dcSys_UserNumber}, True))
    End Sub

    ''' <summary>
    ''' Each column accessor returns its cached field as it stands. These are Nothing until
    ''' InitClass or InitVars has assigned them. The row class reaches every column through these
    ''' properties.
    ''' </summary>
    Public ReadOnly Property FLAGColumn() As DataColumn
      Get
        Return dcFLAG
      End Get
    End Property

    ''' <summary>
    ''' The ChiavePadre, ChiaveCustom and ChiaveMov accessors return the same DataColumn objects
    ''' that form the first three parts of the primary key.
    ''' </summary>
    Public ReadOnly Property ChiavePadreColumn() As DataColumn
      Get
        Return dcChiavePadre
      End Get
    End Property

    Public ReadOnly Property ChiaveCustomColumn() As DataColumn
      Get
        Return dcChiaveCustom
      End Get
    End Property

    Public ReadOnly Property ChiaveMovColumn() As DataColumn
      Get
        Return dcChiaveMov
      End Get
    End Property

    ''' <summary>
    ''' The TR accessors from here to TR20 follow column order. Each returns the field that
    ''' InitClass or InitVars assigned for that column.
    ''' </summary>
    Public ReadOnly Property TR01_PlusvalenzeColumn() As DataColumn
      Get
        Return dcTR01_Plusvalenze
      End Get
    End Property

    Public ReadOnly Property TR01_PluSosColumn() As DataColumn
      Get
        Return dcTR01_PluSos
      End Get
    End Property

    Public ReadOnly Property TR01_TassazioneColumn() As DataColumn
      Get
        Return dcTR01_Tassazione
      End Get
    End Property

    Public ReadOnly Property TR02_PluRicColumn() As DataColumn
      Get
        Return dcTR02_PluRic
      End Get
    End Property

    Public ReadOnly Property TR02_PluSosColumn() As DataColumn
      Get
        Return dcTR02_PluSos
      End Get
    End Property

    Public ReadOnly Property TR02_TassazioneColumn() As DataColumn
      Get
        Return dcTR02_Tassazione
      End Get
    End Property

    Public ReadOnly Property TR02_CodFisColumn() As DataColumn
      Get
        Return dcTR02_CodFis
      End Get
    End Property

    Public ReadOnly Property TR03_PlusvColumn() As DataColumn
      Get
        Return dcTR03_Plusv
      End Get
    End Property

    Public ReadOnly Property TR03_PlusvSosColumn() As DataColumn
      Get
        Return dcTR03_PlusvSos
      End Get
    End Property

    Public ReadOnly Property TR03_PlusvSepColumn() As DataColumn
      Get
        Return dcTR03_PlusvSep
      End Get
    End Property

    Public ReadOnly Property TR03_AccDovColumn() As DataColumn
      Get
        Return dcTR03_AccDov
      End Get
    End Property

    Public ReadOnly Property TR04_PlusvRatColumn() As DataColumn
      Get
        Return dcTR04_PlusvRat
      End Get
    End Property

    ''' <summary>
    ''' Returns the Decimal column, the one column whose cells are read through GetFieldDec.
    ''' </summary>
    Public ReadOnly Property TR04_AliMediaColumn() As DataColumn
      Get
        Return dcTR04_AliMedia
      End Get
    End Property

    Public ReadOnly Property TR04_ImpRatColumn() As DataColumn
      Get
        Return dcTR04_ImpRat
      End Get
    End Property

    Public ReadOnly Property TR04_RataColumn() As DataColumn
      Get
        Return dcTR04_Rata
      End Get
    End Property

    Public ReadOnly Property TR05_PluComplColumn() As DataColumn
      Get
        Return dcTR05_PluCompl
      End Get
    End Property

    Public ReadOnly Property TR05_PatrNettoColumn() As DataColumn
      Get
        Return dcTR05_PatrNetto
      End Get
    End Property

    Public ReadOnly Property TR05_PluSosColumn() As DataColumn
      Get
        Return dcTR05_PluSos
      End Get
    End Property

    Public ReadOnly Property TR05_ImpSosColumn() As DataColumn
      Get
        Return dcTR05_ImpSos
      End Get
    End Property

    Public ReadOnly Property TR05_PluRealColumn() As DataColumn
      Get
        Return dcTR05_PluReal
      End Get
    End Property

    Public ReadOnly Property TR05_ImpDovColumn() As DataColumn
      Get
        Return dcTR05_ImpDov
      End Get
    End Property

    Public ReadOnly Property TR05_CodFisColumn() As DataColumn
      Get
        Return dcTR05_CodFis
      End Get
    End Property

    Public ReadOnly Property TR06_CodFisColumn() As DataColumn
      Get
        Return dcTR06_CodFis
      End Get
    End Property

    Public ReadOnly Property TR06_PluSosColumn() As DataColumn
      Get
        Return dcTR06_PluSos
      End Get
    End Property

    ''' <summary>
    ''' The TR11 accessors return text columns whose MaxLength values, 20, 60, 3 and 1, can be read
    ''' from the returned objects.
    ''' </summary>
    Public ReadOnly Property TR11_CodIdColumn() As DataColumn
      Get
        Return dcTR11_CodId
      End Get
    End Property

    Public ReadOnly Property TR11_DenomColumn() As DataColumn
      Get
        Return dcTR11_Denom
      End Get
    End Property

    Public ReadOnly Property TR11_CodEstColumn() As DataColumn
      Get
        Return dcTR11_CodEst
      End Get
    End Property

    Public ReadOnly Property TR11_AccPrevColumn() As DataColumn
      Get
        Return dcTR11_AccPrev
      End Get
    End Property

    ''' <summary>
    ''' Each of the TR12 to TR20 blocks exposes four accessors in the same order: Descr, ValAtt,
    ''' ValPass and NumMod.
    ''' </summary>
    Public ReadOnly Property TR12_DescrColumn() As DataColumn
      Get
        Return dcTR12_Descr
      End Get
    End Property

    Public ReadOnly Property TR12_ValAttColumn() As DataColumn
      Get
        Return dcTR12_ValAtt
      End Get
    End Property

    Public ReadOnly Property TR12_ValPassColumn() As DataColumn
      Get
        Return dcTR12_ValPass
      End Get
    End Property

    Public ReadOnly Property TR12_NumModColumn() As DataColumn
      Get
        Return dcTR12_NumMod
      End Get
    End Property

    Public ReadOnly Property TR13_DescrColumn() As DataColumn
      Get
        Return dcTR13_Descr
      End Get
    End Property

    Public ReadOnly Property TR13_ValAttColumn() As DataColumn
      Get
        Return dcTR13_ValAtt
      End Get
    End Property

    Public ReadOnly Property TR13_ValPassColumn() As DataColumn
      Get
        Return dcTR13_ValPass
      End Get
    End Property

    Public ReadOnly Property TR13_NumModColumn() As DataColumn
      Get
        Return dcTR13_NumMod
      End Get
    End Property

    Public ReadOnly Property TR14_DescrColumn() As DataColumn
      Get
        Return dcTR14_Descr
      End Get
    End Property

    Public ReadOnly Property TR14_ValAttColumn() As DataColumn
      Get
        Return dcTR14_ValAtt
      End Get
    End Property

    Public ReadOnly Property TR14_ValPassColumn() As DataColumn
      Get
        Return dcTR14_ValPass
      End Get
    End Property

    Public ReadOnly Property TR14_NumModColumn() As DataColumn
      Get
        Return dcTR14_NumMod
      End Get
    End Property

    Public ReadOnly Property TR15_DescrColumn() As DataColumn
      Get
        Return dcTR15_Descr
      End Get
    End Property

    Public ReadOnly Property TR15_ValAttColumn() As DataColumn
      Get
        Return dcTR15_ValAtt
      End Get
    End Property

    Public ReadOnly Property TR15_ValPassColumn() As DataColumn
      Get
        Return dcTR15_ValPass
      End Get
    End Property

    Public ReadOnly Property TR15_NumModColumn() As DataColumn
      Get
        Return dcTR15_NumMod
      End Get
    End Property

    Public ReadOnly Property TR16_DescrColumn() As DataColumn
      Get
        Return dcTR16_Descr
      End Get
    End Property

    Public ReadOnly Property TR16_ValAttColumn() As DataColumn
      Get
        Return dcTR16_ValAtt
      End Get
    End Property

    Public ReadOnly Property TR16_ValPassColumn() As DataColumn
      Get
        Return dcTR16_ValPass
      End Get
    End Property

    Public ReadOnly Property TR16_NumModColumn() As DataColumn
      Get
        Return dcTR16_NumMod
      End Get
    End Property

    Public ReadOnly Property TR17_DescrColumn() As DataColumn
      Get
        Return dcTR17_Descr
      End Get
    End Property

    Public ReadOnly Property TR17_ValAttColumn() As DataColumn
      Get
        Return dcTR17_ValAtt
      End Get
    End Property

    Public ReadOnly Property TR17_ValPassColumn() As DataColumn
      Get
        Return dcTR17_ValPass
      End Get
    End Property

    Public ReadOnly Property TR17_NumModColumn() As DataColumn
      Get
        Return dcTR17_NumMod
      End Get
    End Property

    Public ReadOnly Property TR18_DescrColumn() As DataColumn
      Get
        Return dcTR18_Descr
      End Get
    End Property

    Public ReadOnly Property TR18_ValAttColumn() As DataColumn
      Get
        Return dcTR18_ValAtt
      End Get
    End Property

    Public ReadOnly Property TR18_ValPassColumn() As DataColumn
      Get
        Return dcTR18_ValPass
      End Get
    End Property

    Public ReadOnly Property TR18_NumModColumn() As DataColumn
      Get
        Return dcTR18_NumMod
      End Get
    End Property

    Public ReadOnly Property TR19_DescrColumn() As DataColumn
      Get
        Return dcTR19_Descr
      End Get
    End Property

    Public ReadOnly Property TR19_ValAttColumn() As DataColumn
      Get
        Return dcTR19_ValAtt
      End Get
    End Property

    Public ReadOnly Property TR19_ValPassColumn() As DataColumn
      Get
        Return dcTR19_ValPass
      End Get
    End Property

    Public ReadOnly Property TR19_NumModColumn() As DataColumn
      Get
        Return dcTR19_NumMod
      End Get
    End Property

    Public ReadOnly Property TR20_DescrColumn() As DataColumn
      Get
        Return dcTR20_Descr
      End Get
    End Property

    Public ReadOnly Property TR20_ValAttColumn() As DataColumn
      Get
        Return dcTR20_ValAtt
      End Get
    End Property

    Public ReadOnly Property TR20_ValPassColumn() As DataColumn
      Get
        Return dcTR20_ValPass
      End Get
    End Property

    Public ReadOnly Property TR20_NumModColumn() As DataColumn
      Get
        Return dcTR20_NumMod
      End Get
    End Property

    ''' <summary>
    ''' Returns the single-character TR00_StabOrg column, created after the TR20 block.
    ''' </summary>
    Public ReadOnly Property TR00_StabOrgColumn() As DataColumn
      Get
        Return dcTR00_StabOrg
      End Get
    End Property

    ''' <summary>
    ''' Exposes the auto-increment column. Its AutoIncrementSeed and AutoIncrementStep can be read
    ''' or changed through this property.
    ''' </summary>
    Public ReadOnly Property Sys_IdentityColumn() As DataColumn
      Get
        Return dcSys_Identity
      End Get
    End Property

    ''' <summary>
    ''' Sys_ProcessIdColumn and Sys_UserNumberColumn return the last two of the five primary key
    ''' columns.
    ''' </summary>
    Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
      Get
        Return dcSys_ProcessId
      End Get
    End Property

    Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
      Get
        Return dcSys_UserNumber
      End Get
    End Property

    ''' <summary>
    ''' Overloads hides any base Count with the plain row count. A row taken out through
    ''' Remove_740_240Row no longer counts. A row marked Deleted by DataRow.Delete still counts
    ''' until changes are accepted.
    ''' </summary>
    Public Overloads ReadOnly Property Count() As Integer
      Get
        Return Me.Rows.Count
      End Get
    End Property

    ''' <summary>
    ''' Default indexer that returns the row at a zero-based position as the typed row. An index
    ''' outside 0 to Count-1 makes Rows throw.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal index As Integer) As _740_240Row
      Get
        ' The cast holds because NewRowFromBuilder makes every row of this table a _740_240Row.
        Return CType(Me.Rows(index),_740_240Row)
      End Get
    End Property

    ''' <summary>
    ''' Copies the table's schema without its rows.
    ''' </summary>
    Public Overrides Function Clone() As DataTable
      ' The base Clone creates the new table as an instance of this class, which makes the cast
      ' valid.
      Dim cln As _740_240DataTable = CType(MyBase.Clone, _740_240DataTable)
      ' Rebinds the clone's column fields by name to the columns the clone actually holds. Typed
      ' access on the clone then reads its own columns, not ones left over from its constructor.
      cln.InitVars()
      Return cln
    End Function

    ''' <summary>
    ''' Creates a row with this table's schema but does not attach it. It is not in Rows and is not
    ''' checked against the key until Add_740_240Row.
    ''' </summary>
    Public Function New_740_240Row() As _740_240Row
      ' NewRow calls NewRowFromBuilder below, so the object it returns is always the typed row.
      Return CType(Me.NewRow,_740_240Row)
    End Function

    ''' <summary>
    ''' Rows.Remove takes the row out at once instead of marking it Deleted. No deleted row remains
    ''' for change tracking to report.
    ''' </summary>
    Public Sub Remove_740_240Row(ByVal row As _740_240Row)
      Me.Rows.Remove(row)
    End Sub

    ''' <summary>
    ''' Attaches a row built by New_740_240Row. All five key columns must be set first. DBNull in
    ''' any of them, or a key equal to an existing row's, makes Rows.Add throw and leaves the row
    ''' detached.
    ''' </summary>
    Public Sub Add_740_240Row(ByVal row As _740_240Row)
      Me.Rows.Add(row)
    End Sub

    ''' <summary>
    ''' Enumerates Rows directly, so For Each over the table yields each _740_240Row typed as
    ''' Object.
    ''' </summary>
    Public Overloads Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return Me.Rows.GetEnumerator
    End Function

    ''' <summary>
    ''' Row factory that DataTable calls whenever it needs a new row object, including for NewRow
    ''' and when data is loaded. This is what makes every row of the table a _740_240Row.
    ''' </summary>
    Protected Overloads Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New _740_240Row(builder)
    End Function

    ''' <summary>
    ''' Reports the typed row class to DataTable, which uses it when it creates arrays of rows, such
    ''' as the result of Select.
    ''' </summary>
    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_740_240Row)
    End Function

    ''' <summary>
    ''' Finds one row by its full primary key, with the values passed in the constraint's column
    ''' order. For example, FindByKey("A001", "X01", "M001", 7, 2) returns the row whose
    ''' ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId and Sys_UserNumber equal those five
    ''' values, or Nothing if there is none. The same values in another order simply fail to match.
    ''' </summary>
    Public Overloads Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _740_240Row
      ' Rows.Find needs a primary key. A table built by the second constructor has one only if the
      ' merged schema supplied it; otherwise this throws MissingPrimaryKeyException.
      Return CType(Me.Rows.Find(New Object(){ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}),_740_240Row)
    End Function
  End Class

  ''' <summary>
  ''' Typed row class. Each property reads or writes one cell through the base-class helpers,
  ''' passing the current cell value and the column name. Int64 and Decimal columns also get a
  ''' read-only overload that passes an extra bolNegative flag to the same helper. Text, Int16 and
  ''' Int32 columns have no such overload.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _740_240Row
    Inherits DataRowBase

    ''' <summary>
    ''' The owning table, cached once when the row is created. Every property goes through it to
    ''' reach the column objects.
    ''' </summary>
    Private dt740_240 As _740_240DataTable

    ''' <summary>
    ''' Only DataTable creates rows, through NewRowFromBuilder. The builder ties the row to its
    ''' table, so Me.Table is already set when the cast below runs.
    ''' </summary>
    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      ' The reference is fixed for the row's lifetime. If InitVars later rebinds the table's
      ' column fields, this row picks up the new column objects on its next access.
      dt740_240 = CType(Me.Table,_740_240DataTable)
    End Sub

    Public Property FLAG() As String
      Get
        ' Me(column) reads the cell's current value, which may be DBNull, and GetFieldString
        ' receives it with the column's name. On a row marked Deleted, this read throws
        ' DeletedRowInaccessibleException before the helper is reached.
        Return MyBase.GetFieldString(Me(dt740_240.FLAGColumn), dt740_240.FLAGColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        ' SetField receives the current cell, the new value and the column name. Any MaxLength
        ' limit, such as FLAG's single character, is enforced by the column when a value is stored
        ' in it.
        MyBase.SetField(Me(dt740_240.FLAGColumn), Value, dt740_240.FLAGColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' First key part. Once the row is attached, a stored value that makes all five key columns
    ''' equal another row's raises a ConstraintException.
    ''' </summary>
    Public Property ChiavePadre() As String
      Get
        Return MyBase.GetFieldString(Me(dt740_240.ChiavePadreColumn), dt740_240.ChiavePadreColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(dt740_240.ChiavePadreColumn), Value, dt740_240.ChiavePadreColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Second key part, limited by its column to 3 characters where the other two text key parts
    ''' allow 4.
    ''' </summary>
    Public Property ChiaveCustom() As String
      Get
        Return MyBase.GetFieldString(Me(dt740_240.ChiaveCustomColumn), dt740_240.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(dt740_240.ChiaveCustomColumn), Value, dt740_240.ChiaveCustomColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Third key part, passed to FindByKey as the third argument.
    ''' </summary>
    Public Property ChiaveMov() As String
      Get
        Return MyBase.GetFieldString(Me(dt740_240.ChiaveMovColumn), dt740_240.ChiaveMovColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(dt740_240.ChiaveMovColumn), Value, dt740_240.ChiaveMovColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Int64 properties read through GetFieldlong. The form without parameters can be read and
    ''' written. The overload that follows is read-only and differs only in passing bolNegative on.
    ''' </summary>
    Public Property TR01_Plusvalenze() As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR01_PlusvalenzeColumn), dt740_240.TR01_PlusvalenzeColumn.ColumnName)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(Me(dt740_240.TR01_PlusvalenzeColumn), Value, dt740_240.TR01_PlusvalenzeColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Read-only overload: the same cell and column name as the property above, plus bolNegative
    ''' forwarded unchanged to GetFieldlong.
    ''' </summary>
    Public ReadOnly Property TR01_Plusvalenze( ByVal  bolNegative As Boolean ) As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR01_PlusvalenzeColumn),dt740_240.TR01_PlusvalenzeColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property TR01_PluSos() As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR01_PluSosColumn), dt740_240.TR01_PluSosColumn.ColumnName)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(Me(dt740_240.TR01_PluSosColumn), Value, dt740_240.TR01_PluSosColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property TR01_PluSos( ByVal  bolNegative As Boolean ) As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR01_PluSosColumn),dt740_240.TR01_PluSosColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Int16 properties read through GetFieldShort and have no bolNegative overload.
    ''' </summary>
    Public Property TR01_Tassazione() As Int16
      Get
        Return MyBase.GetFieldShort(Me(dt740_240.TR01_TassazioneColumn), dt740_240.TR01_TassazioneColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        MyBase.SetField(Me(dt740_240.TR01_TassazioneColumn), Value, dt740_240.TR01_TassazioneColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The TR02 Int64 members follow the same pair pattern: a read-write property and a read-only
    ''' bolNegative overload.
    ''' </summary>
    Public Property TR02_PluRic() As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR02_PluRicColumn), dt740_240.TR02_PluRicColumn.ColumnName)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(Me(dt740_240.TR02_PluRicColumn), Value, dt740_240.TR02_PluRicColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property TR02_PluRic( ByVal  bolNegative As Boolean ) As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR02_PluRicColumn),dt740_240.TR02_PluRicColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property TR02_PluSos() As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR02_PluSosColumn), dt740_240.TR02_PluSosColumn.ColumnName)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(Me(dt740_240.TR02_PluSosColumn), Value, dt740_240.TR02_PluSosColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property TR02_PluSos( ByVal  bolNegative As Boolean ) As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR02_PluSosColumn),dt740_240.TR02_PluSosColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property TR02_Tassazione() As Int16
      Get
        Return MyBase.GetFieldShort(Me(dt740_240.TR02_TassazioneColumn), dt740_240.TR02_TassazioneColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        MyBase.SetField(Me(dt740_240.TR02_TassazioneColumn), Value, dt740_240.TR02_TassazioneColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Text property limited to 11 characters by its column. Text columns get no bolNegative
    ''' overload.
    ''' </summary>
    Public Property TR02_CodFis() As String
      Get
        Return MyBase.GetFieldString(Me(dt740_240.TR02_CodFisColumn), dt740_240.TR02_CodFisColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(dt740_240.TR02_CodFisColumn), Value, dt740_240.TR02_CodFisColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' All four TR03 members are Int64, so each comes as a read-write property plus a bolNegative
    ''' overload.
    ''' </summary>
    Public Property TR03_Plusv() As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR03_PlusvColumn), dt740_240.TR03_PlusvColumn.ColumnName)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(Me(dt740_240.TR03_PlusvColumn), Value, dt740_240.TR03_PlusvColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property TR03_Plusv( ByVal  bolNegative As Boolean ) As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR03_PlusvColumn),dt740_240.TR03_PlusvColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property TR03_PlusvSos() As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR03_PlusvSosColumn), dt740_240.TR03_PlusvSosColumn.ColumnName)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(Me(dt740_240.TR03_PlusvSosColumn), Value, dt740_240.TR03_PlusvSosColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property TR03_PlusvSos( ByVal  bolNegative As Boolean ) As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR03_PlusvSosColumn),dt740_240.TR03_PlusvSosColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property TR03_PlusvSep() As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR03_PlusvSepColumn), dt740_240.TR03_PlusvSepColumn.ColumnName)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(Me(dt740_240.TR03_PlusvSepColumn), Value, dt740_240.TR03_PlusvSepColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property TR03_PlusvSep( ByVal  bolNegative As Boolean ) As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR03_PlusvSepColumn),dt740_240.TR03_PlusvSepColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property TR03_AccDov() As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR03_AccDovColumn), dt740_240.TR03_AccDovColumn.ColumnName)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(Me(dt740_240.TR03_AccDovColumn), Value, dt740_240.TR03_AccDovColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property TR03_AccDov( ByVal  bolNegative As Boolean ) As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR03_AccDovColumn),dt740_240.TR03_AccDovColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' The TR04 group mixes types: three Int64 members read through GetFieldlong and one Decimal
    ''' member read through GetFieldDec.
    ''' </summary>
    Public Property TR04_PlusvRat() As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR04_PlusvRatColumn), dt740_240.TR04_PlusvRatColumn.ColumnName)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(Me(dt740_240.TR04_PlusvRatColumn), Value, dt740_240.TR04_PlusvRatColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property TR04_PlusvRat( ByVal  bolNegative As Boolean ) As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR04_PlusvRatColumn),dt740_240.TR04_PlusvRatColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Decimal property read through GetFieldDec. It is the only non-integer numeric column in the
    ''' row.
    ''' </summary>
    Public Property TR04_AliMedia() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(dt740_240.TR04_AliMediaColumn), dt740_240.TR04_AliMediaColumn.ColumnName)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(Me(dt740_240.TR04_AliMediaColumn), Value, dt740_240.TR04_AliMediaColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Decimal version of the bolNegative overloads, passing the flag to GetFieldDec instead of
    ''' GetFieldlong.
    ''' </summary>
    Public ReadOnly Property TR04_AliMedia( ByVal  bolNegative As Boolean ) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(dt740_240.TR04_AliMediaColumn),dt740_240.TR04_AliMediaColumn.ColumnName,  bolNegative)
      End Get
    End Property

    Public Property TR04_ImpRat() As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR04_ImpRatColumn), dt740_240.TR04_ImpRatColumn.ColumnName)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(Me(dt740_240.TR04_ImpRatColumn), Value, dt740_240.TR04_ImpRatColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property TR04_ImpRat( ByVal  bolNegative As Boolean ) As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR04_ImpRatColumn),dt740_240.TR04_ImpRatColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property TR04_Rata() As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR04_RataColumn), dt740_240.TR04_RataColumn.ColumnName)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(Me(dt740_240.TR04_RataColumn), Value, dt740_240.TR04_RataColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property TR04_Rata( ByVal  bolNegative As Boolean ) As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR04_RataColumn),dt740_240.TR04_RataColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' TR05 has six Int64 members, each with a bolNegative overload, followed by one text member.
    ''' </summary>
    Public Property TR05_PluCompl() As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR05_PluComplColumn), dt740_240.TR05_PluComplColumn.ColumnName)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(Me(dt740_240.TR05_PluComplColumn), Value, dt740_240.TR05_PluComplColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property TR05_PluCompl( ByVal  bolNegative As Boolean ) As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR05_PluComplColumn),dt740_240.TR05_PluComplColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property TR05_PatrNetto() As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR05_PatrNettoColumn), dt740_240.TR05_PatrNettoColumn.ColumnName)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(Me(dt740_240.TR05_PatrNettoColumn), Value, dt740_240.TR05_PatrNettoColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property TR05_PatrNetto( ByVal  bolNegative As Boolean ) As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR05_PatrNettoColumn),dt740_240.TR05_PatrNettoColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property TR05_PluSos() As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR05_PluSosColumn), dt740_240.TR05_PluSosColumn.ColumnName)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(Me(dt740_240.TR05_PluSosColumn), Value, dt740_240.TR05_PluSosColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property TR05_PluSos( ByVal  bolNegative As Boolean ) As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR05_PluSosColumn),dt740_240.TR05_PluSosColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property TR05_ImpSos() As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR05_ImpSosColumn), dt740_240.TR05_ImpSosColumn.ColumnName)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(Me(dt740_240.TR05_ImpSosColumn), Value, dt740_240.TR05_ImpSosColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property TR05_ImpSos( ByVal  bolNegative As Boolean ) As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR05_ImpSosColumn),dt740_240.TR05_ImpSosColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property TR05_PluReal() As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR05_PluRealColumn), dt740_240.TR05_PluRealColumn.ColumnName)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(Me(dt740_240.TR05_PluRealColumn), Value, dt740_240.TR05_PluRealColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property TR05_PluReal( ByVal  bolNegative As Boolean ) As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR05_PluRealColumn),dt740_240.TR05_PluRealColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property TR05_ImpDov() As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR05_ImpDovColumn), dt740_240.TR05_ImpDovColumn.ColumnName)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(Me(dt740_240.TR05_ImpDovColumn), Value, dt740_240.TR05_ImpDovColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property TR05_ImpDov( ByVal  bolNegative As Boolean ) As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR05_ImpDovColumn),dt740_240.TR05_ImpDovColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' TR05_CodFis and TR06_CodFis are 11-character text columns among Int64 members. Unlike their
    ''' neighbours, they have no bolNegative overload.
    ''' </summary>
    Public Property TR05_CodFis() As String
      Get
        Return MyBase.GetFieldString(Me(dt740_240.TR05_CodFisColumn), dt740_240.TR05_CodFisColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(dt740_240.TR05_CodFisColumn), Value, dt740_240.TR05_CodFisColumn.ColumnName)
      End Set
    End Property

    Public Property TR06_CodFis() As String
      Get
        Return MyBase.GetFieldString(Me(dt740_240.TR06_CodFisColumn), dt740_240.TR06_CodFisColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(dt740_240.TR06_CodFisColumn), Value, dt740_240.TR06_CodFisColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The only numeric TR06 member, read through GetFieldlong with a bolNegative overload like the
    ''' other Int64 columns.
    ''' </summary>
    Public Property TR06_PluSos() As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR06_PluSosColumn), dt740_240.TR06_PluSosColumn.ColumnName)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(Me(dt740_240.TR06_PluSosColumn), Value, dt740_240.TR06_PluSosColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property TR06_PluSos( ByVal  bolNegative As Boolean ) As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR06_PluSosColumn),dt740_240.TR06_PluSosColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Every TR11 member is text, so none of them has a bolNegative overload.
    ''' </summary>
    Public Property TR11_CodId() As String
      Get
        Return MyBase.GetFieldString(Me(dt740_240.TR11_CodIdColumn), dt740_240.TR11_CodIdColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(dt740_240.TR11_CodIdColumn), Value, dt740_240.TR11_CodIdColumn.ColumnName)
      End Set
    End Property

    Public Property TR11_Denom() As String
      Get
        Return MyBase.GetFieldString(Me(dt740_240.TR11_DenomColumn), dt740_240.TR11_DenomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(dt740_240.TR11_DenomColumn), Value, dt740_240.TR11_DenomColumn.ColumnName)
      End Set
    End Property

    Public Property TR11_CodEst() As String
      Get
        Return MyBase.GetFieldString(Me(dt740_240.TR11_CodEstColumn), dt740_240.TR11_CodEstColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(dt740_240.TR11_CodEstColumn), Value, dt740_240.TR11_CodEstColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Single-character text column. Its MaxLength of 1 rejects longer values once they are stored.
    ''' </summary>
    Public Property TR11_AccPrev() As String
      Get
        Return MyBase.GetFieldString(Me(dt740_240.TR11_AccPrevColumn), dt740_240.TR11_AccPrevColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(dt740_240.TR11_AccPrevColumn), Value, dt740_240.TR11_AccPrevColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Each block from TR12 to TR20 has the same property set: Descr (text), ValAtt and ValPass
    ''' (Int64, each with a bolNegative overload) and NumMod (Int16, without one).
    ''' </summary>
    Public Property TR12_Descr() As String
      Get
        Return MyBase.GetFieldString(Me(dt740_240.TR12_DescrColumn), dt740_240.TR12_DescrColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(dt740_240.TR12_DescrColumn), Value, dt740_240.TR12_DescrColumn.ColumnName)
      End Set
    End Property

    Public Property TR12_ValAtt() As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR12_ValAttColumn), dt740_240.TR12_ValAttColumn.ColumnName)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(Me(dt740_240.TR12_ValAttColumn), Value, dt740_240.TR12_ValAttColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property TR12_ValAtt( ByVal  bolNegative As Boolean ) As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR12_ValAttColumn),dt740_240.TR12_ValAttColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property TR12_ValPass() As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR12_ValPassColumn), dt740_240.TR12_ValPassColumn.ColumnName)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(Me(dt740_240.TR12_ValPassColumn), Value, dt740_240.TR12_ValPassColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property TR12_ValPass( ByVal  bolNegative As Boolean ) As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR12_ValPassColumn),dt740_240.TR12_ValPassColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' NumMod values are Int16, read through GetFieldShort.
    ''' </summary>
    Public Property TR12_NumMod() As Int16
      Get
        Return MyBase.GetFieldShort(Me(dt740_240.TR12_NumModColumn), dt740_240.TR12_NumModColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        MyBase.SetField(Me(dt740_240.TR12_NumModColumn), Value, dt740_240.TR12_NumModColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The TR13 members mirror TR12: the same helpers, the same types and the same 40-character
    ''' limit on Descr.
    ''' </summary>
    Public Property TR13_Descr() As String
      Get
        Return MyBase.GetFieldString(Me(dt740_240.TR13_DescrColumn), dt740_240.TR13_DescrColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(dt740_240.TR13_DescrColumn), Value, dt740_240.TR13_DescrColumn.ColumnName)
      End Set
    End Property

    Public Property TR13_ValAtt() As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR13_ValAttColumn), dt740_240.TR13_ValAttColumn.ColumnName)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(Me(dt740_240.TR13_ValAttColumn), Value, dt740_240.TR13_ValAttColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property TR13_ValAtt( ByVal  bolNegative As Boolean ) As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR13_ValAttColumn),dt740_240.TR13_ValAttColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property TR13_ValPass() As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR13_ValPassColumn), dt740_240.TR13_ValPassColumn.ColumnName)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(Me(dt740_240.TR13_ValPassColumn), Value, dt740_240.TR13_ValPassColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property TR13_ValPass( ByVal  bolNegative As Boolean ) As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR13_ValPassColumn),dt740_240.TR13_ValPassColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property TR13_NumMod() As Int16
      Get
        Return MyBase.GetFieldShort(Me(dt740_240.TR13_NumModColumn), dt740_240.TR13_NumModColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        MyBase.SetField(Me(dt740_240.TR13_NumModColumn), Value, dt740_240.TR13_NumModColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' TR14 members follow the shared block shape. Only the column names differ.
    ''' </summary>
    Public Property TR14_Descr() As String
      Get
        Return MyBase.GetFieldString(Me(dt740_240.TR14_DescrColumn), dt740_240.TR14_DescrColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(dt740_240.TR14_DescrColumn), Value, dt740_240.TR14_DescrColumn.ColumnName)
      End Set
    End Property

    Public Property TR14_ValAtt() As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR14_ValAttColumn), dt740_240.TR14_ValAttColumn.ColumnName)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(Me(dt740_240.TR14_ValAttColumn), Value, dt740_240.TR14_ValAttColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property TR14_ValAtt( ByVal  bolNegative As Boolean ) As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR14_ValAttColumn),dt740_240.TR14_ValAttColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property TR14_ValPass() As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR14_ValPassColumn), dt740_240.TR14_ValPassColumn.ColumnName)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(Me(dt740_240.TR14_ValPassColumn), Value, dt740_240.TR14_ValPassColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property TR14_ValPass( ByVal  bolNegative As Boolean ) As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR14_ValPassColumn),dt740_240.TR14_ValPassColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property TR14_NumMod() As Int16
      Get
        Return MyBase.GetFieldShort(Me(dt740_240.TR14_NumModColumn), dt740_240.TR14_NumModColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        MyBase.SetField(Me(dt740_240.TR14_NumModColumn), Value, dt740_240.TR14_NumModColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' TR15 members follow the shared block shape and read their columns through the TR15 Column
    ''' accessors.
    ''' </summary>
    Public Property TR15_Descr() As String
      Get
        Return MyBase.GetFieldString(Me(dt740_240.TR15_DescrColumn), dt740_240.TR15_DescrColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(dt740_240.TR15_DescrColumn), Value, dt740_240.TR15_DescrColumn.ColumnName)
      End Set
    End Property

    Public Property TR15_ValAtt() As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR15_ValAttColumn), dt740_240.TR15_ValAttColumn.ColumnName)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(Me(dt740_240.TR15_ValAttColumn), Value, dt740_240.TR15_ValAttColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property TR15_ValAtt( ByVal  bolNegative As Boolean ) As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR15_ValAttColumn),dt740_240.TR15_ValAttColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property TR15_ValPass() As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR15_ValPassColumn), dt740_240.TR15_ValPassColumn.ColumnName)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(Me(dt740_240.TR15_ValPassColumn), Value, dt740_240.TR15_ValPassColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property TR15_ValPass( ByVal  bolNegative As Boolean ) As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR15_ValPassColumn),dt740_240.TR15_ValPassColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property TR15_NumMod() As Int16
      Get
        Return MyBase.GetFieldShort(Me(dt740_240.TR15_NumModColumn), dt740_240.TR15_NumModColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        MyBase.SetField(Me(dt740_240.TR15_NumModColumn), Value, dt740_240.TR15_NumModColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' TR16 members follow the shared block shape. Each getter uses the cached table to reach its
    ''' TR16 column.
    ''' </summary>
    Public Property TR16_Descr() As String
      Get
        Return MyBase.GetFieldString(Me(dt740_240.TR16_DescrColumn), dt740_240.TR16_DescrColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(dt740_240.TR16_DescrColumn), Value, dt740_240.TR16_DescrColumn.ColumnName)
      End Set
    End Property

    Public Property TR16_ValAtt() As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR16_ValAttColumn), dt740_240.TR16_ValAttColumn.ColumnName)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(Me(dt740_240.TR16_ValAttColumn), Value, dt740_240.TR16_ValAttColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property TR16_ValAtt( ByVal  bolNegative As Boolean ) As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR16_ValAttColumn),dt740_240.TR16_ValAttColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property TR16_ValPass() As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR16_ValPassColumn), dt740_240.TR16_ValPassColumn.ColumnName)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(Me(dt740_240.TR16_ValPassColumn), Value, dt740_240.TR16_ValPassColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property TR16_ValPass( ByVal  bolNegative As Boolean ) As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR16_ValPassColumn),dt740_240.TR16_ValPassColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property TR16_NumMod() As Int16
      Get
        Return MyBase.GetFieldShort(Me(dt740_240.TR16_NumModColumn), dt740_240.TR16_NumModColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        MyBase.SetField(Me(dt740_240.TR16_NumModColumn), Value, dt740_240.TR16_NumModColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' TR17 members follow the shared block shape with the same helper per type.
    ''' </summary>
    Public Property TR17_Descr() As String
      Get
        Return MyBase.GetFieldString(Me(dt740_240.TR17_DescrColumn), dt740_240.TR17_DescrColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(dt740_240.TR17_DescrColumn), Value, dt740_240.TR17_DescrColumn.ColumnName)
      End Set
    End Property

    Public Property TR17_ValAtt() As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR17_ValAttColumn), dt740_240.TR17_ValAttColumn.ColumnName)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(Me(dt740_240.TR17_ValAttColumn), Value, dt740_240.TR17_ValAttColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property TR17_ValAtt( ByVal  bolNegative As Boolean ) As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR17_ValAttColumn),dt740_240.TR17_ValAttColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property TR17_ValPass() As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR17_ValPassColumn), dt740_240.TR17_ValPassColumn.ColumnName)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(Me(dt740_240.TR17_ValPassColumn), Value, dt740_240.TR17_ValPassColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property TR17_ValPass( ByVal  bolNegative As Boolean ) As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR17_ValPassColumn),dt740_240.TR17_ValPassColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property TR17_NumMod() As Int16
      Get
        Return MyBase.GetFieldShort(Me(dt740_240.TR17_NumModColumn), dt740_240.TR17_NumModColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        MyBase.SetField(Me(dt740_240.TR17_NumModColumn), Value, dt740_240.TR17_NumModColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' TR18 members follow the shared block shape. Descr is still bounded at 40 characters by its
    ''' column.
    ''' </summary>
    Public Property TR18_Descr() As String
      Get
        Return MyBase.GetFieldString(Me(dt740_240.TR18_DescrColumn), dt740_240.TR18_DescrColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(dt740_240.TR18_DescrColumn), Value, dt740_240.TR18_DescrColumn.ColumnName)
      End Set
    End Property

    Public Property TR18_ValAtt() As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR18_ValAttColumn), dt740_240.TR18_ValAttColumn.ColumnName)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(Me(dt740_240.TR18_ValAttColumn), Value, dt740_240.TR18_ValAttColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property TR18_ValAtt( ByVal  bolNegative As Boolean ) As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR18_ValAttColumn),dt740_240.TR18_ValAttColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property TR18_ValPass() As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR18_ValPassColumn), dt740_240.TR18_ValPassColumn.ColumnName)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(Me(dt740_240.TR18_ValPassColumn), Value, dt740_240.TR18_ValPassColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property TR18_ValPass( ByVal  bolNegative As Boolean ) As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR18_ValPassColumn),dt740_240.TR18_ValPassColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property TR18_NumMod() As Int16
      Get
        Return MyBase.GetFieldShort(Me(dt740_240.TR18_NumModColumn), dt740_240.TR18_NumModColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        MyBase.SetField(Me(dt740_240.TR18_NumModColumn), Value, dt740_240.TR18_NumModColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' TR19 members follow the shared block shape, one text, two Int64 and one Int16 property.
    ''' </summary>
    Public Property TR19_Descr() As String
      Get
        Return MyBase.GetFieldString(Me(dt740_240.TR19_DescrColumn), dt740_240.TR19_DescrColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(dt740_240.TR19_DescrColumn), Value, dt740_240.TR19_DescrColumn.ColumnName)
      End Set
    End Property

    Public Property TR19_ValAtt() As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR19_ValAttColumn), dt740_240.TR19_ValAttColumn.ColumnName)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(Me(dt740_240.TR19_ValAttColumn), Value, dt740_240.TR19_ValAttColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property TR19_ValAtt( ByVal  bolNegative As Boolean ) As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR19_ValAttColumn),dt740_240.TR19_ValAttColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property TR19_ValPass() As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR19_ValPassColumn), dt740_240.TR19_ValPassColumn.ColumnName)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(Me(dt740_240.TR19_ValPassColumn), Value, dt740_240.TR19_ValPassColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property TR19_ValPass( ByVal  bolNegative As Boolean ) As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR19_ValPassColumn),dt740_240.TR19_ValPassColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property TR19_NumMod() As Int16
      Get
        Return MyBase.GetFieldShort(Me(dt740_240.TR19_NumModColumn), dt740_240.TR19_NumModColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        MyBase.SetField(Me(dt740_240.TR19_NumModColumn), Value, dt740_240.TR19_NumModColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' TR20 is the last repeated block. TR00_StabOrg and the Sys_ members follow it, in the same
    ''' order as in InitClass.
    ''' </summary>
    Public Property TR20_Descr() As String
      Get
        Return MyBase.GetFieldString(Me(dt740_240.TR20_DescrColumn), dt740_240.TR20_DescrColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(dt740_240.TR20_DescrColumn), Value, dt740_240.TR20_DescrColumn.ColumnName)
      End Set
    End Property

    Public Property TR20_ValAtt() As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR20_ValAttColumn), dt740_240.TR20_ValAttColumn.ColumnName)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(Me(dt740_240.TR20_ValAttColumn), Value, dt740_240.TR20_ValAttColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property TR20_ValAtt( ByVal  bolNegative As Boolean ) As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR20_ValAttColumn),dt740_240.TR20_ValAttColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property TR20_ValPass() As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR20_ValPassColumn), dt740_240.TR20_ValPassColumn.ColumnName)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(Me(dt740_240.TR20_ValPassColumn), Value, dt740_240.TR20_ValPassColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property TR20_ValPass( ByVal  bolNegative As Boolean ) As Int64
      Get
        Return MyBase.GetFieldlong(Me(dt740_240.TR20_ValPassColumn),dt740_240.TR20_ValPassColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property TR20_NumMod() As Int16
      Get
        Return MyBase.GetFieldShort(Me(dt740_240.TR20_NumModColumn), dt740_240.TR20_NumModColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        MyBase.SetField(Me(dt740_240.TR20_NumModColumn), Value, dt740_240.TR20_NumModColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Single-character text column created after the TR20 block. Its column's MaxLength of 1
    ''' applies to anything stored here.
    ''' </summary>
    Public Property TR00_StabOrg() As String
      Get
        Return MyBase.GetFieldString(Me(dt740_240.TR00_StabOrgColumn), dt740_240.TR00_StabOrgColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(dt740_240.TR00_StabOrgColumn), Value, dt740_240.TR00_StabOrgColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Sys_Identity is filled by the column's auto-increment. Writing through this setter replaces
    ''' that number, and because the column is not part of the key, no uniqueness check applies. Its
    ''' column refuses DBNull.
    ''' </summary>
    Public Property Sys_Identity() As Int32
      Get
        Return MyBase.GetFieldInt(Me(dt740_240.Sys_IdentityColumn), dt740_240.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal Value As Int32)
        MyBase.SetField(Me(dt740_240.Sys_IdentityColumn), Value, dt740_240.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Key part read through GetFieldInt. It must be set together with Sys_UserNumber before
    ''' Add_740_240Row, because the primary key refuses DBNull.
    ''' </summary>
    Public Property Sys_ProcessId() As Int32
      Get
        Return MyBase.GetFieldInt(Me(dt740_240.Sys_ProcessIdColumn), dt740_240.Sys_ProcessIdColumn.ColumnName)
      End Get
      Set(ByVal Value As Int32)
        MyBase.SetField(Me(dt740_240.Sys_ProcessIdColumn), Value, dt740_240.Sys_ProcessIdColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Last key part, passed to FindByKey as its fifth argument. Like the other Int32 members, it
    ''' has no bolNegative overload.
    ''' </summary>
    Public Property Sys_UserNumber() As Int32
      Get
        Return MyBase.GetFieldInt(Me(dt740_240.Sys_UserNumberColumn), dt740_240.Sys_UserNumberColumn.ColumnName)
      End Get
      Set(ByVal Value As Int32)
        MyBase.SetField(Me(dt740_240.Sys_UserNumberColumn), Value, dt740_240.Sys_UserNumberColumn.ColumnName)
      End Set
    End Property

  End Class

End Class
