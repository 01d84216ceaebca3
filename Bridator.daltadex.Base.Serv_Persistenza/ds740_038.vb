' Defines a serializable DataSet holding one table named "740_038", with strongly typed columns
' and a typed row class whose properties read and write those columns through base-class helpers.
' A new dataset builds its table and columns in code. A deserialized one rebuilds them from the
' stored XML schema and then rebinds its column fields by name, so InitVars must run whenever the
' table comes from anywhere other than InitClass. A five-column primary key backs FindByKey and
' rejects duplicate keys while constraints are enforced. Several row setters store only values
' from a fixed list and show a message box for anything else.
Imports Bridator.Framework.Base.Serv_DefBase


''' <summary>
''' The dataset owns exactly one table, reached through the _740_038 property or by name. Each
''' nested class keeps its own cached references, which Clone and the deserialization path refresh.
''' </summary>
<Serializable(), DebuggerStepThrough()> Public Class ds740_038
  Inherits DataSetBase

  ''' <summary>
  ''' Cached reference to the table found under the name "740_038". It is set by InitClass or by
  ''' InitVars, and it stays Nothing if a deserialized schema had no such table.
  ''' </summary>
  Private dt740_038 As _740_038DataTable

#Region " COSTRUZIONE DELLA CLASSE "

  ''' <summary>
  ''' A fresh instance gets its table and all columns from InitClass, so it is usable immediately
  ''' without any schema.
  ''' </summary>
  Public Sub New()
    InitClass()
  End Sub

  ''' <summary>
  ''' Deserialization constructor. It rebuilds the structure from the schema text stored under
  ''' "XmlSchema" and then lets the framework load the serialized rows into that structure.
  ''' </summary>
  Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
    Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
    ' When schema text is present, the table is rebuilt from it. Otherwise the code falls back to
    ' the same in-code construction as the public constructor.
    If Not (strSchema Is Nothing) Then
      Dim ds As New DataSet()
      ' The schema is parsed into a throwaway DataSet so its table definitions can be inspected
      ' before anything is added to this instance.
      ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
      ' The custom table is added before the merge. That way Merge fills this instance rather than
      ' creating a plain DataTable under the same name, which InitVars could not cast to the
      ' custom type. The custom table's constructor copies only the name; its columns arrive with
      ' the merge.
      If Not (ds.Tables("740_038") Is Nothing) Then Tables.Add(New _740_038DataTable(ds.Tables("740_038")))
      DataSetName = ds.DataSetName
      EnforceConstraints = ds.EnforceConstraints
      ' MissingSchemaAction.Add copies every column and constraint from the parsed schema into the
      ' tables added above. The value False keeps changes from being preserved, which is
      ' irrelevant here because the parsed dataset holds structure only.
      Merge(ds, False, System.Data.MissingSchemaAction.Add)
      ' Runs after the merge so that the column fields are looked up against the columns the merge
      ' just created.
      InitVars()
    Else
      ' No schema was stored, so the table is built in code exactly as for a new instance.
      InitClass()
    End If
    ' Reads the serialized row data into the structure prepared above. It must come last because
    ' the tables and columns have to exist first.
    GetSerializationData(info, context)
  End Sub

  ''' <summary>
  ''' Rebinds the cached table field, and through it the table's column fields, by name. It is
  ''' needed after Clone and after building from a schema, because in those cases the fields were
  ''' never assigned by InitClass.
  ''' </summary>
  Friend Sub InitVars()
    ' CType returns Nothing when no table has this name. It would throw if a table with this name
    ' existed but was a plain DataTable, which is why the constructor adds the custom table before
    ' merging.
    dt740_038 = CType(Tables("740_038"), _740_038DataTable)
    ' The null check covers a schema without this table; the table field is then left Nothing and
    ' the column lookup is skipped.
    If Not (dt740_038 Is Nothing) Then dt740_038.InitVars()
  End Sub

  ''' <summary>
  ''' Builds the structure in code. It sets the dataset name and constraint enforcement, creates the
  ''' table (whose own constructor creates every column and the key), and registers it.
  ''' </summary>
  Private Sub InitClass()
    DataSetName = "ds740_038"
    ' With enforcement on, the unique constraint defined in the table's InitClass is checked on
    ' each add or change. A duplicate five-part key raises an exception instead of being stored.
    EnforceConstraints = True
    dt740_038 = New _740_038DataTable
    ' The field is assigned before the add, so the _740_038 property is valid as soon as
    ' construction ends.
    Tables.Add(dt740_038)
  End Sub

  ''' <summary>
  ''' Returning False tells property-based serializers, such as the designer, not to persist the
  ''' Tables collection. The table is rebuilt by InitClass or from the schema instead.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function 'ShouldSerializeTables

  ''' <summary>
  ''' Returning False does the same for relations; this dataset defines none in code.
  ''' </summary>
  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function 'ShouldSerializeRelations

  ''' <summary>
  ''' Linear search over the dataset's tables that returns the first one whose runtime type is
  ''' exactly objtype. For example, GetType(_740_038DataTable) finds the table, while
  ''' GetType(DataTable) returns Nothing because a derived type is not an exact match.
  ''' </summary>
  Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
    Dim dt As System.Data.DataTable
    For Each dt In Tables
      ' Object.Equals on the two Type objects compares exact types, so base classes and interfaces
      ' never match.
      If Object.Equals(dt.GetType, objtype) Then
        Return dt
      End If
    Next
    ' No table matched, including the case where the dataset has no tables.
    Return Nothing
  End Function

#End Region

  ''' <summary>
  ''' Returns the cached field rather than searching Tables. It is only as current as the last
  ''' InitClass or InitVars call.
  ''' </summary>
  Public ReadOnly Property _740_038() As _740_038DataTable
    Get
      Return dt740_038
    End Get
  End Property

  ''' <summary>
  ''' MyBase.Clone copies structure without rows. InitVars then binds the clone's table field to the
  ''' clone's own table, so the property on the copy reads its own table and not the one cached on
  ''' the source.
  ''' </summary>
  Public Overrides Function Clone() As DataSet
    Dim cln As ds740_038 = CType(MyBase.Clone, ds740_038)
    cln.InitVars()
    Return cln
  End Function

  ''' <summary>
  ''' Table class carrying the column definitions, the column accessors, typed row creation and key
  ''' lookup. It implements IEnumerable by enumerating its rows.
  ''' </summary>
  <DebuggerStepThrough()> Public Class _740_038DataTable
    Inherits DataTableBase
    Implements System.Collections.IEnumerable

    ''' <summary>
    ''' Each column field is cached here so row properties avoid name lookups. InitClass and
    ''' InitVars must assign every one of them, or the matching row property fails.
    ''' </summary>
    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn

    ''' <summary>
    ''' The columns from here down, together with those above, appear in the same order in the field
    ''' list, InitVars, InitClass and the accessor properties. A new column needs an entry in all
    ''' four places, plus a row property.
    ''' </summary>
    Private dcChiavePadreDic As DataColumn
    Private dcChiavePadreCustom As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcIdImmobile As DataColumn
    Private dcIdFabbricato As DataColumn
    Private dcIdIntervento As DataColumn
    Private dcProvenienza As DataColumn
    Private dcCalcolo As DataColumn
    Private dcAnno As DataColumn
    Private dcPeriodo As DataColumn
    Private dcSpese As DataColumn
    Private dcSpeseAli As DataColumn
    Private dcCalcSpese As DataColumn
    Private dcSpeseBis As DataColumn
    Private dcImpTot As DataColumn
    Private dcCodFis As DataColumn
    Private dcTipo As DataColumn
    Private dcCasiPar As DataColumn
    Private dcRate10 As DataColumn
    Private dcImpRate As DataColumn
    Private dcCopyTipo As DataColumn
    Private dcDettMov As DataColumn
    Private dcNumImm As DataColumn
    Private dcCondominio As DataColumn
    Private dcCodCom As DataColumn
    Private dcFlagLoc As DataColumn
    Private dcComune As DataColumn
    Private dcTerUrb As DataColumn
    Private dcUrbCom As DataColumn
    Private dcFoglio As DataColumn
    Private dcPartC1 As DataColumn
    Private dcPartC2 As DataColumn
    Private dcSubAlt As DataColumn
    Private dcAltri_Condominio As DataColumn
    Private dcConData As DataColumn
    Private dcConSerie As DataColumn
    Private dcConNum As DataColumn
    Private dcConSottoNum As DataColumn
    Private dcConCodComUffReg As DataColumn
    Private dcConDesUff As DataColumn
    Private dcAccCodId As DataColumn
    Private dcAccData As DataColumn
    Private dcAccNum As DataColumn
    Private dcAccCodPro As DataColumn
    Private dcAccDesPro As DataColumn
    Private dcNoNumImm As DataColumn
    Private dcProCodFis As DataColumn
    Private dcProStato As DataColumn
    Private dcDataVendita As DataColumn
    Private dcMaggSisma As DataColumn
    Private dcBar110 As DataColumn
    Private dcQuoteTras As DataColumn
    Private dcOpzione As DataColumn
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn

    ''' <summary>
    ''' Constructor for tables built in code: it passes the table name to the base, creates the
    ''' columns and key through InitClass, then sets the base-class values.
    ''' </summary>
    Friend Sub New()
      MyBase.New("740_038")
      InitClass()
      ' The same five base-class values are set in both constructors. A change to one constructor
      ' must be repeated in the other, or tables built from a schema will differ from tables built
      ' in code.
      NomeDatabase = "TELROTRO-2025"
      YearForDbUnico = "2025"
      Schema = ""
      OrdineAggiornamento = 0
      ProgramNs = "daltadex"
    End Sub

    ''' <summary>
    ''' Constructor used on the schema path. Only the source table's name is taken, and no columns
    ''' are created here, because the dataset's merge supplies them and InitVars binds them
    ''' afterwards.
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
      MyBase.New(table.TableName)
      NomeDatabase = "TELROTRO-2025"
      YearForDbUnico = "2025"
      Schema = ""
      OrdineAggiornamento = 0
      ProgramNs = "daltadex"
    End Sub

    ''' <summary>
    ''' Looks up every column by name in the current Columns collection. A name absent from a merged
    ''' schema leaves its field Nothing, and the matching row property then fails when used.
    ''' </summary>
    Friend Sub InitVars()
      ' Names here must match the names given in InitClass exactly. The lookup is by string, so a
      ' renamed column silently yields Nothing.
      dcFLAG = MyBase.Columns("FLAG")
      dcDatVar = MyBase.Columns("DatVar")
      dcOraVar = MyBase.Columns("OraVar")
      dcFlagEdit = MyBase.Columns("FlagEdit")

      dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
      dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
      dcChiaveCustom = MyBase.Columns("ChiaveCustom")
      dcIdImmobile = MyBase.Columns("IdImmobile")
      dcIdFabbricato = MyBase.Columns("IdFabbricato")
      dcIdIntervento = MyBase.Columns("IdIntervento")
      dcProvenienza = MyBase.Columns("Provenienza")
      dcCalcolo = MyBase.Columns("Calcolo")
      dcAnno = MyBase.Columns("Anno")
      dcPeriodo = MyBase.Columns("Periodo")
      dcSpese = MyBase.Columns("Spese")
      dcSpeseAli = MyBase.Columns("SpeseAli")
      dcCalcSpese = MyBase.Columns("CalcSpese")
      dcSpeseBis = MyBase.Columns("SpeseBis")
      dcImpTot = MyBase.Columns("ImpTot")
      dcCodFis = MyBase.Columns("CodFis")
      dcTipo = MyBase.Columns("Tipo")
      dcCasiPar = MyBase.Columns("CasiPar")
      dcRate10 = MyBase.Columns("Rate10")
      dcImpRate = MyBase.Columns("ImpRate")
      dcCopyTipo = MyBase.Columns("CopyTipo")
      dcDettMov = MyBase.Columns("DettMov")
      dcNumImm = MyBase.Columns("NumImm")
      dcCondominio = MyBase.Columns("Condominio")
      dcCodCom = MyBase.Columns("CodCom")
      dcFlagLoc = MyBase.Columns("FlagLoc")
      dcComune = MyBase.Columns("Comune")
      dcTerUrb = MyBase.Columns("TerUrb")
      dcUrbCom = MyBase.Columns("UrbCom")
      dcFoglio = MyBase.Columns("Foglio")
      dcPartC1 = MyBase.Columns("PartC1")
      dcPartC2 = MyBase.Columns("PartC2")
      dcSubAlt = MyBase.Columns("SubAlt")
      dcAltri_Condominio = MyBase.Columns("Altri_Condominio")
      dcConData = MyBase.Columns("ConData")
      dcConSerie = MyBase.Columns("ConSerie")
      dcConNum = MyBase.Columns("ConNum")
      dcConSottoNum = MyBase.Columns("ConSottoNum")
      dcConCodComUffReg = MyBase.Columns("ConCodComUffReg")
      dcConDesUff = MyBase.Columns("ConDesUff")
      dcAccCodId = MyBase.Columns("AccCodId")
      dcAccData = MyBase.Columns("AccData")
      dcAccNum = MyBase.Columns("AccNum")
      dcAccCodPro = MyBase.Columns("AccCodPro")
      dcAccDesPro = MyBase.Columns("AccDesPro")
      dcNoNumImm = MyBase.Columns("NoNumImm")
      dcProCodFis = MyBase.Columns("ProCodFis")
      dcProStato = MyBase.Columns("ProStato")
      dcDataVendita = MyBase.Columns("DataVendita")
      dcMaggSisma = MyBase.Columns("MaggSisma")
      dcBar110 = MyBase.Columns("Bar110")
      dcQuoteTras = MyBase.Columns("QuoteTras")
      dcOpzione = MyBase.Columns("Opzione")
      dcSys_NumArc = MyBase.Columns("Sys_NumArc")
      dcSys_Identity = MyBase.Columns("Sys_Identity")
      dcSys_NumDic = MyBase.Columns("Sys_NumDic")
    End Sub

    ''' <summary>
    ''' Creates every column with its .NET type and maximum length, marks some with a "PK" extended
    ''' property, and ends with the unique constraint that becomes the primary key. Column order
    ''' here sets the column ordinal order.
    ''' </summary>
    Private Sub InitClass()
      ' String columns get MaxLength, and the DataTable rejects a longer string when it is stored.
      ' For example, a two-character value in this one-character column raises an exception.
      dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcFLAG.MaxLength = 1
      MyBase.Columns.Add(dcFLAG)

      dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcDatVar.MaxLength = 6
      MyBase.Columns.Add(dcDatVar)

      dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcOraVar.MaxLength = 4
      MyBase.Columns.Add(dcOraVar)

      dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcFlagEdit.MaxLength = 1
      MyBase.Columns.Add(dcFlagEdit)

      dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiavePadreDic.MaxLength = 4
      ' "PK" is only metadata in ExtendedProperties; the DataTable does not enforce it. Of the
      ' eight columns marked this way, only the first three are also in the real key defined at
      ' the end of InitClass.
      dcChiavePadreDic.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiavePadreDic)

      dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiavePadreCustom.MaxLength = 3
      dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiavePadreCustom)

      dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiaveCustom.MaxLength = 3
      dcChiaveCustom.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiaveCustom)

      ' An Int64 column has no MaxLength. Its "PK" mark is likewise metadata only and not part of
      ' the enforced key.
      dcIdImmobile = New DataColumn("IdImmobile", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      dcIdImmobile.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcIdImmobile)

      dcIdFabbricato = New DataColumn("IdFabbricato", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcIdFabbricato.MaxLength = 68
      dcIdFabbricato.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcIdFabbricato)

      dcIdIntervento = New DataColumn("IdIntervento", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcIdIntervento.MaxLength = 4
      dcIdIntervento.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcIdIntervento)

      dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcProvenienza)

      dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcCalcolo)

      dcAnno = New DataColumn("Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcAnno.MaxLength = 4
      dcAnno.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcAnno)

      dcPeriodo = New DataColumn("Periodo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcPeriodo)

      ' Decimal columns hold exact amounts. Spese and SpeseAli are the only Decimal columns; the
      ' other amount-like columns below are Int64.
      dcSpese = New DataColumn("Spese", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcSpese)

      dcSpeseAli = New DataColumn("SpeseAli", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcSpeseAli)

      dcCalcSpese = New DataColumn("CalcSpese", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcCalcSpese)

      ' Int64 column. Its row property offers both a plain getter and an overload that passes a
      ' flag to the base helper.
      dcSpeseBis = New DataColumn("SpeseBis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcSpeseBis)

      dcImpTot = New DataColumn("ImpTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcImpTot)

      ' Sixteen characters is the longest value this column accepts. The other code-like string
      ' columns have their own limits, set the same way.
      dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCodFis.MaxLength = 16
      MyBase.Columns.Add(dcCodFis)

      dcTipo = New DataColumn("Tipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTipo)

      dcCasiPar = New DataColumn("CasiPar", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcCasiPar)

      dcRate10 = New DataColumn("Rate10", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcRate10)

      dcImpRate = New DataColumn("ImpRate", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcImpRate)

      dcCopyTipo = New DataColumn("CopyTipo", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCopyTipo.MaxLength = 1
      MyBase.Columns.Add(dcCopyTipo)

      dcDettMov = New DataColumn("DettMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcDettMov.MaxLength = 4
      MyBase.Columns.Add(dcDettMov)

      dcNumImm = New DataColumn("NumImm", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcNumImm)

      dcCondominio = New DataColumn("Condominio", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCondominio.MaxLength = 1
      MyBase.Columns.Add(dcCondominio)

      dcCodCom = New DataColumn("CodCom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCodCom.MaxLength = 4
      MyBase.Columns.Add(dcCodCom)

      dcFlagLoc = New DataColumn("FlagLoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcFlagLoc.MaxLength = 1
      MyBase.Columns.Add(dcFlagLoc)

      dcComune = New DataColumn("Comune", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcComune.MaxLength = 35
      MyBase.Columns.Add(dcComune)

      dcTerUrb = New DataColumn("TerUrb", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTerUrb)

      dcUrbCom = New DataColumn("UrbCom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcUrbCom.MaxLength = 3
      MyBase.Columns.Add(dcUrbCom)

      dcFoglio = New DataColumn("Foglio", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcFoglio.MaxLength = 5
      MyBase.Columns.Add(dcFoglio)

      dcPartC1 = New DataColumn("PartC1", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcPartC1.MaxLength = 5
      MyBase.Columns.Add(dcPartC1)

      dcPartC2 = New DataColumn("PartC2", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcPartC2.MaxLength = 4
      MyBase.Columns.Add(dcPartC2)

      dcSubAlt = New DataColumn("SubAlt", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcSubAlt.MaxLength = 4
      MyBase.Columns.Add(dcSubAlt)

      dcAltri_Condominio = New DataColumn("Altri_Condominio", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcAltri_Condominio.MaxLength = 1
      MyBase.Columns.Add(dcAltri_Condominio)

      dcConData = New DataColumn("ConData", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcConData.MaxLength = 8
      MyBase.Columns.Add(dcConData)

      dcConSerie = New DataColumn("ConSerie", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcConSerie)

      dcConNum = New DataColumn("ConNum", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcConNum.MaxLength = 6
      MyBase.Columns.Add(dcConNum)

      dcConSottoNum = New DataColumn("ConSottoNum", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcConSottoNum.MaxLength = 3
      MyBase.Columns.Add(dcConSottoNum)

      dcConCodComUffReg = New DataColumn("ConCodComUffReg", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcConCodComUffReg.MaxLength = 4
      MyBase.Columns.Add(dcConCodComUffReg)

      dcConDesUff = New DataColumn("ConDesUff", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcConDesUff.MaxLength = 28
      MyBase.Columns.Add(dcConDesUff)

      dcAccCodId = New DataColumn("AccCodId", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcAccCodId.MaxLength = 17
      dcAccCodId.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcAccCodId)

      dcAccData = New DataColumn("AccData", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcAccData.MaxLength = 8
      MyBase.Columns.Add(dcAccData)

      dcAccNum = New DataColumn("AccNum", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcAccNum.MaxLength = 9
      MyBase.Columns.Add(dcAccNum)

      dcAccCodPro = New DataColumn("AccCodPro", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcAccCodPro.MaxLength = 2
      MyBase.Columns.Add(dcAccCodPro)

      dcAccDesPro = New DataColumn("AccDesPro", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcAccDesPro.MaxLength = 28
      MyBase.Columns.Add(dcAccDesPro)

      dcNoNumImm = New DataColumn("NoNumImm", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcNoNumImm.MaxLength = 1
      MyBase.Columns.Add(dcNoNumImm)

      dcProCodFis = New DataColumn("ProCodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcProCodFis.MaxLength = 11
      MyBase.Columns.Add(dcProCodFis)

      dcProStato = New DataColumn("ProStato", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcProStato)

      dcDataVendita = New DataColumn("DataVendita", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcDataVendita.MaxLength = 8
      MyBase.Columns.Add(dcDataVendita)

      dcMaggSisma = New DataColumn("MaggSisma", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcMaggSisma.MaxLength = 1
      MyBase.Columns.Add(dcMaggSisma)

      dcBar110 = New DataColumn("Bar110", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcBar110)

      dcQuoteTras = New DataColumn("QuoteTras", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcQuoteTras.MaxLength = 1
      MyBase.Columns.Add(dcQuoteTras)

      dcOpzione = New DataColumn("Opzione", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcOpzione.MaxLength = 1
      MyBase.Columns.Add(dcOpzione)

      dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcSys_NumArc.MaxLength = 3
      MyBase.Columns.Add(dcSys_NumArc)

      ' Sys_Identity cannot be null and is numbered automatically. It starts at 1 and steps by 1,
      ' so on a new empty table the first row created gets 1, the next 2, and so on.
      dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      dcSys_Identity.AllowDBNull = False
      ' Values are assigned when a row is created through NewRow, so callers usually leave this
      ' column alone. Setting it by hand can collide with a later automatic value and break the
      ' unique key.
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1
      MyBase.Columns.Add(dcSys_Identity)

      ' Sys_NumDic cannot be null and has no default or auto-increment. Every row must have it set
      ' before Rows.Add, or the add fails.
      dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      dcSys_NumDic.AllowDBNull = False
      MyBase.Columns.Add(dcSys_NumDic)

      ' The last argument True makes these five columns the table's primary key, in this order. A
      ' primary key also forbids nulls in each column, so the three parent-key columns and
      ' Sys_NumArc must be set before a row is added. FindByKey relies on this exact column order.
      MyBase.Constraints.Add(New UniqueConstraint("Uqc740_038", New System.Data.DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
    End Sub

    ''' <summary>
    ''' Each accessor below returns its cached column field. Row properties use these both to index
    ''' the cell and to supply the column name.
    ''' </summary>
    Public ReadOnly Property FLAGColumn() As DataColumn
      Get
        Return dcFLAG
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

    Public ReadOnly Property FlagEditColumn() As DataColumn
      Get
        Return dcFlagEdit
      End Get
    End Property

    Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
      Get
        Return dcChiavePadreDic
      End Get
    End Property

    Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
      Get
        Return dcChiavePadreCustom
      End Get
    End Property

    Public ReadOnly Property ChiaveCustomColumn() As DataColumn
      Get
        Return dcChiaveCustom
      End Get
    End Property

    Public ReadOnly Property IdImmobileColumn() As DataColumn
      Get
        Return dcIdImmobile
      End Get
    End Property

    Public ReadOnly Property IdFabbricatoColumn() As DataColumn
      Get
        Return dcIdFabbricato
      End Get
    End Property

    Public ReadOnly Property IdInterventoColumn() As DataColumn
      Get
        Return dcIdIntervento
      End Get
    End Property

    Public ReadOnly Property ProvenienzaColumn() As DataColumn
      Get
        Return dcProvenienza
      End Get
    End Property

    Public ReadOnly Property CalcoloColumn() As DataColumn
      Get
        Return dcCalcolo
      End Get
    End Property

    Public ReadOnly Property AnnoColumn() As DataColumn
      Get
        Return dcAnno
      End Get
    End Property

    Public ReadOnly Property PeriodoColumn() As DataColumn
      Get
        Return dcPeriodo
      End Get
    End Property

    Public ReadOnly Property SpeseColumn() As DataColumn
      Get
        Return dcSpese
      End Get
    End Property

    Public ReadOnly Property SpeseAliColumn() As DataColumn
      Get
        Return dcSpeseAli
      End Get
    End Property

    Public ReadOnly Property CalcSpeseColumn() As DataColumn
      Get
        Return dcCalcSpese
      End Get
    End Property

    Public ReadOnly Property SpeseBisColumn() As DataColumn
      Get
        Return dcSpeseBis
      End Get
    End Property

    Public ReadOnly Property ImpTotColumn() As DataColumn
      Get
        Return dcImpTot
      End Get
    End Property

    Public ReadOnly Property CodFisColumn() As DataColumn
      Get
        Return dcCodFis
      End Get
    End Property

    Public ReadOnly Property TipoColumn() As DataColumn
      Get
        Return dcTipo
      End Get
    End Property

    Public ReadOnly Property CasiParColumn() As DataColumn
      Get
        Return dcCasiPar
      End Get
    End Property

    Public ReadOnly Property Rate10Column() As DataColumn
      Get
        Return dcRate10
      End Get
    End Property

    Public ReadOnly Property ImpRateColumn() As DataColumn
      Get
        Return dcImpRate
      End Get
    End Property

    Public ReadOnly Property CopyTipoColumn() As DataColumn
      Get
        Return dcCopyTipo
      End Get
    End Property

    Public ReadOnly Property DettMovColumn() As DataColumn
      Get
        Return dcDettMov
      End Get
    End Property

    Public ReadOnly Property NumImmColumn() As DataColumn
      Get
        Return dcNumImm
      End Get
    End Property

    Public ReadOnly Property CondominioColumn() As DataColumn
      Get
        Return dcCondominio
      End Get
    End Property

    Public ReadOnly Property CodComColumn() As DataColumn
      Get
        Return dcCodCom
      End Get
    End Property

    Public ReadOnly Property FlagLocColumn() As DataColumn
      Get
        Return dcFlagLoc
      End Get
    End Property

    Public ReadOnly Property ComuneColumn() As DataColumn
      Get
        Return dcComune
      End Get
    End Property

    Public ReadOnly Property TerUrbColumn() As DataColumn
      Get
        Return dcTerUrb
      End Get
    End Property

    Public ReadOnly Property UrbComColumn() As DataColumn
      Get
        Return dcUrbCom
      End Get
    End Property

    Public ReadOnly Property FoglioColumn() As DataColumn
      Get
        Return dcFoglio
      End Get
    End Property

    Public ReadOnly Property PartC1Column() As DataColumn
      Get
        Return dcPartC1
      End Get
    End Property

    Public ReadOnly Property PartC2Column() As DataColumn
      Get
        Return dcPartC2
      End Get
    End Property

    Public ReadOnly Property SubAltColumn() As DataColumn
      Get
        Return dcSubAlt
      End Get
    End Property

    Public ReadOnly Property Altri_CondominioColumn() As DataColumn
      Get
        Return dcAltri_Condominio
      End Get
    End Property

    Public ReadOnly Property ConDataColumn() As DataColumn
      Get
        Return dcConData
      End Get
    End Property

    Public ReadOnly Property ConSerieColumn() As DataColumn
      Get
        Return dcConSerie
      End Get
    End Property

    Public ReadOnly Property ConNumColumn() As DataColumn
      Get
        Return dcConNum
      End Get
    End Property

    Public ReadOnly Property ConSottoNumColumn() As DataColumn
      Get
        Return dcConSottoNum
      End Get
    End Property

    Public ReadOnly Property ConCodComUffRegColumn() As DataColumn
      Get
        Return dcConCodComUffReg
      End Get
    End Property

    Public ReadOnly Property ConDesUffColumn() As DataColumn
      Get
        Return dcConDesUff
      End Get
    End Property

    Public ReadOnly Property AccCodIdColumn() As DataColumn
      Get
        Return dcAccCodId
      End Get
    End Property

    Public ReadOnly Property AccDataColumn() As DataColumn
      Get
        Return dcAccData
      End Get
    End Property

    Public ReadOnly Property AccNumColumn() As DataColumn
      Get
        Return dcAccNum
      End Get
    End Property

    Public ReadOnly Property AccCodProColumn() As DataColumn
      Get
        Return dcAccCodPro
      End Get
    End Property

    Public ReadOnly Property AccDesProColumn() As DataColumn
      Get
        Return dcAccDesPro
      End Get
    End Property

    Public ReadOnly Property NoNumImmColumn() As DataColumn
      Get
        Return dcNoNumImm
      End Get
    End Property

    Public ReadOnly Property ProCodFisColumn() As DataColumn
      Get
        Return dcProCodFis
      End Get
    End Property

    Public ReadOnly Property ProStatoColumn() As DataColumn
      Get
        Return dcProStato
      End Get
    End Property

    Public ReadOnly Property DataVenditaColumn() As DataColumn
      Get
        Return dcDataVendita
      End Get
    End Property

    Public ReadOnly Property MaggSismaColumn() As DataColumn
      Get
        Return dcMaggSisma
      End Get
    End Property

    Public ReadOnly Property Bar110Column() As DataColumn
      Get
        Return dcBar110
      End Get
    End Property

    Public ReadOnly Property QuoteTrasColumn() As DataColumn
      Get
        Return dcQuoteTras
      End Get
    End Property

    Public ReadOnly Property OpzioneColumn() As DataColumn
      Get
        Return dcOpzione
      End Get
    End Property

    Public ReadOnly Property Sys_NumArcColumn() As DataColumn
      Get
        Return dcSys_NumArc
      End Get
    End Property

    Public ReadOnly Property Sys_IdentityColumn() As DataColumn
      Get
        Return dcSys_Identity
      End Get
    End Property

    Public ReadOnly Property Sys_NumDicColumn() As DataColumn
      Get
        Return dcSys_NumDic
      End Get
    End Property

    ''' <summary>
    ''' Shadows nothing from DataTable and simply reports Rows.Count, so it is zero on an empty
    ''' table.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
      Get
        Return MyBase.Rows.Count
      End Get
    End Property

    ''' <summary>
    ''' Indexes Rows by position and casts the result to the row class. The cast always holds
    ''' because NewRowFromBuilder creates only that class. An index outside 0 to Count-1 throws from
    ''' Rows.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal index As Integer) As _740_038Row
      Get
        Return CType(MyBase.Rows(index), _740_038Row)
      End Get
    End Property

    ''' <summary>
    ''' Same pattern as the dataset's Clone: MyBase.Clone copies structure, then InitVars binds the
    ''' copy's column fields to the copy's own columns.
    ''' </summary>
    Public Overloads Overrides Function Clone() As DataTable
      Dim cln As _740_038DataTable = CType(MyBase.Clone, _740_038DataTable)
      cln.InitVars()
      Return cln
    End Function

    ''' <summary>
    ''' NewRow goes through NewRowFromBuilder, so the result is a detached row of the row class. It
    ''' already carries the next Sys_Identity value and joins the table only through Add_740_038Row.
    ''' </summary>
    Public Function New_740_038Row() As _740_038Row
      Return CType(MyBase.NewRow, _740_038Row)
    End Function

    ''' <summary>
    ''' Rows.Remove deletes and accepts in one step, so the row leaves the collection outright
    ''' rather than staying in a Deleted state.
    ''' </summary>
    Public Sub Remove_740_038Row(ByVal row As _740_038Row)
      MyBase.Rows.Remove(row)
    End Sub

    ''' <summary>
    ''' Adding runs the null checks and the primary-key check. A duplicate five-part key, or a
    ''' missing Sys_NumDic or key value, raises an exception and leaves the row detached.
    ''' </summary>
    Public Sub Add_740_038Row(ByVal row As _740_038Row)
      MyBase.Rows.Add(row)
    End Sub

    ''' <summary>
    ''' Enumerates the underlying DataRow objects. Each item can be cast to _740_038Row because
    ''' every row is created through NewRowFromBuilder.
    ''' </summary>
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return MyBase.Rows.GetEnumerator()
    End Function

    ''' <summary>
    ''' The framework calls this for every new row, including rows loaded by merges or
    ''' deserialization. This is what makes all rows instances of the row class.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New _740_038Row(builder)
    End Function

    ''' <summary>
    ''' Tells the framework which row class to use when it creates typed row arrays for this table.
    ''' </summary>
    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_740_038Row)
    End Function

    ''' <summary>
    ''' Looks up one row by the five key values, passed in the same order as the primary key
    ''' columns. It returns Nothing when no row matches. It depends on the primary key set by
    ''' InitClass or carried in the merged schema.
    ''' </summary>
    Public Function FindByKey(ChiavePadreDic As String, ChiavePadreCustom As String, ChiaveCustom As String, Sys_NumArc As String, Sys_Identity As Integer) As _740_038Row
      Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_038Row)
    End Function
  End Class

  ''' <summary>
  ''' Row class that exposes every column as a property. Getters pass the raw cell and the column
  ''' name to a base helper for conversion; setters pass the cell, the new value and the column name
  ''' to SetField.
  ''' </summary>
  <DebuggerStepThrough()> Public Class _740_038Row
    Inherits DataRowBase
    ''' <summary>
    ''' The owning table, cast once in the constructor so each property can reach the cached column
    ''' fields without a cast on every access.
    ''' </summary>
    Private dt740_038 As _740_038DataTable

    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      ' Table is already set by the builder at this point. The cast holds because only the table
      ' class creates rows through NewRowFromBuilder.
      dt740_038 = CType(Table, _740_038DataTable)
    End Sub

    Public Property FLAG() As String
      Get
        ' The cell is fetched by DataColumn rather than by name, which avoids a name lookup on
        ' each read. The column name is passed along for the helper's own use.
        Return GetFieldString(MyBase.Item(dt740_038.FLAGColumn), dt740_038.FLAGColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        ' Unvalidated setter: any string is handed to SetField, and the column's one-character
        ' MaxLength still applies when the value is stored.
        SetField(MyBase.Item(dt740_038.FLAGColumn), Value, dt740_038.FLAGColumn.ColumnName)
      End Set
    End Property

    Public Property DatVar() As String
      Get
        Return GetFieldString(MyBase.Item(dt740_038.DatVarColumn), dt740_038.DatVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(MyBase.Item(dt740_038.DatVarColumn), Value, dt740_038.DatVarColumn.ColumnName)
      End Set
    End Property

    Public Property OraVar() As String
      Get
        Return GetFieldString(MyBase.Item(dt740_038.OraVarColumn), dt740_038.OraVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(MyBase.Item(dt740_038.OraVarColumn), Value, dt740_038.OraVarColumn.ColumnName)
      End Set
    End Property

    Public Property FlagEdit() As String
      Get
        Return GetFieldString(MyBase.Item(dt740_038.FlagEditColumn), dt740_038.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(MyBase.Item(dt740_038.FlagEditColumn), Value, dt740_038.FlagEditColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreDic() As String
      Get
        Return GetFieldString(MyBase.Item(dt740_038.ChiavePadreDicColumn), dt740_038.ChiavePadreDicColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(MyBase.Item(dt740_038.ChiavePadreDicColumn), Value, dt740_038.ChiavePadreDicColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreCustom() As String
      Get
        Return GetFieldString(MyBase.Item(dt740_038.ChiavePadreCustomColumn), dt740_038.ChiavePadreCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(MyBase.Item(dt740_038.ChiavePadreCustomColumn), Value, dt740_038.ChiavePadreCustomColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveCustom() As String
      Get
        Return GetFieldString(MyBase.Item(dt740_038.ChiaveCustomColumn), dt740_038.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(MyBase.Item(dt740_038.ChiaveCustomColumn), Value, dt740_038.ChiaveCustomColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The plain getter passes False as the third argument to the Int64 helper; the overload below
    ''' lets the caller choose that flag.
    ''' </summary>
    Public Property IdImmobile() As Long
      Get
        Return GetFieldlong(MyBase.Item(dt740_038.IdImmobileColumn), dt740_038.IdImmobileColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(MyBase.Item(dt740_038.IdImmobileColumn), Value, dt740_038.IdImmobileColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Read-only overload on the same column that forwards the caller's flag unchanged. Writes go
    ''' through the parameterless property.
    ''' </summary>
    Public ReadOnly Property IdImmobile(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(MyBase.Item(dt740_038.IdImmobileColumn), dt740_038.IdImmobileColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property IdFabbricato() As String
      Get
        Return GetFieldString(MyBase.Item(dt740_038.IdFabbricatoColumn), dt740_038.IdFabbricatoColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(MyBase.Item(dt740_038.IdFabbricatoColumn), Value, dt740_038.IdFabbricatoColumn.ColumnName)
      End Set
    End Property

    Public Property IdIntervento() As String
      Get
        Return GetFieldString(MyBase.Item(dt740_038.IdInterventoColumn), dt740_038.IdInterventoColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(MyBase.Item(dt740_038.IdInterventoColumn), Value, dt740_038.IdInterventoColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Validated setter: only values from the list are stored, and any other value shows a message
    ''' box and leaves the cell unchanged.
    ''' </summary>
    Public Property Provenienza() As Short
      Get
        Return GetFieldShort(MyBase.Item(dt740_038.ProvenienzaColumn), dt740_038.ProvenienzaColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        ' Contains on the pipe-joined list accepts exactly the single digits listed. Any
        ' multi-digit or negative text would need adjacent digits or a minus sign, which the list
        ' never contains. For example, 1 is stored, while 3 or 12 shows the message.
        If (Not "0|1|2".Contains(Value.ToString)) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Provenienza della tabella 740_038", Value.ToString))
        Else
          SetField(MyBase.Item(dt740_038.ProvenienzaColumn), Value, dt740_038.ProvenienzaColumn.ColumnName)
        End If
      End Set
    End Property

    Public Property Calcolo() As Short
      Get
        Return GetFieldShort(MyBase.Item(dt740_038.CalcoloColumn), dt740_038.CalcoloColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        ' Same check with the list "0|1". For example, 1 is stored; 10 is rejected because "10"
        ' never appears as adjacent characters in "0|1".
        If (Not "0|1".Contains(Value.ToString)) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 740_038", Value.ToString))
        Else
          SetField(MyBase.Item(dt740_038.CalcoloColumn), Value, dt740_038.CalcoloColumn.ColumnName)
        End If
      End Set
    End Property

    ''' <summary>
    ''' String column with a fixed list of allowed values, checked by exact element match rather
    ''' than by substring.
    ''' </summary>
    Public Property Anno() As String
      Get
        Return GetFieldString(MyBase.Item(dt740_038.AnnoColumn), dt740_038.AnnoColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        ' An empty string skips the check and is stored. Otherwise the value must equal one of the
        ' split elements exactly, including the first element of four spaces. For example, "abc"
        ' shows the message and the cell keeps its previous value.
        If (Value <> "" AndAlso Array.IndexOf("    |2015|2016|2017|2018|2019|2020|2021|2022|2023|2024".Split("|"c), Value) < 0) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Anno della tabella 740_038", Value))
        Else
          SetField(MyBase.Item(dt740_038.AnnoColumn), Value, dt740_038.AnnoColumn.ColumnName)
        End If
      End Set
    End Property

    ''' <summary>
    ''' Short column whose allowed values include two-digit numbers, which is why it uses an exact
    ''' element match instead of Contains.
    ''' </summary>
    Public Property Periodo() As Short
      Get
        Return GetFieldShort(MyBase.Item(dt740_038.PeriodoColumn), dt740_038.PeriodoColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        ' Splitting the list and using IndexOf compares whole elements. For example, 4 and 15 are
        ' stored, while 1 and 14 are rejected even though "1" and "14" occur as characters inside
        ' the list text.
        If (Array.IndexOf("0|4|5|6|7|8|9|10|11|12|13|15|16|17|18|19|20|21|22".Split("|"c), Value.ToString) < 0) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Periodo della tabella 740_038", Value.ToString))
        Else
          SetField(MyBase.Item(dt740_038.PeriodoColumn), Value, dt740_038.PeriodoColumn.ColumnName)
        End If
      End Set
    End Property

    ''' <summary>
    ''' The plain Decimal getter passes False to GetFieldDec; the read-only overload below passes
    ''' the caller's flag instead.
    ''' </summary>
    Public Property Spese() As Decimal
      Get
        Return GetFieldDec(MyBase.Item(dt740_038.SpeseColumn), dt740_038.SpeseColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        SetField(MyBase.Item(dt740_038.SpeseColumn), Value, dt740_038.SpeseColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Forwards bolNegative to the same helper on the same column, so both getters differ only in
    ''' that flag.
    ''' </summary>
    Public ReadOnly Property Spese(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(MyBase.Item(dt740_038.SpeseColumn), dt740_038.SpeseColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property SpeseAli() As Decimal
      Get
        Return GetFieldDec(MyBase.Item(dt740_038.SpeseAliColumn), dt740_038.SpeseAliColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        SetField(MyBase.Item(dt740_038.SpeseAliColumn), Value, dt740_038.SpeseAliColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property SpeseAli(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(MyBase.Item(dt740_038.SpeseAliColumn), dt740_038.SpeseAliColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property CalcSpese() As Short
      Get
        Return GetFieldShort(MyBase.Item(dt740_038.CalcSpeseColumn), dt740_038.CalcSpeseColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        SetField(MyBase.Item(dt740_038.CalcSpeseColumn), Value, dt740_038.CalcSpeseColumn.ColumnName)
      End Set
    End Property

    Public Property SpeseBis() As Long
      Get
        Return GetFieldlong(MyBase.Item(dt740_038.SpeseBisColumn), dt740_038.SpeseBisColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(MyBase.Item(dt740_038.SpeseBisColumn), Value, dt740_038.SpeseBisColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property SpeseBis(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(MyBase.Item(dt740_038.SpeseBisColumn), dt740_038.SpeseBisColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property ImpTot() As Long
      Get
        Return GetFieldlong(MyBase.Item(dt740_038.ImpTotColumn), dt740_038.ImpTotColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(MyBase.Item(dt740_038.ImpTotColumn), Value, dt740_038.ImpTotColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ImpTot(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(MyBase.Item(dt740_038.ImpTotColumn), dt740_038.ImpTotColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property CodFis() As String
      Get
        Return GetFieldString(MyBase.Item(dt740_038.CodFisColumn), dt740_038.CodFisColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(MyBase.Item(dt740_038.CodFisColumn), Value, dt740_038.CodFisColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Validated setter with the list "0|1|4"; values outside the list are reported and not stored.
    ''' </summary>
    Public Property Tipo() As Short
      Get
        Return GetFieldShort(MyBase.Item(dt740_038.TipoColumn), dt740_038.TipoColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        ' Worked case: 4 gives "4", which appears in "0|1|4", so it is stored. 14 gives "14",
        ' which is not adjacent in the list because a pipe separates the 1 and the 4, so it is
        ' rejected.
        If (Not "0|1|4".Contains(Value.ToString)) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Tipo della tabella 740_038", Value.ToString))
        Else
          SetField(MyBase.Item(dt740_038.TipoColumn), Value, dt740_038.TipoColumn.ColumnName)
        End If
      End Set
    End Property

    ''' <summary>
    ''' Accepts only 0 or 4, by the same substring rule; 40 is rejected because "40" never appears
    ''' in "0|4".
    ''' </summary>
    Public Property CasiPar() As Short
      Get
        Return GetFieldShort(MyBase.Item(dt740_038.CasiParColumn), dt740_038.CasiParColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        ' A rejected value shows a message box and returns normally. A caller that needs to know
        ' whether the value was stored must read the property back.
        If (Not "0|4".Contains(Value.ToString)) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CasiPar della tabella 740_038", Value.ToString))
        Else
          SetField(MyBase.Item(dt740_038.CasiParColumn), Value, dt740_038.CasiParColumn.ColumnName)
        End If
      End Set
    End Property

    ''' <summary>
    ''' Unvalidated Short setter: any value in the Int16 range is stored.
    ''' </summary>
    Public Property Rate10() As Short
      Get
        Return GetFieldShort(MyBase.Item(dt740_038.Rate10Column), dt740_038.Rate10Column.ColumnName)
      End Get
      Set(ByVal Value As Short)
        SetField(MyBase.Item(dt740_038.Rate10Column), Value, dt740_038.Rate10Column.ColumnName)
      End Set
    End Property

    Public Property ImpRate() As Long
      Get
        Return GetFieldlong(MyBase.Item(dt740_038.ImpRateColumn), dt740_038.ImpRateColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(MyBase.Item(dt740_038.ImpRateColumn), Value, dt740_038.ImpRateColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ImpRate(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(MyBase.Item(dt740_038.ImpRateColumn), dt740_038.ImpRateColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property CopyTipo() As String
      Get
        Return GetFieldString(MyBase.Item(dt740_038.CopyTipoColumn), dt740_038.CopyTipoColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(MyBase.Item(dt740_038.CopyTipoColumn), Value, dt740_038.CopyTipoColumn.ColumnName)
      End Set
    End Property

    Public Property DettMov() As String
      Get
        Return GetFieldString(MyBase.Item(dt740_038.DettMovColumn), dt740_038.DettMovColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(MyBase.Item(dt740_038.DettMovColumn), Value, dt740_038.DettMovColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Unvalidated Short setter, unlike the list-checked columns around it.
    ''' </summary>
    Public Property NumImm() As Short
      Get
        Return GetFieldShort(MyBase.Item(dt740_038.NumImmColumn), dt740_038.NumImmColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        SetField(MyBase.Item(dt740_038.NumImmColumn), Value, dt740_038.NumImmColumn.ColumnName)
      End Set
    End Property

    Public Property Condominio() As String
      Get
        Return GetFieldString(MyBase.Item(dt740_038.CondominioColumn), dt740_038.CondominioColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(MyBase.Item(dt740_038.CondominioColumn), Value, dt740_038.CondominioColumn.ColumnName)
      End Set
    End Property

    Public Property CodCom() As String
      Get
        Return GetFieldString(MyBase.Item(dt740_038.CodComColumn), dt740_038.CodComColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(MyBase.Item(dt740_038.CodComColumn), Value, dt740_038.CodComColumn.ColumnName)
      End Set
    End Property

    Public Property FlagLoc() As String
      Get
        Return GetFieldString(MyBase.Item(dt740_038.FlagLocColumn), dt740_038.FlagLocColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(MyBase.Item(dt740_038.FlagLocColumn), Value, dt740_038.FlagLocColumn.ColumnName)
      End Set
    End Property

    Public Property Comune() As String
      Get
        Return GetFieldString(MyBase.Item(dt740_038.ComuneColumn), dt740_038.ComuneColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(MyBase.Item(dt740_038.ComuneColumn), Value, dt740_038.ComuneColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Validated setter with the list "0|1|2", checked in the same way as Provenienza.
    ''' </summary>
    Public Property TerUrb() As Short
      Get
        Return GetFieldShort(MyBase.Item(dt740_038.TerUrbColumn), dt740_038.TerUrbColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        ' Single digits only: for example, 2 is stored and 3 is rejected. No two-digit value can
        ' match, because the list has a pipe between every pair of digits.
        If (Not "0|1|2".Contains(Value.ToString)) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TerUrb della tabella 740_038", Value.ToString))
        Else
          SetField(MyBase.Item(dt740_038.TerUrbColumn), Value, dt740_038.TerUrbColumn.ColumnName)
        End If
      End Set
    End Property

    Public Property UrbCom() As String
      Get
        Return GetFieldString(MyBase.Item(dt740_038.UrbComColumn), dt740_038.UrbComColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(MyBase.Item(dt740_038.UrbComColumn), Value, dt740_038.UrbComColumn.ColumnName)
      End Set
    End Property

    Public Property Foglio() As String
      Get
        Return GetFieldString(MyBase.Item(dt740_038.FoglioColumn), dt740_038.FoglioColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(MyBase.Item(dt740_038.FoglioColumn), Value, dt740_038.FoglioColumn.ColumnName)
      End Set
    End Property

    Public Property PartC1() As String
      Get
        Return GetFieldString(MyBase.Item(dt740_038.PartC1Column), dt740_038.PartC1Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(MyBase.Item(dt740_038.PartC1Column), Value, dt740_038.PartC1Column.ColumnName)
      End Set
    End Property

    Public Property PartC2() As String
      Get
        Return GetFieldString(MyBase.Item(dt740_038.PartC2Column), dt740_038.PartC2Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(MyBase.Item(dt740_038.PartC2Column), Value, dt740_038.PartC2Column.ColumnName)
      End Set
    End Property

    Public Property SubAlt() As String
      Get
        Return GetFieldString(MyBase.Item(dt740_038.SubAltColumn), dt740_038.SubAltColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(MyBase.Item(dt740_038.SubAltColumn), Value, dt740_038.SubAltColumn.ColumnName)
      End Set
    End Property

    Public Property Altri_Condominio() As String
      Get
        Return GetFieldString(MyBase.Item(dt740_038.Altri_CondominioColumn), dt740_038.Altri_CondominioColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(MyBase.Item(dt740_038.Altri_CondominioColumn), Value, dt740_038.Altri_CondominioColumn.ColumnName)
      End Set
    End Property

    Public Property ConData() As String
      Get
        Return GetFieldString(MyBase.Item(dt740_038.ConDataColumn), dt740_038.ConDataColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(MyBase.Item(dt740_038.ConDataColumn), Value, dt740_038.ConDataColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Validated setter that accepts each digit from 0 to 7.
    ''' </summary>
    Public Property ConSerie() As Short
      Get
        Return GetFieldShort(MyBase.Item(dt740_038.ConSerieColumn), dt740_038.ConSerieColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        ' Substring check over a list of single digits, so any value with more than one character,
        ' such as 10 or -1, is rejected along with 8 and 9.
        If (Not "0|1|2|3|4|5|6|7".Contains(Value.ToString)) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna ConSerie della tabella 740_038", Value.ToString))
        Else
          SetField(MyBase.Item(dt740_038.ConSerieColumn), Value, dt740_038.ConSerieColumn.ColumnName)
        End If
      End Set
    End Property

    Public Property ConNum() As String
      Get
        Return GetFieldString(MyBase.Item(dt740_038.ConNumColumn), dt740_038.ConNumColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(MyBase.Item(dt740_038.ConNumColumn), Value, dt740_038.ConNumColumn.ColumnName)
      End Set
    End Property

    Public Property ConSottoNum() As String
      Get
        Return GetFieldString(MyBase.Item(dt740_038.ConSottoNumColumn), dt740_038.ConSottoNumColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(MyBase.Item(dt740_038.ConSottoNumColumn), Value, dt740_038.ConSottoNumColumn.ColumnName)
      End Set
    End Property

    Public Property ConCodComUffReg() As String
      Get
        Return GetFieldString(MyBase.Item(dt740_038.ConCodComUffRegColumn), dt740_038.ConCodComUffRegColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(MyBase.Item(dt740_038.ConCodComUffRegColumn), Value, dt740_038.ConCodComUffRegColumn.ColumnName)
      End Set
    End Property

    Public Property ConDesUff() As String
      Get
        Return GetFieldString(MyBase.Item(dt740_038.ConDesUffColumn), dt740_038.ConDesUffColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(MyBase.Item(dt740_038.ConDesUffColumn), Value, dt740_038.ConDesUffColumn.ColumnName)
      End Set
    End Property

    Public Property AccCodId() As String
      Get
        Return GetFieldString(MyBase.Item(dt740_038.AccCodIdColumn), dt740_038.AccCodIdColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(MyBase.Item(dt740_038.AccCodIdColumn), Value, dt740_038.AccCodIdColumn.ColumnName)
      End Set
    End Property

    Public Property AccData() As String
      Get
        Return GetFieldString(MyBase.Item(dt740_038.AccDataColumn), dt740_038.AccDataColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(MyBase.Item(dt740_038.AccDataColumn), Value, dt740_038.AccDataColumn.ColumnName)
      End Set
    End Property

    Public Property AccNum() As String
      Get
        Return GetFieldString(MyBase.Item(dt740_038.AccNumColumn), dt740_038.AccNumColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(MyBase.Item(dt740_038.AccNumColumn), Value, dt740_038.AccNumColumn.ColumnName)
      End Set
    End Property

    Public Property AccCodPro() As String
      Get
        Return GetFieldString(MyBase.Item(dt740_038.AccCodProColumn), dt740_038.AccCodProColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(MyBase.Item(dt740_038.AccCodProColumn), Value, dt740_038.AccCodProColumn.ColumnName)
      End Set
    End Property

    Public Property AccDesPro() As String
      Get
        Return GetFieldString(MyBase.Item(dt740_038.AccDesProColumn), dt740_038.AccDesProColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(MyBase.Item(dt740_038.AccDesProColumn), Value, dt740_038.AccDesProColumn.ColumnName)
      End Set
    End Property

    Public Property NoNumImm() As String
      Get
        Return GetFieldString(MyBase.Item(dt740_038.NoNumImmColumn), dt740_038.NoNumImmColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(MyBase.Item(dt740_038.NoNumImmColumn), Value, dt740_038.NoNumImmColumn.ColumnName)
      End Set
    End Property


    Public Property ProCodFis() As String
      Get
        Return GetFieldString(MyBase.Item(dt740_038.ProCodFisColumn), dt740_038.ProCodFisColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(MyBase.Item(dt740_038.ProCodFisColumn), Value, dt740_038.ProCodFisColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Unvalidated Short setter; nothing limits it to a list.
    ''' </summary>
    Public Property ProStato() As Short
      Get
        Return GetFieldShort(MyBase.Item(dt740_038.ProStatoColumn), dt740_038.ProStatoColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        SetField(MyBase.Item(dt740_038.ProStatoColumn), Value, dt740_038.ProStatoColumn.ColumnName)
      End Set
    End Property

    Public Property DataVendita() As String
      Get
        Return GetFieldString(MyBase.Item(dt740_038.DataVenditaColumn), dt740_038.DataVenditaColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(MyBase.Item(dt740_038.DataVenditaColumn), Value, dt740_038.DataVenditaColumn.ColumnName)
      End Set
    End Property

    Public Property MaggSisma() As String
      Get
        Return GetFieldString(MyBase.Item(dt740_038.MaggSismaColumn), dt740_038.MaggSismaColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(MyBase.Item(dt740_038.MaggSismaColumn), Value, dt740_038.MaggSismaColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Validated setter with the list "0|1|2", the same rule as Provenienza and TerUrb.
    ''' </summary>
    Public Property Bar110() As Short
      Get
        Return GetFieldShort(MyBase.Item(dt740_038.Bar110Column), dt740_038.Bar110Column.ColumnName)
      End Get
      Set(ByVal Value As Short)
        ' For example, 0, 1 and 2 are stored; 110 is rejected because "110" does not occur in
        ' "0|1|2".
        If (Not "0|1|2".Contains(Value.ToString)) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Bar110 della tabella 740_038", Value.ToString))
        Else
          SetField(MyBase.Item(dt740_038.Bar110Column), Value, dt740_038.Bar110Column.ColumnName)
        End If
      End Set
    End Property

    Public Property QuoteTras() As String
      Get
        Return GetFieldString(MyBase.Item(dt740_038.QuoteTrasColumn), dt740_038.QuoteTrasColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(MyBase.Item(dt740_038.QuoteTrasColumn), Value, dt740_038.QuoteTrasColumn.ColumnName)
      End Set
    End Property

    Public Property Opzione() As String
      Get
        Return GetFieldString(MyBase.Item(dt740_038.OpzioneColumn), dt740_038.OpzioneColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(MyBase.Item(dt740_038.OpzioneColumn), Value, dt740_038.OpzioneColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Part of the primary key, so it must be set before the row is added, and changing it on an
    ''' added row must not duplicate another row's key.
    ''' </summary>
    Public Property Sys_NumArc() As String
      Get
        Return GetFieldString(MyBase.Item(dt740_038.Sys_NumArcColumn), dt740_038.Sys_NumArcColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(MyBase.Item(dt740_038.Sys_NumArcColumn), Value, dt740_038.Sys_NumArcColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Auto-incremented key column. Assigning it by hand overrides the generated number and is
    ''' checked against the unique key on the next change to the row.
    ''' </summary>
    Public Property Sys_Identity() As Integer
      Get
        Return GetFieldInt(MyBase.Item(dt740_038.Sys_IdentityColumn), dt740_038.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        SetField(MyBase.Item(dt740_038.Sys_IdentityColumn), Value, dt740_038.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Required column with no default: a new row must receive a value here before Add_740_038Row,
    ''' or the add fails on the null check.
    ''' </summary>
    Public Property Sys_NumDic() As Integer
      Get
        Return GetFieldInt(MyBase.Item(dt740_038.Sys_NumDicColumn), dt740_038.Sys_NumDicColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        SetField(MyBase.Item(dt740_038.Sys_NumDicColumn), Value, dt740_038.Sys_NumDicColumn.ColumnName)
      End Set
    End Property

  End Class

End Class
