#If Not DbUnico Then
''' <summary>
''' Typed data set holding the single table "740_100". It is serializable through the constructor
''' that takes SerializationInfo. DebuggerStepThrough makes the debugger step over its members.
''' </summary>
<System.Serializable(), _
System.Diagnostics.DebuggerStepThrough()> Public Class ds740_100
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region "Proprieta' Tabelle Dataset"

  ' Tabella 740_100
  Private dt740_100 As _740_100DataTable

  ''' <summary>
  ''' Returns Nothing when the set was rebuilt from a serialized schema without a "740_100" table.
  ''' </summary>
  Public ReadOnly Property _740_100() As _740_100DataTable
    Get
      Return dt740_100
    End Get
  End Property
#End Region

#Region "Costruttori"

  Public Sub New()
    MyBase.New()

    ' Elenco Tabelle 
    InitClass()

  End Sub

  ''' <summary>
  ''' Deserialization constructor. The structure comes from the serialized schema when present,
  ''' otherwise from InitClass; the rows come from GetSerializationData in both cases.
  ''' </summary>
  Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, _
                    ByVal context As System.Runtime.Serialization.StreamingContext)

    ' info must hold an entry named "XmlSchema", because GetValue throws a
    ' SerializationException when the name is missing. A stored Nothing takes the InitClass
    ' branch instead and gives the default empty table.
    Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), System.String)
    ' A stored schema string takes this branch and rebuilds the set from the schema text itself.
    ' The Merge below uses MissingSchemaAction.Add, so any table in the schema other than
    ' "740_100" is also added, as a plain DataTable. InitVars does not bind such a table, and
    ' GetTabellaByType finds it only when asked for the DataTable type.
    If strSchema IsNot Nothing Then

      ' The schema is read into a separate plain DataSet first, so this set can take the table
      ' name, DataSetName and EnforceConstraints from it before anything is merged. The
      ' constructor keeps nothing of ds; Merge copies only its structure into this set.
      Dim ds As New DataSet()
      ' ReadXmlSchema parses tables, columns and constraints from the string. Malformed schema
      ' text makes it throw, and the constructor then fails before any table is added to this set.
      ds.ReadXmlSchema(New System.Xml.XmlTextReader(New IO.StringReader(strSchema)))

      ' Elenco Tabelle 
      If Not ds.Tables("740_100") Is Nothing Then
        ' The typed table built here takes only the table name from the schema table. Its
        ' columns come from the Merge below, not from InitClass, which does not run on this
        ' path.
        Me.Tables.Add(New _740_100DataTable(ds.Tables("740_100")))
      End If


      ' The set name and the EnforceConstraints setting are taken from the serialized schema
      ' before merging, so the rebuilt set matches the one that was written.
      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      ' ds was only read from a schema and holds no rows, so this Merge brings in structure
      ' alone. MissingSchemaAction.Add creates the columns the typed table still lacks. Rows
      ' arrive afterwards, through GetSerializationData.
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)

      ' InitVars has to follow the Merge. Only then do the columns exist; the cached fields it
      ' looks up by name would otherwise stay Nothing.
      InitVars()
    Else
      ' With no schema, the set gets the default layout from InitClass, including the five-part
      ' key. InitVars is not needed on this branch, because InitClass assigns dt740_100 directly
      ' and the table's own InitClass fills every cached column field as it creates each column.
      InitClass()
    End If

    ' This runs on both branches, after the schema is in place, so the serialized data finds the
    ' columns it fills.
    Me.GetSerializationData(info, context)

  End Sub

  ''' <summary>
  ''' Rebinds the cached table field to the table named "740_100" that the set now holds. When
  ''' there is none, dt740_100 becomes Nothing, _740_100 returns Nothing, and no column fields are
  ''' bound.
  ''' </summary>
  Friend Sub InitVars()

    ' Tabella 740_100
    dt740_100 = CType(Me.Tables("740_100"), _740_100DataTable)
    ' The CType above needs the table named "740_100" to be the typed class. In the
    ' deserialization constructor this holds because the typed table is added before the Merge,
    ' and Merge reuses a table of the same name. When the set has no such table the field is
    ' Nothing, and this check keeps the next call from running on Nothing.
    If Not dt740_100 Is Nothing Then
      ' The table's own InitVars binds its 81 column fields by name. Every row accessor reaches
      ' its cell through those fields, so without this call each accessor would pass Nothing as
      ' its column.
      dt740_100.InitVars()
    End If

  End Sub


  ''' <summary>
  ''' Builds the single table for a new, empty set. EnforceConstraints True makes the unique key
  ''' on the table checked on every add and every key change.
  ''' </summary>
  Private Sub InitClass()
    ' The name set here is what the set reports as DataSetName for a new instance. The
    ' deserialization constructor does not call this method when a schema is present and takes the
    ' name from the schema instead.
    Me.DataSetName = "ds740_100"
    Me.EnforceConstraints = True

    ' Tabella 740_100
    dt740_100 = New _740_100DataTable
    ' Adding the table to this set puts its unique key under the set's EnforceConstraints. It also
    ' makes the table reachable by the name "740_100", which is the name InitVars looks up.
    Me.Tables.Add(dt740_100)

  End Sub

  ''' <summary>
  ''' Returning False keeps the Tables collection from being persisted as a property value; the
  ''' constructors rebuild it instead.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Returning False keeps the Relations collection from being persisted as a property value.
  ''' This set defines no relations.
  ''' </summary>
  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function


#End Region

#Region "Funzioni Aggiuntive"

  ''' <summary>
  ''' Compares exact runtime types with Is, so a table of a derived type does not match its base
  ''' type. Returns the first match, or Nothing when the set holds no table of that type.
  ''' </summary>
  Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
    ' dt is typed as DataTable so that the loop can visit every table in the set, typed or plain,
    ' such as one added by a schema Merge.
    Dim dt As DataTable
    ' Tables are visited in collection order, so when more than one table has the requested type,
    ' the one added first wins. On a set built by the parameterless constructor, asking for
    ' GetType(_740_100DataTable) returns the table that InitClass added.
    For Each dt In Me.Tables
      ' The comparison is on the exact runtime type. Passing Nothing as objtype matches no table,
      ' because GetType never returns Nothing, so the call falls through to the final Return.
      If dt.GetType() Is objtype Then
        Return dt
      End If
    Next
    ' Nothing is the only no-match result, and it also covers an empty Tables collection. Callers
    ' have to test for it before using the table.
    Return Nothing
  End Function
#End Region

  ''' <summary>
  ''' MyBase.Clone copies the structure without rows. InitVars then points the clone's cached
  ''' table field, and that table's column fields, at the objects the clone actually holds.
  ''' </summary>
  Public Overrides Function Clone() As DataSet
    ' The cast succeeds because DataSet.Clone creates the clone as an instance of the same runtime
    ' class, ds740_100, rather than a plain DataSet.
    Dim cln As ds740_100 = CType(MyBase.Clone(), ds740_100)
    ' InitVars has to run after the base Clone has filled the clone's Tables collection, because
    ' it looks the table up by name in that collection and then binds that table's column fields.
    cln.InitVars()
    Return cln
  End Function

  ' Elenco Tabelle 
#Region " Definizioni Tabelle Utilizzate "

#Region " _740_100 "
  ''' <summary>
  ''' Typed table "740_100" with one cached field per column. It implements IEnumerable so that
  ''' For Each over the table yields its rows.
  ''' </summary>
  <DebuggerStepThrough()> Public Class _740_100DataTable
    Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
    Implements IEnumerable

#Region " Proprieta "

    ''' <summary>
    ''' Each of these 81 fields caches the DataColumn whose name follows the dc prefix. InitClass
    ''' assigns a field as it creates a new column, and InitVars assigns it by looking up an
    ''' existing column, so both methods must cover the same names.
    ''' </summary>
    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    ''' <summary>
    ''' ChiavePadre, ChiaveCustom and ChiaveMov are three of the five columns in the unique key. The
    ''' other two, Sys_ProcessId and Sys_UserNumber, come at the end of the list.
    ''' </summary>
    Private dcChiavePadre As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcChiaveMov As DataColumn
    ''' <summary>
    ''' IdImmobile and ImpSost are the only Int64 columns. They are also the only ones whose row
    ''' accessors read through GetFieldlong.
    ''' </summary>
    Private dcIdImmobile As DataColumn
    Private dcComune As DataColumn
    Private dcIndir As DataColumn
    Private dcR_Foglio As DataColumn
    Private dcParticella As DataColumn
    Private dcR_Numero As DataColumn
    Private dcR_SubAlt As DataColumn
    Private dcIdFab As DataColumn
    Private dcCateg As DataColumn
    ''' <summary>
    ''' The N1 to N8 fields come in blocks of seven, in the same order as the columns InitClass
    ''' creates. The Column properties and the row accessors follow that order too.
    ''' </summary>
    Private dcN1_Utilizzo As DataColumn
    Private dcN1_OpzCedoSecca As DataColumn
    Private dcN1_RendCat As DataColumn
    Private dcN1_Giorni As DataColumn
    Private dcN1_QuotaPos As DataColumn
    Private dcN1_Canone As DataColumn
    Private dcN1_CanoneStab As DataColumn
    Private dcN2_Utilizzo As DataColumn
    Private dcN2_OpzCedoSecca As DataColumn
    Private dcN2_RendCat As DataColumn
    Private dcN2_Giorni As DataColumn
    Private dcN2_QuotaPos As DataColumn
    Private dcN2_Canone As DataColumn
    Private dcN2_CanoneStab As DataColumn
    Private dcN3_Utilizzo As DataColumn
    Private dcN3_OpzCedoSecca As DataColumn
    Private dcN3_RendCat As DataColumn
    Private dcN3_Giorni As DataColumn
    Private dcN3_QuotaPos As DataColumn
    Private dcN3_Canone As DataColumn
    Private dcN3_CanoneStab As DataColumn
    Private dcN4_Utilizzo As DataColumn
    Private dcN4_OpzCedoSecca As DataColumn
    Private dcN4_RendCat As DataColumn
    Private dcN4_Giorni As DataColumn
    Private dcN4_QuotaPos As DataColumn
    Private dcN4_Canone As DataColumn
    Private dcN4_CanoneStab As DataColumn
    Private dcN5_Utilizzo As DataColumn
    Private dcN5_OpzCedoSecca As DataColumn
    Private dcN5_RendCat As DataColumn
    Private dcN5_Giorni As DataColumn
    Private dcN5_QuotaPos As DataColumn
    Private dcN5_Canone As DataColumn
    Private dcN5_CanoneStab As DataColumn
    Private dcN6_Utilizzo As DataColumn
    Private dcN6_OpzCedoSecca As DataColumn
    Private dcN6_RendCat As DataColumn
    Private dcN6_Giorni As DataColumn
    Private dcN6_QuotaPos As DataColumn
    Private dcN6_Canone As DataColumn
    Private dcN6_CanoneStab As DataColumn
    Private dcN7_Utilizzo As DataColumn
    Private dcN7_OpzCedoSecca As DataColumn
    Private dcN7_RendCat As DataColumn
    Private dcN7_Giorni As DataColumn
    Private dcN7_QuotaPos As DataColumn
    Private dcN7_Canone As DataColumn
    Private dcN7_CanoneStab As DataColumn
    Private dcN8_Utilizzo As DataColumn
    Private dcN8_OpzCedoSecca As DataColumn
    Private dcN8_RendCat As DataColumn
    Private dcN8_Giorni As DataColumn
    Private dcN8_QuotaPos As DataColumn
    Private dcN8_Canone As DataColumn
    Private dcN8_CanoneStab As DataColumn
    ''' <summary>
    ''' The six amount fields after the groups belong to the row as a whole, not to any one group:
    ''' three totals, then ImpRegistro, ImpBollo and ImpSost.
    ''' </summary>
    Private dcTotCanoneStabUt3 As DataColumn
    Private dcTotCanoneStabUt3B As DataColumn
    Private dcTotCanoneStabUt8 As DataColumn
    Private dcImpRegistro As DataColumn
    Private dcImpBollo As DataColumn
    Private dcImpSost As DataColumn
    ''' <summary>
    ''' The last three fields are Int32 columns. Sys_Identity is numbered by the table, while
    ''' Sys_ProcessId and Sys_UserNumber are key parts that the caller has to supply.
    ''' </summary>
    Private dcSys_Identity As DataColumn
    Private dcSys_ProcessId As DataColumn
    Private dcSys_UserNumber As DataColumn


#End Region

#Region " Costruttori "

    ''' <summary>
    ''' Used by InitClass of the data set. It builds all columns and the key before the base
    ''' properties are set.
    ''' </summary>
    Friend Sub New()
      ' The base constructor receives the fixed name "740_100". It must match the name the data
      ' set passes to Me.Tables in its InitVars; otherwise that lookup finds no table and the
      ' set's cached field stays Nothing.
      MyBase.New("740_100")

      ' Only this constructor calls InitClass. The constructor that takes a DataTable leaves the
      ' table without columns and relies on the data set's later Merge to add them.
      InitClass()

      ' Both constructors assign these five base properties with the same values; a change here
      ' belongs in the other constructor too.
      Me.NomeDatabase = "TELROTRO-2025"
      Me.YearForDbUnico = "2025"
      Me.Schema = ""
      ' OrdineAggiornamento is 0 and Schema is an empty string for every instance, and no member
      ' of this class assigns any of the five base properties after construction.
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "daltadex"

    End Sub

    ''' <summary>
    ''' Only the name of the given table is taken; its columns are not copied and InitClass is not
    ''' run. The table has no columns until the data set merges the schema into it and calls
    ''' InitVars.
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
      ' table must not be Nothing, since its TableName is read before anything else runs; a
      ' Nothing argument raises a NullReferenceException here.
      MyBase.New(table.TableName)

      ' Same values as the parameterless constructor; keep the two in step.
      Me.NomeDatabase = "TELROTRO-2025"
      Me.YearForDbUnico = "2025"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      ' When this constructor returns, every cached column field is still Nothing. They are filled
      ' only when the data set's InitVars, called after its Merge, calls InitVars on this table.
      Me.ProgramNs = "daltadex"

    End Sub

    ''' <summary>
    ''' Binds each cached column field, by name, to a column that already exists in the table,
    ''' after Clone or deserialization. A name absent from the table leaves its field Nothing, and
    ''' the matching Column property and row accessor then have no column to work with. Every name
    ''' here must match the one created in InitClass letter for letter.
    ''' </summary>
    Friend Sub InitVars()
      ' The Columns indexer returns Nothing for a name the table does not have, so a missing
      ' column leaves its field Nothing instead of raising an error at this point.
      dcFLAG = MyBase.Columns("FLAG")
      dcDatVar = MyBase.Columns("DatVar")
      dcOraVar = MyBase.Columns("OraVar")
      dcFlagEdit = MyBase.Columns("FlagEdit")
      dcChiavePadre = MyBase.Columns("ChiavePadre")
      dcChiaveCustom = MyBase.Columns("ChiaveCustom")
      dcChiaveMov = MyBase.Columns("ChiaveMov")
      ' No column type is checked here; InitVars only assigns the DataColumn found under each
      ' name. A deserialized column of another type would still be bound, and the accessor's
      ' helper would then meet that type when it reads the cell.
      dcIdImmobile = MyBase.Columns("IdImmobile")
      dcComune = MyBase.Columns("Comune")
      dcIndir = MyBase.Columns("Indir")
      dcR_Foglio = MyBase.Columns("R_Foglio")
      dcParticella = MyBase.Columns("Particella")
      dcR_Numero = MyBase.Columns("R_Numero")
      dcR_SubAlt = MyBase.Columns("R_SubAlt")
      dcIdFab = MyBase.Columns("IdFab")
      dcCateg = MyBase.Columns("Categ")
      ' If one group is missing from a deserialized schema, only that group's seven fields stay
      ' Nothing and the other groups still bind. A partial schema therefore fails only when an
      ' accessor of a missing column is used.
      dcN1_Utilizzo = MyBase.Columns("N1_Utilizzo")
      dcN1_OpzCedoSecca = MyBase.Columns("N1_OpzCedoSecca")
      dcN1_RendCat = MyBase.Columns("N1_RendCat")
      dcN1_Giorni = MyBase.Columns("N1_Giorni")
      dcN1_QuotaPos = MyBase.Columns("N1_QuotaPos")
      dcN1_Canone = MyBase.Columns("N1_Canone")
      dcN1_CanoneStab = MyBase.Columns("N1_CanoneStab")
      dcN2_Utilizzo = MyBase.Columns("N2_Utilizzo")
      dcN2_OpzCedoSecca = MyBase.Columns("N2_OpzCedoSecca")
      dcN2_RendCat = MyBase.Columns("N2_RendCat")
      dcN2_Giorni = MyBase.Columns("N2_Giorni")
      dcN2_QuotaPos = MyBase.Columns("N2_QuotaPos")
      dcN2_Canone = MyBase.Columns("N2_Canone")
      dcN2_CanoneStab = MyBase.Columns("N2_CanoneStab")
      dcN3_Utilizzo = MyBase.Columns("N3_Utilizzo")
      dcN3_OpzCedoSecca = MyBase.Columns("N3_OpzCedoSecca")
      dcN3_RendCat = MyBase.Columns("N3_RendCat")
      dcN3_Giorni = MyBase.Columns("N3_Giorni")
      dcN3_QuotaPos = MyBase.Columns("N3_QuotaPos")
      dcN3_Canone = MyBase.Columns("N3_Canone")
      dcN3_CanoneStab = MyBase.Columns("N3_CanoneStab")
      dcN4_Utilizzo = MyBase.Columns("N4_Utilizzo")
      dcN4_OpzCedoSecca = MyBase.Columns("N4_OpzCedoSecca")
      dcN4_RendCat = MyBase.Columns("N4_RendCat")
      dcN4_Giorni = MyBase.Columns("N4_Giorni")
      dcN4_QuotaPos = MyBase.Columns("N4_QuotaPos")
      dcN4_Canone = MyBase.Columns("N4_Canone")
      dcN4_CanoneStab = MyBase.Columns("N4_CanoneStab")
      dcN5_Utilizzo = MyBase.Columns("N5_Utilizzo")
      dcN5_OpzCedoSecca = MyBase.Columns("N5_OpzCedoSecca")
      dcN5_RendCat = MyBase.Columns("N5_RendCat")
      dcN5_Giorni = MyBase.Columns("N5_Giorni")
      dcN5_QuotaPos = MyBase.Columns("N5_QuotaPos")
      dcN5_Canone = MyBase.Columns("N5_Canone")
      dcN5_CanoneStab = MyBase.Columns("N5_CanoneStab")
      dcN6_Utilizzo = MyBase.Columns("N6_Utilizzo")
      dcN6_OpzCedoSecca = MyBase.Columns("N6_OpzCedoSecca")
      dcN6_RendCat = MyBase.Columns("N6_RendCat")
      dcN6_Giorni = MyBase.Columns("N6_Giorni")
      dcN6_QuotaPos = MyBase.Columns("N6_QuotaPos")
      dcN6_Canone = MyBase.Columns("N6_Canone")
      dcN6_CanoneStab = MyBase.Columns("N6_CanoneStab")
      dcN7_Utilizzo = MyBase.Columns("N7_Utilizzo")
      dcN7_OpzCedoSecca = MyBase.Columns("N7_OpzCedoSecca")
      dcN7_RendCat = MyBase.Columns("N7_RendCat")
      dcN7_Giorni = MyBase.Columns("N7_Giorni")
      dcN7_QuotaPos = MyBase.Columns("N7_QuotaPos")
      dcN7_Canone = MyBase.Columns("N7_Canone")
      dcN7_CanoneStab = MyBase.Columns("N7_CanoneStab")
      dcN8_Utilizzo = MyBase.Columns("N8_Utilizzo")
      dcN8_OpzCedoSecca = MyBase.Columns("N8_OpzCedoSecca")
      dcN8_RendCat = MyBase.Columns("N8_RendCat")
      dcN8_Giorni = MyBase.Columns("N8_Giorni")
      dcN8_QuotaPos = MyBase.Columns("N8_QuotaPos")
      dcN8_Canone = MyBase.Columns("N8_Canone")
      dcN8_CanoneStab = MyBase.Columns("N8_CanoneStab")
      ' The totals and amounts are looked up by name, like every other column, so their position
      ' in a deserialized table does not matter to this method.
      dcTotCanoneStabUt3 = MyBase.Columns("TotCanoneStabUt3")
      dcTotCanoneStabUt3B = MyBase.Columns("TotCanoneStabUt3B")
      dcTotCanoneStabUt8 = MyBase.Columns("TotCanoneStabUt8")
      dcImpRegistro = MyBase.Columns("ImpRegistro")
      dcImpBollo = MyBase.Columns("ImpBollo")
      dcImpSost = MyBase.Columns("ImpSost")
      ' Sys_Identity is bound like any other column. Its AutoIncrement, seed and step settings
      ' belong to the column object itself, which comes from InitClass or from the schema; this
      ' method does not set them.
      dcSys_Identity = MyBase.Columns("Sys_Identity")
      dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
      dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")

    End Sub

    ''' <summary>
    ''' Builds every column in a fixed order, then the key constraint. The constraint has to come
    ''' last because it refers to columns that must already be in the table. MaxLength on a string
    ''' column makes DataColumn refuse a longer value: assigning 7 characters to DatVar, limited
    ''' to 6, throws an ArgumentException.
    ''' </summary>
    Private Sub InitClass()
      ' Columns take ordinals in the order of these Add calls, so in a freshly built table FLAG is
      ' 0, DatVar 1, OraVar 2 and FlagEdit 3. Each column is created with no expression and with
      ' MappingType.Element, so it is written as an XML element when the data is serialized to
      ' XML.
      dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
      ' A MaxLength of 1 lets FLAG hold one character or an empty string. AllowDBNull keeps its
      ' default of True here, so a null cell is accepted as well.
      dcFLAG.MaxLength = 1
      MyBase.Columns.Add(dcFLAG)
      dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcDatVar.MaxLength = 6
      MyBase.Columns.Add(dcDatVar)
      dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      ' OraVar accepts up to 4 characters. A 5-character value is refused on assignment, just like
      ' a 7-character DatVar.
      dcOraVar.MaxLength = 4
      MyBase.Columns.Add(dcOraVar)
      dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcFlagEdit.MaxLength = 1
      MyBase.Columns.Add(dcFlagEdit)
      ' ChiavePadre, ChiaveCustom and ChiaveMov are limited to 4, 3 and 4 characters. A longer
      ' value is refused on assignment, before any key check.
      dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiavePadre.MaxLength = 4
      ' The "PK" extended property marks key columns for the base layer. It does not create a
      ' key by itself; the constraint at the end of InitClass does.
      dcChiavePadre.ExtendedProperties.Add("PK", True)
      ' Columns.Add comes after MaxLength and the "PK" marker are set, so the column joins the
      ' table with both already in place.
      MyBase.Columns.Add(dcChiavePadre)
      dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiaveCustom.MaxLength = 3
      ' Only the three text key columns carry the "PK" marker. Sys_ProcessId and Sys_UserNumber
      ' are in the key constraint without it, so code that reads the marker sees three columns
      ' while the constraint uses five.
      dcChiaveCustom.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiaveCustom)
      dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiaveMov.MaxLength = 4
      dcChiaveMov.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiaveMov)
      ' IdImmobile is Int64 and is not part of the key, so two rows may carry the same value.
      dcIdImmobile = New DataColumn("IdImmobile", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcIdImmobile)
      ' Comune and Indir have separate limits, 35 and 36 characters. A 36-character value fits
      ' Indir but raises an ArgumentException when assigned to Comune.
      dcComune = New DataColumn("Comune", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcComune.MaxLength = 35
      MyBase.Columns.Add(dcComune)
      dcIndir = New DataColumn("Indir", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcIndir.MaxLength = 36
      MyBase.Columns.Add(dcIndir)
      ' R_Foglio, Particella, R_Numero, R_SubAlt, IdFab and Categ are limited to 5, 7, 5, 4, 4 and
      ' 3 characters. None of them is in the key, so any of their values may repeat across rows.
      dcR_Foglio = New DataColumn("R_Foglio", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcR_Foglio.MaxLength = 5
      MyBase.Columns.Add(dcR_Foglio)
      dcParticella = New DataColumn("Particella", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcParticella.MaxLength = 7
      MyBase.Columns.Add(dcParticella)
      dcR_Numero = New DataColumn("R_Numero", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcR_Numero.MaxLength = 5
      MyBase.Columns.Add(dcR_Numero)
      dcR_SubAlt = New DataColumn("R_SubAlt", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcR_SubAlt.MaxLength = 4
      MyBase.Columns.Add(dcR_SubAlt)
      dcIdFab = New DataColumn("IdFab", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcIdFab.MaxLength = 4
      MyBase.Columns.Add(dcIdFab)
      dcCateg = New DataColumn("Categ", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCateg.MaxLength = 3
      MyBase.Columns.Add(dcCateg)
      ' This is the first of eight usage groups, N1 to N8, each with the same seven columns in
      ' the same order and types. Utilizzo and Giorni are Int16, range -32768 to 32767.
      ' OpzCedoSecca is one character. RendCat, QuotaPos, Canone and CanoneStab are Decimal. A
      ' change to one group's layout must be repeated in the other seven groups: in the field
      ' list, InitVars, the Column properties and the row accessors.
      dcN1_Utilizzo = New DataColumn("N1_Utilizzo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      ' Utilizzo gets no MaxLength, because DataColumn applies MaxLength only to string columns.
      ' N1_Utilizzo lands at ordinal 16, right after the 16 leading columns at 0 to 15.
      MyBase.Columns.Add(dcN1_Utilizzo)
      dcN1_OpzCedoSecca = New DataColumn("N1_OpzCedoSecca", GetType(System.String), Nothing, System.Data.MappingType.Element)
      ' The same one-character limit is set on the OpzCedoSecca column of every group, N1 through
      ' N8.
      dcN1_OpzCedoSecca.MaxLength = 1
      MyBase.Columns.Add(dcN1_OpzCedoSecca)
      ' The Decimal columns get no precision or scale here. Any Decimal value is stored as given,
      ' so any rounding depends on the code that sets the value.
      dcN1_RendCat = New DataColumn("N1_RendCat", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN1_RendCat)
      dcN1_Giorni = New DataColumn("N1_Giorni", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN1_Giorni)
      dcN1_QuotaPos = New DataColumn("N1_QuotaPos", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN1_QuotaPos)
      dcN1_Canone = New DataColumn("N1_Canone", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN1_Canone)
      dcN1_CanoneStab = New DataColumn("N1_CanoneStab", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN1_CanoneStab)
      ' The N2 group starts at ordinal 23: 16 leading columns plus N1's seven, at 16 to 22. The
      ' seven columns repeat N1's types and limits; only the name prefix changes.
      dcN2_Utilizzo = New DataColumn("N2_Utilizzo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN2_Utilizzo)
      dcN2_OpzCedoSecca = New DataColumn("N2_OpzCedoSecca", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcN2_OpzCedoSecca.MaxLength = 1
      MyBase.Columns.Add(dcN2_OpzCedoSecca)
      dcN2_RendCat = New DataColumn("N2_RendCat", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN2_RendCat)
      dcN2_Giorni = New DataColumn("N2_Giorni", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN2_Giorni)
      dcN2_QuotaPos = New DataColumn("N2_QuotaPos", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN2_QuotaPos)
      dcN2_Canone = New DataColumn("N2_Canone", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN2_Canone)
      dcN2_CanoneStab = New DataColumn("N2_CanoneStab", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN2_CanoneStab)
      ' The N3 group occupies ordinals 30 to 36. Each group starts 7 ordinals after the previous
      ' one, so group k starts at 16 + 7 × (k − 1); for k = 3 that gives 30.
      dcN3_Utilizzo = New DataColumn("N3_Utilizzo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN3_Utilizzo)
      dcN3_OpzCedoSecca = New DataColumn("N3_OpzCedoSecca", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcN3_OpzCedoSecca.MaxLength = 1
      MyBase.Columns.Add(dcN3_OpzCedoSecca)
      dcN3_RendCat = New DataColumn("N3_RendCat", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN3_RendCat)
      dcN3_Giorni = New DataColumn("N3_Giorni", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN3_Giorni)
      dcN3_QuotaPos = New DataColumn("N3_QuotaPos", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN3_QuotaPos)
      dcN3_Canone = New DataColumn("N3_Canone", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN3_Canone)
      dcN3_CanoneStab = New DataColumn("N3_CanoneStab", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN3_CanoneStab)
      ' The N4 group occupies ordinals 37 to 43, starting at 16 + 7 × 3.
      dcN4_Utilizzo = New DataColumn("N4_Utilizzo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN4_Utilizzo)
      dcN4_OpzCedoSecca = New DataColumn("N4_OpzCedoSecca", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcN4_OpzCedoSecca.MaxLength = 1
      MyBase.Columns.Add(dcN4_OpzCedoSecca)
      dcN4_RendCat = New DataColumn("N4_RendCat", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN4_RendCat)
      dcN4_Giorni = New DataColumn("N4_Giorni", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN4_Giorni)
      dcN4_QuotaPos = New DataColumn("N4_QuotaPos", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN4_QuotaPos)
      dcN4_Canone = New DataColumn("N4_Canone", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN4_Canone)
      dcN4_CanoneStab = New DataColumn("N4_CanoneStab", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN4_CanoneStab)
      ' The N5 group occupies ordinals 44 to 50, so N5_Canone is at 49 and N5_CanoneStab at 50.
      dcN5_Utilizzo = New DataColumn("N5_Utilizzo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN5_Utilizzo)
      dcN5_OpzCedoSecca = New DataColumn("N5_OpzCedoSecca", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcN5_OpzCedoSecca.MaxLength = 1
      MyBase.Columns.Add(dcN5_OpzCedoSecca)
      dcN5_RendCat = New DataColumn("N5_RendCat", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN5_RendCat)
      dcN5_Giorni = New DataColumn("N5_Giorni", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN5_Giorni)
      dcN5_QuotaPos = New DataColumn("N5_QuotaPos", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN5_QuotaPos)
      dcN5_Canone = New DataColumn("N5_Canone", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN5_Canone)
      dcN5_CanoneStab = New DataColumn("N5_CanoneStab", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN5_CanoneStab)
      ' The N6 group occupies ordinals 51 to 57.
      dcN6_Utilizzo = New DataColumn("N6_Utilizzo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN6_Utilizzo)
      dcN6_OpzCedoSecca = New DataColumn("N6_OpzCedoSecca", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcN6_OpzCedoSecca.MaxLength = 1
      MyBase.Columns.Add(dcN6_OpzCedoSecca)
      dcN6_RendCat = New DataColumn("N6_RendCat", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN6_RendCat)
      dcN6_Giorni = New DataColumn("N6_Giorni", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN6_Giorni)
      dcN6_QuotaPos = New DataColumn("N6_QuotaPos", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN6_QuotaPos)
      dcN6_Canone = New DataColumn("N6_Canone", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN6_Canone)
      dcN6_CanoneStab = New DataColumn("N6_CanoneStab", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN6_CanoneStab)
      ' The N7 group occupies ordinals 58 to 64.
      dcN7_Utilizzo = New DataColumn("N7_Utilizzo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN7_Utilizzo)
      dcN7_OpzCedoSecca = New DataColumn("N7_OpzCedoSecca", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcN7_OpzCedoSecca.MaxLength = 1
      MyBase.Columns.Add(dcN7_OpzCedoSecca)
      dcN7_RendCat = New DataColumn("N7_RendCat", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN7_RendCat)
      dcN7_Giorni = New DataColumn("N7_Giorni", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN7_Giorni)
      dcN7_QuotaPos = New DataColumn("N7_QuotaPos", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN7_QuotaPos)
      dcN7_Canone = New DataColumn("N7_Canone", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN7_Canone)
      dcN7_CanoneStab = New DataColumn("N7_CanoneStab", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN7_CanoneStab)
      ' The N8 group is the last one, at ordinals 65 to 71. N8_CanoneStab at 71 closes the 56
      ' group columns, that is 8 groups of 7.
      dcN8_Utilizzo = New DataColumn("N8_Utilizzo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN8_Utilizzo)
      dcN8_OpzCedoSecca = New DataColumn("N8_OpzCedoSecca", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcN8_OpzCedoSecca.MaxLength = 1
      MyBase.Columns.Add(dcN8_OpzCedoSecca)
      dcN8_RendCat = New DataColumn("N8_RendCat", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN8_RendCat)
      dcN8_Giorni = New DataColumn("N8_Giorni", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN8_Giorni)
      dcN8_QuotaPos = New DataColumn("N8_QuotaPos", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN8_QuotaPos)
      dcN8_Canone = New DataColumn("N8_Canone", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN8_Canone)
      dcN8_CanoneStab = New DataColumn("N8_CanoneStab", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN8_CanoneStab)
      ' The three totals have no Expression, so the table does not compute them from the N
      ' columns. Whatever code sets them keeps them consistent with those columns.
      dcTotCanoneStabUt3 = New DataColumn("TotCanoneStabUt3", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      ' TotCanoneStabUt3 lands at ordinal 72, right after N8_CanoneStab, followed by
      ' TotCanoneStabUt3B at 73 and TotCanoneStabUt8 at 74.
      MyBase.Columns.Add(dcTotCanoneStabUt3)
      dcTotCanoneStabUt3B = New DataColumn("TotCanoneStabUt3B", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTotCanoneStabUt3B)
      dcTotCanoneStabUt8 = New DataColumn("TotCanoneStabUt8", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTotCanoneStabUt8)
      dcImpRegistro = New DataColumn("ImpRegistro", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      ' ImpRegistro at ordinal 75 and ImpBollo at 76 are Decimal like the totals, so they keep
      ' fractional amounts.
      MyBase.Columns.Add(dcImpRegistro)
      dcImpBollo = New DataColumn("ImpBollo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcImpBollo)
      ' ImpSost is Int64, while ImpRegistro and ImpBollo are Decimal, so it holds whole numbers
      ' only. Its row accessor takes and returns Int64.
      dcImpSost = New DataColumn("ImpSost", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcImpSost)
      ' Sys_Identity is numbered by the table itself. With seed 1 and step 1, the first new row
      ' gets 1 and the next gets 2, within this table instance. It is not in the unique key, and
      ' AutoIncrement does not forbid duplicates, so an assigned value is not checked against
      ' other rows.
      dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      ' AllowDBNull False does not block New_740_100Row, because AutoIncrement fills the cell as
      ' the row is created. The counter also advances for a row that is created but never added,
      ' so the numbers in the table can have gaps: create two rows, add only the second, and the
      ' table holds 2 but not 1.
      dcSys_Identity.AllowDBNull = False
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      ' Seed and step are set before Columns.Add, so the column is added with numbering already
      ' configured. A table rebuilt from a serialized schema gets these settings from the schema
      ' rather than from here.
      dcSys_Identity.AutoIncrementStep = 1
      MyBase.Columns.Add(dcSys_Identity)
      ' Sys_ProcessId and Sys_UserNumber have no default value. Because they are part of the
      ' key, they must be set before a row is added.
      dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      ' Sys_ProcessId gets ordinal 79 and Sys_UserNumber 80, the last two of the 81 columns. Both
      ' keep AllowDBNull True as plain columns, but as primary key members they still refuse nulls
      ' once the constraint below is added.
      MyBase.Columns.Add(dcSys_ProcessId)
      dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcSys_UserNumber)
      ' ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId and Sys_UserNumber form one unique
      ' key. The True argument also makes that key the table's primary key. Rows.Find in
      ' FindByKey depends on this primary key, and primary key columns refuse nulls, so all five
      ' must be filled before a row is added. The three text keys may repeat only under a
      ' different process or user number. For example, ("0001","001","0001",7,1) and
      ' ("0001","001","0001",7,2) can both exist, but a second ("0001","001","0001",7,1) raises
      ' a ConstraintException while EnforceConstraints is True.
      MyBase.Constraints.Add(New UniqueConstraint("Uqc740_100", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcChiaveMov, dcSys_ProcessId, dcSys_UserNumber}, True))
    End Sub

#End Region

#Region " Proprieta "

    ''' <summary>
    ''' These Column properties return the fields bound in InitClass or InitVars. A property
    ''' returns Nothing when its column is absent from a deserialized schema.
    ''' </summary>
    Public ReadOnly Property FLAGColumn() As DataColumn
      Get
        Return dcFLAG
      End Get
    End Property

    ''' <summary>
    ''' Each Column property returns its cached field without checking it, so before InitVars, or
    ''' after a schema that lacked the column, the caller receives Nothing and has to test for it.
    ''' </summary>
    Public ReadOnly Property DatVarColumn() As DataColumn
      Get
        Return dcDatVar
      End Get
    End Property

    Public ReadOnly Property OraVarColumn() As DataColumn
      Get
        Return dcOraVar
      End Get
    End Property

    Public ReadOnly Property FlagEditColumn() As DataColumn
      Get
        Return dcFlagEdit
      End Get
    End Property

    ''' <summary>
    ''' ChiavePadreColumn, ChiaveCustomColumn and ChiaveMovColumn return three of the five columns
    ''' in the constraint "Uqc740_100", in the same order FindByKey takes their values.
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

    Public ReadOnly Property IdImmobileColumn() As DataColumn
      Get
        Return dcIdImmobile
      End Get
    End Property

    Public ReadOnly Property ComuneColumn() As DataColumn
      Get
        Return dcComune
      End Get
    End Property

    Public ReadOnly Property IndirColumn() As DataColumn
      Get
        Return dcIndir
      End Get
    End Property

    Public ReadOnly Property R_FoglioColumn() As DataColumn
      Get
        Return dcR_Foglio
      End Get
    End Property

    Public ReadOnly Property ParticellaColumn() As DataColumn
      Get
        Return dcParticella
      End Get
    End Property

    Public ReadOnly Property R_NumeroColumn() As DataColumn
      Get
        Return dcR_Numero
      End Get
    End Property

    Public ReadOnly Property R_SubAltColumn() As DataColumn
      Get
        Return dcR_SubAlt
      End Get
    End Property

    Public ReadOnly Property IdFabColumn() As DataColumn
      Get
        Return dcIdFab
      End Get
    End Property

    Public ReadOnly Property CategColumn() As DataColumn
      Get
        Return dcCateg
      End Get
    End Property

    ''' <summary>
    ''' The group Column properties follow InitClass order, seven per group from N1 to N8, so the
    ''' property for any group column sits at the same offset within its block.
    ''' </summary>
    Public ReadOnly Property N1_UtilizzoColumn() As DataColumn
      Get
        Return dcN1_Utilizzo
      End Get
    End Property

    Public ReadOnly Property N1_OpzCedoSeccaColumn() As DataColumn
      Get
        Return dcN1_OpzCedoSecca
      End Get
    End Property

    Public ReadOnly Property N1_RendCatColumn() As DataColumn
      Get
        Return dcN1_RendCat
      End Get
    End Property

    Public ReadOnly Property N1_GiorniColumn() As DataColumn
      Get
        Return dcN1_Giorni
      End Get
    End Property

    Public ReadOnly Property N1_QuotaPosColumn() As DataColumn
      Get
        Return dcN1_QuotaPos
      End Get
    End Property

    Public ReadOnly Property N1_CanoneColumn() As DataColumn
      Get
        Return dcN1_Canone
      End Get
    End Property

    Public ReadOnly Property N1_CanoneStabColumn() As DataColumn
      Get
        Return dcN1_CanoneStab
      End Get
    End Property

    ''' <summary>
    ''' From here the N2 to N8 Column properties repeat the N1 pattern. Each returns the field that
    ''' InitClass or InitVars bound for the same group and suffix.
    ''' </summary>
    Public ReadOnly Property N2_UtilizzoColumn() As DataColumn
      Get
        Return dcN2_Utilizzo
      End Get
    End Property

    Public ReadOnly Property N2_OpzCedoSeccaColumn() As DataColumn
      Get
        Return dcN2_OpzCedoSecca
      End Get
    End Property

    Public ReadOnly Property N2_RendCatColumn() As DataColumn
      Get
        Return dcN2_RendCat
      End Get
    End Property

    Public ReadOnly Property N2_GiorniColumn() As DataColumn
      Get
        Return dcN2_Giorni
      End Get
    End Property

    Public ReadOnly Property N2_QuotaPosColumn() As DataColumn
      Get
        Return dcN2_QuotaPos
      End Get
    End Property

    Public ReadOnly Property N2_CanoneColumn() As DataColumn
      Get
        Return dcN2_Canone
      End Get
    End Property

    Public ReadOnly Property N2_CanoneStabColumn() As DataColumn
      Get
        Return dcN2_CanoneStab
      End Get
    End Property

    Public ReadOnly Property N3_UtilizzoColumn() As DataColumn
      Get
        Return dcN3_Utilizzo
      End Get
    End Property

    Public ReadOnly Property N3_OpzCedoSeccaColumn() As DataColumn
      Get
        Return dcN3_OpzCedoSecca
      End Get
    End Property

    Public ReadOnly Property N3_RendCatColumn() As DataColumn
      Get
        Return dcN3_RendCat
      End Get
    End Property

    Public ReadOnly Property N3_GiorniColumn() As DataColumn
      Get
        Return dcN3_Giorni
      End Get
    End Property

    Public ReadOnly Property N3_QuotaPosColumn() As DataColumn
      Get
        Return dcN3_QuotaPos
      End Get
    End Property

    Public ReadOnly Property N3_CanoneColumn() As DataColumn
      Get
        Return dcN3_Canone
      End Get
    End Property

    Public ReadOnly Property N3_CanoneStabColumn() As DataColumn
      Get
        Return dcN3_CanoneStab
      End Get
    End Property

    Public ReadOnly Property N4_UtilizzoColumn() As DataColumn
      Get
        Return dcN4_Utilizzo
      End Get
    End Property

    Public ReadOnly Property N4_OpzCedoSeccaColumn() As DataColumn
      Get
        Return dcN4_OpzCedoSecca
      End Get
    End Property

    Public ReadOnly Property N4_RendCatColumn() As DataColumn
      Get
        Return dcN4_RendCat
      End Get
    End Property

    Public ReadOnly Property N4_GiorniColumn() As DataColumn
      Get
        Return dcN4_Giorni
      End Get
    End Property

    Public ReadOnly Property N4_QuotaPosColumn() As DataColumn
      Get
        Return dcN4_QuotaPos
      End Get
    End Property

    Public ReadOnly Property N4_CanoneColumn() As DataColumn
      Get
        Return dcN4_Canone
      End Get
    End Property

    Public ReadOnly Property N4_CanoneStabColumn() As DataColumn
      Get
        Return dcN4_CanoneStab
      End Get
    End Property

    Public ReadOnly Property N5_UtilizzoColumn() As DataColumn
      Get
        Return dcN5_Utilizzo
      End Get
    End Property

    Public ReadOnly Property N5_OpzCedoSeccaColumn() As DataColumn
      Get
        Return dcN5_OpzCedoSecca
      End Get
    End Property

    Public ReadOnly Property N5_RendCatColumn() As DataColumn
      Get
        Return dcN5_RendCat
      End Get
    End Property

    Public ReadOnly Property N5_GiorniColumn() As DataColumn
      Get
        Return dcN5_Giorni
      End Get
    End Property

    Public ReadOnly Property N5_QuotaPosColumn() As DataColumn
      Get
        Return dcN5_QuotaPos
      End Get
    End Property

    Public ReadOnly Property N5_CanoneColumn() As DataColumn
      Get
        Return dcN5_Canone
      End Get
    End Property

    Public ReadOnly Property N5_CanoneStabColumn() As DataColumn
      Get
        Return dcN5_CanoneStab
      End Get
    End Property

    Public ReadOnly Property N6_UtilizzoColumn() As DataColumn
      Get
        Return dcN6_Utilizzo
      End Get
    End Property

    Public ReadOnly Property N6_OpzCedoSeccaColumn() As DataColumn
      Get
        Return dcN6_OpzCedoSecca
      End Get
    End Property

    Public ReadOnly Property N6_RendCatColumn() As DataColumn
      Get
        Return dcN6_RendCat
      End Get
    End Property

    Public ReadOnly Property N6_GiorniColumn() As DataColumn
      Get
        Return dcN6_Giorni
      End Get
    End Property

    Public ReadOnly Property N6_QuotaPosColumn() As DataColumn
      Get
        Return dcN6_QuotaPos
      End Get
    End Property

    Public ReadOnly Property N6_CanoneColumn() As DataColumn
      Get
        Return dcN6_Canone
      End Get
    End Property

    Public ReadOnly Property N6_CanoneStabColumn() As DataColumn
      Get
        Return dcN6_CanoneStab
      End Get
    End Property

    Public ReadOnly Property N7_UtilizzoColumn() As DataColumn
      Get
        Return dcN7_Utilizzo
      End Get
    End Property

    Public ReadOnly Property N7_OpzCedoSeccaColumn() As DataColumn
      Get
        Return dcN7_OpzCedoSecca
      End Get
    End Property

    Public ReadOnly Property N7_RendCatColumn() As DataColumn
      Get
        Return dcN7_RendCat
      End Get
    End Property

    Public ReadOnly Property N7_GiorniColumn() As DataColumn
      Get
        Return dcN7_Giorni
      End Get
    End Property

    Public ReadOnly Property N7_QuotaPosColumn() As DataColumn
      Get
        Return dcN7_QuotaPos
      End Get
    End Property

    Public ReadOnly Property N7_CanoneColumn() As DataColumn
      Get
        Return dcN7_Canone
      End Get
    End Property

    Public ReadOnly Property N7_CanoneStabColumn() As DataColumn
      Get
        Return dcN7_CanoneStab
      End Get
    End Property

    Public ReadOnly Property N8_UtilizzoColumn() As DataColumn
      Get
        Return dcN8_Utilizzo
      End Get
    End Property

    Public ReadOnly Property N8_OpzCedoSeccaColumn() As DataColumn
      Get
        Return dcN8_OpzCedoSecca
      End Get
    End Property

    Public ReadOnly Property N8_RendCatColumn() As DataColumn
      Get
        Return dcN8_RendCat
      End Get
    End Property

    Public ReadOnly Property N8_GiorniColumn() As DataColumn
      Get
        Return dcN8_Giorni
      End Get
    End Property

    Public ReadOnly Property N8_QuotaPosColumn() As DataColumn
      Get
        Return dcN8_QuotaPos
      End Get
    End Property

    Public ReadOnly Property N8_CanoneColumn() As DataColumn
      Get
        Return dcN8_Canone
      End Get
    End Property

    Public ReadOnly Property N8_CanoneStabColumn() As DataColumn
      Get
        Return dcN8_CanoneStab
      End Get
    End Property

    ''' <summary>
    ''' These return the stored total columns. A caller that changes group values and wants the
    ''' totals to follow has to write the totals through the row as well.
    ''' </summary>
    Public ReadOnly Property TotCanoneStabUt3Column() As DataColumn
      Get
        Return dcTotCanoneStabUt3
      End Get
    End Property

    Public ReadOnly Property TotCanoneStabUt3BColumn() As DataColumn
      Get
        Return dcTotCanoneStabUt3B
      End Get
    End Property

    Public ReadOnly Property TotCanoneStabUt8Column() As DataColumn
      Get
        Return dcTotCanoneStabUt8
      End Get
    End Property

    Public ReadOnly Property ImpRegistroColumn() As DataColumn
      Get
        Return dcImpRegistro
      End Get
    End Property

    Public ReadOnly Property ImpBolloColumn() As DataColumn
      Get
        Return dcImpBollo
      End Get
    End Property

    ''' <summary>
    ''' ImpSostColumn returns the Int64 column. Its DataType differs from the Decimal ImpRegistro
    ''' and ImpBollo, which matters to code that reads DataType to format or convert amounts.
    ''' </summary>
    Public ReadOnly Property ImpSostColumn() As DataColumn
      Get
        Return dcImpSost
      End Get
    End Property

    ''' <summary>
    ''' Through this property a caller can read the AutoIncrement settings: seed 1 and step 1 on a
    ''' table built by InitClass, or whatever the schema carried on a deserialized one.
    ''' </summary>
    Public ReadOnly Property Sys_IdentityColumn() As DataColumn
      Get
        Return dcSys_Identity
      End Get
    End Property

    ''' <summary>
    ''' Sys_ProcessIdColumn and Sys_UserNumberColumn return the fourth and fifth key columns,
    ''' matching the fourth and fifth arguments of FindByKey.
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
    ''' Same value as Rows.Count, exposed on the typed table.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
      Get
        ' Rows.Count includes rows marked Deleted until changes are accepted. It excludes rows
        ' from New_740_100Row that have not been added, so for a table with two added rows and one
        ' detached row this returns 2.
        Return Me.Rows.Count
      End Get
    End Property

    ''' <summary>
    ''' Valid indices run from 0 to Count - 1; any other index makes the row collection throw an
    ''' IndexOutOfRangeException.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal index As Integer) As _740_100Row
      Get
        ' Index 0 is the first row in collection order. With three rows, Item(2) is the last one
        ' and Item(3) throws. A row that is marked Deleted is still returned at its index.
        Return CType(Rows(index), _740_100Row)
      End Get
    End Property

#End Region

#Region " Funzioni Aggiuntive "      

    ''' <summary>
    ''' MyBase.Clone copies the columns and constraints without rows. InitVars rebinds the cached
    ''' column fields to the clone's own columns; without it they would be left unset.
    ''' </summary>
    Public Overrides Function Clone() As DataTable
      Dim cln As _740_100DataTable = CType(MyBase.Clone(), _740_100DataTable)
      cln.InitVars()
      Return cln
    End Function

    ''' <summary>
    ''' Each call creates one detached row whose Sys_Identity is already filled from the counter,
    ''' while the five key columns start as DBNull. The row has to be filled and then passed to
    ''' Add_740_100Row before Count or FindByKey can see it.
    ''' </summary>
    Public Function New_740_100Row() As _740_100Row

      ' The new row carries this table's columns but stays detached. It is counted neither by
      ' Count nor by the enumerator until Add_740_100Row.
      Return CType(Me.NewRow, _740_100Row)

    End Function

    ''' <summary>
    ''' row must be in this table's row collection; Rows.Remove throws for a row that is not. A
    ''' removed row becomes detached and can be added again later with Add_740_100Row.
    ''' </summary>
    Public Sub Remove_740_100Row(ByVal row As _740_100Row)

      ' Rows.Remove takes the row out at once instead of marking it Deleted, so the removal does
      ' not show among the table's pending changes.
      Me.Rows.Remove(row)

    End Sub

    ''' <summary>
    ''' The row must come from this table's New_740_100Row and must not already be in a table.
    ''' Rows.Add refuses a row that belongs to another table with an ArgumentException.
    ''' </summary>
    Public Sub Add_740_100Row(ByVal row As _740_100Row)

      ' Adding checks the unique key while EnforceConstraints is True. A duplicate five-part key
      ' raises a ConstraintException, and a null in any key column raises a
      ' NoNullAllowedException.
      Me.Rows.Add(row)

    End Sub

    ' Implements IEnumerable
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator

      ' Enumerates the rows as DataRow objects. Each one is a _740_100Row and can be cast to it.
      Return Me.Rows.GetEnumerator

    End Function

    ''' <summary>
    ''' The base DataTable calls this whenever it needs a row object, for example in NewRow, in
    ''' Rows.Add with values and while loading data, and passes a builder tied to this table.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow

      ' This override makes NewRow and data loads create _740_100Row instances. Without it, the
      ' CType in New_740_100Row and in Item would fail on plain DataRow objects.
      Return New _740_100Row(builder)

    End Function

    Protected Overrides Function GetRowType() As System.Type

      ' Tells the base table which row type it creates. It must stay in step with
      ' NewRowFromBuilder.
      Return GetType(_740_100Row)

    End Function

    ''' <summary>
    ''' Rows.Find compares the five values with the primary key that the constraint in InitClass
    ''' sets. On a table rebuilt from a schema without that key, Rows.Find throws a
    ''' MissingPrimaryKeyException instead of returning Nothing. Searching ("0001","001","0001",7,1)
    ''' returns only the row whose five values are all equal, not one that differs only in
    ''' Sys_UserNumber.
    ''' </summary>
    Public Function FindByKey(ByVal ChiavePadre As System.String, ByVal ChiaveCustom As System.String, ByVal ChiaveMov As System.String, ByVal Sys_ProcessId As System.Int32, ByVal Sys_UserNumber As System.Int32) As _740_100Row

      ' The values must follow the constraint order set in InitClass: ChiavePadre, ChiaveCustom,
      ' ChiaveMov, Sys_ProcessId, Sys_UserNumber. A different order compares each value against
      ' the wrong column. Returns Nothing when no row matches.
      Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}), _740_100Row)

    End Function
#End Region

  End Class

  ''' <summary>
  ''' Typed row of "740_100". There is one property per column, and Decimal and Int64 columns also
  ''' have an overload taking bolNegative.
  ''' </summary>
  <DebuggerStepThrough()> Public Class _740_100Row
    Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region " Proprieta "

    ''' <summary>
    ''' Each row keeps a reference to its typed table, and every accessor reads the column object
    ''' from it on each call. After the table's InitVars rebinds its fields, existing rows therefore
    ''' use the new columns.
    ''' </summary>
    Private dt740_100 As _740_100DataTable

#End Region

#Region " Costruttori "

    ''' <summary>
    ''' This constructor is Friend, and the call shown is the one in NewRowFromBuilder, which
    ''' receives its builder from the base table.
    ''' </summary>
    Friend Sub New(ByVal rb As DataRowBuilder)
      ' The base row constructor attaches the builder's table to the row, so Table has a value
      ' when the next line reads it.
      MyBase.New(rb)

      ' Rows are only built through NewRowFromBuilder of this table type, so Table is always a
      ' _740_100DataTable here. The cached reference supplies the column objects every accessor
      ' below uses.
      dt740_100 = CType(Table, _740_100DataTable)

    End Sub

#End Region

#Region " Campi Riga "

    ''' <summary>
    ''' Every accessor reads and writes through the base row helpers, passing the column name.
    ''' Each column type uses its matching getter: String, Short, Int, Dec or long.
    ''' </summary>
    Public Property FLAG() As System.String
      Get
        ' Me.Item reads the row's current value, so on a row marked Deleted this getter throws a
        ' DeletedRowInaccessibleException before the helper runs. The column name is passed to the
        ' helper along with the value.
        Return GetFieldString(Me.Item(dt740_100.FLAGColumn), dt740_100.FLAGColumn.ColumnName)

      End Get
      Set(ByVal Value As System.String)
        ' Evaluating Me.Item reads the current cell before SetField is called, so the helper gets
        ' the old value, the new one and the column name. On a Deleted row that first read throws
        ' before anything is written.
        SetField(Me.Item(dt740_100.FLAGColumn), Value, dt740_100.FLAGColumn.ColumnName)

      End Set
    End Property

    Public Property DatVar() As System.String
      Get
        Return GetFieldString(Me.Item(dt740_100.DatVarColumn), dt740_100.DatVarColumn.ColumnName)

      End Get
      Set(ByVal Value As System.String)
        SetField(Me.Item(dt740_100.DatVarColumn), Value, dt740_100.DatVarColumn.ColumnName)

      End Set
    End Property

    Public Property OraVar() As System.String
      Get
        ' OraVar, like DatVar, is plain text with no format check; the column limits only its
        ' length, to 4 characters.
        Return GetFieldString(Me.Item(dt740_100.OraVarColumn), dt740_100.OraVarColumn.ColumnName)

      End Get
      Set(ByVal Value As System.String)
        SetField(Me.Item(dt740_100.OraVarColumn), Value, dt740_100.OraVarColumn.ColumnName)

      End Set
    End Property

    Public Property FlagEdit() As System.String
      Get
        Return GetFieldString(Me.Item(dt740_100.FlagEditColumn), dt740_100.FlagEditColumn.ColumnName)

      End Get
      Set(ByVal Value As System.String)
        SetField(Me.Item(dt740_100.FlagEditColumn), Value, dt740_100.FlagEditColumn.ColumnName)

      End Set
    End Property

    ''' <summary>
    ''' ChiavePadre is a key column. Changing it on a row already in the table is checked against
    ''' the unique key and throws a ConstraintException on a clash.
    ''' </summary>
    Public Property ChiavePadre() As System.String
      Get
        ' On a detached row from New_740_100Row this reads a DBNull cell until a value is set;
        ' what is returned in that case depends on GetFieldString.
        Return GetFieldString(Me.Item(dt740_100.ChiavePadreColumn), dt740_100.ChiavePadreColumn.ColumnName)

      End Get
      Set(ByVal Value As System.String)
        ' On a detached row the key is not checked at assignment. The check happens when
        ' Add_740_100Row attaches the row.
        SetField(Me.Item(dt740_100.ChiavePadreColumn), Value, dt740_100.ChiavePadreColumn.ColumnName)

      End Set
    End Property

    ''' <summary>
    ''' ChiaveCustom is a key column, checked against the unique key like ChiavePadre.
    ''' </summary>
    Public Property ChiaveCustom() As System.String
      Get
        Return GetFieldString(Me.Item(dt740_100.ChiaveCustomColumn), dt740_100.ChiaveCustomColumn.ColumnName)

      End Get
      Set(ByVal Value As System.String)
        ' For example, with ChiavePadre "0001", ChiaveMov "0001", Sys_ProcessId 7 and
        ' Sys_UserNumber 1 held fixed, changing ChiaveCustom from "001" to "002" clashes only if
        ' another row already holds "002" with those same four values.
        SetField(Me.Item(dt740_100.ChiaveCustomColumn), Value, dt740_100.ChiaveCustomColumn.ColumnName)

      End Set
    End Property

    ''' <summary>
    ''' ChiaveMov is a key column, checked against the unique key like ChiavePadre.
    ''' </summary>
    Public Property ChiaveMov() As System.String
      Get
        Return GetFieldString(Me.Item(dt740_100.ChiaveMovColumn), dt740_100.ChiaveMovColumn.ColumnName)

      End Get
      Set(ByVal Value As System.String)
        ' ChiaveMov is the last text part of the key and the third value that FindByKey takes.
        SetField(Me.Item(dt740_100.ChiaveMovColumn), Value, dt740_100.ChiaveMovColumn.ColumnName)

      End Set
    End Property

    ''' <summary>
    ''' The plain getter passes False for bolNegative.
    ''' </summary>
    Public Property IdImmobile() As System.Int64
      Get
        Return GetFieldlong(Me.Item(dt740_100.IdImmobileColumn), dt740_100.IdImmobileColumn.ColumnName, False)

      End Get
      Set(ByVal Value As System.Int64)
        SetField(Me.Item(dt740_100.IdImmobileColumn), Value, dt740_100.IdImmobileColumn.ColumnName)

      End Set
    End Property

    ''' <summary>
    ''' This overload is distinguished only by its parameter and forwards the caller's bolNegative
    ''' flag. The same pair exists for every Decimal and Int64 column below; String, Int16 and
    ''' Int32 columns have no such overload.
    ''' </summary>
    Public ReadOnly Property IdImmobile(ByVal bolNegative As Boolean) As System.Int64
      Get
        Return GetFieldlong(Me.Item(dt740_100.IdImmobileColumn), dt740_100.IdImmobileColumn.ColumnName, bolNegative)

      End Get
    End Property

    Public Property Comune() As System.String
      Get
        ' A Comune value longer than 35 characters is refused by the column when this setter
        ' writes it, even though Indir would accept 36.
        Return GetFieldString(Me.Item(dt740_100.ComuneColumn), dt740_100.ComuneColumn.ColumnName)

      End Get
      Set(ByVal Value As System.String)
        SetField(Me.Item(dt740_100.ComuneColumn), Value, dt740_100.ComuneColumn.ColumnName)

      End Set
    End Property

    Public Property Indir() As System.String
      Get
        Return GetFieldString(Me.Item(dt740_100.IndirColumn), dt740_100.IndirColumn.ColumnName)

      End Get
      Set(ByVal Value As System.String)
        SetField(Me.Item(dt740_100.IndirColumn), Value, dt740_100.IndirColumn.ColumnName)

      End Set
    End Property

    Public Property R_Foglio() As System.String
      Get
        Return GetFieldString(Me.Item(dt740_100.R_FoglioColumn), dt740_100.R_FoglioColumn.ColumnName)

      End Get
      Set(ByVal Value As System.String)
        SetField(Me.Item(dt740_100.R_FoglioColumn), Value, dt740_100.R_FoglioColumn.ColumnName)

      End Set
    End Property

    Public Property Particella() As System.String
      Get
        Return GetFieldString(Me.Item(dt740_100.ParticellaColumn), dt740_100.ParticellaColumn.ColumnName)

      End Get
      Set(ByVal Value As System.String)
        SetField(Me.Item(dt740_100.ParticellaColumn), Value, dt740_100.ParticellaColumn.ColumnName)

      End Set
    End Property

    Public Property R_Numero() As System.String
      Get
        Return GetFieldString(Me.Item(dt740_100.R_NumeroColumn), dt740_100.R_NumeroColumn.ColumnName)

      End Get
      Set(ByVal Value As System.String)
        SetField(Me.Item(dt740_100.R_NumeroColumn), Value, dt740_100.R_NumeroColumn.ColumnName)

      End Set
    End Property

    Public Property R_SubAlt() As System.String
      Get
        Return GetFieldString(Me.Item(dt740_100.R_SubAltColumn), dt740_100.R_SubAltColumn.ColumnName)

      End Get
      Set(ByVal Value As System.String)
        SetField(Me.Item(dt740_100.R_SubAltColumn), Value, dt740_100.R_SubAltColumn.ColumnName)

      End Set
    End Property

    Public Property IdFab() As System.String
      Get
        Return GetFieldString(Me.Item(dt740_100.IdFabColumn), dt740_100.IdFabColumn.ColumnName)

      End Get
      Set(ByVal Value As System.String)
        SetField(Me.Item(dt740_100.IdFabColumn), Value, dt740_100.IdFabColumn.ColumnName)

      End Set
    End Property

    Public Property Categ() As System.String
      Get
        Return GetFieldString(Me.Item(dt740_100.CategColumn), dt740_100.CategColumn.ColumnName)

      End Get
      Set(ByVal Value As System.String)
        SetField(Me.Item(dt740_100.CategColumn), Value, dt740_100.CategColumn.ColumnName)

      End Set
    End Property

    ''' <summary>
    ''' Accessors for the first usage group. N2 to N8 below repeat them column for column,
    ''' differing only in the group prefix.
    ''' </summary>
    Public Property N1_Utilizzo() As System.Int16
      Get
        ' GetFieldShort receives only the cell and the column name. GetFieldDec and GetFieldlong
        ' also receive bolNegative, which is why Int16 columns have a single property each.
        Return GetFieldShort(Me.Item(dt740_100.N1_UtilizzoColumn), dt740_100.N1_UtilizzoColumn.ColumnName)

      End Get
      Set(ByVal Value As System.Int16)
        ' Value arrives already as Int16. A caller that converts 40000 with CShort gets an
        ' OverflowException at that conversion, before this setter runs.
        SetField(Me.Item(dt740_100.N1_UtilizzoColumn), Value, dt740_100.N1_UtilizzoColumn.ColumnName)

      End Set
    End Property

    Public Property N1_OpzCedoSecca() As System.String
      Get
        ' OpzCedoSecca is read with the string helper, like the leading text columns. On the set
        ' side its column takes one character, so "AB" raises an ArgumentException.
        Return GetFieldString(Me.Item(dt740_100.N1_OpzCedoSeccaColumn), dt740_100.N1_OpzCedoSeccaColumn.ColumnName)

      End Get
      Set(ByVal Value As System.String)
        SetField(Me.Item(dt740_100.N1_OpzCedoSeccaColumn), Value, dt740_100.N1_OpzCedoSeccaColumn.ColumnName)

      End Set
    End Property

    Public Property N1_RendCat() As System.Decimal
      Get
        ' This property and its overload share a name, and Visual Basic chooses between them by
        ' argument count: row.N1_RendCat reads with False, and row.N1_RendCat(True) reads with
        ' True.
        Return GetFieldDec(Me.Item(dt740_100.N1_RendCatColumn), dt740_100.N1_RendCatColumn.ColumnName, False)

      End Get
      Set(ByVal Value As System.Decimal)
        SetField(Me.Item(dt740_100.N1_RendCatColumn), Value, dt740_100.N1_RendCatColumn.ColumnName)

      End Set
    End Property

    ''' <summary>
    ''' The overload is ReadOnly, so every write to this column goes through the parameterless
    ''' property above.
    ''' </summary>
    Public ReadOnly Property N1_RendCat(ByVal bolNegative As Boolean) As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N1_RendCatColumn), dt740_100.N1_RendCatColumn.ColumnName, bolNegative)

      End Get
    End Property

    ''' <summary>
    ''' Giorni is Int16, so a value outside -32768 to 32767 cannot be passed to this setter.
    ''' </summary>
    Public Property N1_Giorni() As System.Int16
      Get
        Return GetFieldShort(Me.Item(dt740_100.N1_GiorniColumn), dt740_100.N1_GiorniColumn.ColumnName)

      End Get
      Set(ByVal Value As System.Int16)
        SetField(Me.Item(dt740_100.N1_GiorniColumn), Value, dt740_100.N1_GiorniColumn.ColumnName)

      End Set
    End Property

    Public Property N1_QuotaPos() As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N1_QuotaPosColumn), dt740_100.N1_QuotaPosColumn.ColumnName, False)

      End Get
      Set(ByVal Value As System.Decimal)
        SetField(Me.Item(dt740_100.N1_QuotaPosColumn), Value, dt740_100.N1_QuotaPosColumn.ColumnName)

      End Set
    End Property

    Public ReadOnly Property N1_QuotaPos(ByVal bolNegative As Boolean) As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N1_QuotaPosColumn), dt740_100.N1_QuotaPosColumn.ColumnName, bolNegative)

      End Get
    End Property

    ''' <summary>
    ''' Canone and CanoneStab are separate Decimal columns, and setting one does not change the
    ''' other.
    ''' </summary>
    Public Property N1_Canone() As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N1_CanoneColumn), dt740_100.N1_CanoneColumn.ColumnName, False)

      End Get
      Set(ByVal Value As System.Decimal)
        SetField(Me.Item(dt740_100.N1_CanoneColumn), Value, dt740_100.N1_CanoneColumn.ColumnName)

      End Set
    End Property

    Public ReadOnly Property N1_Canone(ByVal bolNegative As Boolean) As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N1_CanoneColumn), dt740_100.N1_CanoneColumn.ColumnName, bolNegative)

      End Get
    End Property

    Public Property N1_CanoneStab() As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N1_CanoneStabColumn), dt740_100.N1_CanoneStabColumn.ColumnName, False)

      End Get
      Set(ByVal Value As System.Decimal)
        SetField(Me.Item(dt740_100.N1_CanoneStabColumn), Value, dt740_100.N1_CanoneStabColumn.ColumnName)

      End Set
    End Property

    Public ReadOnly Property N1_CanoneStab(ByVal bolNegative As Boolean) As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N1_CanoneStabColumn), dt740_100.N1_CanoneStabColumn.ColumnName, bolNegative)

      End Get
    End Property

    ''' <summary>
    ''' The N2 accessors repeat N1 with the same helpers and types; only the column objects differ.
    ''' They reach ordinals 23 to 29 of a freshly built table.
    ''' </summary>
    Public Property N2_Utilizzo() As System.Int16
      Get
        Return GetFieldShort(Me.Item(dt740_100.N2_UtilizzoColumn), dt740_100.N2_UtilizzoColumn.ColumnName)

      End Get
      Set(ByVal Value As System.Int16)
        SetField(Me.Item(dt740_100.N2_UtilizzoColumn), Value, dt740_100.N2_UtilizzoColumn.ColumnName)

      End Set
    End Property

    Public Property N2_OpzCedoSecca() As System.String
      Get
        Return GetFieldString(Me.Item(dt740_100.N2_OpzCedoSeccaColumn), dt740_100.N2_OpzCedoSeccaColumn.ColumnName)

      End Get
      Set(ByVal Value As System.String)
        SetField(Me.Item(dt740_100.N2_OpzCedoSeccaColumn), Value, dt740_100.N2_OpzCedoSeccaColumn.ColumnName)

      End Set
    End Property

    Public Property N2_RendCat() As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N2_RendCatColumn), dt740_100.N2_RendCatColumn.ColumnName, False)

      End Get
      Set(ByVal Value As System.Decimal)
        SetField(Me.Item(dt740_100.N2_RendCatColumn), Value, dt740_100.N2_RendCatColumn.ColumnName)

      End Set
    End Property

    Public ReadOnly Property N2_RendCat(ByVal bolNegative As Boolean) As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N2_RendCatColumn), dt740_100.N2_RendCatColumn.ColumnName, bolNegative)

      End Get
    End Property

    Public Property N2_Giorni() As System.Int16
      Get
        Return GetFieldShort(Me.Item(dt740_100.N2_GiorniColumn), dt740_100.N2_GiorniColumn.ColumnName)

      End Get
      Set(ByVal Value As System.Int16)
        SetField(Me.Item(dt740_100.N2_GiorniColumn), Value, dt740_100.N2_GiorniColumn.ColumnName)

      End Set
    End Property

    Public Property N2_QuotaPos() As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N2_QuotaPosColumn), dt740_100.N2_QuotaPosColumn.ColumnName, False)

      End Get
      Set(ByVal Value As System.Decimal)
        SetField(Me.Item(dt740_100.N2_QuotaPosColumn), Value, dt740_100.N2_QuotaPosColumn.ColumnName)

      End Set
    End Property

    Public ReadOnly Property N2_QuotaPos(ByVal bolNegative As Boolean) As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N2_QuotaPosColumn), dt740_100.N2_QuotaPosColumn.ColumnName, bolNegative)

      End Get
    End Property

    Public Property N2_Canone() As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N2_CanoneColumn), dt740_100.N2_CanoneColumn.ColumnName, False)

      End Get
      Set(ByVal Value As System.Decimal)
        SetField(Me.Item(dt740_100.N2_CanoneColumn), Value, dt740_100.N2_CanoneColumn.ColumnName)

      End Set
    End Property

    Public ReadOnly Property N2_Canone(ByVal bolNegative As Boolean) As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N2_CanoneColumn), dt740_100.N2_CanoneColumn.ColumnName, bolNegative)

      End Get
    End Property

    Public Property N2_CanoneStab() As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N2_CanoneStabColumn), dt740_100.N2_CanoneStabColumn.ColumnName, False)

      End Get
      Set(ByVal Value As System.Decimal)
        SetField(Me.Item(dt740_100.N2_CanoneStabColumn), Value, dt740_100.N2_CanoneStabColumn.ColumnName)

      End Set
    End Property

    Public ReadOnly Property N2_CanoneStab(ByVal bolNegative As Boolean) As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N2_CanoneStabColumn), dt740_100.N2_CanoneStabColumn.ColumnName, bolNegative)

      End Get
    End Property

    ''' <summary>
    ''' The N3 accessors reach ordinals 30 to 36 and follow the same pattern: GetFieldShort for
    ''' Utilizzo and Giorni, GetFieldString for OpzCedoSecca, GetFieldDec for the four Decimal
    ''' columns.
    ''' </summary>
    Public Property N3_Utilizzo() As System.Int16
      Get
        Return GetFieldShort(Me.Item(dt740_100.N3_UtilizzoColumn), dt740_100.N3_UtilizzoColumn.ColumnName)

      End Get
      Set(ByVal Value As System.Int16)
        SetField(Me.Item(dt740_100.N3_UtilizzoColumn), Value, dt740_100.N3_UtilizzoColumn.ColumnName)

      End Set
    End Property

    Public Property N3_OpzCedoSecca() As System.String
      Get
        Return GetFieldString(Me.Item(dt740_100.N3_OpzCedoSeccaColumn), dt740_100.N3_OpzCedoSeccaColumn.ColumnName)

      End Get
      Set(ByVal Value As System.String)
        SetField(Me.Item(dt740_100.N3_OpzCedoSeccaColumn), Value, dt740_100.N3_OpzCedoSeccaColumn.ColumnName)

      End Set
    End Property

    Public Property N3_RendCat() As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N3_RendCatColumn), dt740_100.N3_RendCatColumn.ColumnName, False)

      End Get
      Set(ByVal Value As System.Decimal)
        SetField(Me.Item(dt740_100.N3_RendCatColumn), Value, dt740_100.N3_RendCatColumn.ColumnName)

      End Set
    End Property

    Public ReadOnly Property N3_RendCat(ByVal bolNegative As Boolean) As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N3_RendCatColumn), dt740_100.N3_RendCatColumn.ColumnName, bolNegative)

      End Get
    End Property

    Public Property N3_Giorni() As System.Int16
      Get
        Return GetFieldShort(Me.Item(dt740_100.N3_GiorniColumn), dt740_100.N3_GiorniColumn.ColumnName)

      End Get
      Set(ByVal Value As System.Int16)
        SetField(Me.Item(dt740_100.N3_GiorniColumn), Value, dt740_100.N3_GiorniColumn.ColumnName)

      End Set
    End Property

    Public Property N3_QuotaPos() As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N3_QuotaPosColumn), dt740_100.N3_QuotaPosColumn.ColumnName, False)

      End Get
      Set(ByVal Value As System.Decimal)
        SetField(Me.Item(dt740_100.N3_QuotaPosColumn), Value, dt740_100.N3_QuotaPosColumn.ColumnName)

      End Set
    End Property

    Public ReadOnly Property N3_QuotaPos(ByVal bolNegative As Boolean) As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N3_QuotaPosColumn), dt740_100.N3_QuotaPosColumn.ColumnName, bolNegative)

      End Get
    End Property

    Public Property N3_Canone() As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N3_CanoneColumn), dt740_100.N3_CanoneColumn.ColumnName, False)

      End Get
      Set(ByVal Value As System.Decimal)
        SetField(Me.Item(dt740_100.N3_CanoneColumn), Value, dt740_100.N3_CanoneColumn.ColumnName)

      End Set
    End Property

    Public ReadOnly Property N3_Canone(ByVal bolNegative As Boolean) As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N3_CanoneColumn), dt740_100.N3_CanoneColumn.ColumnName, bolNegative)

      End Get
    End Property

    Public Property N3_CanoneStab() As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N3_CanoneStabColumn), dt740_100.N3_CanoneStabColumn.ColumnName, False)

      End Get
      Set(ByVal Value As System.Decimal)
        SetField(Me.Item(dt740_100.N3_CanoneStabColumn), Value, dt740_100.N3_CanoneStabColumn.ColumnName)

      End Set
    End Property

    Public ReadOnly Property N3_CanoneStab(ByVal bolNegative As Boolean) As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N3_CanoneStabColumn), dt740_100.N3_CanoneStabColumn.ColumnName, bolNegative)

      End Get
    End Property

    ''' <summary>
    ''' The N4 accessors reach ordinals 37 to 43. Each Decimal column again has a plain property and
    ''' a ReadOnly overload with bolNegative.
    ''' </summary>
    Public Property N4_Utilizzo() As System.Int16
      Get
        Return GetFieldShort(Me.Item(dt740_100.N4_UtilizzoColumn), dt740_100.N4_UtilizzoColumn.ColumnName)

      End Get
      Set(ByVal Value As System.Int16)
        SetField(Me.Item(dt740_100.N4_UtilizzoColumn), Value, dt740_100.N4_UtilizzoColumn.ColumnName)

      End Set
    End Property

    Public Property N4_OpzCedoSecca() As System.String
      Get
        Return GetFieldString(Me.Item(dt740_100.N4_OpzCedoSeccaColumn), dt740_100.N4_OpzCedoSeccaColumn.ColumnName)

      End Get
      Set(ByVal Value As System.String)
        SetField(Me.Item(dt740_100.N4_OpzCedoSeccaColumn), Value, dt740_100.N4_OpzCedoSeccaColumn.ColumnName)

      End Set
    End Property

    Public Property N4_RendCat() As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N4_RendCatColumn), dt740_100.N4_RendCatColumn.ColumnName, False)

      End Get
      Set(ByVal Value As System.Decimal)
        SetField(Me.Item(dt740_100.N4_RendCatColumn), Value, dt740_100.N4_RendCatColumn.ColumnName)

      End Set
    End Property

    Public ReadOnly Property N4_RendCat(ByVal bolNegative As Boolean) As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N4_RendCatColumn), dt740_100.N4_RendCatColumn.ColumnName, bolNegative)

      End Get
    End Property

    Public Property N4_Giorni() As System.Int16
      Get
        Return GetFieldShort(Me.Item(dt740_100.N4_GiorniColumn), dt740_100.N4_GiorniColumn.ColumnName)

      End Get
      Set(ByVal Value As System.Int16)
        SetField(Me.Item(dt740_100.N4_GiorniColumn), Value, dt740_100.N4_GiorniColumn.ColumnName)

      End Set
    End Property

    Public Property N4_QuotaPos() As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N4_QuotaPosColumn), dt740_100.N4_QuotaPosColumn.ColumnName, False)

      End Get
      Set(ByVal Value As System.Decimal)
        SetField(Me.Item(dt740_100.N4_QuotaPosColumn), Value, dt740_100.N4_QuotaPosColumn.ColumnName)

      End Set
    End Property

    Public ReadOnly Property N4_QuotaPos(ByVal bolNegative As Boolean) As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N4_QuotaPosColumn), dt740_100.N4_QuotaPosColumn.ColumnName, bolNegative)

      End Get
    End Property

    Public Property N4_Canone() As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N4_CanoneColumn), dt740_100.N4_CanoneColumn.ColumnName, False)

      End Get
      Set(ByVal Value As System.Decimal)
        SetField(Me.Item(dt740_100.N4_CanoneColumn), Value, dt740_100.N4_CanoneColumn.ColumnName)

      End Set
    End Property

    Public ReadOnly Property N4_Canone(ByVal bolNegative As Boolean) As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N4_CanoneColumn), dt740_100.N4_CanoneColumn.ColumnName, bolNegative)

      End Get
    End Property

    Public Property N4_CanoneStab() As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N4_CanoneStabColumn), dt740_100.N4_CanoneStabColumn.ColumnName, False)

      End Get
      Set(ByVal Value As System.Decimal)
        SetField(Me.Item(dt740_100.N4_CanoneStabColumn), Value, dt740_100.N4_CanoneStabColumn.ColumnName)

      End Set
    End Property

    Public ReadOnly Property N4_CanoneStab(ByVal bolNegative As Boolean) As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N4_CanoneStabColumn), dt740_100.N4_CanoneStabColumn.ColumnName, bolNegative)

      End Get
    End Property

    ''' <summary>
    ''' The N5 accessors reach ordinals 44 to 50. Because column objects come from the table on
    ''' every call, a rebound table changes what they read without touching these lines.
    ''' </summary>
    Public Property N5_Utilizzo() As System.Int16
      Get
        Return GetFieldShort(Me.Item(dt740_100.N5_UtilizzoColumn), dt740_100.N5_UtilizzoColumn.ColumnName)

      End Get
      Set(ByVal Value As System.Int16)
        SetField(Me.Item(dt740_100.N5_UtilizzoColumn), Value, dt740_100.N5_UtilizzoColumn.ColumnName)

      End Set
    End Property

    Public Property N5_OpzCedoSecca() As System.String
      Get
        Return GetFieldString(Me.Item(dt740_100.N5_OpzCedoSeccaColumn), dt740_100.N5_OpzCedoSeccaColumn.ColumnName)

      End Get
      Set(ByVal Value As System.String)
        SetField(Me.Item(dt740_100.N5_OpzCedoSeccaColumn), Value, dt740_100.N5_OpzCedoSeccaColumn.ColumnName)

      End Set
    End Property

    Public Property N5_RendCat() As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N5_RendCatColumn), dt740_100.N5_RendCatColumn.ColumnName, False)

      End Get
      Set(ByVal Value As System.Decimal)
        SetField(Me.Item(dt740_100.N5_RendCatColumn), Value, dt740_100.N5_RendCatColumn.ColumnName)

      End Set
    End Property

    Public ReadOnly Property N5_RendCat(ByVal bolNegative As Boolean) As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N5_RendCatColumn), dt740_100.N5_RendCatColumn.ColumnName, bolNegative)

      End Get
    End Property

    Public Property N5_Giorni() As System.Int16
      Get
        Return GetFieldShort(Me.Item(dt740_100.N5_GiorniColumn), dt740_100.N5_GiorniColumn.ColumnName)

      End Get
      Set(ByVal Value As System.Int16)
        SetField(Me.Item(dt740_100.N5_GiorniColumn), Value, dt740_100.N5_GiorniColumn.ColumnName)

      End Set
    End Property

    Public Property N5_QuotaPos() As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N5_QuotaPosColumn), dt740_100.N5_QuotaPosColumn.ColumnName, False)

      End Get
      Set(ByVal Value As System.Decimal)
        SetField(Me.Item(dt740_100.N5_QuotaPosColumn), Value, dt740_100.N5_QuotaPosColumn.ColumnName)

      End Set
    End Property

    Public ReadOnly Property N5_QuotaPos(ByVal bolNegative As Boolean) As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N5_QuotaPosColumn), dt740_100.N5_QuotaPosColumn.ColumnName, bolNegative)

      End Get
    End Property

    Public Property N5_Canone() As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N5_CanoneColumn), dt740_100.N5_CanoneColumn.ColumnName, False)

      End Get
      Set(ByVal Value As System.Decimal)
        SetField(Me.Item(dt740_100.N5_CanoneColumn), Value, dt740_100.N5_CanoneColumn.ColumnName)

      End Set
    End Property

    Public ReadOnly Property N5_Canone(ByVal bolNegative As Boolean) As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N5_CanoneColumn), dt740_100.N5_CanoneColumn.ColumnName, bolNegative)

      End Get
    End Property

    Public Property N5_CanoneStab() As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N5_CanoneStabColumn), dt740_100.N5_CanoneStabColumn.ColumnName, False)

      End Get
      Set(ByVal Value As System.Decimal)
        SetField(Me.Item(dt740_100.N5_CanoneStabColumn), Value, dt740_100.N5_CanoneStabColumn.ColumnName)

      End Set
    End Property

    Public ReadOnly Property N5_CanoneStab(ByVal bolNegative As Boolean) As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N5_CanoneStabColumn), dt740_100.N5_CanoneStabColumn.ColumnName, bolNegative)

      End Get
    End Property

    ''' <summary>
    ''' The N6 accessors reach ordinals 51 to 57 and repeat the N1 layout.
    ''' </summary>
    Public Property N6_Utilizzo() As System.Int16
      Get
        Return GetFieldShort(Me.Item(dt740_100.N6_UtilizzoColumn), dt740_100.N6_UtilizzoColumn.ColumnName)

      End Get
      Set(ByVal Value As System.Int16)
        SetField(Me.Item(dt740_100.N6_UtilizzoColumn), Value, dt740_100.N6_UtilizzoColumn.ColumnName)

      End Set
    End Property

    Public Property N6_OpzCedoSecca() As System.String
      Get
        Return GetFieldString(Me.Item(dt740_100.N6_OpzCedoSeccaColumn), dt740_100.N6_OpzCedoSeccaColumn.ColumnName)

      End Get
      Set(ByVal Value As System.String)
        SetField(Me.Item(dt740_100.N6_OpzCedoSeccaColumn), Value, dt740_100.N6_OpzCedoSeccaColumn.ColumnName)

      End Set
    End Property

    Public Property N6_RendCat() As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N6_RendCatColumn), dt740_100.N6_RendCatColumn.ColumnName, False)

      End Get
      Set(ByVal Value As System.Decimal)
        SetField(Me.Item(dt740_100.N6_RendCatColumn), Value, dt740_100.N6_RendCatColumn.ColumnName)

      End Set
    End Property

    Public ReadOnly Property N6_RendCat(ByVal bolNegative As Boolean) As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N6_RendCatColumn), dt740_100.N6_RendCatColumn.ColumnName, bolNegative)

      End Get
    End Property

    Public Property N6_Giorni() As System.Int16
      Get
        Return GetFieldShort(Me.Item(dt740_100.N6_GiorniColumn), dt740_100.N6_GiorniColumn.ColumnName)

      End Get
      Set(ByVal Value As System.Int16)
        SetField(Me.Item(dt740_100.N6_GiorniColumn), Value, dt740_100.N6_GiorniColumn.ColumnName)

      End Set
    End Property

    Public Property N6_QuotaPos() As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N6_QuotaPosColumn), dt740_100.N6_QuotaPosColumn.ColumnName, False)

      End Get
      Set(ByVal Value As System.Decimal)
        SetField(Me.Item(dt740_100.N6_QuotaPosColumn), Value, dt740_100.N6_QuotaPosColumn.ColumnName)

      End Set
    End Property

    Public ReadOnly Property N6_QuotaPos(ByVal bolNegative As Boolean) As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N6_QuotaPosColumn), dt740_100.N6_QuotaPosColumn.ColumnName, bolNegative)

      End Get
    End Property

    Public Property N6_Canone() As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N6_CanoneColumn), dt740_100.N6_CanoneColumn.ColumnName, False)

      End Get
      Set(ByVal Value As System.Decimal)
        SetField(Me.Item(dt740_100.N6_CanoneColumn), Value, dt740_100.N6_CanoneColumn.ColumnName)

      End Set
    End Property

    Public ReadOnly Property N6_Canone(ByVal bolNegative As Boolean) As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N6_CanoneColumn), dt740_100.N6_CanoneColumn.ColumnName, bolNegative)

      End Get
    End Property

    Public Property N6_CanoneStab() As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N6_CanoneStabColumn), dt740_100.N6_CanoneStabColumn.ColumnName, False)

      End Get
      Set(ByVal Value As System.Decimal)
        SetField(Me.Item(dt740_100.N6_CanoneStabColumn), Value, dt740_100.N6_CanoneStabColumn.ColumnName)

      End Set
    End Property

    Public ReadOnly Property N6_CanoneStab(ByVal bolNegative As Boolean) As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N6_CanoneStabColumn), dt740_100.N6_CanoneStabColumn.ColumnName, bolNegative)

      End Get
    End Property

    ''' <summary>
    ''' The N7 accessors reach ordinals 58 to 64 and repeat the N1 layout.
    ''' </summary>
    Public Property N7_Utilizzo() As System.Int16
      Get
        Return GetFieldShort(Me.Item(dt740_100.N7_UtilizzoColumn), dt740_100.N7_UtilizzoColumn.ColumnName)

      End Get
      Set(ByVal Value As System.Int16)
        SetField(Me.Item(dt740_100.N7_UtilizzoColumn), Value, dt740_100.N7_UtilizzoColumn.ColumnName)

      End Set
    End Property

    Public Property N7_OpzCedoSecca() As System.String
      Get
        Return GetFieldString(Me.Item(dt740_100.N7_OpzCedoSeccaColumn), dt740_100.N7_OpzCedoSeccaColumn.ColumnName)

      End Get
      Set(ByVal Value As System.String)
        SetField(Me.Item(dt740_100.N7_OpzCedoSeccaColumn), Value, dt740_100.N7_OpzCedoSeccaColumn.ColumnName)

      End Set
    End Property

    Public Property N7_RendCat() As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N7_RendCatColumn), dt740_100.N7_RendCatColumn.ColumnName, False)

      End Get
      Set(ByVal Value As System.Decimal)
        SetField(Me.Item(dt740_100.N7_RendCatColumn), Value, dt740_100.N7_RendCatColumn.ColumnName)

      End Set
    End Property

    Public ReadOnly Property N7_RendCat(ByVal bolNegative As Boolean) As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N7_RendCatColumn), dt740_100.N7_RendCatColumn.ColumnName, bolNegative)

      End Get
    End Property

    Public Property N7_Giorni() As System.Int16
      Get
        Return GetFieldShort(Me.Item(dt740_100.N7_GiorniColumn), dt740_100.N7_GiorniColumn.ColumnName)

      End Get
      Set(ByVal Value As System.Int16)
        SetField(Me.Item(dt740_100.N7_GiorniColumn), Value, dt740_100.N7_GiorniColumn.ColumnName)

      End Set
    End Property

    Public Property N7_QuotaPos() As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N7_QuotaPosColumn), dt740_100.N7_QuotaPosColumn.ColumnName, False)

      End Get
      Set(ByVal Value As System.Decimal)
        SetField(Me.Item(dt740_100.N7_QuotaPosColumn), Value, dt740_100.N7_QuotaPosColumn.ColumnName)

      End Set
    End Property

    Public ReadOnly Property N7_QuotaPos(ByVal bolNegative As Boolean) As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N7_QuotaPosColumn), dt740_100.N7_QuotaPosColumn.ColumnName, bolNegative)

      End Get
    End Property

    Public Property N7_Canone() As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N7_CanoneColumn), dt740_100.N7_CanoneColumn.ColumnName, False)

      End Get
      Set(ByVal Value As System.Decimal)
        SetField(Me.Item(dt740_100.N7_CanoneColumn), Value, dt740_100.N7_CanoneColumn.ColumnName)

      End Set
    End Property

    Public ReadOnly Property N7_Canone(ByVal bolNegative As Boolean) As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N7_CanoneColumn), dt740_100.N7_CanoneColumn.ColumnName, bolNegative)

      End Get
    End Property

    Public Property N7_CanoneStab() As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N7_CanoneStabColumn), dt740_100.N7_CanoneStabColumn.ColumnName, False)

      End Get
      Set(ByVal Value As System.Decimal)
        SetField(Me.Item(dt740_100.N7_CanoneStabColumn), Value, dt740_100.N7_CanoneStabColumn.ColumnName)

      End Set
    End Property

    Public ReadOnly Property N7_CanoneStab(ByVal bolNegative As Boolean) As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N7_CanoneStabColumn), dt740_100.N7_CanoneStabColumn.ColumnName, bolNegative)

      End Get
    End Property

    ''' <summary>
    ''' The N8 accessors are the last group, at ordinals 65 to 71, and close the 56 group accessors
    ''' before the row-level amounts.
    ''' </summary>
    Public Property N8_Utilizzo() As System.Int16
      Get
        Return GetFieldShort(Me.Item(dt740_100.N8_UtilizzoColumn), dt740_100.N8_UtilizzoColumn.ColumnName)

      End Get
      Set(ByVal Value As System.Int16)
        SetField(Me.Item(dt740_100.N8_UtilizzoColumn), Value, dt740_100.N8_UtilizzoColumn.ColumnName)

      End Set
    End Property

    Public Property N8_OpzCedoSecca() As System.String
      Get
        Return GetFieldString(Me.Item(dt740_100.N8_OpzCedoSeccaColumn), dt740_100.N8_OpzCedoSeccaColumn.ColumnName)

      End Get
      Set(ByVal Value As System.String)
        SetField(Me.Item(dt740_100.N8_OpzCedoSeccaColumn), Value, dt740_100.N8_OpzCedoSeccaColumn.ColumnName)

      End Set
    End Property

    Public Property N8_RendCat() As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N8_RendCatColumn), dt740_100.N8_RendCatColumn.ColumnName, False)

      End Get
      Set(ByVal Value As System.Decimal)
        SetField(Me.Item(dt740_100.N8_RendCatColumn), Value, dt740_100.N8_RendCatColumn.ColumnName)

      End Set
    End Property

    Public ReadOnly Property N8_RendCat(ByVal bolNegative As Boolean) As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N8_RendCatColumn), dt740_100.N8_RendCatColumn.ColumnName, bolNegative)

      End Get
    End Property

    Public Property N8_Giorni() As System.Int16
      Get
        Return GetFieldShort(Me.Item(dt740_100.N8_GiorniColumn), dt740_100.N8_GiorniColumn.ColumnName)

      End Get
      Set(ByVal Value As System.Int16)
        SetField(Me.Item(dt740_100.N8_GiorniColumn), Value, dt740_100.N8_GiorniColumn.ColumnName)

      End Set
    End Property

    Public Property N8_QuotaPos() As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N8_QuotaPosColumn), dt740_100.N8_QuotaPosColumn.ColumnName, False)

      End Get
      Set(ByVal Value As System.Decimal)
        SetField(Me.Item(dt740_100.N8_QuotaPosColumn), Value, dt740_100.N8_QuotaPosColumn.ColumnName)

      End Set
    End Property

    Public ReadOnly Property N8_QuotaPos(ByVal bolNegative As Boolean) As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N8_QuotaPosColumn), dt740_100.N8_QuotaPosColumn.ColumnName, bolNegative)

      End Get
    End Property

    Public Property N8_Canone() As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N8_CanoneColumn), dt740_100.N8_CanoneColumn.ColumnName, False)

      End Get
      Set(ByVal Value As System.Decimal)
        SetField(Me.Item(dt740_100.N8_CanoneColumn), Value, dt740_100.N8_CanoneColumn.ColumnName)

      End Set
    End Property

    Public ReadOnly Property N8_Canone(ByVal bolNegative As Boolean) As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N8_CanoneColumn), dt740_100.N8_CanoneColumn.ColumnName, bolNegative)

      End Get
    End Property

    Public Property N8_CanoneStab() As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N8_CanoneStabColumn), dt740_100.N8_CanoneStabColumn.ColumnName, False)

      End Get
      Set(ByVal Value As System.Decimal)
        SetField(Me.Item(dt740_100.N8_CanoneStabColumn), Value, dt740_100.N8_CanoneStabColumn.ColumnName)

      End Set
    End Property

    Public ReadOnly Property N8_CanoneStab(ByVal bolNegative As Boolean) As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.N8_CanoneStabColumn), dt740_100.N8_CanoneStabColumn.ColumnName, bolNegative)

      End Get
    End Property

    ''' <summary>
    ''' The three totals are stored values, not computed. Setting one does not change the N
    ''' columns, and setting an N column does not change the totals.
    ''' </summary>
    Public Property TotCanoneStabUt3() As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.TotCanoneStabUt3Column), dt740_100.TotCanoneStabUt3Column.ColumnName, False)

      End Get
      Set(ByVal Value As System.Decimal)
        ' The stored total changes only through this setter. For example, raising N1_CanoneStab
        ' from 100 to 150 leaves TotCanoneStabUt3 at whatever value it held before.
        SetField(Me.Item(dt740_100.TotCanoneStabUt3Column), Value, dt740_100.TotCanoneStabUt3Column.ColumnName)

      End Set
    End Property

    Public ReadOnly Property TotCanoneStabUt3(ByVal bolNegative As Boolean) As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.TotCanoneStabUt3Column), dt740_100.TotCanoneStabUt3Column.ColumnName, bolNegative)

      End Get
    End Property

    Public Property TotCanoneStabUt3B() As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.TotCanoneStabUt3BColumn), dt740_100.TotCanoneStabUt3BColumn.ColumnName, False)

      End Get
      Set(ByVal Value As System.Decimal)
        SetField(Me.Item(dt740_100.TotCanoneStabUt3BColumn), Value, dt740_100.TotCanoneStabUt3BColumn.ColumnName)

      End Set
    End Property

    Public ReadOnly Property TotCanoneStabUt3B(ByVal bolNegative As Boolean) As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.TotCanoneStabUt3BColumn), dt740_100.TotCanoneStabUt3BColumn.ColumnName, bolNegative)

      End Get
    End Property

    Public Property TotCanoneStabUt8() As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.TotCanoneStabUt8Column), dt740_100.TotCanoneStabUt8Column.ColumnName, False)

      End Get
      Set(ByVal Value As System.Decimal)
        SetField(Me.Item(dt740_100.TotCanoneStabUt8Column), Value, dt740_100.TotCanoneStabUt8Column.ColumnName)

      End Set
    End Property

    Public ReadOnly Property TotCanoneStabUt8(ByVal bolNegative As Boolean) As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.TotCanoneStabUt8Column), dt740_100.TotCanoneStabUt8Column.ColumnName, bolNegative)

      End Get
    End Property

    Public Property ImpRegistro() As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.ImpRegistroColumn), dt740_100.ImpRegistroColumn.ColumnName, False)

      End Get
      Set(ByVal Value As System.Decimal)
        SetField(Me.Item(dt740_100.ImpRegistroColumn), Value, dt740_100.ImpRegistroColumn.ColumnName)

      End Set
    End Property

    Public ReadOnly Property ImpRegistro(ByVal bolNegative As Boolean) As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.ImpRegistroColumn), dt740_100.ImpRegistroColumn.ColumnName, bolNegative)

      End Get
    End Property

    ''' <summary>
    ''' ImpBollo, like ImpRegistro, is Decimal and keeps fractional amounts, unlike ImpSost below.
    ''' </summary>
    Public Property ImpBollo() As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.ImpBolloColumn), dt740_100.ImpBolloColumn.ColumnName, False)

      End Get
      Set(ByVal Value As System.Decimal)
        SetField(Me.Item(dt740_100.ImpBolloColumn), Value, dt740_100.ImpBolloColumn.ColumnName)

      End Set
    End Property

    Public ReadOnly Property ImpBollo(ByVal bolNegative As Boolean) As System.Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_100.ImpBolloColumn), dt740_100.ImpBolloColumn.ColumnName, bolNegative)

      End Get
    End Property

    ''' <summary>
    ''' ImpSost takes and returns Int64, unlike the other amounts, so fractions cannot be stored
    ''' here.
    ''' </summary>
    Public Property ImpSost() As System.Int64
      Get
        Return GetFieldlong(Me.Item(dt740_100.ImpSostColumn), dt740_100.ImpSostColumn.ColumnName, False)

      End Get
      Set(ByVal Value As System.Int64)
        ' A Decimal passed here has to be converted first. CLng(12.5) gives 12 and CLng(13.5)
        ' gives 14, because Visual Basic rounds halves to the even integer.
        SetField(Me.Item(dt740_100.ImpSostColumn), Value, dt740_100.ImpSostColumn.ColumnName)

      End Set
    End Property

    Public ReadOnly Property ImpSost(ByVal bolNegative As Boolean) As System.Int64
      Get
        Return GetFieldlong(Me.Item(dt740_100.ImpSostColumn), dt740_100.ImpSostColumn.ColumnName, bolNegative)

      End Get
    End Property

    ''' <summary>
    ''' The setter writes over the number generated by the table. Nothing here checks the new
    ''' value against other rows.
    ''' </summary>
    Public Property Sys_Identity() As System.Int32
      Get
        ' Int32 columns are read through GetFieldInt, which takes no bolNegative, so the three
        ' Int32 columns have no overload.
        Return GetFieldInt(Me.Item(dt740_100.Sys_IdentityColumn), dt740_100.Sys_IdentityColumn.ColumnName)

      End Get
      Set(ByVal Value As System.Int32)
        SetField(Me.Item(dt740_100.Sys_IdentityColumn), Value, dt740_100.Sys_IdentityColumn.ColumnName)

      End Set
    End Property

    ''' <summary>
    ''' Sys_ProcessId is part of the unique key. Changing it on a row in the table raises a
    ''' ConstraintException when it clashes with another row.
    ''' </summary>
    Public Property Sys_ProcessId() As System.Int32
      Get
        ' On a detached row this getter reads DBNull until the caller sets a value, since the
        ' column has no default.
        Return GetFieldInt(Me.Item(dt740_100.Sys_ProcessIdColumn), dt740_100.Sys_ProcessIdColumn.ColumnName)

      End Get
      Set(ByVal Value As System.Int32)
        SetField(Me.Item(dt740_100.Sys_ProcessIdColumn), Value, dt740_100.Sys_ProcessIdColumn.ColumnName)

      End Set
    End Property

    ''' <summary>
    ''' Sys_UserNumber is part of the unique key. Changing it on a row in the table raises a
    ''' ConstraintException when it clashes with another row.
    ''' </summary>
    Public Property Sys_UserNumber() As System.Int32
      Get
        ' Sys_UserNumber is read through GetFieldInt like the other two Int32 columns.
        Return GetFieldInt(Me.Item(dt740_100.Sys_UserNumberColumn), dt740_100.Sys_UserNumberColumn.ColumnName)

      End Get
      Set(ByVal Value As System.Int32)
        ' With ("0001","001","0001",7,1) and ("0001","001","0001",7,2) both in the table, setting
        ' the second row's Sys_UserNumber to 1 raises a ConstraintException while
        ' EnforceConstraints is True.
        SetField(Me.Item(dt740_100.Sys_UserNumberColumn), Value, dt740_100.Sys_UserNumberColumn.ColumnName)

      End Set
    End Property


#End Region

  End Class

#End Region

#End Region

End Class
#End If
