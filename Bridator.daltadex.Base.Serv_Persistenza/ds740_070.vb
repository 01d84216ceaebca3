' Defines a typed ADO.NET DataSet that holds one table, 740_070, along with the strongly typed
' table and row classes that work on it. The dataset owns a single _740_070DataTable. That table's
' columns are created in its InitClass, and InitVars binds its column fields again whenever the
' table is rebuilt from a serialized schema or cloned. Row properties always read and write
' through those column fields, so InitClass or InitVars must have run before any row is used. Rows
' are keyed by ChiavePadre through a primary-key unique constraint that FindByKey depends on. Many
' Int16 setters accept only listed codes; for any other value they show a message box and leave
' the field unchanged.
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.IO
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Serializable makes the dataset go through the streaming constructor below when it is
''' deserialized, and DebuggerStepThrough makes the debugger step over its members instead of into
''' them.
''' </summary>
<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough() _
> _
Public Class ds740_070
Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
''' <summary>
''' Cached reference to the single table. InitClass sets it on normal construction, InitVars sets it
''' after deserialization or cloning, and the _740_070 property returns it. It stays Nothing if a
''' deserialized schema held no table named 740_070.
''' </summary>
Private dt740_070 As _740_070DataTable


#Region "Costruttori"
''' <summary>
''' Builds an empty dataset whose table, columns and key already exist, so rows can be added
''' straight away.
''' </summary>
Public Sub New()
  Call Me.InitClass()
End Sub

#Region "Costruttore interno non serializzabile"
''' <summary>
''' Deserialization constructor. When the serialized state carries a schema string, the structure is
''' rebuilt from that schema instead of from InitClass, so the result matches what was serialized.
''' Otherwise the default structure is built. In both cases the data is read afterwards by
''' GetSerializationData.
''' </summary>
Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)

  Dim strSchema As String
  ' A null stored schema comes back as Nothing from CStr and selects the InitClass branch below.
  strSchema = CStr(info.GetValue("XmlSchema", GetType(System.String)))
  If Not strSchema Is Nothing Then
    ' A scratch DataSet parsed from the schema text; it serves only as a template for names and
    ' columns and never holds the data.
    Dim dstempSchema As DataSet = New DataSet()
    dstempSchema.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
    ' A schema without a table named 740_070 leaves that table out entirely, and InitVars later
    ' sets the cached field to Nothing.
    If Not dstempSchema.Tables("740_070") Is Nothing Then
      ' The table is built through the New(table) overload, which copies only the template's name
      ' and the base settings and adds no columns. The columns arrive through the Merge below.
      Me.Tables.Add(New _740_070DataTable(dstempSchema.Tables("740_070")))
    End If
    ' The dataset name and constraint enforcement come from the serialized schema rather than from
    ' the defaults that InitClass would set.
    Me.DataSetName = dstempSchema.DataSetName
    Me.EnforceConstraints = dstempSchema.EnforceConstraints
    ' Merge with MissingSchemaAction.Add copies the template's columns into the table of the same
    ' name and adds any tables not yet present. This must run before InitVars, because InitVars
    ' looks columns up by name and would find none on the freshly created table.
    Me.Merge(dstempSchema, False, System.Data.MissingSchemaAction.Add)

    ' Binds dt740_070 and every column field of the table to the objects Merge just created.
    ' Without this step the row properties would see Nothing columns and fail.
    Me.InitVars()
  Else
    ' No schema was stored, so the constructor falls back to the same default structure the public
    ' constructor builds.
    Me.InitClass()
  End If

  ' Reads the serialized data into the structure built above. The structure must exist first for
  ' the values to land in the typed columns.
  Me.GetSerializationData(info, context)

End Sub
#End Region

#End Region

#Region "Inizializzazione"
''' <summary>
''' Looks the table up again by its name 740_070 and then binds its column fields. This is needed
''' whenever the table objects come from somewhere other than InitClass, as in deserialization and
''' Clone. If no such table exists, the name lookup returns Nothing, the field becomes Nothing and
''' the column step is skipped.
''' </summary>
Friend Sub InitVars()
  Me.dt740_070 = CType(Me.Tables("740_070"), _740_070DataTable)
  If Not dt740_070 Is Nothing Then
    dt740_070.InitVars()
  End If

End Sub

''' <summary>
''' Builds the default structure: it names the dataset, turns constraint enforcement on and creates
''' the table, whose own constructor defines all columns and the key.
''' </summary>
Private Sub InitClass()
  Me.DataSetName = "ds740_070"
  ' With enforcement on, the ChiavePadre unique key is checked on every row add and every key
  ' change, not only when the data is saved.
  Me.EnforceConstraints = True

  ' The field is set directly from the new object here, so no InitVars call is needed on this
  ' path.
  dt740_070 = New _740_070DataTable()
  Me.Tables.Add(dt740_070)
End Sub
#End Region

#Region "Proprograms"
''' <summary>
''' Returning False keeps the Tables property out of designer code serialization, since InitClass
''' recreates the table at run time.
''' </summary>
Protected Overrides Function ShouldSerializeTables() As Boolean
  Return False
End Function

''' <summary>
''' Same for Relations; this dataset defines none.
''' </summary>
Protected Overrides Function ShouldSerializeRelations() As Boolean
  Return False
End Function

''' <summary>
''' Returns the first table whose runtime type is exactly objtype. A subclass of objtype does not
''' match, because Equals compares the two Type objects themselves. Returns Nothing when no table
''' matches or when objtype is Nothing. Example: passing GetType(_740_070DataTable) returns the
''' table created by InitClass, since it is the only table in Tables.
''' </summary>
Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase

  Dim dt As DataTable
  For Each dt In Me.Tables
    If dt.GetType.Equals(objtype) Then
      ' The match is cast to the framework base table type that callers expect.
      Return CType(dt, DataTableBase)
    End If
  Next

  Return Nothing
End Function

#End Region

#Region "DataTable Property"
''' <summary>
''' Typed access to the single table; it is Nothing only when a deserialized schema lacked that
''' table.
''' </summary>
Public ReadOnly Property _740_070() As _740_070DataTable
  Get
    Return dt740_070
  End Get
End Property

#End Region

#Region "DBLink"
#End Region

#Region "Clona"
''' <summary>
''' MyBase.Clone copies the structure into a new instance without rows. InitVars then points the
''' clone's cached table field and column fields at the table actually present in the clone's own
''' Tables collection.
''' </summary>
Public Overrides Function Clone() As DataSet
  Dim cln As ds740_070 = CType(MyBase.Clone, ds740_070)
  cln.InitVars()

  Return cln
End Function
#End Region

#Region "Datatables"
'''<summary>
'''Represents the strongly named DataTable class.
'''</summary>
<System.Diagnostics.DebuggerStepThrough()> _
Public Class _740_070DataTable
  Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
  Implements IEnumerable

  ''' <summary>
  ''' Column fields are cached so that the row properties never need a lookup by name. InitClass
  ''' sets them when it creates the columns; InitVars sets them when the columns already exist from
  ''' a schema or a clone.
  ''' </summary>
  Private dcFLAG As DataColumn
  Private dcDatVar As DataColumn
  Private dcOraVar As DataColumn
  Private dcFlagEdit As DataColumn
  Private dcChiavePadre As DataColumn
  Private dcGestAnagra As DataColumn
  Private dcNoChiusa As DataColumn
  Private dcVisErrori As DataColumn
  Private dcGestF24 As DataColumn
  Private dcKEYCAF As DataColumn
  Private dcFiller02 As DataColumn
  Private dcSceltaAccesso As DataColumn
  Private dcGestImmobili As DataColumn
  Private dcFiller03 As DataColumn
  Private dcGestNote As DataColumn
  Private dcCheckConversione As DataColumn
  Private dcMsgSoloRateF24 As DataColumn
  Private dcFiller04 As DataColumn
  Private dcNomeFileSaldo As DataColumn
  Private dcDescrizioneSaldo As DataColumn
  Private dcNomeFileAcc As DataColumn
  Private dcDescrizioneAcc As DataColumn
  Private dcNomeFileCirc As DataColumn
  Private dcDescrizioneCirc As DataColumn
  Private dcNomeFileIVS As DataColumn
  Private dcDescrizioneIVS As DataColumn
  Private dcVerificaComp As DataColumn
  Private dcNascondiAtt As DataColumn
  Private dcNomeFileVers As DataColumn
  Private dcDescrizioneVers As DataColumn
  Private dcFileLavSimula As DataColumn
  Private dcModCompInt As DataColumn
  Private dcCreRXF24 As DataColumn
  Private dcF24SoloVers As DataColumn
  Private dcFiltroMessaggi As DataColumn
  Private dcUtilizzoCrePrec As DataColumn
  Private dcDataNoImpCU As DataColumn
  Private dcFileLavRidAccPrev As DataColumn
  Private dcPrefissoTok As DataColumn
  Private dcDataTerminePres As DataColumn
  Private dcPercorsoCSVZoom As DataColumn
  Private dcTokPrecedenza As DataColumn
  Private dcSys_Identity As DataColumn


  ''' <summary>
  ''' Default constructor, used by the dataset's InitClass. It names the table 740_070, creates
  ''' every column and the key through InitClass, and then assigns fixed values to the base-class
  ''' settings.
  ''' </summary>
  Friend Sub New()
    MyBase.New("740_070")
    Me.InitClass()
    ' The base-class settings are the same fixed values as in the schema-copy constructor below;
    ' keep the two constructors in step when changing them.
    MyBase.NomeDatabase = "BNSTUDIO-2025"
    MyBase.YearForDbUnico = "2025"
    MyBase.Schema = ""
    MyBase.OrdineAggiornamento = 0
    MyBase.ProgramNs = "daltadex"
  End Sub

  ''' <summary>
  ''' Schema-copy constructor, used during deserialization. It takes only the template table's name
  ''' and does not call InitClass, so the table starts with no columns. The caller must merge
  ''' columns in and then call InitVars.
  ''' </summary>
  Friend Sub New(ByVal table As DataTable)
    MyBase.New(table.TableName)
    MyBase.NomeDatabase = "BNSTUDIO-2025"
    MyBase.YearForDbUnico = "2025"
    MyBase.Schema = ""
    MyBase.OrdineAggiornamento = 0
    MyBase.ProgramNs = "daltadex"
  End Sub


#Region "Inizializzazione"
  ''' <summary>
  ''' Looks up every column by name and stores it in its field. A column missing from the table
  ''' leaves its field Nothing, because the name indexer returns Nothing, and any row property that
  ''' uses that column then fails. The names here must match those given in InitClass exactly.
  ''' </summary>
  Friend Sub InitVars()
    Me.dcFLAG = MyBase.Columns("FLAG")
    Me.dcDatVar = MyBase.Columns("DatVar")
    Me.dcOraVar = MyBase.Columns("OraVar")
    Me.dcFlagEdit = MyBase.Columns("FlagEdit")
    Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
    Me.dcGestAnagra = MyBase.Columns("GestAnagra")
    Me.dcNoChiusa = MyBase.Columns("NoChiusa")
    Me.dcVisErrori = MyBase.Columns("VisErrori")
    Me.dcGestF24 = MyBase.Columns("GestF24")
    Me.dcKEYCAF = MyBase.Columns("KEYCAF")
    Me.dcFiller02 = MyBase.Columns("Filler02")
    Me.dcSceltaAccesso = MyBase.Columns("SceltaAccesso")
    Me.dcGestImmobili = MyBase.Columns("GestImmobili")
    Me.dcFiller03 = MyBase.Columns("Filler03")
    Me.dcGestNote = MyBase.Columns("GestNote")
    Me.dcCheckConversione = MyBase.Columns("CheckConversione")
    Me.dcMsgSoloRateF24 = MyBase.Columns("MsgSoloRateF24")
    Me.dcFiller04 = MyBase.Columns("Filler04")
    Me.dcNomeFileSaldo = MyBase.Columns("NomeFileSaldo")
    Me.dcDescrizioneSaldo = MyBase.Columns("DescrizioneSaldo")
    Me.dcNomeFileAcc = MyBase.Columns("NomeFileAcc")
    Me.dcDescrizioneAcc = MyBase.Columns("DescrizioneAcc")
    Me.dcNomeFileCirc = MyBase.Columns("NomeFileCirc")
    Me.dcDescrizioneCirc = MyBase.Columns("DescrizioneCirc")
    Me.dcNomeFileIVS = MyBase.Columns("NomeFileIVS")
    Me.dcDescrizioneIVS = MyBase.Columns("DescrizioneIVS")
    Me.dcVerificaComp = MyBase.Columns("VerificaComp")
    Me.dcNascondiAtt = MyBase.Columns("NascondiAtt")
    Me.dcNomeFileVers = MyBase.Columns("NomeFileVers")
    Me.dcDescrizioneVers = MyBase.Columns("DescrizioneVers")
    Me.dcFileLavSimula = MyBase.Columns("FileLavSimula")
    Me.dcModCompInt = MyBase.Columns("ModCompInt")
    Me.dcCreRXF24 = MyBase.Columns("CreRXF24")
    Me.dcF24SoloVers = MyBase.Columns("F24SoloVers")
    Me.dcFiltroMessaggi = MyBase.Columns("FiltroMessaggi")
    Me.dcUtilizzoCrePrec = MyBase.Columns("UtilizzoCrePrec")
    Me.dcDataNoImpCU = MyBase.Columns("DataNoImpCU")
    Me.dcFileLavRidAccPrev = MyBase.Columns("FileLavRidAccPrev")
    Me.dcPrefissoTok = MyBase.Columns("PrefissoTok")
    Me.dcDataTerminePres = MyBase.Columns("DataTerminePres")
    Me.dcPercorsoCSVZoom = MyBase.Columns("PercorsoCSVZoom")
    Me.dcTokPrecedenza = MyBase.Columns("TokPrecedenza")
    Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
  End Sub

  ''' <summary>
  ''' Creates the columns in a fixed order, which is also their ordinal order in the table. String
  ''' columns get a MaxLength, so a longer string assigned to a row raises an ArgumentException
  ''' instead of being truncated. Int16 columns have no length limit.
  ''' </summary>
  Private Sub InitClass()

    ' Every column is created as an Element mapping, so it is written as a child element when the
    ' table is saved as XML.
    Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
    Me.dcFLAG.MaxLength = 1
    MyBase.Columns.Add(Me.dcFLAG)

    ' DatVar holds at most 6 characters and OraVar at most 4. Both are plain strings, so no date
    ' or time format is checked in this class.
    Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
    Me.dcDatVar.MaxLength = 6
    MyBase.Columns.Add(Me.dcDatVar)

    Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
    Me.dcOraVar.MaxLength = 4
    MyBase.Columns.Add(Me.dcOraVar)

    Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
    Me.dcFlagEdit.MaxLength = 1
    MyBase.Columns.Add(Me.dcFlagEdit)

    ' ChiavePadre is the row key and holds at most 3 characters.
    Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
    Me.dcChiavePadre.MaxLength = 3
    ' The PK extended property only marks the column; ADO.NET itself does not act on it. The key
    ' that is actually enforced is the constraint added at the end of this method.
    Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
    MyBase.Columns.Add(Me.dcChiavePadre)

    ' The Int16 columns from here on accept any Int16 at column level. The allowed-code checks
    ' live only in some of the row setters, so values loaded by other paths bypass them.
    Me.dcGestAnagra = New DataColumn("GestAnagra", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
    MyBase.Columns.Add(Me.dcGestAnagra)

    Me.dcNoChiusa = New DataColumn("NoChiusa", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
    MyBase.Columns.Add(Me.dcNoChiusa)

    Me.dcVisErrori = New DataColumn("VisErrori", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
    MyBase.Columns.Add(Me.dcVisErrori)

    Me.dcGestF24 = New DataColumn("GestF24", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
    MyBase.Columns.Add(Me.dcGestF24)

    ' KEYCAF holds at most 3 characters and has no check beyond that length.
    Me.dcKEYCAF = New DataColumn("KEYCAF", GetType(System.String), Nothing, System.Data.MappingType.Element)
    Me.dcKEYCAF.MaxLength = 3
    MyBase.Columns.Add(Me.dcKEYCAF)

    ' The filler columns are ordinary nullable Int16 columns and have no special handling.
    Me.dcFiller02 = New DataColumn("Filler02", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
    MyBase.Columns.Add(Me.dcFiller02)

    Me.dcSceltaAccesso = New DataColumn("SceltaAccesso", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
    MyBase.Columns.Add(Me.dcSceltaAccesso)

    Me.dcGestImmobili = New DataColumn("GestImmobili", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
    MyBase.Columns.Add(Me.dcGestImmobili)

    Me.dcFiller03 = New DataColumn("Filler03", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
    MyBase.Columns.Add(Me.dcFiller03)

    Me.dcGestNote = New DataColumn("GestNote", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
    MyBase.Columns.Add(Me.dcGestNote)

    Me.dcCheckConversione = New DataColumn("CheckConversione", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
    MyBase.Columns.Add(Me.dcCheckConversione)

    Me.dcMsgSoloRateF24 = New DataColumn("MsgSoloRateF24", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
    MyBase.Columns.Add(Me.dcMsgSoloRateF24)

    Me.dcFiller04 = New DataColumn("Filler04", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
    MyBase.Columns.Add(Me.dcFiller04)

    ' Each file-name column is paired with a description column, and all of them share a
    ' 50-character limit.
    Me.dcNomeFileSaldo = New DataColumn("NomeFileSaldo", GetType(System.String), Nothing, System.Data.MappingType.Element)
    Me.dcNomeFileSaldo.MaxLength = 50
    MyBase.Columns.Add(Me.dcNomeFileSaldo)

    Me.dcDescrizioneSaldo = New DataColumn("DescrizioneSaldo", GetType(System.String), Nothing, System.Data.MappingType.Element)
    Me.dcDescrizioneSaldo.MaxLength = 50
    MyBase.Columns.Add(Me.dcDescrizioneSaldo)

    Me.dcNomeFileAcc = New DataColumn("NomeFileAcc", GetType(System.String), Nothing, System.Data.MappingType.Element)
    Me.dcNomeFileAcc.MaxLength = 50
    MyBase.Columns.Add(Me.dcNomeFileAcc)

    Me.dcDescrizioneAcc = New DataColumn("DescrizioneAcc", GetType(System.String), Nothing, System.Data.MappingType.Element)
    Me.dcDescrizioneAcc.MaxLength = 50
    MyBase.Columns.Add(Me.dcDescrizioneAcc)

    Me.dcNomeFileCirc = New DataColumn("NomeFileCirc", GetType(System.String), Nothing, System.Data.MappingType.Element)
    Me.dcNomeFileCirc.MaxLength = 50
    MyBase.Columns.Add(Me.dcNomeFileCirc)

    Me.dcDescrizioneCirc = New DataColumn("DescrizioneCirc", GetType(System.String), Nothing, System.Data.MappingType.Element)
    Me.dcDescrizioneCirc.MaxLength = 50
    MyBase.Columns.Add(Me.dcDescrizioneCirc)

    Me.dcNomeFileIVS = New DataColumn("NomeFileIVS", GetType(System.String), Nothing, System.Data.MappingType.Element)
    Me.dcNomeFileIVS.MaxLength = 50
    MyBase.Columns.Add(Me.dcNomeFileIVS)

    Me.dcDescrizioneIVS = New DataColumn("DescrizioneIVS", GetType(System.String), Nothing, System.Data.MappingType.Element)
    Me.dcDescrizioneIVS.MaxLength = 50
    MyBase.Columns.Add(Me.dcDescrizioneIVS)

    Me.dcVerificaComp = New DataColumn("VerificaComp", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
    MyBase.Columns.Add(Me.dcVerificaComp)

    ' NascondiAtt is a one-character string, unlike most of the neighbouring flags, which are
    ' Int16.
    Me.dcNascondiAtt = New DataColumn("NascondiAtt", GetType(System.String), Nothing, System.Data.MappingType.Element)
    Me.dcNascondiAtt.MaxLength = 1
    MyBase.Columns.Add(Me.dcNascondiAtt)

    Me.dcNomeFileVers = New DataColumn("NomeFileVers", GetType(System.String), Nothing, System.Data.MappingType.Element)
    Me.dcNomeFileVers.MaxLength = 50
    MyBase.Columns.Add(Me.dcNomeFileVers)

    Me.dcDescrizioneVers = New DataColumn("DescrizioneVers", GetType(System.String), Nothing, System.Data.MappingType.Element)
    Me.dcDescrizioneVers.MaxLength = 50
    MyBase.Columns.Add(Me.dcDescrizioneVers)

    ' FileLavSimula, FileLavRidAccPrev and PrefissoTok are 3-character strings.
    Me.dcFileLavSimula = New DataColumn("FileLavSimula", GetType(System.String), Nothing, System.Data.MappingType.Element)
    Me.dcFileLavSimula.MaxLength = 3
    MyBase.Columns.Add(Me.dcFileLavSimula)

    Me.dcModCompInt = New DataColumn("ModCompInt", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
    MyBase.Columns.Add(Me.dcModCompInt)

    Me.dcCreRXF24 = New DataColumn("CreRXF24", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
    MyBase.Columns.Add(Me.dcCreRXF24)

    Me.dcF24SoloVers = New DataColumn("F24SoloVers", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
    MyBase.Columns.Add(Me.dcF24SoloVers)

    Me.dcFiltroMessaggi = New DataColumn("FiltroMessaggi", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
    MyBase.Columns.Add(Me.dcFiltroMessaggi)

    Me.dcUtilizzoCrePrec = New DataColumn("UtilizzoCrePrec", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
    MyBase.Columns.Add(Me.dcUtilizzoCrePrec)

    ' DataNoImpCU and DataTerminePres are 8-character strings; no date parsing happens in this
    ' class.
    Me.dcDataNoImpCU = New DataColumn("DataNoImpCU", GetType(System.String), Nothing, System.Data.MappingType.Element)
    Me.dcDataNoImpCU.MaxLength = 8
    MyBase.Columns.Add(Me.dcDataNoImpCU)

    Me.dcFileLavRidAccPrev = New DataColumn("FileLavRidAccPrev", GetType(System.String), Nothing, System.Data.MappingType.Element)
    Me.dcFileLavRidAccPrev.MaxLength = 3
    MyBase.Columns.Add(Me.dcFileLavRidAccPrev)

    Me.dcPrefissoTok = New DataColumn("PrefissoTok", GetType(System.String), Nothing, System.Data.MappingType.Element)
    Me.dcPrefissoTok.MaxLength = 3
    MyBase.Columns.Add(Me.dcPrefissoTok)

    Me.dcDataTerminePres = New DataColumn("DataTerminePres", GetType(System.String), Nothing, System.Data.MappingType.Element)
    Me.dcDataTerminePres.MaxLength = 8
    MyBase.Columns.Add(Me.dcDataTerminePres)

    ' This is the longest text column in the table, at 160 characters.
    Me.dcPercorsoCSVZoom = New DataColumn("PercorsoCSVZoom", GetType(System.String), Nothing, System.Data.MappingType.Element)
    Me.dcPercorsoCSVZoom.MaxLength = 160
    MyBase.Columns.Add(Me.dcPercorsoCSVZoom)

    Me.dcTokPrecedenza = New DataColumn("TokPrecedenza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
    MyBase.Columns.Add(Me.dcTokPrecedenza)

    ' Sys_Identity is generated locally and may not be null. Each NewRow takes the next value,
    ' starting from the seed 1 and moving by step 1. Example: three NewRow calls on an empty table
    ' yield 1, 2 and 3.
    Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
    Me.dcSys_Identity.AllowDBNull = False
    Me.dcSys_Identity.AutoIncrement = True
    Me.dcSys_Identity.AutoIncrementSeed = 1
    Me.dcSys_Identity.AutoIncrementStep = 1
    MyBase.Columns.Add(Me.dcSys_Identity)


    ' The isPrimaryKey argument True makes ChiavePadre the table's primary key, which Rows.Find in
    ' FindByKey requires, and it also stops the column from accepting null. While constraints are
    ' enforced, adding a second row with the same ChiavePadre raises a ConstraintException.
    Me.Constraints.Add(New UniqueConstraint("Uqc740_070", New DataColumn() {Me.dcChiavePadre}, True))

  End Sub

#End Region

#Region "Defaults"
#End Region


#Region "DataColumn Property"
  ''' <summary>
  ''' These read-only accessors expose the cached columns to the row class and to callers. Each one
  ''' returns Nothing until InitClass or InitVars has set its field.
  ''' </summary>
  Public ReadOnly Property FLAGColumn() As DataColumn
    Get
      Return Me.dcFLAG
    End Get
  End Property
  Public ReadOnly Property DatVarColumn() As DataColumn
    Get
      Return Me.dcDatVar
    End Get
  End Property
  Public ReadOnly Property OraVarColumn() As DataColumn
    Get
      Return Me.dcOraVar
    End Get
  End Property
  Public ReadOnly Property FlagEditColumn() As DataColumn
    Get
      Return Me.dcFlagEdit
    End Get
  End Property
  Public ReadOnly Property ChiavePadreColumn() As DataColumn
    Get
      Return Me.dcChiavePadre
    End Get
  End Property
  Public ReadOnly Property GestAnagraColumn() As DataColumn
    Get
      Return Me.dcGestAnagra
    End Get
  End Property
  Public ReadOnly Property NoChiusaColumn() As DataColumn
    Get
      Return Me.dcNoChiusa
    End Get
  End Property
  Public ReadOnly Property VisErroriColumn() As DataColumn
    Get
      Return Me.dcVisErrori
    End Get
  End Property
  Public ReadOnly Property GestF24Column() As DataColumn
    Get
      Return Me.dcGestF24
    End Get
  End Property
  Public ReadOnly Property KEYCAFColumn() As DataColumn
    Get
      Return Me.dcKEYCAF
    End Get
  End Property
  Public ReadOnly Property Filler02Column() As DataColumn
    Get
      Return Me.dcFiller02
    End Get
  End Property
  Public ReadOnly Property SceltaAccessoColumn() As DataColumn
    Get
      Return Me.dcSceltaAccesso
    End Get
  End Property
  Public ReadOnly Property GestImmobiliColumn() As DataColumn
    Get
      Return Me.dcGestImmobili
    End Get
  End Property
  Public ReadOnly Property Filler03Column() As DataColumn
    Get
      Return Me.dcFiller03
    End Get
  End Property
  Public ReadOnly Property GestNoteColumn() As DataColumn
    Get
      Return Me.dcGestNote
    End Get
  End Property
  Public ReadOnly Property CheckConversioneColumn() As DataColumn
    Get
      Return Me.dcCheckConversione
    End Get
  End Property
  Public ReadOnly Property MsgSoloRateF24Column() As DataColumn
    Get
      Return Me.dcMsgSoloRateF24
    End Get
  End Property
  Public ReadOnly Property Filler04Column() As DataColumn
    Get
      Return Me.dcFiller04
    End Get
  End Property
  Public ReadOnly Property NomeFileSaldoColumn() As DataColumn
    Get
      Return Me.dcNomeFileSaldo
    End Get
  End Property
  Public ReadOnly Property DescrizioneSaldoColumn() As DataColumn
    Get
      Return Me.dcDescrizioneSaldo
    End Get
  End Property
  Public ReadOnly Property NomeFileAccColumn() As DataColumn
    Get
      Return Me.dcNomeFileAcc
    End Get
  End Property
  Public ReadOnly Property DescrizioneAccColumn() As DataColumn
    Get
      Return Me.dcDescrizioneAcc
    End Get
  End Property
  Public ReadOnly Property NomeFileCircColumn() As DataColumn
    Get
      Return Me.dcNomeFileCirc
    End Get
  End Property
  Public ReadOnly Property DescrizioneCircColumn() As DataColumn
    Get
      Return Me.dcDescrizioneCirc
    End Get
  End Property
  Public ReadOnly Property NomeFileIVSColumn() As DataColumn
    Get
      Return Me.dcNomeFileIVS
    End Get
  End Property
  Public ReadOnly Property DescrizioneIVSColumn() As DataColumn
    Get
      Return Me.dcDescrizioneIVS
    End Get
  End Property
  Public ReadOnly Property VerificaCompColumn() As DataColumn
    Get
      Return Me.dcVerificaComp
    End Get
  End Property
  Public ReadOnly Property NascondiAttColumn() As DataColumn
    Get
      Return Me.dcNascondiAtt
    End Get
  End Property
  Public ReadOnly Property NomeFileVersColumn() As DataColumn
    Get
      Return Me.dcNomeFileVers
    End Get
  End Property
  Public ReadOnly Property DescrizioneVersColumn() As DataColumn
    Get
      Return Me.dcDescrizioneVers
    End Get
  End Property
  Public ReadOnly Property FileLavSimulaColumn() As DataColumn
    Get
      Return Me.dcFileLavSimula
    End Get
  End Property
  Public ReadOnly Property ModCompIntColumn() As DataColumn
    Get
      Return Me.dcModCompInt
    End Get
  End Property
  Public ReadOnly Property CreRXF24Column() As DataColumn
    Get
      Return Me.dcCreRXF24
    End Get
  End Property
  Public ReadOnly Property F24SoloVersColumn() As DataColumn
    Get
      Return Me.dcF24SoloVers
    End Get
  End Property
  Public ReadOnly Property FiltroMessaggiColumn() As DataColumn
    Get
      Return Me.dcFiltroMessaggi
    End Get
  End Property
  Public ReadOnly Property UtilizzoCrePrecColumn() As DataColumn
    Get
      Return Me.dcUtilizzoCrePrec
    End Get
  End Property
  Public ReadOnly Property DataNoImpCUColumn() As DataColumn
    Get
      Return Me.dcDataNoImpCU
    End Get
  End Property
  Public ReadOnly Property FileLavRidAccPrevColumn() As DataColumn
    Get
      Return Me.dcFileLavRidAccPrev
    End Get
  End Property
  Public ReadOnly Property PrefissoTokColumn() As DataColumn
    Get
      Return Me.dcPrefissoTok
    End Get
  End Property
  Public ReadOnly Property DataTerminePresColumn() As DataColumn
    Get
      Return Me.dcDataTerminePres
    End Get
  End Property
  Public ReadOnly Property PercorsoCSVZoomColumn() As DataColumn
    Get
      Return Me.dcPercorsoCSVZoom
    End Get
  End Property
  Public ReadOnly Property TokPrecedenzaColumn() As DataColumn
    Get
      Return Me.dcTokPrecedenza
    End Get
  End Property
  ''' <summary>
  ''' The row class reads and writes Sys_Identity through this accessor as well.
  ''' </summary>
  Public ReadOnly Property Sys_IdentityColumn() As DataColumn
    Get
      Return Me.dcSys_Identity
    End Get
  End Property
#End Region

  ''' <summary>
  ''' Counts every row in the collection, including rows marked Deleted that have not yet been
  ''' accepted.
  ''' </summary>
  Public ReadOnly Property Count() As Integer
    Get
      Return Me.Rows.Count
    End Get
  End Property

  ''' <summary>
  ''' Default indexer by position. The cast succeeds because NewRowFromBuilder makes every row of
  ''' this table a _740_070Row. An index outside 0 to Count-1 raises the row collection's exception.
  ''' </summary>
  Public Default ReadOnly Property Item(ByVal index As Integer) As _740_070Row
    Get
      Return CType(Me.Rows(index), _740_070Row)
    End Get
  End Property


  ''' <summary>
  ''' The base Clone copies the schema into a new instance without rows. InitVars then binds the
  ''' clone's column fields to the columns in its own Columns collection.
  ''' </summary>
  Public Overrides Function Clone() As DataTable
    Dim cln As _740_070DataTable = CType(MyBase.Clone, _740_070DataTable)
    cln.InitVars()

    Return cln
  End Function
  ''' <summary>
  ''' NewRow goes through NewRowFromBuilder, so the result is already typed. The new row is detached
  ''' and does not appear in Rows until Add_740_070Row is called, although Sys_Identity is assigned
  ''' at this point.
  ''' </summary>
  Public Function New_740_070Row() As _740_070Row
    Return CType(Me.NewRow, _740_070Row)
  End Function


  ''' <summary>
  ''' Removes the row from the collection outright rather than marking it Deleted, so no deleted-row
  ''' state remains for a later update to act on.
  ''' </summary>
  Public Sub Remove_740_070Row(ByVal row As _740_070Row)
    Me.Rows.Remove(row)
  End Sub

  ''' <summary>
  ''' Adds a detached row. While constraints are enforced, a null or duplicate ChiavePadre is
  ''' rejected by the key constraint.
  ''' </summary>
  Public Sub Add_740_070Row(ByVal row As _740_070Row)
    Me.Rows.Add(row)
  End Sub

  ''' <summary>
  ''' Lets For Each run directly over the table. Items come back as Object and need a cast to
  ''' _740_070Row.
  ''' </summary>
  Public Function GetEnumerator() As System.Collections.IEnumerator Implements IEnumerable.GetEnumerator
    Return Me.Rows.GetEnumerator
  End Function

  ''' <summary>
  ''' Hook that makes NewRow and row loading create the typed row class instead of a plain DataRow.
  ''' </summary>
  Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
    Return New _740_070Row(builder)
  End Function

  ''' <summary>
  ''' Reports the row type so that ADO.NET builds row arrays, such as the results of Select, as
  ''' _740_070Row arrays.
  ''' </summary>
  Protected Overrides Function GetRowType() As System.Type
    Return GetType(_740_070Row)
  End Function


  ''' <summary>
  ''' Looks the row up by the primary key set in InitClass and returns Nothing when no row has that
  ''' ChiavePadre. Example: FindByKey("A01") returns the single row whose key is A01, since the
  ''' unique constraint allows no second one.
  ''' </summary>
  Public Function FindByKey(ByVal ChiavePadre As System.String) As _740_070Row
    Return CType(Me.Rows.Find(New Object() {ChiavePadre}), _740_070Row)
  End Function

End Class
#End Region

#Region "Datarows"
'''<summary>
'''Represents strongly named DataRow class.
'''</summary>
<System.Diagnostics.DebuggerStepThrough()> _
Public Class _740_070Row
  Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
  ''' <summary>
  ''' The owning table is cached at construction so that each property can reach its column objects
  ''' directly.
  ''' </summary>
  Private dt740_070 As _740_070DataTable

#Region "Costruttori"
  ''' <summary>
  ''' Called only through the table's NewRowFromBuilder. Me.Table is already set at that point, so
  ''' the cast to the typed table holds.
  ''' </summary>
  Friend Sub New(ByVal rb As DataRowBuilder)
    MyBase.New(rb)
    Me.dt740_070 = CType(Me.Table, _740_070DataTable)
  End Sub
#End Region

#Region "DataTable Property"
  '''**  PROPERTY DATATABLE PER COLONNA FLAG   **
  Public Property FLAG() As System.String
    Get
      ' Every getter follows this pattern: it reads the raw column value and passes it, together
      ' with the column name, to the base-class helper for the property's type (string, Int16 or
      ' Int32), whose result is returned as is.
      Return MyBase.GetFieldString(Me(Me.dt740_070.FLAGColumn), Me.dt740_070.FLAGColumn.ColumnName)
    End Get
    Set(Value As System.String)
      ' Every setter passes the current raw value, the new value and the column name to the base
      ' SetField. The string setters add no checks of their own.
      MyBase.SetField(Me(Me.dt740_070.FLAGColumn), Value, Me.dt740_070.FLAGColumn.ColumnName)
    End Set
  End Property

  '''**  PROPERTY DATATABLE PER COLONNA DatVar   **
  Public Property DatVar() As System.String
    Get
      ' DatVar is read as text; any conversion to a date is left to the caller.
      Return MyBase.GetFieldString(Me(Me.dt740_070.DatVarColumn), Me.dt740_070.DatVarColumn.ColumnName)
    End Get
    Set(Value As System.String)
      MyBase.SetField(Me(Me.dt740_070.DatVarColumn), Value, Me.dt740_070.DatVarColumn.ColumnName)
    End Set
  End Property

  '''**  PROPERTY DATATABLE PER COLONNA OraVar   **
  Public Property OraVar() As System.String
    Get
      Return MyBase.GetFieldString(Me(Me.dt740_070.OraVarColumn), Me.dt740_070.OraVarColumn.ColumnName)
    End Get
    Set(Value As System.String)
      MyBase.SetField(Me(Me.dt740_070.OraVarColumn), Value, Me.dt740_070.OraVarColumn.ColumnName)
    End Set
  End Property

  '''**  PROPERTY DATATABLE PER COLONNA FlagEdit   **
  Public Property FlagEdit() As System.String
    Get
      ' FlagEdit is a one-character string, read through the same string helper as FLAG.
      Return MyBase.GetFieldString(Me(Me.dt740_070.FlagEditColumn), Me.dt740_070.FlagEditColumn.ColumnName)
    End Get
    Set(Value As System.String)
      MyBase.SetField(Me(Me.dt740_070.FlagEditColumn), Value, Me.dt740_070.FlagEditColumn.ColumnName)
    End Set
  End Property

  '''**  PROPERTY DATATABLE PER COLONNA ChiavePadre   **
  Public Property ChiavePadre() As System.String
    Get
      Return MyBase.GetFieldString(Me(Me.dt740_070.ChiavePadreColumn), Me.dt740_070.ChiavePadreColumn.ColumnName)
    End Get
    Set(Value As System.String)
      ' Changing ChiavePadre on a row that is already added is checked at once against the unique
      ' key, so reusing another row's key fails here.
      MyBase.SetField(Me(Me.dt740_070.ChiavePadreColumn), Value, Me.dt740_070.ChiavePadreColumn.ColumnName)
    End Set
  End Property

  '''**  PROPERTY DATATABLE PER COLONNA GestAnagra   **
  Public Property GestAnagra() As System.Int16
    Get
      ' GestAnagra is read as Int16 through the short helper.
      Return MyBase.GetFieldShort(Me(Me.dt740_070.GestAnagraColumn), Me.dt740_070.GestAnagraColumn.ColumnName)
    End Get
    Set(Value As System.Int16)
      ' Allowed codes are checked by a substring search on the value's text: 1, 2 and 3 occur in
      ' the string and pass, while 0 or 4 do not and are refused. Example: GestAnagra = 2 is
      ' stored; GestAnagra = 0 shows the message and leaves the field as it was.
      If "1|2|3".Contains(Value.ToString) = False Then
        MsgBox($"Il valore {Value.ToString} non e' un valore ammesso nel combo associato alla colonna GestAnagra della tabella 740_070")
        ' Exit Property skips SetField, so a refused value neither changes the row nor raises an
        ' exception. The caller gets no signal beyond the message box.
        Exit Property
      End If
      MyBase.SetField(Me(Me.dt740_070.GestAnagraColumn), Value, Me.dt740_070.GestAnagraColumn.ColumnName)
    End Set
  End Property

  '''**  PROPERTY DATATABLE PER COLONNA NoChiusa   **
  Public Property NoChiusa() As System.Int16
    Get
      Return MyBase.GetFieldShort(Me(Me.dt740_070.NoChiusaColumn), Me.dt740_070.NoChiusaColumn.ColumnName)
    End Get
    Set(Value As System.Int16)
      ' NoChiusa accepts only 0 and 1. A value of 2 gives the text 2, which does not occur in 0|1,
      ' so it is refused.
      If "0|1".Contains(Value.ToString) = False Then
        MsgBox($"Il valore {Value.ToString} non e' un valore ammesso nel combo associato alla colonna NoChiusa della tabella 740_070")
        Exit Property
      End If
      MyBase.SetField(Me(Me.dt740_070.NoChiusaColumn), Value, Me.dt740_070.NoChiusaColumn.ColumnName)
    End Set
  End Property

  '''**  PROPERTY DATATABLE PER COLONNA VisErrori   **
  Public Property VisErrori() As System.Int16
    Get
      Return MyBase.GetFieldShort(Me(Me.dt740_070.VisErroriColumn), Me.dt740_070.VisErroriColumn.ColumnName)
    End Get
    Set(Value As System.Int16)
      ' VisErrori has no list of codes, so any Int16 value is stored.
      MyBase.SetField(Me(Me.dt740_070.VisErroriColumn), Value, Me.dt740_070.VisErroriColumn.ColumnName)
    End Set
  End Property

  '''**  PROPERTY DATATABLE PER COLONNA GestF24   **
  Public Property GestF24() As System.Int16
    Get
      Return MyBase.GetFieldShort(Me(Me.dt740_070.GestF24Column), Me.dt740_070.GestF24Column.ColumnName)
    End Get
    Set(Value As System.Int16)
      ' GestF24 is limited to 0 and 1 in the same way as NoChiusa.
      If "0|1".Contains(Value.ToString) = False Then
        MsgBox($"Il valore {Value.ToString} non e' un valore ammesso nel combo associato alla colonna GestF24 della tabella 740_070")
        Exit Property
      End If
      MyBase.SetField(Me(Me.dt740_070.GestF24Column), Value, Me.dt740_070.GestF24Column.ColumnName)
    End Set
  End Property

  '''**  PROPERTY DATATABLE PER COLONNA KEYCAF   **
  Public Property KEYCAF() As System.String
    Get
      ' KEYCAF is read as text and limited only by its 3-character column.
      Return MyBase.GetFieldString(Me(Me.dt740_070.KEYCAFColumn), Me.dt740_070.KEYCAFColumn.ColumnName)
    End Get
    Set(Value As System.String)
      MyBase.SetField(Me(Me.dt740_070.KEYCAFColumn), Value, Me.dt740_070.KEYCAFColumn.ColumnName)
    End Set
  End Property

  '''**  PROPERTY DATATABLE PER COLONNA Filler02   **
  Public Property Filler02() As System.Int16
    Get
      Return MyBase.GetFieldShort(Me(Me.dt740_070.Filler02Column), Me.dt740_070.Filler02Column.ColumnName)
    End Get
    Set(Value As System.Int16)
      ' The filler columns take any Int16 value without a check.
      MyBase.SetField(Me(Me.dt740_070.Filler02Column), Value, Me.dt740_070.Filler02Column.ColumnName)
    End Set
  End Property

  '''**  PROPERTY DATATABLE PER COLONNA SceltaAccesso   **
  Public Property SceltaAccesso() As System.Int16
    Get
      Return MyBase.GetFieldShort(Me(Me.dt740_070.SceltaAccessoColumn), Me.dt740_070.SceltaAccessoColumn.ColumnName)
    End Get
    Set(Value As System.Int16)
      ' SceltaAccesso stores only 0 or 1; any other value stops at the message box.
      If "0|1".Contains(Value.ToString) = False Then
        MsgBox($"Il valore {Value.ToString} non e' un valore ammesso nel combo associato alla colonna SceltaAccesso della tabella 740_070")
        Exit Property
      End If
      MyBase.SetField(Me(Me.dt740_070.SceltaAccessoColumn), Value, Me.dt740_070.SceltaAccessoColumn.ColumnName)
    End Set
  End Property

  '''**  PROPERTY DATATABLE PER COLONNA GestImmobili   **
  Public Property GestImmobili() As System.Int16
    Get
      Return MyBase.GetFieldShort(Me(Me.dt740_070.GestImmobiliColumn), Me.dt740_070.GestImmobiliColumn.ColumnName)
    End Get
    Set(Value As System.Int16)
      ' Unlike most of its neighbours, GestImmobili has no allowed-values check.
      MyBase.SetField(Me(Me.dt740_070.GestImmobiliColumn), Value, Me.dt740_070.GestImmobiliColumn.ColumnName)
    End Set
  End Property

  '''**  PROPERTY DATATABLE PER COLONNA Filler03   **
  Public Property Filler03() As System.Int16
    Get
      Return MyBase.GetFieldShort(Me(Me.dt740_070.Filler03Column), Me.dt740_070.Filler03Column.ColumnName)
    End Get
    Set(Value As System.Int16)
      MyBase.SetField(Me(Me.dt740_070.Filler03Column), Value, Me.dt740_070.Filler03Column.ColumnName)
    End Set
  End Property

  '''**  PROPERTY DATATABLE PER COLONNA GestNote   **
  Public Property GestNote() As System.Int16
    Get
      Return MyBase.GetFieldShort(Me(Me.dt740_070.GestNoteColumn), Me.dt740_070.GestNoteColumn.ColumnName)
    End Get
    Set(Value As System.Int16)
      ' GestNote accepts 0 or 1 only.
      If "0|1".Contains(Value.ToString) = False Then
        MsgBox($"Il valore {Value.ToString} non e' un valore ammesso nel combo associato alla colonna GestNote della tabella 740_070")
        Exit Property
      End If
      MyBase.SetField(Me(Me.dt740_070.GestNoteColumn), Value, Me.dt740_070.GestNoteColumn.ColumnName)
    End Set
  End Property

  '''**  PROPERTY DATATABLE PER COLONNA CheckConversione   **
  Public Property CheckConversione() As System.Int16
    Get
      Return MyBase.GetFieldShort(Me(Me.dt740_070.CheckConversioneColumn), Me.dt740_070.CheckConversioneColumn.ColumnName)
    End Get
    Set(Value As System.Int16)
      ' CheckConversione accepts 0 or 1 only; a refused value leaves the earlier value in place.
      If "0|1".Contains(Value.ToString) = False Then
        MsgBox($"Il valore {Value.ToString} non e' un valore ammesso nel combo associato alla colonna CheckConversione della tabella 740_070")
        Exit Property
      End If
      MyBase.SetField(Me(Me.dt740_070.CheckConversioneColumn), Value, Me.dt740_070.CheckConversioneColumn.ColumnName)
    End Set
  End Property

  '''**  PROPERTY DATATABLE PER COLONNA MsgSoloRateF24   **
  Public Property MsgSoloRateF24() As System.Int16
    Get
      Return MyBase.GetFieldShort(Me(Me.dt740_070.MsgSoloRateF24Column), Me.dt740_070.MsgSoloRateF24Column.ColumnName)
    End Get
    Set(Value As System.Int16)
      ' MsgSoloRateF24 accepts 0 or 1 only.
      If "0|1".Contains(Value.ToString) = False Then
        MsgBox($"Il valore {Value.ToString} non e' un valore ammesso nel combo associato alla colonna MsgSoloRateF24 della tabella 740_070")
        Exit Property
      End If
      MyBase.SetField(Me(Me.dt740_070.MsgSoloRateF24Column), Value, Me.dt740_070.MsgSoloRateF24Column.ColumnName)
    End Set
  End Property

  '''**  PROPERTY DATATABLE PER COLONNA Filler04   **
  Public Property Filler04() As System.Int16
    Get
      Return MyBase.GetFieldShort(Me(Me.dt740_070.Filler04Column), Me.dt740_070.Filler04Column.ColumnName)
    End Get
    Set(Value As System.Int16)
      ' Filler04 is stored without a check, like the other filler columns.
      MyBase.SetField(Me(Me.dt740_070.Filler04Column), Value, Me.dt740_070.Filler04Column.ColumnName)
    End Set
  End Property

  '''**  PROPERTY DATATABLE PER COLONNA NomeFileSaldo   **
  Public Property NomeFileSaldo() As System.String
    Get
      Return MyBase.GetFieldString(Me(Me.dt740_070.NomeFileSaldoColumn), Me.dt740_070.NomeFileSaldoColumn.ColumnName)
    End Get
    Set(Value As System.String)
      ' The file-name and description setters pass values straight through, limited only by their
      ' 50-character columns.
      MyBase.SetField(Me(Me.dt740_070.NomeFileSaldoColumn), Value, Me.dt740_070.NomeFileSaldoColumn.ColumnName)
    End Set
  End Property

  '''**  PROPERTY DATATABLE PER COLONNA DescrizioneSaldo   **
  Public Property DescrizioneSaldo() As System.String
    Get
      Return MyBase.GetFieldString(Me(Me.dt740_070.DescrizioneSaldoColumn), Me.dt740_070.DescrizioneSaldoColumn.ColumnName)
    End Get
    Set(Value As System.String)
      MyBase.SetField(Me(Me.dt740_070.DescrizioneSaldoColumn), Value, Me.dt740_070.DescrizioneSaldoColumn.ColumnName)
    End Set
  End Property

  '''**  PROPERTY DATATABLE PER COLONNA NomeFileAcc   **
  Public Property NomeFileAcc() As System.String
    Get
      Return MyBase.GetFieldString(Me(Me.dt740_070.NomeFileAccColumn), Me.dt740_070.NomeFileAccColumn.ColumnName)
    End Get
    Set(Value As System.String)
      MyBase.SetField(Me(Me.dt740_070.NomeFileAccColumn), Value, Me.dt740_070.NomeFileAccColumn.ColumnName)
    End Set
  End Property

  '''**  PROPERTY DATATABLE PER COLONNA DescrizioneAcc   **
  Public Property DescrizioneAcc() As System.String
    Get
      Return MyBase.GetFieldString(Me(Me.dt740_070.DescrizioneAccColumn), Me.dt740_070.DescrizioneAccColumn.ColumnName)
    End Get
    Set(Value As System.String)
      MyBase.SetField(Me(Me.dt740_070.DescrizioneAccColumn), Value, Me.dt740_070.DescrizioneAccColumn.ColumnName)
    End Set
  End Property

  '''**  PROPERTY DATATABLE PER COLONNA NomeFileCirc   **
  Public Property NomeFileCirc() As System.String
    Get
      Return MyBase.GetFieldString(Me(Me.dt740_070.NomeFileCircColumn), Me.dt740_070.NomeFileCircColumn.ColumnName)
    End Get
    Set(Value As System.String)
      MyBase.SetField(Me(Me.dt740_070.NomeFileCircColumn), Value, Me.dt740_070.NomeFileCircColumn.ColumnName)
    End Set
  End Property

  '''**  PROPERTY DATATABLE PER COLONNA DescrizioneCirc   **
  Public Property DescrizioneCirc() As System.String
    Get
      Return MyBase.GetFieldString(Me(Me.dt740_070.DescrizioneCircColumn), Me.dt740_070.DescrizioneCircColumn.ColumnName)
    End Get
    Set(Value As System.String)
      MyBase.SetField(Me(Me.dt740_070.DescrizioneCircColumn), Value, Me.dt740_070.DescrizioneCircColumn.ColumnName)
    End Set
  End Property

  '''**  PROPERTY DATATABLE PER COLONNA NomeFileIVS   **
  Public Property NomeFileIVS() As System.String
    Get
      Return MyBase.GetFieldString(Me(Me.dt740_070.NomeFileIVSColumn), Me.dt740_070.NomeFileIVSColumn.ColumnName)
    End Get
    Set(Value As System.String)
      MyBase.SetField(Me(Me.dt740_070.NomeFileIVSColumn), Value, Me.dt740_070.NomeFileIVSColumn.ColumnName)
    End Set
  End Property

  '''**  PROPERTY DATATABLE PER COLONNA DescrizioneIVS   **
  Public Property DescrizioneIVS() As System.String
    Get
      Return MyBase.GetFieldString(Me(Me.dt740_070.DescrizioneIVSColumn), Me.dt740_070.DescrizioneIVSColumn.ColumnName)
    End Get
    Set(Value As System.String)
      MyBase.SetField(Me(Me.dt740_070.DescrizioneIVSColumn), Value, Me.dt740_070.DescrizioneIVSColumn.ColumnName)
    End Set
  End Property

  '''**  PROPERTY DATATABLE PER COLONNA VerificaComp   **
  Public Property VerificaComp() As System.Int16
    Get
      Return MyBase.GetFieldShort(Me(Me.dt740_070.VerificaCompColumn), Me.dt740_070.VerificaCompColumn.ColumnName)
    End Get
    Set(Value As System.Int16)
      ' VerificaComp stores only 0 or 1.
      If "0|1".Contains(Value.ToString) = False Then
        MsgBox($"Il valore {Value.ToString} non e' un valore ammesso nel combo associato alla colonna VerificaComp della tabella 740_070")
        Exit Property
      End If
      MyBase.SetField(Me(Me.dt740_070.VerificaCompColumn), Value, Me.dt740_070.VerificaCompColumn.ColumnName)
    End Set
  End Property

  '''**  PROPERTY DATATABLE PER COLONNA NascondiAtt   **
  Public Property NascondiAtt() As System.String
    Get
      Return MyBase.GetFieldString(Me(Me.dt740_070.NascondiAttColumn), Me.dt740_070.NascondiAttColumn.ColumnName)
    End Get
    Set(Value As System.String)
      ' NascondiAtt is a free one-character string with no list of codes, unlike the Int16 flags.
      MyBase.SetField(Me(Me.dt740_070.NascondiAttColumn), Value, Me.dt740_070.NascondiAttColumn.ColumnName)
    End Set
  End Property

  '''**  PROPERTY DATATABLE PER COLONNA NomeFileVers   **
  Public Property NomeFileVers() As System.String
    Get
      Return MyBase.GetFieldString(Me(Me.dt740_070.NomeFileVersColumn), Me.dt740_070.NomeFileVersColumn.ColumnName)
    End Get
    Set(Value As System.String)
      MyBase.SetField(Me(Me.dt740_070.NomeFileVersColumn), Value, Me.dt740_070.NomeFileVersColumn.ColumnName)
    End Set
  End Property

  '''**  PROPERTY DATATABLE PER COLONNA DescrizioneVers   **
  Public Property DescrizioneVers() As System.String
    Get
      Return MyBase.GetFieldString(Me(Me.dt740_070.DescrizioneVersColumn), Me.dt740_070.DescrizioneVersColumn.ColumnName)
    End Get
    Set(Value As System.String)
      MyBase.SetField(Me(Me.dt740_070.DescrizioneVersColumn), Value, Me.dt740_070.DescrizioneVersColumn.ColumnName)
    End Set
  End Property

  '''**  PROPERTY DATATABLE PER COLONNA FileLavSimula   **
  Public Property FileLavSimula() As System.String
    Get
      Return MyBase.GetFieldString(Me(Me.dt740_070.FileLavSimulaColumn), Me.dt740_070.FileLavSimulaColumn.ColumnName)
    End Get
    Set(Value As System.String)
      ' FileLavSimula is stored as given, up to its 3-character limit.
      MyBase.SetField(Me(Me.dt740_070.FileLavSimulaColumn), Value, Me.dt740_070.FileLavSimulaColumn.ColumnName)
    End Set
  End Property

  '''**  PROPERTY DATATABLE PER COLONNA ModCompInt   **
  Public Property ModCompInt() As System.Int16
    Get
      Return MyBase.GetFieldShort(Me(Me.dt740_070.ModCompIntColumn), Me.dt740_070.ModCompIntColumn.ColumnName)
    End Get
    Set(Value As System.Int16)
      ' ModCompInt accepts 0 or 1 only.
      If "0|1".Contains(Value.ToString) = False Then
        MsgBox($"Il valore {Value.ToString} non e' un valore ammesso nel combo associato alla colonna ModCompInt della tabella 740_070")
        Exit Property
      End If
      MyBase.SetField(Me(Me.dt740_070.ModCompIntColumn), Value, Me.dt740_070.ModCompIntColumn.ColumnName)
    End Set
  End Property

  '''**  PROPERTY DATATABLE PER COLONNA CreRXF24   **
  Public Property CreRXF24() As System.Int16
    Get
      Return MyBase.GetFieldShort(Me(Me.dt740_070.CreRXF24Column), Me.dt740_070.CreRXF24Column.ColumnName)
    End Get
    Set(Value As System.Int16)
      ' CreRXF24 accepts 0 or 1 only.
      If "0|1".Contains(Value.ToString) = False Then
        MsgBox($"Il valore {Value.ToString} non e' un valore ammesso nel combo associato alla colonna CreRXF24 della tabella 740_070")
        Exit Property
      End If
      MyBase.SetField(Me(Me.dt740_070.CreRXF24Column), Value, Me.dt740_070.CreRXF24Column.ColumnName)
    End Set
  End Property

  '''**  PROPERTY DATATABLE PER COLONNA F24SoloVers   **
  Public Property F24SoloVers() As System.Int16
    Get
      Return MyBase.GetFieldShort(Me(Me.dt740_070.F24SoloVersColumn), Me.dt740_070.F24SoloVersColumn.ColumnName)
    End Get
    Set(Value As System.Int16)
      ' F24SoloVers accepts 0 or 1 only.
      If "0|1".Contains(Value.ToString) = False Then
        MsgBox($"Il valore {Value.ToString} non e' un valore ammesso nel combo associato alla colonna F24SoloVers della tabella 740_070")
        Exit Property
      End If
      MyBase.SetField(Me(Me.dt740_070.F24SoloVersColumn), Value, Me.dt740_070.F24SoloVersColumn.ColumnName)
    End Set
  End Property

  '''**  PROPERTY DATATABLE PER COLONNA FiltroMessaggi   **
  Public Property FiltroMessaggi() As System.Int16
    Get
      Return MyBase.GetFieldShort(Me(Me.dt740_070.FiltroMessaggiColumn), Me.dt740_070.FiltroMessaggiColumn.ColumnName)
    End Get
    Set(Value As System.Int16)
      ' FiltroMessaggi accepts 0 or 1 only.
      If "0|1".Contains(Value.ToString) = False Then
        MsgBox($"Il valore {Value.ToString} non e' un valore ammesso nel combo associato alla colonna FiltroMessaggi della tabella 740_070")
        Exit Property
      End If
      MyBase.SetField(Me(Me.dt740_070.FiltroMessaggiColumn), Value, Me.dt740_070.FiltroMessaggiColumn.ColumnName)
    End Set
  End Property

  '''**  PROPERTY DATATABLE PER COLONNA UtilizzoCrePrec   **
  Public Property UtilizzoCrePrec() As System.Int16
    Get
      Return MyBase.GetFieldShort(Me(Me.dt740_070.UtilizzoCrePrecColumn), Me.dt740_070.UtilizzoCrePrecColumn.ColumnName)
    End Get
    Set(Value As System.Int16)
      ' UtilizzoCrePrec accepts 0 or 1 only.
      If "0|1".Contains(Value.ToString) = False Then
        MsgBox($"Il valore {Value.ToString} non e' un valore ammesso nel combo associato alla colonna UtilizzoCrePrec della tabella 740_070")
        Exit Property
      End If
      MyBase.SetField(Me(Me.dt740_070.UtilizzoCrePrecColumn), Value, Me.dt740_070.UtilizzoCrePrecColumn.ColumnName)
    End Set
  End Property

  '''**  PROPERTY DATATABLE PER COLONNA DataNoImpCU   **
  Public Property DataNoImpCU() As System.String
    Get
      Return MyBase.GetFieldString(Me(Me.dt740_070.DataNoImpCUColumn), Me.dt740_070.DataNoImpCUColumn.ColumnName)
    End Get
    Set(Value As System.String)
      ' DataNoImpCU is stored as text with no format check, up to 8 characters.
      MyBase.SetField(Me(Me.dt740_070.DataNoImpCUColumn), Value, Me.dt740_070.DataNoImpCUColumn.ColumnName)
    End Set
  End Property

  '''**  PROPERTY DATATABLE PER COLONNA FileLavRidAccPrev   **
  Public Property FileLavRidAccPrev() As System.String
    Get
      Return MyBase.GetFieldString(Me(Me.dt740_070.FileLavRidAccPrevColumn), Me.dt740_070.FileLavRidAccPrevColumn.ColumnName)
    End Get
    Set(Value As System.String)
      MyBase.SetField(Me(Me.dt740_070.FileLavRidAccPrevColumn), Value, Me.dt740_070.FileLavRidAccPrevColumn.ColumnName)
    End Set
  End Property

  '''**  PROPERTY DATATABLE PER COLONNA PrefissoTok   **
  Public Property PrefissoTok() As System.String
    Get
      Return MyBase.GetFieldString(Me(Me.dt740_070.PrefissoTokColumn), Me.dt740_070.PrefissoTokColumn.ColumnName)
    End Get
    Set(Value As System.String)
      ' PrefissoTok is stored as text, up to 3 characters.
      MyBase.SetField(Me(Me.dt740_070.PrefissoTokColumn), Value, Me.dt740_070.PrefissoTokColumn.ColumnName)
    End Set
  End Property

  '''**  PROPERTY DATATABLE PER COLONNA DataTerminePres   **
  Public Property DataTerminePres() As System.String
    Get
      Return MyBase.GetFieldString(Me(Me.dt740_070.DataTerminePresColumn), Me.dt740_070.DataTerminePresColumn.ColumnName)
    End Get
    Set(Value As System.String)
      ' DataTerminePres is stored as text with no format check, up to 8 characters.
      MyBase.SetField(Me(Me.dt740_070.DataTerminePresColumn), Value, Me.dt740_070.DataTerminePresColumn.ColumnName)
    End Set
  End Property

  '''**  PROPERTY DATATABLE PER COLONNA PercorsoCSVZoom   **
  Public Property PercorsoCSVZoom() As System.String
    Get
      Return MyBase.GetFieldString(Me(Me.dt740_070.PercorsoCSVZoomColumn), Me.dt740_070.PercorsoCSVZoomColumn.ColumnName)
    End Get
    Set(Value As System.String)
      ' PercorsoCSVZoom is stored as text, up to 160 characters.
      MyBase.SetField(Me(Me.dt740_070.PercorsoCSVZoomColumn), Value, Me.dt740_070.PercorsoCSVZoomColumn.ColumnName)
    End Set
  End Property

  '''**  PROPERTY DATATABLE PER COLONNA TokPrecedenza   **
  Public Property TokPrecedenza() As System.Int16
    Get
      Return MyBase.GetFieldShort(Me(Me.dt740_070.TokPrecedenzaColumn), Me.dt740_070.TokPrecedenzaColumn.ColumnName)
    End Get
    Set(Value As System.Int16)
      ' TokPrecedenza is the last checked column; only 0 or 1 is stored.
      If "0|1".Contains(Value.ToString) = False Then
        MsgBox($"Il valore {Value.ToString} non e' un valore ammesso nel combo associato alla colonna TokPrecedenza della tabella 740_070")
        Exit Property
      End If
      MyBase.SetField(Me(Me.dt740_070.TokPrecedenzaColumn), Value, Me.dt740_070.TokPrecedenzaColumn.ColumnName)
    End Set
  End Property

  '''**  PROPERTY DATATABLE PER COLONNA Sys_Identity   **
  Public Property Sys_Identity() As System.Int32
    Get
      ' Sys_Identity is read as Int32 through the integer helper, the only property that uses it.
      Return MyBase.GetFieldInt(Me(Me.dt740_070.Sys_IdentityColumn), Me.dt740_070.Sys_IdentityColumn.ColumnName)
    End Get
    Set(Value As System.Int32)
      ' The setter is public even though the column generates its own values; a value set here
      ' replaces the number assigned at NewRow.
      MyBase.SetField(Me(Me.dt740_070.Sys_IdentityColumn), Value, Me.dt740_070.Sys_IdentityColumn.ColumnName)
    End Set
  End Property

#End Region


End Class
#End Region


End Class
