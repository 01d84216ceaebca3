' Defines a typed ADO.NET DataSet holding one table named 740_066, a typed table class that builds
' its columns and a five-column primary key, and a typed row class whose properties read and write
' each column through helper methods inherited from DataRowBase. The DataSet either builds the
' table from code through InitClass or, when deserialized with an XmlSchema entry, rebuilds it
' from that schema and then binds its fields by column name through InitVars. The DataSet and the
' table both cache references (the table field and the DataColumn fields), and InitVars must
' refresh them whenever the columns are created outside InitClass, as in Clone and
' deserialization. The Calc_CE and CredIndir setters check the value against a fixed list and show
' a message box instead of storing a value outside it.
Imports System
Imports System.Data
Imports System.Xml

Imports System.ComponentModel

Imports Microsoft.VisualBasic

Imports System.Collections
Imports System.Runtime.Serialization

Imports Bridator.Framework.Base.Serv_DefBase

Imports System.IO
Imports System.Diagnostics

''' <summary>
''' Serializable lets the DataSet go through the serialization constructor below;
''' DebuggerStepThrough makes the debugger step over these members rather than into them.
''' </summary>
<Serializable(), DebuggerStepThrough()> _
Public Class ds740_066
  Inherits DataSetBase

  ''' <summary>
  ''' Cached typed reference to the single table, set by InitClass on the code path and by InitVars
  ''' after deserialization or cloning, and returned by the _740_066 property. It is Nothing after
  ''' InitVars if Tables holds no table named 740_066.
  ''' </summary>
  Private dt740_066 As _740_066DataTable

  ''' <summary>
  ''' Builds an empty DataSet whose schema comes entirely from code: InitClass names the DataSet,
  ''' turns constraint checking on and adds a freshly built 740_066 table.
  ''' </summary>
  Public Sub New()
    MyBase.New()

    InitClass()
  End Sub

  ''' <summary>
  ''' Deserialization constructor. If the serialized data carries an XmlSchema string, the schema is
  ''' rebuilt from it; otherwise it is built from code. Either way, GetSerializationData reads the
  ''' row data only at the end, so the tables and their columns must exist before that call.
  ''' </summary>
  Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
    Dim strSchema As String

    ' GetValue throws if there is no XmlSchema entry at all. A stored null comes back as Nothing
    ' and sends control to InitClass.
    strSchema = CType(info.GetValue("XmlSchema", GetType(String)), String)
    If Not strSchema Is Nothing Then
      Dim ds As New DataSet()
      ' The schema text is parsed through an XmlTextReader with DTD processing prohibited, so
      ' schema text containing a DTD makes ReadXmlSchema fail instead of processing it.
      Dim xr As New XmlTextReader(New StringReader(strSchema))
      xr.DtdProcessing = DtdProcessing.Prohibit
      ds.ReadXmlSchema(xr)
      ' The typed table is added empty before the merge. Merge matches tables by name, so it fills
      ' this typed instance with the schema's columns rather than adding a plain DataTable under
      ' the same name. The typed table's DataTable constructor copies only the name and builds no
      ' columns.
      If Not ds.Tables("740_066") Is Nothing Then Me.Tables.Add(New _740_066DataTable(ds.Tables("740_066")))

      ' The DataSet name and the constraint setting come from the schema, not from InitClass, so a
      ' deserialized DataSet keeps whatever values were serialized.
      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      ' Merge with preserveChanges False and MissingSchemaAction.Add copies the schema's columns
      ' into the matching table and adds any other schema tables. The temporary DataSet carries
      ' schema only, so no rows arrive at this step.
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)

      ' InitVars must run after the merge: until then the typed table has no columns, and every
      ' lookup by name would return Nothing.
      Call InitVars()
    Else
      ' With no schema string, this falls back to the same code-built schema as the parameterless
      ' constructor.
      Call InitClass()
    End If

    ' Reads the serialized rows into the tables that now exist. Calling it before the schema steps
    ' above would leave no columns to load into.
    GetSerializationData(info, context)
  End Sub

  ''' <summary>
  ''' Rebinds the cached table field by name, and through the table's own InitVars its column
  ''' fields. It is called after deserialization and from Clone. A missing table leaves the field
  ''' Nothing and skips the column step without an error.
  ''' </summary>
  Friend Sub InitVars()
    dt740_066 = CType(Me.Tables("740_066"), _740_066DataTable)

    If Not dt740_066 Is Nothing Then dt740_066.InitVars()
  End Sub

  ''' <summary>
  ''' Code-built schema. The table's parameterless constructor runs its own InitClass, so the table
  ''' already has all its columns and its primary key when it is added here.
  ''' </summary>
  Private Sub InitClass()
    Me.DataSetName = "ds740_066"

    ' With EnforceConstraints True, the five-column unique constraint is checked whenever a row is
    ' added or changed, so a duplicate key raises a ConstraintException at that moment rather than
    ' later.
    Me.EnforceConstraints = True

    dt740_066 = New _740_066DataTable()
    Me.Tables.Add(dt740_066)
  End Sub

  ''' <summary>
  ''' Returning False from ShouldSerializeTables and ShouldSerializeRelations keeps the designer's
  ''' code serializer from writing these collections out as property values. The table is rebuilt
  ''' instead by InitClass or from the XmlSchema entry.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Returns the first table in Tables whose runtime type is exactly objtype; Equals compares the
  ''' types themselves, so a subclass of objtype does not match. It returns Nothing when no table
  ''' matches, including when objtype is Nothing. For example, GetType(_740_066DataTable) yields the
  ''' 740_066 table. The cast throws an InvalidCastException only if the matching type does not
  ''' derive from DataTableBase.
  ''' </summary>
  Public Overloads Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
    Dim dtBase As DataTable

    For Each dtBase In Me.Tables

      If dtBase.GetType.Equals(objtype) Then
        Return CType(dtBase, DataTableBase)
      End If

    Next

    Return Nothing
  End Function

  ''' <summary>
  ''' Typed accessor for the table. It returns the cached field, so it reflects the last InitClass
  ''' or InitVars call rather than a fresh lookup in Tables.
  ''' </summary>
  Public ReadOnly Property _740_066() As _740_066DataTable
    Get
      Return dt740_066
    End Get
  End Property

  ''' <summary>
  ''' MyBase.Clone copies the schema, but not the rows, into a new ds740_066. InitVars then looks
  ''' the table up again by name, so the copy's field refers to the table in the copy's own Tables
  ''' collection and not the source's.
  ''' </summary>
  Public Overrides Function Clone() As DataSet
    Dim ds As ds740_066 = CType(MyBase.Clone(), ds740_066)

    ds.InitVars()

    Return ds
  End Function

  ''' <summary>
  ''' Typed table for 740_066. Its column fields are filled either by InitClass, which creates the
  ''' columns, or by InitVars, which finds existing ones by name. The row class reads the fields
  ''' back through the Column properties.
  ''' </summary>
  <DebuggerStepThrough()> _
  Public Class _740_066DataTable
    Inherits DataTableBase
    Implements IEnumerable

    ''' <summary>
    ''' Cached column references, one per column, in the order InitClass adds them. Row properties
    ''' index the row by these objects, so they must belong to this table instance; if one is
    ''' Nothing, the matching row property fails.
    ''' </summary>
    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiavePadreDic As DataColumn
    Private dcChiavePadreCustom As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcCalc_CE As DataColumn
    Private dcCodEst As DataColumn
    Private dcAnno As DataColumn
    Private dcReddEst As DataColumn
    Private dcImpEst As DataColumn
    Private dcReddcompl As DataColumn
    Private dcCredDiCui As DataColumn
    Private dcImpLorda As DataColumn
    Private dcAliq As DataColumn
    Private dcEccNaz As DataColumn
    Private dcEccEst As DataColumn
    Private dcEccNazPrec As DataColumn
    Private dcEccNazNegPrec As DataColumn
    Private dcCredCol10 As DataColumn
    Private dcEccEstPrec As DataColumn
    Private dcCredCol13 As DataColumn
    Private dcEccNazRes_Flag As DataColumn
    Private dcEccNazRes As DataColumn
    Private dcEccEstRes As DataColumn
    Private dcDebito As DataColumn
    Private dcDenom As DataColumn
    Private dcCodIdEst As DataColumn
    Private dcReddcompl_Acc As DataColumn
    Private dcImpLorda_Acc As DataColumn
    Private dcEccNaz_Acc As DataColumn
    Private dcEccEst_Acc As DataColumn
    Private dcEccNazRes_Flag_Acc As DataColumn
    Private dcEccNazRes_Acc As DataColumn
    Private dcEccEstRes_Acc As DataColumn
    Private dcDebito_Acc As DataColumn
    Private dcCredIndir As DataColumn
    Private dcFlagEccNaz As DataColumn
    Private dcFlagEccNaz_Acc As DataColumn
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn


    ''' <summary>
    ''' Code-path constructor: the base receives the table name, InitClass creates all columns and
    ''' the key, and then the base-class settings below are applied.
    ''' </summary>
    Friend Sub New()
      MyBase.New("740_066")
      Call InitClass()
      ' These five base-class settings are repeated in the DataTable constructor below. Keep both
      ' in step so that a table built from code and one rebuilt from a schema are configured
      ' alike.
      Me.NomeDatabase = "TELROTRO-2025"
      Me.YearForDbUnico = "2025"

      Me.Schema = ""

      Me.OrdineAggiornamento = 0

      Me.ProgramNs = "daltadex"

    End Sub

#Region "Costruttori"

    ''' <summary>
    ''' Schema-path constructor. It takes only the name from the given table and creates no columns,
    ''' so the table stays empty until a Merge supplies columns and InitVars binds the fields. The
    ''' DataSet's deserialization constructor uses it.
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
      MyBase.New(table.TableName)
      Me.NomeDatabase = "TELROTRO-2025"
      Me.YearForDbUnico = "2025"

      Me.Schema = ""

      Me.OrdineAggiornamento = 0

      Me.ProgramNs = "daltadex"

    End Sub

#End Region

#Region "Update delle informazioni di schema"
    ''' <summary>
    ''' Binds each column field to the column of the same name already in Columns. The string
    ''' indexer returns Nothing for an absent name, so a schema without, say, CodEst leaves dcCodEst
    ''' Nothing with no error here; the problem only shows when a row touches that column.
    ''' </summary>
    Friend Sub InitVars()
      dcFLAG = MyBase.Columns("FLAG")
      dcDatVar = MyBase.Columns("DatVar")
      dcOraVar = MyBase.Columns("OraVar")
      dcFlagEdit = MyBase.Columns("FlagEdit")
      dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
      dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
      dcChiaveCustom = MyBase.Columns("ChiaveCustom")
      dcCalc_CE = MyBase.Columns("Calc_CE")
      dcCodEst = MyBase.Columns("CodEst")
      dcAnno = MyBase.Columns("Anno")
      dcReddEst = MyBase.Columns("ReddEst")
      dcImpEst = MyBase.Columns("ImpEst")
      dcReddcompl = MyBase.Columns("Reddcompl")
      dcCredDiCui = MyBase.Columns("CredDiCui")
      dcImpLorda = MyBase.Columns("ImpLorda")
      dcAliq = MyBase.Columns("Aliq")
      dcEccNaz = MyBase.Columns("EccNaz")
      dcEccEst = MyBase.Columns("EccEst")
      dcEccNazPrec = MyBase.Columns("EccNazPrec")
      dcEccNazNegPrec = MyBase.Columns("EccNazNegPrec")
      dcCredCol10 = MyBase.Columns("CredCol10")
      dcEccEstPrec = MyBase.Columns("EccEstPrec")
      dcCredCol13 = MyBase.Columns("CredCol13")
      dcEccNazRes_Flag = MyBase.Columns("EccNazRes_Flag")
      dcEccNazRes = MyBase.Columns("EccNazRes")
      dcEccEstRes = MyBase.Columns("EccEstRes")
      dcDebito = MyBase.Columns("Debito")
      dcDenom = MyBase.Columns("Denom")
      dcCodIdEst = MyBase.Columns("CodIdEst")
      dcReddcompl_Acc = MyBase.Columns("Reddcompl_Acc")
      dcImpLorda_Acc = MyBase.Columns("ImpLorda_Acc")
      dcEccNaz_Acc = MyBase.Columns("EccNaz_Acc")
      dcEccEst_Acc = MyBase.Columns("EccEst_Acc")
      dcEccNazRes_Flag_Acc = MyBase.Columns("EccNazRes_Flag_Acc")
      dcEccNazRes_Acc = MyBase.Columns("EccNazRes_Acc")
      dcEccEstRes_Acc = MyBase.Columns("EccEstRes_Acc")
      dcDebito_Acc = MyBase.Columns("Debito_Acc")
      dcCredIndir = MyBase.Columns("CredIndir")
      dcFlagEccNaz = MyBase.Columns("FlagEccNaz")
      dcFlagEccNaz_Acc = MyBase.Columns("FlagEccNaz_Acc")
      dcSys_NumArc = MyBase.Columns("Sys_NumArc")
      dcSys_Identity = MyBase.Columns("Sys_Identity")
      dcSys_NumDic = MyBase.Columns("Sys_NumDic")
    End Sub

    ''' <summary>
    ''' Creates the 43 columns in a fixed order, which is also the order of each row's item array.
    ''' The key constraint is added last because it needs the five column objects to exist already.
    ''' </summary>
    Private Sub InitClass()
      dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
      ' MaxLength on a String column is enforced by the DataColumn: storing a longer string, for
      ' example two characters here, throws an ArgumentException instead of truncating.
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
      ' The PK extended property is only a tag stored on the column for other code to read; by
      ' itself it does not make the column a key. ChiavePadreDic, ChiavePadreCustom and
      ' ChiaveCustom carry the tag, while Sys_NumArc and Sys_Identity belong to the key constraint
      ' below without it.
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
      ' Int16 column; the row's Calc_CE setter lets only 0 and 1 through.
      dcCalc_CE = New DataColumn("Calc_CE", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcCalc_CE)
      dcCodEst = New DataColumn("CodEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCodEst.MaxLength = 3
      MyBase.Columns.Add(dcCodEst)
      dcAnno = New DataColumn("Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcAnno.MaxLength = 4
      MyBase.Columns.Add(dcAnno)
      ' The amount columns are Int64 with no default value, so a new row holds DBNull in them
      ' until they are set. How the getters turn DBNull into a Long is up to GetFieldlong in the
      ' base row class.
      dcReddEst = New DataColumn("ReddEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcReddEst)
      dcImpEst = New DataColumn("ImpEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcImpEst)
      dcReddcompl = New DataColumn("Reddcompl", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcReddcompl)
      dcCredDiCui = New DataColumn("CredDiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcCredDiCui)
      dcImpLorda = New DataColumn("ImpLorda", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcImpLorda)
      ' Aliq is the only Decimal column. The row reads it through GetFieldDec rather than
      ' GetFieldlong.
      dcAliq = New DataColumn("Aliq", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcAliq)
      dcEccNaz = New DataColumn("EccNaz", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcEccNaz)
      dcEccEst = New DataColumn("EccEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcEccEst)
      dcEccNazPrec = New DataColumn("EccNazPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcEccNazPrec)
      dcEccNazNegPrec = New DataColumn("EccNazNegPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcEccNazNegPrec)
      dcCredCol10 = New DataColumn("CredCol10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcCredCol10)
      dcEccEstPrec = New DataColumn("EccEstPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcEccEstPrec)
      dcCredCol13 = New DataColumn("CredCol13", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcCredCol13)
      ' The flag-style Int16 columns (EccNazRes_Flag, FlagEccNaz and their _Acc twins) have no
      ' value check in their row setters, unlike Calc_CE.
      dcEccNazRes_Flag = New DataColumn("EccNazRes_Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcEccNazRes_Flag)
      dcEccNazRes = New DataColumn("EccNazRes", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcEccNazRes)
      dcEccEstRes = New DataColumn("EccEstRes", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcEccEstRes)
      dcDebito = New DataColumn("Debito", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcDebito)
      dcDenom = New DataColumn("Denom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcDenom.MaxLength = 60
      MyBase.Columns.Add(dcDenom)
      dcCodIdEst = New DataColumn("CodIdEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCodIdEst.MaxLength = 20
      MyBase.Columns.Add(dcCodIdEst)
      ' The _Acc columns repeat Reddcompl, ImpLorda, EccNaz, EccEst, EccNazRes_Flag, EccNazRes,
      ' EccEstRes and Debito with the same types, and their row properties follow the same
      ' patterns.
      dcReddcompl_Acc = New DataColumn("Reddcompl_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcReddcompl_Acc)
      dcImpLorda_Acc = New DataColumn("ImpLorda_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcImpLorda_Acc)
      dcEccNaz_Acc = New DataColumn("EccNaz_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcEccNaz_Acc)
      dcEccEst_Acc = New DataColumn("EccEst_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcEccEst_Acc)
      dcEccNazRes_Flag_Acc = New DataColumn("EccNazRes_Flag_Acc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcEccNazRes_Flag_Acc)
      dcEccNazRes_Acc = New DataColumn("EccNazRes_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcEccNazRes_Acc)
      dcEccEstRes_Acc = New DataColumn("EccEstRes_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcEccEstRes_Acc)
      dcDebito_Acc = New DataColumn("Debito_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcDebito_Acc)
      ' One-character String whose row setter accepts only empty, a single space, 1 or 2.
      dcCredIndir = New DataColumn("CredIndir", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCredIndir.MaxLength = 1
      MyBase.Columns.Add(dcCredIndir)
      dcFlagEccNaz = New DataColumn("FlagEccNaz", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcFlagEccNaz)
      dcFlagEccNaz_Acc = New DataColumn("FlagEccNaz_Acc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcFlagEccNaz_Acc)
      dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcSys_NumArc.MaxLength = 3
      MyBase.Columns.Add(dcSys_NumArc)
      ' Sys_Identity numbers rows per table instance, starting at 1 and stepping by 1, so the
      ' first three rows created in a fresh table get 1, 2 and 3 without the caller setting them.
      dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      dcSys_Identity.AllowDBNull = False
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1
      MyBase.Columns.Add(dcSys_Identity)
      ' Sys_NumDic has no default and does not allow DBNull. Every row must therefore have it set
      ' before Add_740_066Row, and adding a row without it throws a NoNullAllowedException.
      dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      dcSys_NumDic.AllowDBNull = False
      MyBase.Columns.Add(dcSys_NumDic)

      ' The final True makes this unique constraint the table's primary key, which is what lets
      ' FindByKey use Rows.Find. Two rows clash only when all five values match, so rows that
      ' differ only in the auto-incremented Sys_Identity never clash.
      MyBase.Constraints.Add(New UniqueConstraint("Uqc740_066", New DataColumn() {dcChiavePadreDic, _
              dcChiavePadreCustom, _
              dcChiaveCustom, _
              dcSys_NumArc, _
              dcSys_Identity}, True))

    End Sub


    ''' <summary>
    ''' Each Column property returns the cached field set by InitClass or InitVars. The row class
    ''' uses these properties for both the DataColumn and its name on every read and write.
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

    Public ReadOnly Property Calc_CEColumn() As DataColumn
      Get
        Return dcCalc_CE
      End Get
    End Property

    Public ReadOnly Property CodEstColumn() As DataColumn
      Get
        Return dcCodEst
      End Get
    End Property

    Public ReadOnly Property AnnoColumn() As DataColumn
      Get
        Return dcAnno
      End Get
    End Property

    Public ReadOnly Property ReddEstColumn() As DataColumn
      Get
        Return dcReddEst
      End Get
    End Property

    Public ReadOnly Property ImpEstColumn() As DataColumn
      Get
        Return dcImpEst
      End Get
    End Property

    Public ReadOnly Property ReddcomplColumn() As DataColumn
      Get
        Return dcReddcompl
      End Get
    End Property

    Public ReadOnly Property CredDiCuiColumn() As DataColumn
      Get
        Return dcCredDiCui
      End Get
    End Property

    Public ReadOnly Property ImpLordaColumn() As DataColumn
      Get
        Return dcImpLorda
      End Get
    End Property

    Public ReadOnly Property AliqColumn() As DataColumn
      Get
        Return dcAliq
      End Get
    End Property

    Public ReadOnly Property EccNazColumn() As DataColumn
      Get
        Return dcEccNaz
      End Get
    End Property

    Public ReadOnly Property EccEstColumn() As DataColumn
      Get
        Return dcEccEst
      End Get
    End Property

    Public ReadOnly Property EccNazPrecColumn() As DataColumn
      Get
        Return dcEccNazPrec
      End Get
    End Property

    Public ReadOnly Property EccNazNegPrecColumn() As DataColumn
      Get
        Return dcEccNazNegPrec
      End Get
    End Property

    Public ReadOnly Property CredCol10Column() As DataColumn
      Get
        Return dcCredCol10
      End Get
    End Property

    Public ReadOnly Property EccEstPrecColumn() As DataColumn
      Get
        Return dcEccEstPrec
      End Get
    End Property

    Public ReadOnly Property CredCol13Column() As DataColumn
      Get
        Return dcCredCol13
      End Get
    End Property

    Public ReadOnly Property EccNazRes_FlagColumn() As DataColumn
      Get
        Return dcEccNazRes_Flag
      End Get
    End Property

    Public ReadOnly Property EccNazResColumn() As DataColumn
      Get
        Return dcEccNazRes
      End Get
    End Property

    Public ReadOnly Property EccEstResColumn() As DataColumn
      Get
        Return dcEccEstRes
      End Get
    End Property

    Public ReadOnly Property DebitoColumn() As DataColumn
      Get
        Return dcDebito
      End Get
    End Property

    Public ReadOnly Property DenomColumn() As DataColumn
      Get
        Return dcDenom
      End Get
    End Property

    Public ReadOnly Property CodIdEstColumn() As DataColumn
      Get
        Return dcCodIdEst
      End Get
    End Property

    Public ReadOnly Property Reddcompl_AccColumn() As DataColumn
      Get
        Return dcReddcompl_Acc
      End Get
    End Property

    Public ReadOnly Property ImpLorda_AccColumn() As DataColumn
      Get
        Return dcImpLorda_Acc
      End Get
    End Property

    Public ReadOnly Property EccNaz_AccColumn() As DataColumn
      Get
        Return dcEccNaz_Acc
      End Get
    End Property

    Public ReadOnly Property EccEst_AccColumn() As DataColumn
      Get
        Return dcEccEst_Acc
      End Get
    End Property

    Public ReadOnly Property EccNazRes_Flag_AccColumn() As DataColumn
      Get
        Return dcEccNazRes_Flag_Acc
      End Get
    End Property

    Public ReadOnly Property EccNazRes_AccColumn() As DataColumn
      Get
        Return dcEccNazRes_Acc
      End Get
    End Property

    Public ReadOnly Property EccEstRes_AccColumn() As DataColumn
      Get
        Return dcEccEstRes_Acc
      End Get
    End Property

    Public ReadOnly Property Debito_AccColumn() As DataColumn
      Get
        Return dcDebito_Acc
      End Get
    End Property

    Public ReadOnly Property CredIndirColumn() As DataColumn
      Get
        Return dcCredIndir
      End Get
    End Property

    Public ReadOnly Property FlagEccNazColumn() As DataColumn
      Get
        Return dcFlagEccNaz
      End Get
    End Property

    Public ReadOnly Property FlagEccNaz_AccColumn() As DataColumn
      Get
        Return dcFlagEccNaz_Acc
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
#End Region




    ''' <summary>
    ''' Count of the underlying Rows collection. Rows in the Deleted state stay in Rows until
    ''' changes are accepted, so they are counted too.
    ''' </summary>
    Public ReadOnly Property Count() As Int32
      Get
        Return MyBase.Rows.Count
      End Get
    End Property

    ''' <summary>
    ''' Indexes Rows by position; an index outside 0 to Count - 1 throws from the Rows collection.
    ''' The cast holds for every row because NewRowFromBuilder creates them all.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal index As Int32) As _740_066Row
      Get
        Return CType(MyBase.Rows(index), _740_066Row)
      End Get
    End Property

    ''' <summary>
    ''' Same rebinding as the DataSet's Clone: the copy's column fields are looked up again by name,
    ''' so they refer to the copy's columns and not to this table's.
    ''' </summary>
    Public Overrides Function Clone() As DataTable
      Dim dt As _740_066DataTable = CType(MyBase.Clone(), _740_066DataTable)

      dt.InitVars()

      Return dt
    End Function

    ''' <summary>
    ''' NewRow goes through NewRowFromBuilder below, which is why the result casts to _740_066Row.
    ''' The row is detached: it is neither in Rows nor counted until Add_740_066Row.
    ''' </summary>
    Public Function New_740_066Row() As _740_066Row
      Return CType(MyBase.NewRow(), _740_066Row)
    End Function

    ''' <summary>
    ''' Rows.Remove takes the row out of the collection outright rather than marking it Deleted, so
    ''' no pending deletion remains for later change tracking to see.
    ''' </summary>
    Public Sub Remove_740_066Row(ByVal row As _740_066Row)
      MyBase.Rows.Remove(row)
    End Sub

    ''' <summary>
    ''' Adding checks the primary key and the non-null Sys_NumDic column, and throws on a duplicate
    ''' key or a missing Sys_NumDic while constraints are enforced.
    ''' </summary>
    Public Sub Add_740_066Row(ByVal row As _740_066Row)
      MyBase.Rows.Add(row)
    End Sub


    ''' <summary>
    ''' Enumerates Rows through the non-generic interface. For Each over the table yields
    ''' _740_066Row instances typed as Object unless the loop variable is declared with the row
    ''' type.
    ''' </summary>
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return MyBase.Rows.GetEnumerator
    End Function

    ''' <summary>
    ''' DataTable calls this whenever it creates a row, which makes every row in this table a
    ''' _740_066Row. GetRowType below reports the same type to the framework.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New _740_066Row(builder)
    End Function

    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_740_066Row)
    End Function

    ''' <summary>
    ''' Finds a row by the primary key defined in InitClass. The five values must be given in the
    ''' constraint's column order, and the result is Nothing when no row matches. For example, a
    ''' call with Sys_Identity 5 can only return the row whose Sys_Identity is 5 and whose other
    ''' four key columns equal the given strings.
    ''' </summary>
    Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_066Row
      Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_066Row)
    End Function

  End Class

  ''' <summary>
  ''' Typed row. Each property reaches its column through the owning table's Column properties and
  ''' passes the value and the column name to helpers inherited from DataRowBase.
  ''' </summary>
  <DebuggerStepThrough()> _
      Public Class _740_066Row
    Inherits DataRowBase

    ''' <summary>
    ''' Owning table, cast once at construction and used by every property to reach the column
    ''' fields.
    ''' </summary>
    Private dt740_066 As _740_066DataTable

    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)

      ' The cast succeeds because the builder that the typed table's NewRowFromBuilder passes in
      ' ties the row to that table.
      dt740_066 = CType(Me.Table, _740_066DataTable)
    End Sub

    ''' <summary>
    ''' String properties share one pattern: the getter passes the current item and the column name
    ''' to GetFieldString, and the setter passes the current item, the new value and the name to
    ''' SetField. No value check happens here.
    ''' </summary>
    Public Property FLAG() As String
      Get
        Return GetFieldString(Me.Item(dt740_066.FLAGColumn), Me.dt740_066.FLAGColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me.Item(dt740_066.FLAGColumn), value, Me.dt740_066.FLAGColumn.ColumnName)
      End Set
    End Property

    Public Property DatVar() As String
      Get
        Return GetFieldString(Me.Item(dt740_066.DatVarColumn), Me.dt740_066.DatVarColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me.Item(dt740_066.DatVarColumn), value, Me.dt740_066.DatVarColumn.ColumnName)
      End Set
    End Property

    Public Property OraVar() As String
      Get
        Return GetFieldString(Me.Item(dt740_066.OraVarColumn), Me.dt740_066.OraVarColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me.Item(dt740_066.OraVarColumn), value, Me.dt740_066.OraVarColumn.ColumnName)
      End Set
    End Property

    Public Property FlagEdit() As String
      Get
        Return GetFieldString(Me.Item(dt740_066.FlagEditColumn), Me.dt740_066.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me.Item(dt740_066.FlagEditColumn), value, Me.dt740_066.FlagEditColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreDic() As String
      Get
        Return GetFieldString(Me.Item(dt740_066.ChiavePadreDicColumn), Me.dt740_066.ChiavePadreDicColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me.Item(dt740_066.ChiavePadreDicColumn), value, Me.dt740_066.ChiavePadreDicColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreCustom() As String
      Get
        Return GetFieldString(Me.Item(dt740_066.ChiavePadreCustomColumn), Me.dt740_066.ChiavePadreCustomColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me.Item(dt740_066.ChiavePadreCustomColumn), value, Me.dt740_066.ChiavePadreCustomColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveCustom() As String
      Get
        Return GetFieldString(Me.Item(dt740_066.ChiaveCustomColumn), Me.dt740_066.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me.Item(dt740_066.ChiaveCustomColumn), value, Me.dt740_066.ChiaveCustomColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Calc_CE is the only Short property whose setter checks the value.
    ''' </summary>
    Public Property Calc_CE() As Short
      Get
        Return GetFieldShort(Me.Item(dt740_066.Calc_CEColumn), Me.dt740_066.Calc_CEColumn.ColumnName)
      End Get
      Set(ByVal value As Short)
        ' A substring test of the value's text against 0|1. For a Short, only 0 and 1 give text
        ' found in it: 1 is found and stored, while 2 and 10 are not found. A rejected value shows
        ' a message box and returns without storing or raising an error, so the column keeps its
        ' previous value.
        If Not "0|1".Contains(value.ToString) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_CE della tabella 740_066", value.ToString))

        Else
          SetField(Me.Item(dt740_066.Calc_CEColumn), value, Me.dt740_066.Calc_CEColumn.ColumnName)

        End If
      End Set
    End Property

    Public Property CodEst() As String
      Get
        Return GetFieldString(Me.Item(dt740_066.CodEstColumn), Me.dt740_066.CodEstColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me.Item(dt740_066.CodEstColumn), value, Me.dt740_066.CodEstColumn.ColumnName)
      End Set
    End Property

    Public Property Anno() As String
      Get
        Return GetFieldString(Me.Item(dt740_066.AnnoColumn), Me.dt740_066.AnnoColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me.Item(dt740_066.AnnoColumn), value, Me.dt740_066.AnnoColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Long properties pass False as the third argument of GetFieldlong. The read-only overload
    ''' below lets the caller choose that argument instead.
    ''' </summary>
    Public Property ReddEst() As Long
      Get
        Return GetFieldlong(Me.Item(dt740_066.ReddEstColumn), Me.dt740_066.ReddEstColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me.Item(dt740_066.ReddEstColumn), value, Me.dt740_066.ReddEstColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Read-only twin of ReddEst that forwards bolNegative to GetFieldlong, so ReddEst(False)
    ''' returns the same as ReddEst. Every Long property and the Decimal Aliq has such a twin; the
    ''' Short, String and Int32 properties do not.
    ''' </summary>
    Public ReadOnly Property ReddEst(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(dt740_066.ReddEstColumn), Me.dt740_066.ReddEstColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property ImpEst() As Long
      Get
        Return GetFieldlong(Me.Item(dt740_066.ImpEstColumn), Me.dt740_066.ImpEstColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me.Item(dt740_066.ImpEstColumn), value, Me.dt740_066.ImpEstColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ImpEst(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(dt740_066.ImpEstColumn), Me.dt740_066.ImpEstColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property Reddcompl() As Long
      Get
        Return GetFieldlong(Me.Item(dt740_066.ReddcomplColumn), Me.dt740_066.ReddcomplColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me.Item(dt740_066.ReddcomplColumn), value, Me.dt740_066.ReddcomplColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Reddcompl(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(dt740_066.ReddcomplColumn), Me.dt740_066.ReddcomplColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property CredDiCui() As Long
      Get
        Return GetFieldlong(Me.Item(dt740_066.CredDiCuiColumn), Me.dt740_066.CredDiCuiColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me.Item(dt740_066.CredDiCuiColumn), value, Me.dt740_066.CredDiCuiColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property CredDiCui(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(dt740_066.CredDiCuiColumn), Me.dt740_066.CredDiCuiColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property ImpLorda() As Long
      Get
        Return GetFieldlong(Me.Item(dt740_066.ImpLordaColumn), Me.dt740_066.ImpLordaColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me.Item(dt740_066.ImpLordaColumn), value, Me.dt740_066.ImpLordaColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ImpLorda(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(dt740_066.ImpLordaColumn), Me.dt740_066.ImpLordaColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Decimal counterpart of the Long pattern, going through GetFieldDec with the same False
    ''' default.
    ''' </summary>
    Public Property Aliq() As Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_066.AliqColumn), Me.dt740_066.AliqColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me.Item(dt740_066.AliqColumn), value, Me.dt740_066.AliqColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Aliq(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me.Item(dt740_066.AliqColumn), Me.dt740_066.AliqColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property EccNaz() As Long
      Get
        Return GetFieldlong(Me.Item(dt740_066.EccNazColumn), Me.dt740_066.EccNazColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me.Item(dt740_066.EccNazColumn), value, Me.dt740_066.EccNazColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property EccNaz(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(dt740_066.EccNazColumn), Me.dt740_066.EccNazColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property EccEst() As Long
      Get
        Return GetFieldlong(Me.Item(dt740_066.EccEstColumn), Me.dt740_066.EccEstColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me.Item(dt740_066.EccEstColumn), value, Me.dt740_066.EccEstColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property EccEst(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(dt740_066.EccEstColumn), Me.dt740_066.EccEstColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property EccNazPrec() As Long
      Get
        Return GetFieldlong(Me.Item(dt740_066.EccNazPrecColumn), Me.dt740_066.EccNazPrecColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me.Item(dt740_066.EccNazPrecColumn), value, Me.dt740_066.EccNazPrecColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property EccNazPrec(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(dt740_066.EccNazPrecColumn), Me.dt740_066.EccNazPrecColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property EccNazNegPrec() As Long
      Get
        Return GetFieldlong(Me.Item(dt740_066.EccNazNegPrecColumn), Me.dt740_066.EccNazNegPrecColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me.Item(dt740_066.EccNazNegPrecColumn), value, Me.dt740_066.EccNazNegPrecColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property EccNazNegPrec(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(dt740_066.EccNazNegPrecColumn), Me.dt740_066.EccNazNegPrecColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property CredCol10() As Long
      Get
        Return GetFieldlong(Me.Item(dt740_066.CredCol10Column), Me.dt740_066.CredCol10Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me.Item(dt740_066.CredCol10Column), value, Me.dt740_066.CredCol10Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property CredCol10(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(dt740_066.CredCol10Column), Me.dt740_066.CredCol10Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property EccEstPrec() As Long
      Get
        Return GetFieldlong(Me.Item(dt740_066.EccEstPrecColumn), Me.dt740_066.EccEstPrecColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me.Item(dt740_066.EccEstPrecColumn), value, Me.dt740_066.EccEstPrecColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property EccEstPrec(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(dt740_066.EccEstPrecColumn), Me.dt740_066.EccEstPrecColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property CredCol13() As Long
      Get
        Return GetFieldlong(Me.Item(dt740_066.CredCol13Column), Me.dt740_066.CredCol13Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me.Item(dt740_066.CredCol13Column), value, Me.dt740_066.CredCol13Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property CredCol13(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(dt740_066.CredCol13Column), Me.dt740_066.CredCol13Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Short properties without a check read through GetFieldShort and store any Short the caller
    ''' gives.
    ''' </summary>
    Public Property EccNazRes_Flag() As Short
      Get
        Return GetFieldShort(Me.Item(dt740_066.EccNazRes_FlagColumn), Me.dt740_066.EccNazRes_FlagColumn.ColumnName)
      End Get
      Set(ByVal value As Short)
        SetField(Me.Item(dt740_066.EccNazRes_FlagColumn), value, Me.dt740_066.EccNazRes_FlagColumn.ColumnName)
      End Set
    End Property

    Public Property EccNazRes() As Long
      Get
        Return GetFieldlong(Me.Item(dt740_066.EccNazResColumn), Me.dt740_066.EccNazResColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me.Item(dt740_066.EccNazResColumn), value, Me.dt740_066.EccNazResColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property EccNazRes(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(dt740_066.EccNazResColumn), Me.dt740_066.EccNazResColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property EccEstRes() As Long
      Get
        Return GetFieldlong(Me.Item(dt740_066.EccEstResColumn), Me.dt740_066.EccEstResColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me.Item(dt740_066.EccEstResColumn), value, Me.dt740_066.EccEstResColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property EccEstRes(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(dt740_066.EccEstResColumn), Me.dt740_066.EccEstResColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property Debito() As Long
      Get
        Return GetFieldlong(Me.Item(dt740_066.DebitoColumn), Me.dt740_066.DebitoColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me.Item(dt740_066.DebitoColumn), value, Me.dt740_066.DebitoColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Debito(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(dt740_066.DebitoColumn), Me.dt740_066.DebitoColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Denom is the widest String column, 60 characters; CodIdEst below allows 20.
    ''' </summary>
    Public Property Denom() As String
      Get
        Return GetFieldString(Me.Item(dt740_066.DenomColumn), Me.dt740_066.DenomColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me.Item(dt740_066.DenomColumn), value, Me.dt740_066.DenomColumn.ColumnName)
      End Set
    End Property

    Public Property CodIdEst() As String
      Get
        Return GetFieldString(Me.Item(dt740_066.CodIdEstColumn), Me.dt740_066.CodIdEstColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me.Item(dt740_066.CodIdEstColumn), value, Me.dt740_066.CodIdEstColumn.ColumnName)
      End Set
    End Property

    Public Property Reddcompl_Acc() As Long
      Get
        Return GetFieldlong(Me.Item(dt740_066.Reddcompl_AccColumn), Me.dt740_066.Reddcompl_AccColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me.Item(dt740_066.Reddcompl_AccColumn), value, Me.dt740_066.Reddcompl_AccColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Reddcompl_Acc(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(dt740_066.Reddcompl_AccColumn), Me.dt740_066.Reddcompl_AccColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property ImpLorda_Acc() As Long
      Get
        Return GetFieldlong(Me.Item(dt740_066.ImpLorda_AccColumn), Me.dt740_066.ImpLorda_AccColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me.Item(dt740_066.ImpLorda_AccColumn), value, Me.dt740_066.ImpLorda_AccColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ImpLorda_Acc(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(dt740_066.ImpLorda_AccColumn), Me.dt740_066.ImpLorda_AccColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property EccNaz_Acc() As Long
      Get
        Return GetFieldlong(Me.Item(dt740_066.EccNaz_AccColumn), Me.dt740_066.EccNaz_AccColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me.Item(dt740_066.EccNaz_AccColumn), value, Me.dt740_066.EccNaz_AccColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property EccNaz_Acc(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(dt740_066.EccNaz_AccColumn), Me.dt740_066.EccNaz_AccColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property EccEst_Acc() As Long
      Get
        Return GetFieldlong(Me.Item(dt740_066.EccEst_AccColumn), Me.dt740_066.EccEst_AccColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me.Item(dt740_066.EccEst_AccColumn), value, Me.dt740_066.EccEst_AccColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property EccEst_Acc(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(dt740_066.EccEst_AccColumn), Me.dt740_066.EccEst_AccColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property EccNazRes_Flag_Acc() As Short
      Get
        Return GetFieldShort(Me.Item(dt740_066.EccNazRes_Flag_AccColumn), Me.dt740_066.EccNazRes_Flag_AccColumn.ColumnName)
      End Get
      Set(ByVal value As Short)
        SetField(Me.Item(dt740_066.EccNazRes_Flag_AccColumn), value, Me.dt740_066.EccNazRes_Flag_AccColumn.ColumnName)
      End Set
    End Property

    Public Property EccNazRes_Acc() As Long
      Get
        Return GetFieldlong(Me.Item(dt740_066.EccNazRes_AccColumn), Me.dt740_066.EccNazRes_AccColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me.Item(dt740_066.EccNazRes_AccColumn), value, Me.dt740_066.EccNazRes_AccColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property EccNazRes_Acc(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(dt740_066.EccNazRes_AccColumn), Me.dt740_066.EccNazRes_AccColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property EccEstRes_Acc() As Long
      Get
        Return GetFieldlong(Me.Item(dt740_066.EccEstRes_AccColumn), Me.dt740_066.EccEstRes_AccColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me.Item(dt740_066.EccEstRes_AccColumn), value, Me.dt740_066.EccEstRes_AccColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property EccEstRes_Acc(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(dt740_066.EccEstRes_AccColumn), Me.dt740_066.EccEstRes_AccColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property Debito_Acc() As Long
      Get
        Return GetFieldlong(Me.Item(dt740_066.Debito_AccColumn), Me.dt740_066.Debito_AccColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me.Item(dt740_066.Debito_AccColumn), value, Me.dt740_066.Debito_AccColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Debito_Acc(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(dt740_066.Debito_AccColumn), Me.dt740_066.Debito_AccColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property CredIndir() As String
      Get
        Return GetFieldString(Me.Item(dt740_066.CredIndirColumn), Me.dt740_066.CredIndirColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        ' Empty input, and Nothing (which VB compares equal to an empty string), skip the list
        ' check and go straight to SetField. Any other value must be an exact element of the split
        ' list, which holds a single space, 1 and 2. So 1 is stored, while 3 or 12 shows the
        ' message and leaves the column unchanged.
        If value <> "" AndAlso Array.IndexOf(" |1|2".Split("|"c), value) < 0 Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CredIndir della tabella 740_066", value.ToString))

        Else
          SetField(Me.Item(dt740_066.CredIndirColumn), value, Me.dt740_066.CredIndirColumn.ColumnName)

        End If
      End Set
    End Property

    Public Property FlagEccNaz() As Short
      Get
        Return GetFieldShort(Me.Item(dt740_066.FlagEccNazColumn), Me.dt740_066.FlagEccNazColumn.ColumnName)
      End Get
      Set(ByVal value As Short)
        SetField(Me.Item(dt740_066.FlagEccNazColumn), value, Me.dt740_066.FlagEccNazColumn.ColumnName)
      End Set
    End Property

    Public Property FlagEccNaz_Acc() As Short
      Get
        Return GetFieldShort(Me.Item(dt740_066.FlagEccNaz_AccColumn), Me.dt740_066.FlagEccNaz_AccColumn.ColumnName)
      End Get
      Set(ByVal value As Short)
        SetField(Me.Item(dt740_066.FlagEccNaz_AccColumn), value, Me.dt740_066.FlagEccNaz_AccColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Sys_NumArc is one of the five key columns, at most three characters long.
    ''' </summary>
    Public Property Sys_NumArc() As String
      Get
        Return GetFieldString(Me.Item(dt740_066.Sys_NumArcColumn), Me.dt740_066.Sys_NumArcColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me.Item(dt740_066.Sys_NumArcColumn), value, Me.dt740_066.Sys_NumArcColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Sys_Identity is filled by the column's auto-increment, but this setter still allows
    ''' overwriting it. A value already held by a row with the same other four key values breaks the
    ''' primary key when constraints are enforced.
    ''' </summary>
    Public Property Sys_Identity() As Int32
      Get
        Return GetFieldInt(Me.Item(dt740_066.Sys_IdentityColumn), Me.dt740_066.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal value As Int32)
        SetField(Me.Item(dt740_066.Sys_IdentityColumn), value, Me.dt740_066.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Sys_NumDic must be set on every new row before it is added, since its column allows no
    ''' DBNull and has no default.
    ''' </summary>
    Public Property Sys_NumDic() As Int32
      Get
        Return GetFieldInt(Me.Item(dt740_066.Sys_NumDicColumn), Me.dt740_066.Sys_NumDicColumn.ColumnName)
      End Get
      Set(ByVal value As Int32)
        SetField(Me.Item(dt740_066.Sys_NumDicColumn), value, Me.dt740_066.Sys_NumDicColumn.ColumnName)
      End Set
    End Property


  End Class

End Class
