' Defines a serializable typed DataSet that holds one strongly typed table named 740_148, together
' with that table's class and its row class. A new set builds the table and all its columns
' directly. A deserialized set rebuilds its tables from an XML schema string carried in the
' serialized data, then loads the rows. The table class caches every DataColumn in a field and
' gives the table a primary key on KEYCAF and an auto-incrementing Sys_Identity. Row objects read
' and write cells through those cached columns, and the cached fields must be refreshed through
' InitVars whenever the schema is rebuilt or cloned.
Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase


''' <summary>
''' Serializable lets the set be written out and read back through the protected constructor below.
''' DebuggerStepThrough makes the debugger step over the code of this class instead of stopping
''' inside it.
''' </summary>
<Serializable(), _
  DebuggerStepThrough()> _
Public Class ds740_148
  Inherits DataSetBase

  ''' <summary>
  ''' Cached reference to the typed table inside Tables. InitClass sets it for a new set, InitVars
  ''' sets it after deserialization or cloning, and the _740_148 property returns it. It is Nothing
  ''' when a deserialized schema has no table named 740_148.
  ''' </summary>
  Private dt740_148 As _740_148DataTable

  ''' <summary>
  ''' Builds an empty set. The base constructor runs first, then InitClass names the set, turns on
  ''' constraint checking and adds a freshly built typed table that already has every column and the
  ''' primary key.
  ''' </summary>
  Public Sub New()
    MyBase.New()
    InitClass()
  End Sub
  ''' <summary>
  ''' Rebuilds the set during deserialization. When the info carries an XmlSchema string, the schema
  ''' is replayed into a scratch DataSet and its tables and settings are copied across. Without one,
  ''' the set is built from scratch, as in the parameterless constructor. In both paths the row data
  ''' is read last by GetSerializationData, so the rows land in tables that already have their
  ''' columns.
  ''' </summary>
  Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)

    ' SerializationInfo.GetValue throws when no entry named XmlSchema exists, so the serialized
    ' form must always carry that entry. A stored null comes back as Nothing, and that selects the
    ' InitClass branch below.
    Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))

    If Not (strSchema Is Nothing) Then
      Dim ds As New DataSet()
      ' The reader is given DTD processing Prohibit and no XmlResolver. A DTD inside the schema
      ' text therefore makes parsing fail, and no external resource is fetched while the schema is
      ' read.
      Dim schemaReader As New Xml.XmlTextReader(New System.IO.StringReader(strSchema))
      schemaReader.DtdProcessing = Xml.DtdProcessing.Prohibit
      schemaReader.XmlResolver = Nothing
      ' ReadXmlSchema creates only tables, columns and constraints in the scratch set. It loads no
      ' rows, so the scratch set serves purely as a schema template for the merge below.
      ds.ReadXmlSchema(schemaReader)
      ' The typed table is added under the schema's table name before the merge. Merge matches
      ' tables by name, so it fills this typed table instead of adding a plain DataTable, and rows
      ' later created in it are _740_148Row objects. The wrapping constructor copies only the
      ' name, so every column reaches the table through Merge.
      If Not (ds.Tables("740_148") Is Nothing) Then
        Tables.Add(New _740_148DataTable(ds.Tables("740_148")))
      End If
      ' The name and the constraint flag come from the schema, so the rebuilt set matches the one
      ' that was serialized rather than the defaults that InitClass would set.
      DataSetName = ds.DataSetName
      EnforceConstraints = ds.EnforceConstraints
      ' MissingSchemaAction.Add copies into this set every column and constraint that the typed
      ' table lacks. Any other table found in the schema is added as a plain table. With
      ' preserveChanges False, incoming values overwrite current ones; the set holds no rows yet,
      ' so there is nothing to overwrite.
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      ' InitVars must follow Merge, because the typed table has no columns before it. Run earlier,
      ' every cached column field would be looked up as Nothing.
      InitVars()
    Else
      ' With no schema string, the default schema is built locally. The rows read next must then
      ' fit the columns that InitClass creates.
      InitClass()
    End If
    ' Loads the serialized table data into the tables prepared above. It relies on the schema
    ' already being in place, which is why it is the last step of the constructor.
    Me.GetSerializationData(info, context)
  End Sub

  ''' <summary>
  ''' Refreshes the cached table reference from Tables, then lets the table refresh its own column
  ''' fields. Tables(name) yields Nothing when no table of that name exists; the table step is then
  ''' skipped, and the _740_148 property returns Nothing.
  ''' </summary>
  Friend Sub InitVars()
    dt740_148 = CType(Tables("740_148"), _740_148DataTable)
    If Not (dt740_148 Is Nothing) Then
      dt740_148.InitVars()
    End If
  End Sub

  ''' <summary>
  ''' Sets up a brand-new set. The typed table's parameterless constructor already builds the
  ''' columns and the primary key, so adding it to Tables is all that remains. With
  ''' EnforceConstraints True, adding a second row whose KEYCAF already exists raises a
  ''' ConstraintException.
  ''' </summary>
  Private Sub InitClass()
    DataSetName = "ds740_148"
    EnforceConstraints = True
    dt740_148 = New _740_148DataTable
    Tables.Add(dt740_148)
  End Sub

  ''' <summary>
  ''' Returning False tells design-time serialization not to persist the Tables collection of this
  ''' set.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Same rule for Relations. This set defines no relations of its own.
  ''' </summary>
  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Walks Tables in order and returns the first table whose runtime type equals objtype exactly,
  ''' cast to DataTableBase. Subclasses do not count, so passing DataTableBase itself finds nothing,
  ''' while passing GetType(_740_148DataTable) returns the typed table. Plain tables added by a
  ''' schema merge never match the typed table's type.
  ''' </summary>
  Public Function GetTabellaByType(ByVal objtype As Type) As Framework.Base.Serv_DefBase.DataTableBase
    'Ad ogni giro si deve leggere una tabella nuova da utilizzare
    Dim dt As DataTable

    'devo scorrere tutte le tabelle del DataSet (this)    
    For Each dt In Tables
      'Se è del tipo richiesto....
      If Object.Equals(dt.GetType, objtype) Then
        'La metto in object che poi viene castato
        Return CType(dt, Framework.Base.Serv_DefBase.DataTableBase)
      End If
    Next
    ' Reached when no table matches, including the case where Tables is empty.
    Return Nothing
  End Function


  ''' <summary>
  ''' Returns the cached field rather than doing a fresh Tables lookup. It therefore reflects
  ''' whatever the last InitClass or InitVars call left there.
  ''' </summary>
  Public ReadOnly Property _740_148() As _740_148DataTable
    Get
      Return dt740_148
    End Get
  End Property

  ''' <summary>
  ''' MyBase.Clone copies the schema, but no rows, into a new ds740_148. InitVars then points the
  ''' clone's cached table field, and that table's column fields, at the clone's own objects, so its
  ''' typed accessors do not reach into this set.
  ''' </summary>
  Public Overrides Function Clone() As DataSet
    Dim cln As ds740_148 = CType(MyBase.Clone, ds740_148)
    cln.InitVars()
    Return cln
  End Function

  ''' <summary>
  ''' Typed table with a fixed column list. It keeps every DataColumn in a field so that row
  ''' accessors need no name lookups. It makes each row a _740_148Row through NewRowFromBuilder, and
  ''' it exposes the rows as an enumerable collection plus a lookup by KEYCAF.
  ''' </summary>
  <DebuggerStepThrough()> Public Class _740_148DataTable
    Inherits Framework.Base.Serv_DefBase.DataTableBase
    Implements System.Collections.IEnumerable

    ''' <summary>
    ''' Each dc field caches one column of this table. InitClass sets them while creating the
    ''' columns; InitVars sets them by name when the columns came from elsewhere, such as a merged
    ''' schema or a clone. The row class reads them through the Column properties, so a field left
    ''' Nothing makes the matching row property throw when it reaches the cell.
    ''' </summary>
    Private dcFLAG As DataColumn
    Private dcKEYCAF As DataColumn
    ''' <summary>
    ''' DatVar and OraVar are plain strings capped at 6 and 4 characters, and nothing in this class
    ''' checks their content. The later DatVarInt/OraVarInt and DatVarCaf/OraVarCaf pairs are capped
    ''' at 8 and 6, so an 8-character value fits DatVarInt but not DatVar.
    ''' </summary>
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    ''' <summary>
    ''' TipoSog is one of seven Short columns. The row setters of all seven accept only a fixed list
    ''' of values, and the lists differ from column to column.
    ''' </summary>
    Private dcTipoSog As DataColumn
    Private dcCodFisCaf As DataColumn
    Private dcNomeCaf As DataColumn
    Private dcNumAlbo As DataColumn
    Private dcCodComCaf As DataColumn
    Private dcFisDiv As DataColumn
    Private dcAvviso As DataColumn
    Private dcAvvisoAltre As DataColumn
    ''' <summary>
    ''' The For group repeats the person fields found in the Dir, Ass and Trib groups further down,
    ''' with no CodFis column of its own. Cognome and Nome take 20 characters each, Sesso 1, DatNas
    ''' 8, the CodCom code 4, ComNas 28 and ProNas 2.
    ''' </summary>
    Private dcCognomeFor As DataColumn
    Private dcNomeFor As DataColumn
    Private dcSessoFor As DataColumn
    Private dcDatNasFor As DataColumn
    Private dcCodComFor As DataColumn
    Private dcComNasFor As DataColumn
    Private dcProNasFor As DataColumn
    ''' <summary>
    ''' NumIdSede, NumPrgSede and NumPrgSede2 are stored as strings of at most 4, 7 and 3
    ''' characters. Any leading zeros are kept exactly as written, and no numeric check is made on
    ''' them.
    ''' </summary>
    Private dcNumIdSede As DataColumn
    Private dcNumPrgSede As DataColumn
    Private dcNumPrgSede2 As DataColumn
    ''' <summary>
    ''' ComCaf through NumFax and ComLeg through NumFaxLeg form two blocks with the same caps: Com
    ''' 28, Pro 2, Ind 35, Cap 5, then a 4-character prefix and a 10-character number for Tel and
    ''' for Fax. The Caf block's 4-character code is CodComCaf, declared earlier; the Leg block
    ''' carries its CodComLeg inline.
    ''' </summary>
    Private dcComCaf As DataColumn
    Private dcProCaf As DataColumn
    Private dcIndCaf As DataColumn
    Private dcCapCaf As DataColumn
    Private dcPreTel As DataColumn
    Private dcNumTel As DataColumn
    Private dcPreFax As DataColumn
    Private dcNumFax As DataColumn
    Private dcCodComLeg As DataColumn
    Private dcComLeg As DataColumn
    Private dcProLeg As DataColumn
    Private dcIndLeg As DataColumn
    Private dcCapLeg As DataColumn
    Private dcPreTelLeg As DataColumn
    Private dcNumTelLeg As DataColumn
    Private dcPreFaxLeg As DataColumn
    Private dcNumFaxLeg As DataColumn
    ''' <summary>
    ''' CodFisDir opens the Dir group. The CodFis columns of the Dir, Ass and Trib groups all take
    ''' 16 characters, while CofFisVisto further down takes 11. The 4-character code of this group
    ''' is named CodComNas, without a Dir suffix, so it must be searched for under that name.
    ''' </summary>
    Private dcCodFisDir As DataColumn
    Private dcCognomeDir As DataColumn
    Private dcNomeDir As DataColumn
    Private dcSessoDir As DataColumn
    Private dcDatNasDir As DataColumn
    Private dcCodComNas As DataColumn
    Private dcComNasDir As DataColumn
    Private dcProNasDir As DataColumn
    ''' <summary>
    ''' Titolo (8 characters) and the Short Firma close the Dir group. TitoloAltroInt/FirmaAltroInt
    ''' and TitoloTrib/FirmaTrib repeat the pair later. Firma accepts 0 to 2 in its setter, while
    ''' the other two Firma columns accept only 0 or 1.
    ''' </summary>
    Private dcTitolo As DataColumn
    Private dcFirma As DataColumn
    ''' <summary>
    ''' The Ass group has the same shape as the Dir group, from the 16-character CodFisAss to the
    ''' 2-character ProNasAss, but it has no Titolo or Firma pair.
    ''' </summary>
    Private dcCodFisAss As DataColumn
    Private dcCognomeAss As DataColumn
    Private dcNomeAss As DataColumn
    Private dcSessoAss As DataColumn
    Private dcDatNasAss As DataColumn
    Private dcCodComAss As DataColumn
    Private dcComNasAss As DataColumn
    Private dcProNasAss As DataColumn
    ''' <summary>
    ''' DatConsegna is an 8-character string like the DatNas columns, with no date type or format
    ''' check in this class.
    ''' </summary>
    Private dcDatConsegna As DataColumn
    Private dcTitoloAltroInt As DataColumn
    Private dcFirmaAltroInt As DataColumn
    ''' <summary>
    ''' The Trib group is the fullest person block: CodFis, Cognome, Nome, Sesso, DatNas, a code,
    ''' Com and Pro, followed by its own Titolo and Firma.
    ''' </summary>
    Private dcCodFisTrib As DataColumn
    Private dcCognomeTrib As DataColumn
    Private dcNomeTrib As DataColumn
    Private dcSessoTrib As DataColumn
    Private dcDatNasTrib As DataColumn
    Private dcCodComNasTrib As DataColumn
    Private dcComNasTrib As DataColumn
    Private dcProNasTrib As DataColumn
    Private dcTitoloTrib As DataColumn
    Private dcFirmaTrib As DataColumn
    ''' <summary>
    ''' TipoSogVisto is a Short whose setter admits only 0 or 1. CofFisVisto is an 11-character
    ''' string, shorter than the 16 characters used by the other CodFis columns.
    ''' </summary>
    Private dcTipoSogVisto As DataColumn
    Private dcCofFisVisto As DataColumn
    ''' <summary>
    ''' CodAnaInt here, and CodAnaCaf, CodAnaConfor and CodAnaCertTrib further down, all take 12
    ''' characters. NoGestAnag and AnagVar are single-character flags with no value check in their
    ''' setters.
    ''' </summary>
    Private dcCodAnaInt As DataColumn
    Private dcNoGestAnag As DataColumn
    Private dcDatVarInt As DataColumn
    Private dcOraVarInt As DataColumn
    Private dcAnagVar As DataColumn
    Private dcDatVarCaf As DataColumn
    Private dcOraVarCaf As DataColumn
    Private dcCodAnaCaf As DataColumn
    Private dcCodAnaConfor As DataColumn
    Private dcCodAnaCertTrib As DataColumn
    ''' <summary>
    ''' OpzStaImpTel is the last Short column with a 0-or-1 setter. The string columns after it are
    ''' capped at 40 (RagSocxZoom), 1 (AssResp), 60 (Ind_E_Mail) and 12 (NumTelCel).
    ''' </summary>
    Private dcOpzStaImpTel As DataColumn
    Private dcRagSocxZoom As DataColumn
    Private dcAssResp As DataColumn
    Private dcInd_E_Mail As DataColumn
    Private dcNumTelCel As DataColumn
    ''' <summary>
    ''' Sys_Identity is the only Integer column and the only one the table fills by itself, through
    ''' auto-increment.
    ''' </summary>
    Private dcSys_Identity As DataColumn

    ''' <summary>
    ''' Used when the table is created from scratch. InitClass builds every column and the primary
    ''' key. The constructor then assigns fixed values to NomeDatabase, YearForDbUnico, Schema,
    ''' OrdineAggiornamento and ProgramNs, which are inherited from DataTableBase; the other
    ''' constructor assigns the same values.
    ''' </summary>
    Friend Sub New()
      MyBase.New("740_148")
      InitClass()
      NomeDatabase = "BNSTUDIO-2025"
      YearForDbUnico = "2025"
      Schema = ""
      OrdineAggiornamento = 0
      ProgramNs = "daltadex"
    End Sub
    ''' <summary>
    ''' Takes only the name of the given table; no columns, constraints or rows are copied from it.
    ''' The deserialization path uses it, with Merge supplying the columns, and InitVars must run
    ''' before any row property is used. Passing Nothing throws as soon as TableName is read.
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
      MyBase.New(table.TableName)
      NomeDatabase = "BNSTUDIO-2025"
      YearForDbUnico = "2025"
      Schema = ""
      OrdineAggiornamento = 0
      ProgramNs = "daltadex"
    End Sub

    ''' <summary>
    ''' Looks up each column by its exact name. DataColumnCollection returns Nothing for a missing
    ''' name, so a schema that lacks a column leaves that field Nothing rather than failing here.
    ''' Renaming a column in InitClass needs the same change here, or the field stays unbound after
    ''' a clone or deserialization.
    ''' </summary>
    Friend Sub InitVars()
      dcFLAG = MyBase.Columns("FLAG")
      dcKEYCAF = MyBase.Columns("KEYCAF")
      dcDatVar = MyBase.Columns("DatVar")
      dcOraVar = MyBase.Columns("OraVar")
      dcTipoSog = MyBase.Columns("TipoSog")
      dcCodFisCaf = MyBase.Columns("CodFisCaf")
      dcNomeCaf = MyBase.Columns("NomeCaf")
      dcNumAlbo = MyBase.Columns("NumAlbo")
      dcCodComCaf = MyBase.Columns("CodComCaf")
      dcFisDiv = MyBase.Columns("FisDiv")
      dcAvviso = MyBase.Columns("Avviso")
      dcAvvisoAltre = MyBase.Columns("AvvisoAltre")
      dcCognomeFor = MyBase.Columns("CognomeFor")
      dcNomeFor = MyBase.Columns("NomeFor")
      dcSessoFor = MyBase.Columns("SessoFor")
      dcDatNasFor = MyBase.Columns("DatNasFor")
      dcCodComFor = MyBase.Columns("CodComFor")
      dcComNasFor = MyBase.Columns("ComNasFor")
      dcProNasFor = MyBase.Columns("ProNasFor")
      dcNumIdSede = MyBase.Columns("NumIdSede")
      dcNumPrgSede = MyBase.Columns("NumPrgSede")
      dcNumPrgSede2 = MyBase.Columns("NumPrgSede2")
      dcComCaf = MyBase.Columns("ComCaf")
      dcProCaf = MyBase.Columns("ProCaf")
      dcIndCaf = MyBase.Columns("IndCaf")
      dcCapCaf = MyBase.Columns("CapCaf")
      dcPreTel = MyBase.Columns("PreTel")
      dcNumTel = MyBase.Columns("NumTel")
      dcPreFax = MyBase.Columns("PreFax")
      dcNumFax = MyBase.Columns("NumFax")
      dcCodComLeg = MyBase.Columns("CodComLeg")
      dcComLeg = MyBase.Columns("ComLeg")
      dcProLeg = MyBase.Columns("ProLeg")
      dcIndLeg = MyBase.Columns("IndLeg")
      dcCapLeg = MyBase.Columns("CapLeg")
      dcPreTelLeg = MyBase.Columns("PreTelLeg")
      dcNumTelLeg = MyBase.Columns("NumTelLeg")
      dcPreFaxLeg = MyBase.Columns("PreFaxLeg")
      dcNumFaxLeg = MyBase.Columns("NumFaxLeg")
      dcCodFisDir = MyBase.Columns("CodFisDir")
      dcCognomeDir = MyBase.Columns("CognomeDir")
      dcNomeDir = MyBase.Columns("NomeDir")
      dcSessoDir = MyBase.Columns("SessoDir")
      dcDatNasDir = MyBase.Columns("DatNasDir")
      dcCodComNas = MyBase.Columns("CodComNas")
      dcComNasDir = MyBase.Columns("ComNasDir")
      dcProNasDir = MyBase.Columns("ProNasDir")
      dcTitolo = MyBase.Columns("Titolo")
      dcFirma = MyBase.Columns("Firma")
      dcCodFisAss = MyBase.Columns("CodFisAss")
      dcCognomeAss = MyBase.Columns("CognomeAss")
      dcNomeAss = MyBase.Columns("NomeAss")
      dcSessoAss = MyBase.Columns("SessoAss")
      dcDatNasAss = MyBase.Columns("DatNasAss")
      dcCodComAss = MyBase.Columns("CodComAss")
      dcComNasAss = MyBase.Columns("ComNasAss")
      dcProNasAss = MyBase.Columns("ProNasAss")
      dcDatConsegna = MyBase.Columns("DatConsegna")
      dcTitoloAltroInt = MyBase.Columns("TitoloAltroInt")
      dcFirmaAltroInt = MyBase.Columns("FirmaAltroInt")
      dcCodFisTrib = MyBase.Columns("CodFisTrib")
      dcCognomeTrib = MyBase.Columns("CognomeTrib")
      dcNomeTrib = MyBase.Columns("NomeTrib")
      dcSessoTrib = MyBase.Columns("SessoTrib")
      dcDatNasTrib = MyBase.Columns("DatNasTrib")
      dcCodComNasTrib = MyBase.Columns("CodComNasTrib")
      dcComNasTrib = MyBase.Columns("ComNasTrib")
      dcProNasTrib = MyBase.Columns("ProNasTrib")
      dcTitoloTrib = MyBase.Columns("TitoloTrib")
      dcFirmaTrib = MyBase.Columns("FirmaTrib")
      dcTipoSogVisto = MyBase.Columns("TipoSogVisto")
      dcCofFisVisto = MyBase.Columns("CofFisVisto")
      dcCodAnaInt = MyBase.Columns("CodAnaInt")
      dcNoGestAnag = MyBase.Columns("NoGestAnag")
      dcDatVarInt = MyBase.Columns("DatVarInt")
      dcOraVarInt = MyBase.Columns("OraVarInt")
      dcAnagVar = MyBase.Columns("AnagVar")
      dcDatVarCaf = MyBase.Columns("DatVarCaf")
      dcOraVarCaf = MyBase.Columns("OraVarCaf")
      dcCodAnaCaf = MyBase.Columns("CodAnaCaf")
      dcCodAnaConfor = MyBase.Columns("CodAnaConfor")
      dcCodAnaCertTrib = MyBase.Columns("CodAnaCertTrib")
      dcOpzStaImpTel = MyBase.Columns("OpzStaImpTel")
      dcRagSocxZoom = MyBase.Columns("RagSocxZoom")
      dcAssResp = MyBase.Columns("AssResp")
      dcInd_E_Mail = MyBase.Columns("Ind_E_Mail")
      dcNumTelCel = MyBase.Columns("NumTelCel")
      dcSys_Identity = MyBase.Columns("Sys_Identity")
    End Sub

    ''' <summary>
    ''' Creates the columns in a fixed order, each with MappingType.Element and no expression.
    ''' MaxLength on a string column makes DataColumn reject longer values instead of truncating
    ''' them: with KEYCAF capped at 3, storing ABCD throws. Short and Integer columns carry no
    ''' length cap.
    ''' </summary>
    Private Sub InitClass()
      dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
      dcFLAG.MaxLength = 1
      MyBase.Columns.Add(dcFLAG)
      dcKEYCAF = New DataColumn("KEYCAF", GetType(String), Nothing, System.Data.MappingType.Element)
      dcKEYCAF.MaxLength = 3
      ' The PK extended property is a tag for code that reads ExtendedProperties. The key itself
      ' is enforced by the UniqueConstraint added at the end of this method.
      dcKEYCAF.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcKEYCAF)
      dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
      dcDatVar.MaxLength = 6
      MyBase.Columns.Add(dcDatVar)
      dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
      dcOraVar.MaxLength = 4
      MyBase.Columns.Add(dcOraVar)
      dcTipoSog = New DataColumn("TipoSog", GetType(Short), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTipoSog)
      dcCodFisCaf = New DataColumn("CodFisCaf", GetType(String), Nothing, System.Data.MappingType.Element)
      dcCodFisCaf.MaxLength = 16
      MyBase.Columns.Add(dcCodFisCaf)
      dcNomeCaf = New DataColumn("NomeCaf", GetType(String), Nothing, System.Data.MappingType.Element)
      dcNomeCaf.MaxLength = 40
      MyBase.Columns.Add(dcNomeCaf)
      dcNumAlbo = New DataColumn("NumAlbo", GetType(String), Nothing, System.Data.MappingType.Element)
      dcNumAlbo.MaxLength = 5
      MyBase.Columns.Add(dcNumAlbo)
      dcCodComCaf = New DataColumn("CodComCaf", GetType(String), Nothing, System.Data.MappingType.Element)
      dcCodComCaf.MaxLength = 4
      MyBase.Columns.Add(dcCodComCaf)
      dcFisDiv = New DataColumn("FisDiv", GetType(Short), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcFisDiv)
      dcAvviso = New DataColumn("Avviso", GetType(String), Nothing, System.Data.MappingType.Element)
      dcAvviso.MaxLength = 1
      MyBase.Columns.Add(dcAvviso)
      dcAvvisoAltre = New DataColumn("AvvisoAltre", GetType(String), Nothing, System.Data.MappingType.Element)
      dcAvvisoAltre.MaxLength = 1
      MyBase.Columns.Add(dcAvvisoAltre)
      dcCognomeFor = New DataColumn("CognomeFor", GetType(String), Nothing, System.Data.MappingType.Element)
      dcCognomeFor.MaxLength = 20
      MyBase.Columns.Add(dcCognomeFor)
      dcNomeFor = New DataColumn("NomeFor", GetType(String), Nothing, System.Data.MappingType.Element)
      dcNomeFor.MaxLength = 20
      MyBase.Columns.Add(dcNomeFor)
      dcSessoFor = New DataColumn("SessoFor", GetType(String), Nothing, System.Data.MappingType.Element)
      dcSessoFor.MaxLength = 1
      MyBase.Columns.Add(dcSessoFor)
      dcDatNasFor = New DataColumn("DatNasFor", GetType(String), Nothing, System.Data.MappingType.Element)
      dcDatNasFor.MaxLength = 8
      MyBase.Columns.Add(dcDatNasFor)
      dcCodComFor = New DataColumn("CodComFor", GetType(String), Nothing, System.Data.MappingType.Element)
      dcCodComFor.MaxLength = 4
      MyBase.Columns.Add(dcCodComFor)
      dcComNasFor = New DataColumn("ComNasFor", GetType(String), Nothing, System.Data.MappingType.Element)
      dcComNasFor.MaxLength = 28
      MyBase.Columns.Add(dcComNasFor)
      dcProNasFor = New DataColumn("ProNasFor", GetType(String), Nothing, System.Data.MappingType.Element)
      dcProNasFor.MaxLength = 2
      MyBase.Columns.Add(dcProNasFor)
      dcNumIdSede = New DataColumn("NumIdSede", GetType(String), Nothing, System.Data.MappingType.Element)
      dcNumIdSede.MaxLength = 4
      MyBase.Columns.Add(dcNumIdSede)
      dcNumPrgSede = New DataColumn("NumPrgSede", GetType(String), Nothing, System.Data.MappingType.Element)
      dcNumPrgSede.MaxLength = 7
      MyBase.Columns.Add(dcNumPrgSede)
      dcNumPrgSede2 = New DataColumn("NumPrgSede2", GetType(String), Nothing, System.Data.MappingType.Element)
      dcNumPrgSede2.MaxLength = 3
      MyBase.Columns.Add(dcNumPrgSede2)
      dcComCaf = New DataColumn("ComCaf", GetType(String), Nothing, System.Data.MappingType.Element)
      dcComCaf.MaxLength = 28
      MyBase.Columns.Add(dcComCaf)
      dcProCaf = New DataColumn("ProCaf", GetType(String), Nothing, System.Data.MappingType.Element)
      dcProCaf.MaxLength = 2
      MyBase.Columns.Add(dcProCaf)
      dcIndCaf = New DataColumn("IndCaf", GetType(String), Nothing, System.Data.MappingType.Element)
      dcIndCaf.MaxLength = 35
      MyBase.Columns.Add(dcIndCaf)
      dcCapCaf = New DataColumn("CapCaf", GetType(String), Nothing, System.Data.MappingType.Element)
      dcCapCaf.MaxLength = 5
      MyBase.Columns.Add(dcCapCaf)
      dcPreTel = New DataColumn("PreTel", GetType(String), Nothing, System.Data.MappingType.Element)
      dcPreTel.MaxLength = 4
      MyBase.Columns.Add(dcPreTel)
      dcNumTel = New DataColumn("NumTel", GetType(String), Nothing, System.Data.MappingType.Element)
      dcNumTel.MaxLength = 10
      MyBase.Columns.Add(dcNumTel)
      dcPreFax = New DataColumn("PreFax", GetType(String), Nothing, System.Data.MappingType.Element)
      dcPreFax.MaxLength = 4
      MyBase.Columns.Add(dcPreFax)
      dcNumFax = New DataColumn("NumFax", GetType(String), Nothing, System.Data.MappingType.Element)
      dcNumFax.MaxLength = 10
      MyBase.Columns.Add(dcNumFax)
      dcCodComLeg = New DataColumn("CodComLeg", GetType(String), Nothing, System.Data.MappingType.Element)
      dcCodComLeg.MaxLength = 4
      MyBase.Columns.Add(dcCodComLeg)
      dcComLeg = New DataColumn("ComLeg", GetType(String), Nothing, System.Data.MappingType.Element)
      dcComLeg.MaxLength = 28
      MyBase.Columns.Add(dcComLeg)
      dcProLeg = New DataColumn("ProLeg", GetType(String), Nothing, System.Data.MappingType.Element)
      dcProLeg.MaxLength = 2
      MyBase.Columns.Add(dcProLeg)
      dcIndLeg = New DataColumn("IndLeg", GetType(String), Nothing, System.Data.MappingType.Element)
      dcIndLeg.MaxLength = 35
      MyBase.Columns.Add(dcIndLeg)
      dcCapLeg = New DataColumn("CapLeg", GetType(String), Nothing, System.Data.MappingType.Element)
      dcCapLeg.MaxLength = 5
      MyBase.Columns.Add(dcCapLeg)
      dcPreTelLeg = New DataColumn("PreTelLeg", GetType(String), Nothing, System.Data.MappingType.Element)
      dcPreTelLeg.MaxLength = 4
      MyBase.Columns.Add(dcPreTelLeg)
      dcNumTelLeg = New DataColumn("NumTelLeg", GetType(String), Nothing, System.Data.MappingType.Element)
      dcNumTelLeg.MaxLength = 10
      MyBase.Columns.Add(dcNumTelLeg)
      dcPreFaxLeg = New DataColumn("PreFaxLeg", GetType(String), Nothing, System.Data.MappingType.Element)
      dcPreFaxLeg.MaxLength = 4
      MyBase.Columns.Add(dcPreFaxLeg)
      dcNumFaxLeg = New DataColumn("NumFaxLeg", GetType(String), Nothing, System.Data.MappingType.Element)
      dcNumFaxLeg.MaxLength = 10
      MyBase.Columns.Add(dcNumFaxLeg)
      dcCodFisDir = New DataColumn("CodFisDir", GetType(String), Nothing, System.Data.MappingType.Element)
      dcCodFisDir.MaxLength = 16
      MyBase.Columns.Add(dcCodFisDir)
      dcCognomeDir = New DataColumn("CognomeDir", GetType(String), Nothing, System.Data.MappingType.Element)
      dcCognomeDir.MaxLength = 20
      MyBase.Columns.Add(dcCognomeDir)
      dcNomeDir = New DataColumn("NomeDir", GetType(String), Nothing, System.Data.MappingType.Element)
      dcNomeDir.MaxLength = 20
      MyBase.Columns.Add(dcNomeDir)
      dcSessoDir = New DataColumn("SessoDir", GetType(String), Nothing, System.Data.MappingType.Element)
      dcSessoDir.MaxLength = 1
      MyBase.Columns.Add(dcSessoDir)
      dcDatNasDir = New DataColumn("DatNasDir", GetType(String), Nothing, System.Data.MappingType.Element)
      dcDatNasDir.MaxLength = 8
      MyBase.Columns.Add(dcDatNasDir)
      dcCodComNas = New DataColumn("CodComNas", GetType(String), Nothing, System.Data.MappingType.Element)
      dcCodComNas.MaxLength = 4
      MyBase.Columns.Add(dcCodComNas)
      dcComNasDir = New DataColumn("ComNasDir", GetType(String), Nothing, System.Data.MappingType.Element)
      dcComNasDir.MaxLength = 28
      MyBase.Columns.Add(dcComNasDir)
      dcProNasDir = New DataColumn("ProNasDir", GetType(String), Nothing, System.Data.MappingType.Element)
      dcProNasDir.MaxLength = 2
      MyBase.Columns.Add(dcProNasDir)
      dcTitolo = New DataColumn("Titolo", GetType(String), Nothing, System.Data.MappingType.Element)
      dcTitolo.MaxLength = 8
      MyBase.Columns.Add(dcTitolo)
      dcFirma = New DataColumn("Firma", GetType(Short), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcFirma)
      dcCodFisAss = New DataColumn("CodFisAss", GetType(String), Nothing, System.Data.MappingType.Element)
      dcCodFisAss.MaxLength = 16
      MyBase.Columns.Add(dcCodFisAss)
      dcCognomeAss = New DataColumn("CognomeAss", GetType(String), Nothing, System.Data.MappingType.Element)
      dcCognomeAss.MaxLength = 20
      MyBase.Columns.Add(dcCognomeAss)
      dcNomeAss = New DataColumn("NomeAss", GetType(String), Nothing, System.Data.MappingType.Element)
      dcNomeAss.MaxLength = 20
      MyBase.Columns.Add(dcNomeAss)
      dcSessoAss = New DataColumn("SessoAss", GetType(String), Nothing, System.Data.MappingType.Element)
      dcSessoAss.MaxLength = 1
      MyBase.Columns.Add(dcSessoAss)
      dcDatNasAss = New DataColumn("DatNasAss", GetType(String), Nothing, System.Data.MappingType.Element)
      dcDatNasAss.MaxLength = 8
      MyBase.Columns.Add(dcDatNasAss)
      dcCodComAss = New DataColumn("CodComAss", GetType(String), Nothing, System.Data.MappingType.Element)
      dcCodComAss.MaxLength = 4
      MyBase.Columns.Add(dcCodComAss)
      dcComNasAss = New DataColumn("ComNasAss", GetType(String), Nothing, System.Data.MappingType.Element)
      dcComNasAss.MaxLength = 28
      MyBase.Columns.Add(dcComNasAss)
      dcProNasAss = New DataColumn("ProNasAss", GetType(String), Nothing, System.Data.MappingType.Element)
      dcProNasAss.MaxLength = 2
      MyBase.Columns.Add(dcProNasAss)
      dcDatConsegna = New DataColumn("DatConsegna", GetType(String), Nothing, System.Data.MappingType.Element)
      dcDatConsegna.MaxLength = 8
      MyBase.Columns.Add(dcDatConsegna)
      dcTitoloAltroInt = New DataColumn("TitoloAltroInt", GetType(String), Nothing, System.Data.MappingType.Element)
      dcTitoloAltroInt.MaxLength = 8
      MyBase.Columns.Add(dcTitoloAltroInt)
      dcFirmaAltroInt = New DataColumn("FirmaAltroInt", GetType(Short), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcFirmaAltroInt)
      dcCodFisTrib = New DataColumn("CodFisTrib", GetType(String), Nothing, System.Data.MappingType.Element)
      dcCodFisTrib.MaxLength = 16
      MyBase.Columns.Add(dcCodFisTrib)
      dcCognomeTrib = New DataColumn("CognomeTrib", GetType(String), Nothing, System.Data.MappingType.Element)
      dcCognomeTrib.MaxLength = 20
      MyBase.Columns.Add(dcCognomeTrib)
      dcNomeTrib = New DataColumn("NomeTrib", GetType(String), Nothing, System.Data.MappingType.Element)
      dcNomeTrib.MaxLength = 20
      MyBase.Columns.Add(dcNomeTrib)
      dcSessoTrib = New DataColumn("SessoTrib", GetType(String), Nothing, System.Data.MappingType.Element)
      dcSessoTrib.MaxLength = 1
      MyBase.Columns.Add(dcSessoTrib)
      dcDatNasTrib = New DataColumn("DatNasTrib", GetType(String), Nothing, System.Data.MappingType.Element)
      dcDatNasTrib.MaxLength = 8
      MyBase.Columns.Add(dcDatNasTrib)
      dcCodComNasTrib = New DataColumn("CodComNasTrib", GetType(String), Nothing, System.Data.MappingType.Element)
      dcCodComNasTrib.MaxLength = 4
      MyBase.Columns.Add(dcCodComNasTrib)
      dcComNasTrib = New DataColumn("ComNasTrib", GetType(String), Nothing, System.Data.MappingType.Element)
      dcComNasTrib.MaxLength = 28
      MyBase.Columns.Add(dcComNasTrib)
      dcProNasTrib = New DataColumn("ProNasTrib", GetType(String), Nothing, System.Data.MappingType.Element)
      dcProNasTrib.MaxLength = 2
      MyBase.Columns.Add(dcProNasTrib)
      dcTitoloTrib = New DataColumn("TitoloTrib", GetType(String), Nothing, System.Data.MappingType.Element)
      dcTitoloTrib.MaxLength = 8
      MyBase.Columns.Add(dcTitoloTrib)
      dcFirmaTrib = New DataColumn("FirmaTrib", GetType(Short), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcFirmaTrib)
      dcTipoSogVisto = New DataColumn("TipoSogVisto", GetType(Short), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTipoSogVisto)
      dcCofFisVisto = New DataColumn("CofFisVisto", GetType(String), Nothing, System.Data.MappingType.Element)
      dcCofFisVisto.MaxLength = 11
      MyBase.Columns.Add(dcCofFisVisto)
      dcCodAnaInt = New DataColumn("CodAnaInt", GetType(String), Nothing, System.Data.MappingType.Element)
      dcCodAnaInt.MaxLength = 12
      MyBase.Columns.Add(dcCodAnaInt)
      dcNoGestAnag = New DataColumn("NoGestAnag", GetType(String), Nothing, System.Data.MappingType.Element)
      dcNoGestAnag.MaxLength = 1
      MyBase.Columns.Add(dcNoGestAnag)
      dcDatVarInt = New DataColumn("DatVarInt", GetType(String), Nothing, System.Data.MappingType.Element)
      dcDatVarInt.MaxLength = 8
      MyBase.Columns.Add(dcDatVarInt)
      dcOraVarInt = New DataColumn("OraVarInt", GetType(String), Nothing, System.Data.MappingType.Element)
      dcOraVarInt.MaxLength = 6
      MyBase.Columns.Add(dcOraVarInt)
      dcAnagVar = New DataColumn("AnagVar", GetType(String), Nothing, System.Data.MappingType.Element)
      dcAnagVar.MaxLength = 1
      MyBase.Columns.Add(dcAnagVar)
      dcDatVarCaf = New DataColumn("DatVarCaf", GetType(String), Nothing, System.Data.MappingType.Element)
      dcDatVarCaf.MaxLength = 8
      MyBase.Columns.Add(dcDatVarCaf)
      dcOraVarCaf = New DataColumn("OraVarCaf", GetType(String), Nothing, System.Data.MappingType.Element)
      dcOraVarCaf.MaxLength = 6
      MyBase.Columns.Add(dcOraVarCaf)
      dcCodAnaCaf = New DataColumn("CodAnaCaf", GetType(String), Nothing, System.Data.MappingType.Element)
      dcCodAnaCaf.MaxLength = 12
      MyBase.Columns.Add(dcCodAnaCaf)
      dcCodAnaConfor = New DataColumn("CodAnaConfor", GetType(String), Nothing, System.Data.MappingType.Element)
      dcCodAnaConfor.MaxLength = 12
      MyBase.Columns.Add(dcCodAnaConfor)
      dcCodAnaCertTrib = New DataColumn("CodAnaCertTrib", GetType(String), Nothing, System.Data.MappingType.Element)
      dcCodAnaCertTrib.MaxLength = 12
      MyBase.Columns.Add(dcCodAnaCertTrib)
      dcOpzStaImpTel = New DataColumn("OpzStaImpTel", GetType(Short), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcOpzStaImpTel)
      dcRagSocxZoom = New DataColumn("RagSocxZoom", GetType(String), Nothing, System.Data.MappingType.Element)
      dcRagSocxZoom.MaxLength = 40
      MyBase.Columns.Add(dcRagSocxZoom)
      dcAssResp = New DataColumn("AssResp", GetType(String), Nothing, System.Data.MappingType.Element)
      dcAssResp.MaxLength = 1
      MyBase.Columns.Add(dcAssResp)
      dcInd_E_Mail = New DataColumn("Ind_E_Mail", GetType(String), Nothing, System.Data.MappingType.Element)
      dcInd_E_Mail.MaxLength = 60
      MyBase.Columns.Add(dcInd_E_Mail)
      dcNumTelCel = New DataColumn("NumTelCel", GetType(String), Nothing, System.Data.MappingType.Element)
      dcNumTelCel.MaxLength = 12
      MyBase.Columns.Add(dcNumTelCel)
      ' Auto-increment with seed 1 and step 1 numbers the rows 1, 2, 3 in the order this table
      ' generates them. AllowDBNull False rejects any row whose value is cleared to DBNull. The
      ' number is independent of KEYCAF, which remains the lookup key.
      dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
      dcSys_Identity.AllowDBNull = False
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1
      MyBase.Columns.Add(dcSys_Identity)
      ' Added after every column exists, because it refers to dcKEYCAF. The True argument makes
      ' KEYCAF the table's primary key, which also makes it non-nullable and gives Rows.Find in
      ' FindByKey the index it needs. With constraints enforced, adding a row with KEYCAF A01 when
      ' another row already has A01 throws ConstraintException.
      Constraints.Add(New UniqueConstraint("Uqc740_148", New DataColumn() {dcKEYCAF}, True))
    End Sub

    ''' <summary>
    ''' The Column properties hand out the cached fields, so the row class and callers reach a
    ''' column without a name lookup. Each one returns Nothing when InitVars found no column of that
    ''' name.
    ''' </summary>
    Public ReadOnly Property FLAGColumn() As DataColumn
      Get
        Return dcFLAG
      End Get
    End Property

    ''' <summary>
    ''' The key column. Its values must be unique and non-null across the table, and FindByKey
    ''' searches on it.
    ''' </summary>
    Public ReadOnly Property KEYCAFColumn() As DataColumn
      Get
        Return dcKEYCAF
      End Get
    End Property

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

    ''' <summary>
    ''' A Short column. The matching row setter admits only 10, 11, 12 or 13.
    ''' </summary>
    Public ReadOnly Property TipoSogColumn() As DataColumn
      Get
        Return dcTipoSog
      End Get
    End Property

    Public ReadOnly Property CodFisCafColumn() As DataColumn
      Get
        Return dcCodFisCaf
      End Get
    End Property

    Public ReadOnly Property NomeCafColumn() As DataColumn
      Get
        Return dcNomeCaf
      End Get
    End Property

    Public ReadOnly Property NumAlboColumn() As DataColumn
      Get
        Return dcNumAlbo
      End Get
    End Property

    Public ReadOnly Property CodComCafColumn() As DataColumn
      Get
        Return dcCodComCaf
      End Get
    End Property

    Public ReadOnly Property FisDivColumn() As DataColumn
      Get
        Return dcFisDiv
      End Get
    End Property

    Public ReadOnly Property AvvisoColumn() As DataColumn
      Get
        Return dcAvviso
      End Get
    End Property

    Public ReadOnly Property AvvisoAltreColumn() As DataColumn
      Get
        Return dcAvvisoAltre
      End Get
    End Property

    Public ReadOnly Property CognomeForColumn() As DataColumn
      Get
        Return dcCognomeFor
      End Get
    End Property

    Public ReadOnly Property NomeForColumn() As DataColumn
      Get
        Return dcNomeFor
      End Get
    End Property

    Public ReadOnly Property SessoForColumn() As DataColumn
      Get
        Return dcSessoFor
      End Get
    End Property

    Public ReadOnly Property DatNasForColumn() As DataColumn
      Get
        Return dcDatNasFor
      End Get
    End Property

    Public ReadOnly Property CodComForColumn() As DataColumn
      Get
        Return dcCodComFor
      End Get
    End Property

    Public ReadOnly Property ComNasForColumn() As DataColumn
      Get
        Return dcComNasFor
      End Get
    End Property

    Public ReadOnly Property ProNasForColumn() As DataColumn
      Get
        Return dcProNasFor
      End Get
    End Property

    Public ReadOnly Property NumIdSedeColumn() As DataColumn
      Get
        Return dcNumIdSede
      End Get
    End Property

    Public ReadOnly Property NumPrgSedeColumn() As DataColumn
      Get
        Return dcNumPrgSede
      End Get
    End Property

    Public ReadOnly Property NumPrgSede2Column() As DataColumn
      Get
        Return dcNumPrgSede2
      End Get
    End Property

    Public ReadOnly Property ComCafColumn() As DataColumn
      Get
        Return dcComCaf
      End Get
    End Property

    Public ReadOnly Property ProCafColumn() As DataColumn
      Get
        Return dcProCaf
      End Get
    End Property

    Public ReadOnly Property IndCafColumn() As DataColumn
      Get
        Return dcIndCaf
      End Get
    End Property

    Public ReadOnly Property CapCafColumn() As DataColumn
      Get
        Return dcCapCaf
      End Get
    End Property

    Public ReadOnly Property PreTelColumn() As DataColumn
      Get
        Return dcPreTel
      End Get
    End Property

    Public ReadOnly Property NumTelColumn() As DataColumn
      Get
        Return dcNumTel
      End Get
    End Property

    Public ReadOnly Property PreFaxColumn() As DataColumn
      Get
        Return dcPreFax
      End Get
    End Property

    Public ReadOnly Property NumFaxColumn() As DataColumn
      Get
        Return dcNumFax
      End Get
    End Property

    Public ReadOnly Property CodComLegColumn() As DataColumn
      Get
        Return dcCodComLeg
      End Get
    End Property

    Public ReadOnly Property ComLegColumn() As DataColumn
      Get
        Return dcComLeg
      End Get
    End Property

    Public ReadOnly Property ProLegColumn() As DataColumn
      Get
        Return dcProLeg
      End Get
    End Property

    Public ReadOnly Property IndLegColumn() As DataColumn
      Get
        Return dcIndLeg
      End Get
    End Property

    Public ReadOnly Property CapLegColumn() As DataColumn
      Get
        Return dcCapLeg
      End Get
    End Property

    Public ReadOnly Property PreTelLegColumn() As DataColumn
      Get
        Return dcPreTelLeg
      End Get
    End Property

    Public ReadOnly Property NumTelLegColumn() As DataColumn
      Get
        Return dcNumTelLeg
      End Get
    End Property

    Public ReadOnly Property PreFaxLegColumn() As DataColumn
      Get
        Return dcPreFaxLeg
      End Get
    End Property

    Public ReadOnly Property NumFaxLegColumn() As DataColumn
      Get
        Return dcNumFaxLeg
      End Get
    End Property

    Public ReadOnly Property CodFisDirColumn() As DataColumn
      Get
        Return dcCodFisDir
      End Get
    End Property

    Public ReadOnly Property CognomeDirColumn() As DataColumn
      Get
        Return dcCognomeDir
      End Get
    End Property

    Public ReadOnly Property NomeDirColumn() As DataColumn
      Get
        Return dcNomeDir
      End Get
    End Property

    Public ReadOnly Property SessoDirColumn() As DataColumn
      Get
        Return dcSessoDir
      End Get
    End Property

    Public ReadOnly Property DatNasDirColumn() As DataColumn
      Get
        Return dcDatNasDir
      End Get
    End Property

    Public ReadOnly Property CodComNasColumn() As DataColumn
      Get
        Return dcCodComNas
      End Get
    End Property

    Public ReadOnly Property ComNasDirColumn() As DataColumn
      Get
        Return dcComNasDir
      End Get
    End Property

    Public ReadOnly Property ProNasDirColumn() As DataColumn
      Get
        Return dcProNasDir
      End Get
    End Property

    Public ReadOnly Property TitoloColumn() As DataColumn
      Get
        Return dcTitolo
      End Get
    End Property

    ''' <summary>
    ''' A Short column. The matching row setter admits 0, 1 or 2, the widest of the Firma lists.
    ''' </summary>
    Public ReadOnly Property FirmaColumn() As DataColumn
      Get
        Return dcFirma
      End Get
    End Property

    Public ReadOnly Property CodFisAssColumn() As DataColumn
      Get
        Return dcCodFisAss
      End Get
    End Property

    Public ReadOnly Property CognomeAssColumn() As DataColumn
      Get
        Return dcCognomeAss
      End Get
    End Property

    Public ReadOnly Property NomeAssColumn() As DataColumn
      Get
        Return dcNomeAss
      End Get
    End Property

    Public ReadOnly Property SessoAssColumn() As DataColumn
      Get
        Return dcSessoAss
      End Get
    End Property

    Public ReadOnly Property DatNasAssColumn() As DataColumn
      Get
        Return dcDatNasAss
      End Get
    End Property

    Public ReadOnly Property CodComAssColumn() As DataColumn
      Get
        Return dcCodComAss
      End Get
    End Property

    Public ReadOnly Property ComNasAssColumn() As DataColumn
      Get
        Return dcComNasAss
      End Get
    End Property

    Public ReadOnly Property ProNasAssColumn() As DataColumn
      Get
        Return dcProNasAss
      End Get
    End Property

    Public ReadOnly Property DatConsegnaColumn() As DataColumn
      Get
        Return dcDatConsegna
      End Get
    End Property

    Public ReadOnly Property TitoloAltroIntColumn() As DataColumn
      Get
        Return dcTitoloAltroInt
      End Get
    End Property

    Public ReadOnly Property FirmaAltroIntColumn() As DataColumn
      Get
        Return dcFirmaAltroInt
      End Get
    End Property

    Public ReadOnly Property CodFisTribColumn() As DataColumn
      Get
        Return dcCodFisTrib
      End Get
    End Property

    Public ReadOnly Property CognomeTribColumn() As DataColumn
      Get
        Return dcCognomeTrib
      End Get
    End Property

    Public ReadOnly Property NomeTribColumn() As DataColumn
      Get
        Return dcNomeTrib
      End Get
    End Property

    Public ReadOnly Property SessoTribColumn() As DataColumn
      Get
        Return dcSessoTrib
      End Get
    End Property

    Public ReadOnly Property DatNasTribColumn() As DataColumn
      Get
        Return dcDatNasTrib
      End Get
    End Property

    Public ReadOnly Property CodComNasTribColumn() As DataColumn
      Get
        Return dcCodComNasTrib
      End Get
    End Property

    Public ReadOnly Property ComNasTribColumn() As DataColumn
      Get
        Return dcComNasTrib
      End Get
    End Property

    Public ReadOnly Property ProNasTribColumn() As DataColumn
      Get
        Return dcProNasTrib
      End Get
    End Property

    Public ReadOnly Property TitoloTribColumn() As DataColumn
      Get
        Return dcTitoloTrib
      End Get
    End Property

    Public ReadOnly Property FirmaTribColumn() As DataColumn
      Get
        Return dcFirmaTrib
      End Get
    End Property

    Public ReadOnly Property TipoSogVistoColumn() As DataColumn
      Get
        Return dcTipoSogVisto
      End Get
    End Property

    Public ReadOnly Property CofFisVistoColumn() As DataColumn
      Get
        Return dcCofFisVisto
      End Get
    End Property

    Public ReadOnly Property CodAnaIntColumn() As DataColumn
      Get
        Return dcCodAnaInt
      End Get
    End Property

    Public ReadOnly Property NoGestAnagColumn() As DataColumn
      Get
        Return dcNoGestAnag
      End Get
    End Property

    Public ReadOnly Property DatVarIntColumn() As DataColumn
      Get
        Return dcDatVarInt
      End Get
    End Property

    Public ReadOnly Property OraVarIntColumn() As DataColumn
      Get
        Return dcOraVarInt
      End Get
    End Property

    Public ReadOnly Property AnagVarColumn() As DataColumn
      Get
        Return dcAnagVar
      End Get
    End Property

    Public ReadOnly Property DatVarCafColumn() As DataColumn
      Get
        Return dcDatVarCaf
      End Get
    End Property

    Public ReadOnly Property OraVarCafColumn() As DataColumn
      Get
        Return dcOraVarCaf
      End Get
    End Property

    Public ReadOnly Property CodAnaCafColumn() As DataColumn
      Get
        Return dcCodAnaCaf
      End Get
    End Property

    Public ReadOnly Property CodAnaConforColumn() As DataColumn
      Get
        Return dcCodAnaConfor
      End Get
    End Property

    Public ReadOnly Property CodAnaCertTribColumn() As DataColumn
      Get
        Return dcCodAnaCertTrib
      End Get
    End Property

    Public ReadOnly Property OpzStaImpTelColumn() As DataColumn
      Get
        Return dcOpzStaImpTel
      End Get
    End Property

    Public ReadOnly Property RagSocxZoomColumn() As DataColumn
      Get
        Return dcRagSocxZoom
      End Get
    End Property

    Public ReadOnly Property AssRespColumn() As DataColumn
      Get
        Return dcAssResp
      End Get
    End Property

    Public ReadOnly Property Ind_E_MailColumn() As DataColumn
      Get
        Return dcInd_E_Mail
      End Get
    End Property

    Public ReadOnly Property NumTelCelColumn() As DataColumn
      Get
        Return dcNumTelCel
      End Get
    End Property

    ''' <summary>
    ''' Exposes the auto-increment column. It is the only column whose getter in the row class goes
    ''' through GetFieldInt.
    ''' </summary>
    Public ReadOnly Property Sys_IdentityColumn() As DataColumn
      Get
        Return dcSys_Identity
      End Get
    End Property

    ''' <summary>
    ''' Mirrors Rows.Count, which also counts rows marked Deleted until changes are accepted. Rows
    ''' made by New_740_148Row are not counted until they are added.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
      Get
        Return MyBase.Rows.Count
      End Get
    End Property

    ''' <summary>
    ''' Default property, so table(i) returns row i already typed. Valid indexes run from 0 to Count
    ''' - 1, and any other index throws from Rows. The cast holds because NewRowFromBuilder makes
    ''' every row a _740_148Row.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal index As Integer) As _740_148Row
      Get
        Return CType(MyBase.Rows(index), _740_148Row)
      End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the structure, but no rows, into a new typed table. InitVars then
    ''' binds the clone's column fields to the clone's own columns rather than leaving them unset.
    ''' </summary>
    Public Overrides Function Clone() As DataTable
      Dim cln As _740_148DataTable = CType(MyBase.Clone, _740_148DataTable)
      cln.InitVars()
      Return cln
    End Function

    ''' <summary>
    ''' Returns a detached row with this table's columns. NewRow goes through NewRowFromBuilder, so
    ''' the cast succeeds. The row joins Rows only when Add_740_148Row is called, and the unique
    ''' check on KEYCAF happens at that point.
    ''' </summary>
    Public Function New_740_148Row() As _740_148Row
      Return CType(MyBase.NewRow, _740_148Row)
    End Function

    ''' <summary>
    ''' Rows.Remove drops the row from the collection outright, which is the same as Delete followed
    ''' by AcceptChanges, so no pending delete is recorded. A row that is not in this table's Rows
    ''' makes the call throw.
    ''' </summary>
    Public Sub Remove_740_148Row(ByVal row As _740_148Row)
      MyBase.Rows.Remove(row)
    End Sub

    ''' <summary>
    ''' The row must come from New_740_148Row of this table. Adding a row from another table, or one
    ''' already added, throws, and a duplicate KEYCAF raises ConstraintException while constraints
    ''' are enforced.
    ''' </summary>
    Public Sub Add_740_148Row(ByVal row As _740_148Row)
      MyBase.Rows.Add(row)
    End Sub

    ''' <summary>
    ''' Enumerates Rows as DataRow objects. Because every row is a _740_148Row, a For Each loop over
    ''' the table can declare its loop variable with that type.
    ''' </summary>
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return MyBase.Rows.GetEnumerator
    End Function

    ''' <summary>
    ''' The DataTable machinery calls this whenever it creates a row. Overriding it is what makes
    ''' every row of this table a _740_148Row, and the casts in Item, New_740_148Row and FindByKey
    ''' rely on it.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New _740_148Row(builder)
    End Function

    ''' <summary>
    ''' Tells the base DataTable which row type to use when it allocates arrays of rows. It must
    ''' agree with the type that NewRowFromBuilder returns.
    ''' </summary>
    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_740_148Row)
    End Function

    ''' <summary>
    ''' Finds the one row whose KEYCAF equals the argument through the primary key index, and
    ''' returns Nothing when no row matches. Rows.Find needs a primary key: InitClass supplies it,
    ''' and on a table rebuilt from a schema it must come from that schema.
    ''' </summary>
    Public Function FindByKey(ByVal KEYCAF As String) As _740_148Row
      Return CType(MyBase.Rows.Find(New Object() {KEYCAF}), _740_148Row)
    End Function
  End Class

  ''' <summary>
  ''' Typed row. Each property reads or writes one cell through the cached columns of its owning
  ''' table. Conversion is left to GetFieldString, GetFieldShort or GetFieldInt, and the write to
  ''' SetField of DataRowBase. Seven Short setters and four Sesso setters check the value before
  ''' passing it on.
  ''' </summary>
  <DebuggerStepThrough()> Public Class _740_148Row
    Inherits Framework.Base.Serv_DefBase.DataRowBase
    ''' <summary>
    ''' The owning table, cached once at construction. Every property goes through it, so a row
    ''' stays bound to the table that created it.
    ''' </summary>
    Private dt740_148 As _740_148DataTable

    ''' <summary>
    ''' Only the DataTable machinery creates rows, through NewRowFromBuilder. The base constructor
    ''' has already attached Table from the builder, so the cast to the typed table holds.
    ''' </summary>
    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      dt740_148 = CType(Table, _740_148DataTable)
    End Sub

    ''' <summary>
    ''' Getters pass the raw cell value and the column name to a typed GetField helper. Setters pass
    ''' the current cell value, the new value and the column name to SetField. Setters like this one
    ''' have no value check and forward any string unchanged.
    ''' </summary>
    Public Property FLAG() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.FLAGColumn), dt740_148.FLAGColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.FLAGColumn), Value, dt740_148.FLAGColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' KEYCAF is the primary key, so any value stored here must differ from the KEYCAF of every
    ''' other row in the table.
    ''' </summary>
    Public Property KEYCAF() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.KEYCAFColumn), dt740_148.KEYCAFColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.KEYCAFColumn), Value, dt740_148.KEYCAFColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' DatVar is stored as text. Callers must supply it already formatted within its 6 characters;
    ''' no conversion happens here.
    ''' </summary>
    Public Property DatVar() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.DatVarColumn), dt740_148.DatVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.DatVarColumn), Value, dt740_148.DatVarColumn.ColumnName)
      End Set
    End Property

    Public Property OraVar() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.OraVarColumn), dt740_148.OraVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.OraVarColumn), Value, dt740_148.OraVarColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Read back as a Short through GetFieldShort. The setter below limits what can be written.
    ''' </summary>
    Public Property TipoSog() As Short
      Get
        Return Me.GetFieldShort(MyBase.Item(dt740_148.TipoSogColumn), dt740_148.TipoSogColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        ' The value is wrapped in bars and searched for in a bar-delimited list, so only whole
        ' entries match. 10 becomes |10| and is stored, while 1 becomes |1|, which the list does
        ' not contain, and is rejected, as is 0. A rejected value shows a message box and leaves
        ' the cell as it was, and the caller gets no exception.
        If "|10|11|12|13|".Contains("|" & Value.ToString & "|") = False Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoSog della tabella 740_148", Value.ToString))
        Else
          Me.SetField(MyBase.Item(dt740_148.TipoSogColumn), Value, dt740_148.TipoSogColumn.ColumnName)
        End If
      End Set
    End Property

    Public Property CodFisCaf() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.CodFisCafColumn), dt740_148.CodFisCafColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.CodFisCafColumn), Value, dt740_148.CodFisCafColumn.ColumnName)
      End Set
    End Property

    Public Property NomeCaf() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.NomeCafColumn), dt740_148.NomeCafColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.NomeCafColumn), Value, dt740_148.NomeCafColumn.ColumnName)
      End Set
    End Property

    Public Property NumAlbo() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.NumAlboColumn), dt740_148.NumAlboColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.NumAlboColumn), Value, dt740_148.NumAlboColumn.ColumnName)
      End Set
    End Property

    Public Property CodComCaf() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.CodComCafColumn), dt740_148.CodComCafColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.CodComCafColumn), Value, dt740_148.CodComCafColumn.ColumnName)
      End Set
    End Property

    Public Property FisDiv() As Short
      Get
        Return Me.GetFieldShort(MyBase.Item(dt740_148.FisDivColumn), dt740_148.FisDivColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        ' This list has no surrounding bars, so the check is a plain substring test on 0|1. For a
        ' Short, the only texts contained in it are 0 and 1, so 2 or -1 is rejected with a message
        ' box and the cell keeps its value.
        If "0|1".Contains(Value.ToString) = False Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna FisDiv della tabella 740_148", Value.ToString))
        Else
          Me.SetField(MyBase.Item(dt740_148.FisDivColumn), Value, dt740_148.FisDivColumn.ColumnName)
        End If
      End Set
    End Property

    Public Property Avviso() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.AvvisoColumn), dt740_148.AvvisoColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.AvvisoColumn), Value, dt740_148.AvvisoColumn.ColumnName)
      End Set
    End Property

    Public Property AvvisoAltre() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.AvvisoAltreColumn), dt740_148.AvvisoAltreColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.AvvisoAltreColumn), Value, dt740_148.AvvisoAltreColumn.ColumnName)
      End Set
    End Property

    Public Property CognomeFor() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.CognomeForColumn), dt740_148.CognomeForColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.CognomeForColumn), Value, dt740_148.CognomeForColumn.ColumnName)
      End Set
    End Property

    Public Property NomeFor() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.NomeForColumn), dt740_148.NomeForColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.NomeForColumn), Value, dt740_148.NomeForColumn.ColumnName)
      End Set
    End Property

    Public Property SessoFor() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.SessoForColumn), dt740_148.SessoForColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        ' An empty string passes the check and is stored, and so does Nothing, because VB string
        ' comparison treats it as empty. Otherwise only a single space, 0 or 1 is accepted, so M
        ' or 01 is rejected with a message box and the cell keeps its old value.
        If Value <> "" AndAlso Array.IndexOf(New String() {" ", "0", "1"}, Value) < 0 Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SessoFor della tabella 740_148", Value))
        Else
          Me.SetField(MyBase.Item(dt740_148.SessoForColumn), Value, dt740_148.SessoForColumn.ColumnName)
        End If
      End Set
    End Property

    Public Property DatNasFor() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.DatNasForColumn), dt740_148.DatNasForColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.DatNasForColumn), Value, dt740_148.DatNasForColumn.ColumnName)
      End Set
    End Property

    Public Property CodComFor() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.CodComForColumn), dt740_148.CodComForColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.CodComForColumn), Value, dt740_148.CodComForColumn.ColumnName)
      End Set
    End Property

    Public Property ComNasFor() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.ComNasForColumn), dt740_148.ComNasForColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.ComNasForColumn), Value, dt740_148.ComNasForColumn.ColumnName)
      End Set
    End Property

    Public Property ProNasFor() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.ProNasForColumn), dt740_148.ProNasForColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.ProNasForColumn), Value, dt740_148.ProNasForColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The NumIdSede, NumPrgSede and NumPrgSede2 accessors pass text through unchanged. Any zero
    ''' padding must be applied by the caller before the value is set.
    ''' </summary>
    Public Property NumIdSede() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.NumIdSedeColumn), dt740_148.NumIdSedeColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.NumIdSedeColumn), Value, dt740_148.NumIdSedeColumn.ColumnName)
      End Set
    End Property

    Public Property NumPrgSede() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.NumPrgSedeColumn), dt740_148.NumPrgSedeColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.NumPrgSedeColumn), Value, dt740_148.NumPrgSedeColumn.ColumnName)
      End Set
    End Property

    Public Property NumPrgSede2() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.NumPrgSede2Column), dt740_148.NumPrgSede2Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.NumPrgSede2Column), Value, dt740_148.NumPrgSede2Column.ColumnName)
      End Set
    End Property

    Public Property ComCaf() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.ComCafColumn), dt740_148.ComCafColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.ComCafColumn), Value, dt740_148.ComCafColumn.ColumnName)
      End Set
    End Property

    Public Property ProCaf() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.ProCafColumn), dt740_148.ProCafColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.ProCafColumn), Value, dt740_148.ProCafColumn.ColumnName)
      End Set
    End Property

    Public Property IndCaf() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.IndCafColumn), dt740_148.IndCafColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.IndCafColumn), Value, dt740_148.IndCafColumn.ColumnName)
      End Set
    End Property

    Public Property CapCaf() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.CapCafColumn), dt740_148.CapCafColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.CapCafColumn), Value, dt740_148.CapCafColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The telephone and fax prefix and number are separate columns in both address blocks, so a
    ''' caller that splits a full number must respect the 4-character and 10-character caps
    ''' independently.
    ''' </summary>
    Public Property PreTel() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.PreTelColumn), dt740_148.PreTelColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.PreTelColumn), Value, dt740_148.PreTelColumn.ColumnName)
      End Set
    End Property

    Public Property NumTel() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.NumTelColumn), dt740_148.NumTelColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.NumTelColumn), Value, dt740_148.NumTelColumn.ColumnName)
      End Set
    End Property

    Public Property PreFax() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.PreFaxColumn), dt740_148.PreFaxColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.PreFaxColumn), Value, dt740_148.PreFaxColumn.ColumnName)
      End Set
    End Property

    Public Property NumFax() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.NumFaxColumn), dt740_148.NumFaxColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.NumFaxColumn), Value, dt740_148.NumFaxColumn.ColumnName)
      End Set
    End Property

    Public Property CodComLeg() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.CodComLegColumn), dt740_148.CodComLegColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.CodComLegColumn), Value, dt740_148.CodComLegColumn.ColumnName)
      End Set
    End Property

    Public Property ComLeg() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.ComLegColumn), dt740_148.ComLegColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.ComLegColumn), Value, dt740_148.ComLegColumn.ColumnName)
      End Set
    End Property

    Public Property ProLeg() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.ProLegColumn), dt740_148.ProLegColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.ProLegColumn), Value, dt740_148.ProLegColumn.ColumnName)
      End Set
    End Property

    Public Property IndLeg() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.IndLegColumn), dt740_148.IndLegColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.IndLegColumn), Value, dt740_148.IndLegColumn.ColumnName)
      End Set
    End Property

    Public Property CapLeg() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.CapLegColumn), dt740_148.CapLegColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.CapLegColumn), Value, dt740_148.CapLegColumn.ColumnName)
      End Set
    End Property

    Public Property PreTelLeg() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.PreTelLegColumn), dt740_148.PreTelLegColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.PreTelLegColumn), Value, dt740_148.PreTelLegColumn.ColumnName)
      End Set
    End Property

    Public Property NumTelLeg() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.NumTelLegColumn), dt740_148.NumTelLegColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.NumTelLegColumn), Value, dt740_148.NumTelLegColumn.ColumnName)
      End Set
    End Property

    Public Property PreFaxLeg() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.PreFaxLegColumn), dt740_148.PreFaxLegColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.PreFaxLegColumn), Value, dt740_148.PreFaxLegColumn.ColumnName)
      End Set
    End Property

    Public Property NumFaxLeg() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.NumFaxLegColumn), dt740_148.NumFaxLegColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.NumFaxLegColumn), Value, dt740_148.NumFaxLegColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' From here the Dir group's accessors follow, all without value checks except SessoDir and
    ''' Firma.
    ''' </summary>
    Public Property CodFisDir() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.CodFisDirColumn), dt740_148.CodFisDirColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.CodFisDirColumn), Value, dt740_148.CodFisDirColumn.ColumnName)
      End Set
    End Property

    Public Property CognomeDir() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.CognomeDirColumn), dt740_148.CognomeDirColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.CognomeDirColumn), Value, dt740_148.CognomeDirColumn.ColumnName)
      End Set
    End Property

    Public Property NomeDir() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.NomeDirColumn), dt740_148.NomeDirColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.NomeDirColumn), Value, dt740_148.NomeDirColumn.ColumnName)
      End Set
    End Property

    Public Property SessoDir() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.SessoDirColumn), dt740_148.SessoDirColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        ' SessoDir, SessoAss and SessoTrib follow SessoFor's rule: empty or Nothing is stored, a
        ' space, 0 or 1 is stored, and anything else is reported and dropped.
        If Value <> "" AndAlso Array.IndexOf(New String() {" ", "0", "1"}, Value) < 0 Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SessoDir della tabella 740_148", Value))
        Else
          Me.SetField(MyBase.Item(dt740_148.SessoDirColumn), Value, dt740_148.SessoDirColumn.ColumnName)
        End If
      End Set
    End Property

    Public Property DatNasDir() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.DatNasDirColumn), dt740_148.DatNasDirColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.DatNasDirColumn), Value, dt740_148.DatNasDirColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' This accessor belongs to the Dir group despite having no Dir suffix; it reads and writes the
    ''' CodComNas column.
    ''' </summary>
    Public Property CodComNas() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.CodComNasColumn), dt740_148.CodComNasColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.CodComNasColumn), Value, dt740_148.CodComNasColumn.ColumnName)
      End Set
    End Property

    Public Property ComNasDir() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.ComNasDirColumn), dt740_148.ComNasDirColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.ComNasDirColumn), Value, dt740_148.ComNasDirColumn.ColumnName)
      End Set
    End Property

    Public Property ProNasDir() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.ProNasDirColumn), dt740_148.ProNasDirColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.ProNasDirColumn), Value, dt740_148.ProNasDirColumn.ColumnName)
      End Set
    End Property

    Public Property Titolo() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.TitoloColumn), dt740_148.TitoloColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.TitoloColumn), Value, dt740_148.TitoloColumn.ColumnName)
      End Set
    End Property

    Public Property Firma() As Short
      Get
        Return Me.GetFieldShort(MyBase.Item(dt740_148.FirmaColumn), dt740_148.FirmaColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        ' The Short's text is searched for in 0|1|2, so 0, 1 and 2 are stored while 3 or 12 is
        ' rejected with a message box.
        If "0|1|2".Contains(Value.ToString) = False Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Firma della tabella 740_148", Value.ToString))
        Else
          Me.SetField(MyBase.Item(dt740_148.FirmaColumn), Value, dt740_148.FirmaColumn.ColumnName)
        End If
      End Set
    End Property

    Public Property CodFisAss() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.CodFisAssColumn), dt740_148.CodFisAssColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.CodFisAssColumn), Value, dt740_148.CodFisAssColumn.ColumnName)
      End Set
    End Property

    Public Property CognomeAss() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.CognomeAssColumn), dt740_148.CognomeAssColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.CognomeAssColumn), Value, dt740_148.CognomeAssColumn.ColumnName)
      End Set
    End Property

    Public Property NomeAss() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.NomeAssColumn), dt740_148.NomeAssColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.NomeAssColumn), Value, dt740_148.NomeAssColumn.ColumnName)
      End Set
    End Property

    Public Property SessoAss() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.SessoAssColumn), dt740_148.SessoAssColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        If Value <> "" AndAlso Array.IndexOf(New String() {" ", "0", "1"}, Value) < 0 Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SessoAss della tabella 740_148", Value))
        Else
          Me.SetField(MyBase.Item(dt740_148.SessoAssColumn), Value, dt740_148.SessoAssColumn.ColumnName)
        End If
      End Set
    End Property

    Public Property DatNasAss() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.DatNasAssColumn), dt740_148.DatNasAssColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.DatNasAssColumn), Value, dt740_148.DatNasAssColumn.ColumnName)
      End Set
    End Property

    Public Property CodComAss() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.CodComAssColumn), dt740_148.CodComAssColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.CodComAssColumn), Value, dt740_148.CodComAssColumn.ColumnName)
      End Set
    End Property

    Public Property ComNasAss() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.ComNasAssColumn), dt740_148.ComNasAssColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.ComNasAssColumn), Value, dt740_148.ComNasAssColumn.ColumnName)
      End Set
    End Property

    Public Property ProNasAss() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.ProNasAssColumn), dt740_148.ProNasAssColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.ProNasAssColumn), Value, dt740_148.ProNasAssColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' DatConsegna has no value check. Any string up to the column's 8-character cap is forwarded
    ''' to SetField.
    ''' </summary>
    Public Property DatConsegna() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.DatConsegnaColumn), dt740_148.DatConsegnaColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.DatConsegnaColumn), Value, dt740_148.DatConsegnaColumn.ColumnName)
      End Set
    End Property

    Public Property TitoloAltroInt() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.TitoloAltroIntColumn), dt740_148.TitoloAltroIntColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.TitoloAltroIntColumn), Value, dt740_148.TitoloAltroIntColumn.ColumnName)
      End Set
    End Property

    Public Property FirmaAltroInt() As Short
      Get
        Return Me.GetFieldShort(MyBase.Item(dt740_148.FirmaAltroIntColumn), dt740_148.FirmaAltroIntColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        ' FirmaAltroInt, FirmaTrib, TipoSogVisto and OpzStaImpTel all use the same 0|1 substring
        ' test, so only 0 and 1 are stored. Any other number, such as 2, triggers the message box
        ' and leaves the cell untouched.
        If "0|1".Contains(Value.ToString) = False Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna FirmaAltroInt della tabella 740_148", Value.ToString))
        Else
          Me.SetField(MyBase.Item(dt740_148.FirmaAltroIntColumn), Value, dt740_148.FirmaAltroIntColumn.ColumnName)
        End If
      End Set
    End Property

    Public Property CodFisTrib() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.CodFisTribColumn), dt740_148.CodFisTribColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.CodFisTribColumn), Value, dt740_148.CodFisTribColumn.ColumnName)
      End Set
    End Property

    Public Property CognomeTrib() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.CognomeTribColumn), dt740_148.CognomeTribColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.CognomeTribColumn), Value, dt740_148.CognomeTribColumn.ColumnName)
      End Set
    End Property

    Public Property NomeTrib() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.NomeTribColumn), dt740_148.NomeTribColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.NomeTribColumn), Value, dt740_148.NomeTribColumn.ColumnName)
      End Set
    End Property

    Public Property SessoTrib() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.SessoTribColumn), dt740_148.SessoTribColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        If Value <> "" AndAlso Array.IndexOf(New String() {" ", "0", "1"}, Value) < 0 Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SessoTrib della tabella 740_148", Value))
        Else
          Me.SetField(MyBase.Item(dt740_148.SessoTribColumn), Value, dt740_148.SessoTribColumn.ColumnName)
        End If
      End Set
    End Property

    Public Property DatNasTrib() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.DatNasTribColumn), dt740_148.DatNasTribColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.DatNasTribColumn), Value, dt740_148.DatNasTribColumn.ColumnName)
      End Set
    End Property

    Public Property CodComNasTrib() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.CodComNasTribColumn), dt740_148.CodComNasTribColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.CodComNasTribColumn), Value, dt740_148.CodComNasTribColumn.ColumnName)
      End Set
    End Property

    Public Property ComNasTrib() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.ComNasTribColumn), dt740_148.ComNasTribColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.ComNasTribColumn), Value, dt740_148.ComNasTribColumn.ColumnName)
      End Set
    End Property

    Public Property ProNasTrib() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.ProNasTribColumn), dt740_148.ProNasTribColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.ProNasTribColumn), Value, dt740_148.ProNasTribColumn.ColumnName)
      End Set
    End Property

    Public Property TitoloTrib() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.TitoloTribColumn), dt740_148.TitoloTribColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.TitoloTribColumn), Value, dt740_148.TitoloTribColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Read through GetFieldShort like the other Firma columns. Its setter accepts a narrower list
    ''' than Firma's.
    ''' </summary>
    Public Property FirmaTrib() As Short
      Get
        Return Me.GetFieldShort(MyBase.Item(dt740_148.FirmaTribColumn), dt740_148.FirmaTribColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        If "0|1".Contains(Value.ToString) = False Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna FirmaTrib della tabella 740_148", Value.ToString))
        Else
          Me.SetField(MyBase.Item(dt740_148.FirmaTribColumn), Value, dt740_148.FirmaTribColumn.ColumnName)
        End If
      End Set
    End Property

    ''' <summary>
    ''' TipoSogVisto is checked with the 0|1 test, unlike TipoSog, whose list is 10 to 13. The two
    ''' columns do not share accepted values.
    ''' </summary>
    Public Property TipoSogVisto() As Short
      Get
        Return Me.GetFieldShort(MyBase.Item(dt740_148.TipoSogVistoColumn), dt740_148.TipoSogVistoColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        If "0|1".Contains(Value.ToString) = False Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoSogVisto della tabella 740_148", Value.ToString))
        Else
          Me.SetField(MyBase.Item(dt740_148.TipoSogVistoColumn), Value, dt740_148.TipoSogVistoColumn.ColumnName)
        End If
      End Set
    End Property

    Public Property CofFisVisto() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.CofFisVistoColumn), dt740_148.CofFisVistoColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.CofFisVistoColumn), Value, dt740_148.CofFisVistoColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The CodAna accessors, from CodAnaInt to CodAnaCertTrib, forward any string and rely only on
    ''' the 12-character column cap.
    ''' </summary>
    Public Property CodAnaInt() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.CodAnaIntColumn), dt740_148.CodAnaIntColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.CodAnaIntColumn), Value, dt740_148.CodAnaIntColumn.ColumnName)
      End Set
    End Property

    Public Property NoGestAnag() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.NoGestAnagColumn), dt740_148.NoGestAnagColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.NoGestAnagColumn), Value, dt740_148.NoGestAnagColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The DatVarInt/OraVarInt and DatVarCaf/OraVarCaf pairs are independent text columns. Setting
    ''' one pair does not touch the other, or DatVar and OraVar.
    ''' </summary>
    Public Property DatVarInt() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.DatVarIntColumn), dt740_148.DatVarIntColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.DatVarIntColumn), Value, dt740_148.DatVarIntColumn.ColumnName)
      End Set
    End Property

    Public Property OraVarInt() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.OraVarIntColumn), dt740_148.OraVarIntColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.OraVarIntColumn), Value, dt740_148.OraVarIntColumn.ColumnName)
      End Set
    End Property

    Public Property AnagVar() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.AnagVarColumn), dt740_148.AnagVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.AnagVarColumn), Value, dt740_148.AnagVarColumn.ColumnName)
      End Set
    End Property

    Public Property DatVarCaf() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.DatVarCafColumn), dt740_148.DatVarCafColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.DatVarCafColumn), Value, dt740_148.DatVarCafColumn.ColumnName)
      End Set
    End Property

    Public Property OraVarCaf() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.OraVarCafColumn), dt740_148.OraVarCafColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.OraVarCafColumn), Value, dt740_148.OraVarCafColumn.ColumnName)
      End Set
    End Property

    Public Property CodAnaCaf() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.CodAnaCafColumn), dt740_148.CodAnaCafColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.CodAnaCafColumn), Value, dt740_148.CodAnaCafColumn.ColumnName)
      End Set
    End Property

    Public Property CodAnaConfor() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.CodAnaConforColumn), dt740_148.CodAnaConforColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.CodAnaConforColumn), Value, dt740_148.CodAnaConforColumn.ColumnName)
      End Set
    End Property

    Public Property CodAnaCertTrib() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.CodAnaCertTribColumn), dt740_148.CodAnaCertTribColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.CodAnaCertTribColumn), Value, dt740_148.CodAnaCertTribColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Last validated setter in the row. Like the other 0|1 columns, a rejected value produces only
    ''' a message box.
    ''' </summary>
    Public Property OpzStaImpTel() As Short
      Get
        Return Me.GetFieldShort(MyBase.Item(dt740_148.OpzStaImpTelColumn), dt740_148.OpzStaImpTelColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        If "0|1".Contains(Value.ToString) = False Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna OpzStaImpTel della tabella 740_148", Value.ToString))
        Else
          Me.SetField(MyBase.Item(dt740_148.OpzStaImpTelColumn), Value, dt740_148.OpzStaImpTelColumn.ColumnName)
        End If
      End Set
    End Property

    Public Property RagSocxZoom() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.RagSocxZoomColumn), dt740_148.RagSocxZoomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.RagSocxZoomColumn), Value, dt740_148.RagSocxZoomColumn.ColumnName)
      End Set
    End Property

    Public Property AssResp() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.AssRespColumn), dt740_148.AssRespColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.AssRespColumn), Value, dt740_148.AssRespColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Ind_E_Mail is the longest string column at 60 characters, and no format check is made on it
    ''' here.
    ''' </summary>
    Public Property Ind_E_Mail() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.Ind_E_MailColumn), dt740_148.Ind_E_MailColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.Ind_E_MailColumn), Value, dt740_148.Ind_E_MailColumn.ColumnName)
      End Set
    End Property

    Public Property NumTelCel() As String
      Get
        Return Me.GetFieldString(MyBase.Item(dt740_148.NumTelCelColumn), dt740_148.NumTelCelColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(MyBase.Item(dt740_148.NumTelCelColumn), Value, dt740_148.NumTelCelColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The only property that reads through GetFieldInt, matching the Integer type of the
    ''' auto-increment column.
    ''' </summary>
    Public Property Sys_Identity() As Integer
      Get
        Return GetFieldInt(MyBase.Item(dt740_148.Sys_IdentityColumn), dt740_148.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        ' A value written here replaces the number generated by auto-increment. The column's
        ' AllowDBNull False still applies to the row.
        Me.SetField(MyBase.Item(dt740_148.Sys_IdentityColumn), Value, dt740_148.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

  End Class
End Class
