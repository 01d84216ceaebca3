''' <summary>
''' Defines a typed ADO.NET DataSet that holds one table named 740_261, a typed table class with one
''' cached DataColumn field per column, and a typed row class whose properties read and write those
''' columns through the base row helpers. A fresh instance builds the schema in code through
''' InitClass. A deserialized instance rebuilds the schema from the XmlSchema entry, merges it into
''' a typed table that starts with no columns, and then calls InitVars to bind the cached fields by
''' column name. Rows reach their cells through the owning table's cached column fields, so those
''' fields must be bound before any row property is used. The six key columns form the table's
''' primary key, and FindByKey depends on it.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_261
  Inherits Framework.Base.Serv_DefBase.DataSetBase
  ''' <summary>
  ''' Cached reference to the typed table, returned by the _740_261 property. It is set by InitClass
  ''' on construction and by InitVars after a merge or clone. It stays Nothing when a deserialized
  ''' schema has no table named 740_261.
  ''' </summary>
  Private dt740_261 As _740_261DataTable

  ''' <summary>
  ''' Builds the full schema in code, so a new instance already holds an empty 740_261 table with
  ''' all its columns and its key constraint.
  ''' </summary>
  Public Sub New()
    MyBase.New()
    Me.InitClass()
  End Sub

  ''' <summary>
  ''' Deserialization constructor. It rebuilds the schema first and only then lets the base class
  ''' read the serialized data, so that data has tables and columns to land in.
  ''' </summary>
  Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
    MyBase.New()
    ' SerializationInfo.GetValue throws when the entry is absent instead of returning Nothing, so
    ' the Else branch below only handles a schema entry stored as null.
    Dim xmlSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
    If Not xmlSchema Is Nothing Then
      Dim ds As New DataSet
      ' The schema is parsed into a scratch DataSet first, so its table and settings can be
      ' inspected before anything is added to this instance.
      ds.ReadXmlSchema(New Xml.XmlTextReader(New IO.StringReader(xmlSchema)))

      ' An empty typed table is added under the same name before the merge. Merge then matches it
      ' by name and fills in its columns, and the table stays a _740_261DataTable instead of
      ' becoming a plain DataTable created by Merge. This uses the constructor that takes a table,
      ' which copies only the name.
      If Not ds.Tables("740_261") Is Nothing Then Tables.Add(New _740_261DataTable(ds.Tables("740_261")))

      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      ' MissingSchemaAction.Add lets the merge create every column and table from the parsed
      ' schema that this instance lacks. False means incoming values are not kept back in favour
      ' of local changes, although at this point there are no local rows.
      MyBase.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      ' InitVars must run after Merge, because the columns it looks up by name exist only once the
      ' merge has added them.
      Me.InitVars()
    Else
      ' With no stored schema, the instance falls back to the same in-code schema as the public
      ' constructor.
      Me.InitClass()
    End If
    MyBase.GetSerializationData(info, context)
  End Sub


  ''' <summary>
  ''' Rebinds the cached table field by name and then the table's cached column fields. It is needed
  ''' whenever tables were created by something other than InitClass, such as a merge or a clone. If
  ''' no 740_261 table exists, the field becomes Nothing and the column binding is skipped.
  ''' </summary>
  Friend Sub InitVars()
    dt740_261 = CType(Me.Tables("740_261"), _740_261DataTable)
    If Not dt740_261 Is Nothing Then dt740_261.InitVars()
  End Sub

  ''' <summary>
  ''' Creates the one table and registers it in Tables. EnforceConstraints is set to True, so the
  ''' table's unique key is checked as rows are added.
  ''' </summary>
  Private Sub InitClass()
    Me.DataSetName = "ds740_261"
    Me.EnforceConstraints = True
    ' Tabella 740_261
    dt740_261 = New _740_261DataTable
    Me.Tables.Add(dt740_261)
  End Sub


  ''' <summary>
  ''' Returning False makes the framework's ShouldSerialize check report that the Tables collection
  ''' needs no separate persistence as a property value.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Same as ShouldSerializeTables, for the Relations collection, which this class never fills.
  ''' </summary>
  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Scans Tables in order and returns the first table whose runtime type is exactly objtype, using
  ''' Is on the Type objects. A table of a derived type does not match. It returns Nothing when no
  ''' table matches. If the matching table does not derive from DataTableBase, the CType cast throws
  ''' InvalidCastException.
  ''' </summary>
  Public Function GetTabellaByType(ByVal objtype As Type) As Framework.Base.Serv_DefBase.DataTableBase
    Dim dt As DataTable
    For Each dt In Me.Tables
      If dt.GetType Is objtype Then
        Return CType(dt, Framework.Base.Serv_DefBase.DataTableBase)
      End If
    Next
    Return Nothing
  End Function

  ''' <summary>
  ''' Exposes the cached typed table. This is Nothing after deserializing a schema that lacks the
  ''' table.
  ''' </summary>
  Public ReadOnly Property _740_261() As _740_261DataTable
    Get
      Return dt740_261
    End Get
  End Property


  ''' <summary>
  ''' After the base copy is built, InitVars rebinds the copy's cached table and column fields by
  ''' name to the copy's own objects. Accessors on the clone therefore reach the clone's table.
  ''' </summary>
  Public Overrides Function Clone() As DataSet
    Dim _clone As ds740_261

    _clone = CType(MyBase.Clone(), ds740_261)
    _clone.InitVars()

    Return _clone
  End Function


  ''' <summary>
  ''' Typed table for 740_261. Columns are created in InitClass for new tables or supplied by a
  ''' merge and bound in InitVars, and rows are produced as _740_261Row through NewRowFromBuilder.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _740_261DataTable
    Inherits Framework.Base.Serv_DefBase.DataTableBase
    Implements System.Collections.IEnumerable

    ''' <summary>
    ''' Cached column references, one for each column in the table. They are read by the public
    ''' *Column properties, and through those by every row property. They are assigned once in
    ''' InitClass or again by name in InitVars.
    ''' </summary>
    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiavePadreDic As DataColumn
    Private dcChiavePadreCustom As DataColumn
    Private dcChiavePadreMov As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcChiaveMov As DataColumn
    Private dcLB1_NumContrLoc As DataColumn
    Private dcLB2_UnMobInt As DataColumn
    Private dcLB3_UnMobParz As DataColumn
    Private dcLB4_Anno As DataColumn
    Private dcLB5_Durata As DataColumn
    Private dcLB8_CodCom As DataColumn
    Private dcLB6_Comune As DataColumn
    Private dcLB7_Pro As DataColumn
    Private dcLB9_Tipo As DataColumn
    Private dcLB10_Ind As DataColumn
    Private dcLB11_NumCiv As DataColumn
    Private dcLB12_Scala As DataColumn
    Private dcLB13_Interno As DataColumn
    Private dcLB14_Sezione As DataColumn
    Private dcLB15_Foglio As DataColumn
    Private dcLB16_ParticellaNum As DataColumn
    Private dcLB17_ParticellaDen As DataColumn
    Private dcLB18_SubAlt As DataColumn
    Private dcLB19_ImpCorr As DataColumn
    Private dcLB20_RitOper As DataColumn
    Private dcLB21_LocNoPropr As DataColumn
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn


    ''' <summary>
    ''' Constructor for the in-code schema. It creates all columns and the key constraint before the
    ''' database settings are assigned.
    ''' </summary>
    Friend Sub New()
      MyBase.New("740_261")
      Me.InitClass()

      ' These settings are assigned with the same values in both constructors, so any change to
      ' them has to be made in both places.
      Me.NomeDatabase = "TELROTRO-2025"
      Me.YearForDbUnico = "2025"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "daltadex"
    End Sub

    ''' <summary>
    ''' Uses only the source table's name and copies none of its columns. The caller must supply the
    ''' columns afterwards, as the DataSet deserialization constructor does through Merge followed
    ''' by InitVars.
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
      MyBase.New(table.TableName)

      Me.NomeDatabase = "TELROTRO-2025"
      Me.YearForDbUnico = "2025"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "daltadex"
    End Sub


    ''' <summary>
    ''' Looks every column up by name. A name missing from Columns leaves its field Nothing, and any
    ''' row property that uses that column then fails when it indexes the row with Nothing.
    ''' </summary>
    Friend Sub InitVars()
      dcFLAG = MyBase.Columns("FLAG")
      dcDatVar = MyBase.Columns("DatVar")
      dcOraVar = MyBase.Columns("OraVar")
      dcFlagEdit = MyBase.Columns("FlagEdit")
      dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
      dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
      dcChiavePadreMov = MyBase.Columns("ChiavePadreMov")
      dcChiaveCustom = MyBase.Columns("ChiaveCustom")
      dcChiaveMov = MyBase.Columns("ChiaveMov")
      dcLB1_NumContrLoc = MyBase.Columns("LB1_NumContrLoc")
      dcLB2_UnMobInt = MyBase.Columns("LB2_UnMobInt")
      dcLB3_UnMobParz = MyBase.Columns("LB3_UnMobParz")
      dcLB4_Anno = MyBase.Columns("LB4_Anno")
      dcLB5_Durata = MyBase.Columns("LB5_Durata")
      dcLB8_CodCom = MyBase.Columns("LB8_CodCom")
      dcLB6_Comune = MyBase.Columns("LB6_Comune")
      dcLB7_Pro = MyBase.Columns("LB7_Pro")
      dcLB9_Tipo = MyBase.Columns("LB9_Tipo")
      dcLB10_Ind = MyBase.Columns("LB10_Ind")
      dcLB11_NumCiv = MyBase.Columns("LB11_NumCiv")
      dcLB12_Scala = MyBase.Columns("LB12_Scala")
      dcLB13_Interno = MyBase.Columns("LB13_Interno")
      dcLB14_Sezione = MyBase.Columns("LB14_Sezione")
      dcLB15_Foglio = MyBase.Columns("LB15_Foglio")
      dcLB16_ParticellaNum = MyBase.Columns("LB16_ParticellaNum")
      dcLB17_ParticellaDen = MyBase.Columns("LB17_ParticellaDen")
      dcLB18_SubAlt = MyBase.Columns("LB18_SubAlt")
      dcLB19_ImpCorr = MyBase.Columns("LB19_ImpCorr")
      dcLB20_RitOper = MyBase.Columns("LB20_RitOper")
      dcLB21_LocNoPropr = MyBase.Columns("LB21_LocNoPropr")
      dcSys_NumArc = MyBase.Columns("Sys_NumArc")
      dcSys_Identity = MyBase.Columns("Sys_Identity")
      dcSys_NumDic = MyBase.Columns("Sys_NumDic")
    End Sub

    ''' <summary>
    ''' Columns are added in this order, which is the column order of the table. String columns get
    ''' a MaxLength, and ADO.NET rejects an assigned string longer than that limit with an
    ''' exception; for example, a 7-character DatVar fails against its limit of 6.
    ''' </summary>
    Private Sub InitClass()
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
      ' The PK extended property is only a marker carried on the column for code that reads
      ' ExtendedProperties. The key itself is enforced by the constraint at the end of this
      ' method.
      dcChiavePadreDic.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiavePadreDic)
      dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiavePadreCustom.MaxLength = 3
      dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiavePadreCustom)
      dcChiavePadreMov = New DataColumn("ChiavePadreMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiavePadreMov.MaxLength = 6
      dcChiavePadreMov.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiavePadreMov)
      dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiaveCustom.MaxLength = 3
      dcChiaveCustom.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiaveCustom)
      dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiaveMov.MaxLength = 4
      dcChiaveMov.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiaveMov)
      ' The numeric columns (Int16 here and for LB5_Durata, Decimal for LB19 and LB20) have no
      ' MaxLength, because MaxLength applies only to string columns.
      dcLB1_NumContrLoc = New DataColumn("LB1_NumContrLoc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcLB1_NumContrLoc)
      dcLB2_UnMobInt = New DataColumn("LB2_UnMobInt", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcLB2_UnMobInt.MaxLength = 1
      MyBase.Columns.Add(dcLB2_UnMobInt)
      dcLB3_UnMobParz = New DataColumn("LB3_UnMobParz", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcLB3_UnMobParz.MaxLength = 1
      MyBase.Columns.Add(dcLB3_UnMobParz)
      dcLB4_Anno = New DataColumn("LB4_Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcLB4_Anno.MaxLength = 4
      MyBase.Columns.Add(dcLB4_Anno)
      dcLB5_Durata = New DataColumn("LB5_Durata", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcLB5_Durata)
      dcLB8_CodCom = New DataColumn("LB8_CodCom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcLB8_CodCom.MaxLength = 4
      MyBase.Columns.Add(dcLB8_CodCom)
      dcLB6_Comune = New DataColumn("LB6_Comune", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcLB6_Comune.MaxLength = 28
      MyBase.Columns.Add(dcLB6_Comune)
      dcLB7_Pro = New DataColumn("LB7_Pro", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcLB7_Pro.MaxLength = 2
      MyBase.Columns.Add(dcLB7_Pro)
      dcLB9_Tipo = New DataColumn("LB9_Tipo", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcLB9_Tipo.MaxLength = 10
      MyBase.Columns.Add(dcLB9_Tipo)
      dcLB10_Ind = New DataColumn("LB10_Ind", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcLB10_Ind.MaxLength = 30
      MyBase.Columns.Add(dcLB10_Ind)
      dcLB11_NumCiv = New DataColumn("LB11_NumCiv", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcLB11_NumCiv.MaxLength = 5
      MyBase.Columns.Add(dcLB11_NumCiv)
      dcLB12_Scala = New DataColumn("LB12_Scala", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcLB12_Scala.MaxLength = 3
      MyBase.Columns.Add(dcLB12_Scala)
      dcLB13_Interno = New DataColumn("LB13_Interno", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcLB13_Interno.MaxLength = 3
      MyBase.Columns.Add(dcLB13_Interno)
      dcLB14_Sezione = New DataColumn("LB14_Sezione", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcLB14_Sezione.MaxLength = 3
      MyBase.Columns.Add(dcLB14_Sezione)
      dcLB15_Foglio = New DataColumn("LB15_Foglio", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcLB15_Foglio.MaxLength = 5
      MyBase.Columns.Add(dcLB15_Foglio)
      dcLB16_ParticellaNum = New DataColumn("LB16_ParticellaNum", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcLB16_ParticellaNum.MaxLength = 5
      MyBase.Columns.Add(dcLB16_ParticellaNum)
      dcLB17_ParticellaDen = New DataColumn("LB17_ParticellaDen", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcLB17_ParticellaDen.MaxLength = 4
      MyBase.Columns.Add(dcLB17_ParticellaDen)
      dcLB18_SubAlt = New DataColumn("LB18_SubAlt", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcLB18_SubAlt.MaxLength = 4
      MyBase.Columns.Add(dcLB18_SubAlt)
      dcLB19_ImpCorr = New DataColumn("LB19_ImpCorr", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcLB19_ImpCorr)
      dcLB20_RitOper = New DataColumn("LB20_RitOper", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcLB20_RitOper)
      dcLB21_LocNoPropr = New DataColumn("LB21_LocNoPropr", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcLB21_LocNoPropr.MaxLength = 1
      MyBase.Columns.Add(dcLB21_LocNoPropr)
      dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcSys_NumArc.MaxLength = 3
      MyBase.Columns.Add(dcSys_NumArc)
      ' Sys_Identity is filled in automatically. Each row created from this table gets the next
      ' value in sequence, so a new table's rows get 1, 2, 3 and so on. AllowDBNull False means it
      ' can never be cleared to null.
      dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      dcSys_Identity.AllowDBNull = False
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1
      MyBase.Columns.Add(dcSys_Identity)
      ' Sys_NumDic has no default and rejects null. A row must be given a value here before it is
      ' added, or Rows.Add throws NoNullAllowedException.
      dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      dcSys_NumDic.AllowDBNull = False
      MyBase.Columns.Add(dcSys_NumDic)

      ' The last argument True makes this constraint the table's primary key. Setting the key
      ' makes all six columns reject null and lets Rows.Find in FindByKey work. Two rows that
      ' differ only in Sys_NumArc are distinct, while a row repeating all six values is rejected
      ' while EnforceConstraints is on.
      Constraints.Add(New UniqueConstraint("Uqc740_261", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiavePadreMov, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
    End Sub


    ''' <summary>
    ''' Each *Column property returns the cached field as it stands. These properties return Nothing
    ''' if InitVars could not find the column.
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

    Public ReadOnly Property ChiavePadreMovColumn() As DataColumn
      Get
        Return dcChiavePadreMov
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

    Public ReadOnly Property LB1_NumContrLocColumn() As DataColumn
      Get
        Return dcLB1_NumContrLoc
      End Get
    End Property

    Public ReadOnly Property LB2_UnMobIntColumn() As DataColumn
      Get
        Return dcLB2_UnMobInt
      End Get
    End Property

    Public ReadOnly Property LB3_UnMobParzColumn() As DataColumn
      Get
        Return dcLB3_UnMobParz
      End Get
    End Property

    Public ReadOnly Property LB4_AnnoColumn() As DataColumn
      Get
        Return dcLB4_Anno
      End Get
    End Property

    Public ReadOnly Property LB5_DurataColumn() As DataColumn
      Get
        Return dcLB5_Durata
      End Get
    End Property

    Public ReadOnly Property LB8_CodComColumn() As DataColumn
      Get
        Return dcLB8_CodCom
      End Get
    End Property

    Public ReadOnly Property LB6_ComuneColumn() As DataColumn
      Get
        Return dcLB6_Comune
      End Get
    End Property

    Public ReadOnly Property LB7_ProColumn() As DataColumn
      Get
        Return dcLB7_Pro
      End Get
    End Property

    Public ReadOnly Property LB9_TipoColumn() As DataColumn
      Get
        Return dcLB9_Tipo
      End Get
    End Property

    Public ReadOnly Property LB10_IndColumn() As DataColumn
      Get
        Return dcLB10_Ind
      End Get
    End Property

    Public ReadOnly Property LB11_NumCivColumn() As DataColumn
      Get
        Return dcLB11_NumCiv
      End Get
    End Property

    Public ReadOnly Property LB12_ScalaColumn() As DataColumn
      Get
        Return dcLB12_Scala
      End Get
    End Property

    Public ReadOnly Property LB13_InternoColumn() As DataColumn
      Get
        Return dcLB13_Interno
      End Get
    End Property

    Public ReadOnly Property LB14_SezioneColumn() As DataColumn
      Get
        Return dcLB14_Sezione
      End Get
    End Property

    Public ReadOnly Property LB15_FoglioColumn() As DataColumn
      Get
        Return dcLB15_Foglio
      End Get
    End Property

    Public ReadOnly Property LB16_ParticellaNumColumn() As DataColumn
      Get
        Return dcLB16_ParticellaNum
      End Get
    End Property

    Public ReadOnly Property LB17_ParticellaDenColumn() As DataColumn
      Get
        Return dcLB17_ParticellaDen
      End Get
    End Property

    Public ReadOnly Property LB18_SubAltColumn() As DataColumn
      Get
        Return dcLB18_SubAlt
      End Get
    End Property

    Public ReadOnly Property LB19_ImpCorrColumn() As DataColumn
      Get
        Return dcLB19_ImpCorr
      End Get
    End Property

    Public ReadOnly Property LB20_RitOperColumn() As DataColumn
      Get
        Return dcLB20_RitOper
      End Get
    End Property

    Public ReadOnly Property LB21_LocNoProprColumn() As DataColumn
      Get
        Return dcLB21_LocNoPropr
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
    ''' Current number of rows, deleted rows still attached included, since it reads Rows.Count
    ''' directly.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
      Get
        Return MyBase.Rows.Count
      End Get
    End Property

    ''' <summary>
    ''' Positional access cast to the typed row. The cast holds because NewRowFromBuilder creates
    ''' every row. An index outside 0 to Count minus 1 throws from the row collection.
    ''' </summary>
    Public Default ReadOnly Property Item(ByVal index As Integer) As _740_261Row
      Get
        Return CType(MyBase.Rows(index), _740_261Row)
      End Get
    End Property

    ''' <summary>
    ''' Rebinds the column fields of the copy by name, for the same reason as the DataSet Clone.
    ''' </summary>
    Public Overloads Overrides Function Clone() As DataTable
      Dim _clone As _740_261DataTable

      _clone = CType(MyBase.Clone(), _740_261DataTable)
      _clone.InitVars()

      Return _clone
    End Function


    ''' <summary>
    ''' NewRow goes through NewRowFromBuilder, so the cast always succeeds. The row comes back
    ''' detached with Sys_Identity already assigned, and it joins the table only through
    ''' Add_740_261Row.
    ''' </summary>
    Public Function New_740_261Row() As _740_261Row
      Return CType(MyBase.NewRow, _740_261Row)
    End Function

    ''' <summary>
    ''' Rows.Remove detaches the row outright instead of marking it Deleted, so no delete is left
    ''' pending for that row.
    ''' </summary>
    Public Sub Remove_740_261Row(ByVal row As _740_261Row)
      MyBase.Rows.Remove(row)
    End Sub

    ''' <summary>
    ''' Adding runs the null check on Sys_NumDic and the key columns, and the unique check on the
    ''' six-column key.
    ''' </summary>
    Public Sub Add_740_261Row(ByVal row As _740_261Row)
      MyBase.Rows.Add(row)
    End Sub

    ''' <summary>
    ''' Enumerates the underlying DataRowCollection. Items come back typed as Object and are
    ''' _740_261Row instances.
    ''' </summary>
    Public Overloads Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return MyBase.Rows.GetEnumerator
    End Function


    ''' <summary>
    ''' ADO.NET calls this whenever it creates a row for this table, which makes every row of the
    ''' table a _740_261Row.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
      Return New _740_261Row(builder)
    End Function


    ''' <summary>
    ''' Tells ADO.NET the row type to use when it builds arrays of rows. It must stay consistent
    ''' with NewRowFromBuilder.
    ''' </summary>
    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_740_261Row)
    End Function


    ''' <summary>
    ''' The arguments must follow the constraint's column order: ChiavePadreDic, ChiavePadreCustom,
    ''' ChiavePadreMov, ChiaveCustom, ChiaveMov, Sys_NumArc. It returns Nothing when no row has all
    ''' six values, and relies on the primary key that InitClass sets.
    ''' </summary>
    Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiavePadreMov As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_261Row
      Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_261Row)
    End Function
  End Class

  ''' <summary>
  ''' Typed row for 740_261. Every property gets its column from the owning table's cached fields
  ''' and passes the current cell value and the column name to the base helpers.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _740_261Row
    Inherits Framework.Base.Serv_DefBase.DataRowBase

    ''' <summary>
    ''' The owning table, cached once at construction. All property accessors go through it instead
    ''' of looking up Table each time.
    ''' </summary>
    Private dt740_261 As _740_261DataTable

    ''' <summary>
    ''' The builder already links the row to its table, so Me.Table can be cast to the typed table
    ''' here.
    ''' </summary>
    Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
      MyBase.New(rb)

      Me.dt740_261 = CType(Me.Table, _740_261DataTable)
    End Sub


    ''' <summary>
    ''' Getters pass the raw cell value and the column name to the base helper for the property's
    ''' type. Setters pass the current cell value, the new value and the column name to SetField.
    ''' </summary>
    Public Property FLAG() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_261.FLAGColumn), Me.dt740_261.FLAGColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(Me.dt740_261.FLAGColumn), Value, Me.dt740_261.FLAGColumn.ColumnName)
      End Set
    End Property

    Public Property DatVar() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_261.DatVarColumn), Me.dt740_261.DatVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(Me.dt740_261.DatVarColumn), Value, Me.dt740_261.DatVarColumn.ColumnName)
      End Set
    End Property

    Public Property OraVar() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_261.OraVarColumn), Me.dt740_261.OraVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(Me.dt740_261.OraVarColumn), Value, Me.dt740_261.OraVarColumn.ColumnName)
      End Set
    End Property

    Public Property FlagEdit() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_261.FlagEditColumn), Me.dt740_261.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(Me.dt740_261.FlagEditColumn), Value, Me.dt740_261.FlagEditColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The five Chiave properties and Sys_NumArc edit the primary-key values. Changing them on an
    ''' attached row is checked against the unique key.
    ''' </summary>
    Public Property ChiavePadreDic() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_261.ChiavePadreDicColumn), Me.dt740_261.ChiavePadreDicColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(Me.dt740_261.ChiavePadreDicColumn), Value, Me.dt740_261.ChiavePadreDicColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreCustom() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_261.ChiavePadreCustomColumn), Me.dt740_261.ChiavePadreCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(Me.dt740_261.ChiavePadreCustomColumn), Value, Me.dt740_261.ChiavePadreCustomColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreMov() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_261.ChiavePadreMovColumn), Me.dt740_261.ChiavePadreMovColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(Me.dt740_261.ChiavePadreMovColumn), Value, Me.dt740_261.ChiavePadreMovColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveCustom() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_261.ChiaveCustomColumn), Me.dt740_261.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(Me.dt740_261.ChiaveCustomColumn), Value, Me.dt740_261.ChiaveCustomColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveMov() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_261.ChiaveMovColumn), Me.dt740_261.ChiaveMovColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(Me.dt740_261.ChiaveMovColumn), Value, Me.dt740_261.ChiaveMovColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Short properties use GetFieldShort, the counterpart of the column's Int16 type, so the
    ''' helper and the column type must be changed together.
    ''' </summary>
    Public Property LB1_NumContrLoc() As Short
      Get
        Return MyBase.GetFieldShort(Me(Me.dt740_261.LB1_NumContrLocColumn), Me.dt740_261.LB1_NumContrLocColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        MyBase.SetField(Me(Me.dt740_261.LB1_NumContrLocColumn), Value, Me.dt740_261.LB1_NumContrLocColumn.ColumnName)
      End Set
    End Property

    Public Property LB2_UnMobInt() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_261.LB2_UnMobIntColumn), Me.dt740_261.LB2_UnMobIntColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(Me.dt740_261.LB2_UnMobIntColumn), Value, Me.dt740_261.LB2_UnMobIntColumn.ColumnName)
      End Set
    End Property

    Public Property LB3_UnMobParz() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_261.LB3_UnMobParzColumn), Me.dt740_261.LB3_UnMobParzColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(Me.dt740_261.LB3_UnMobParzColumn), Value, Me.dt740_261.LB3_UnMobParzColumn.ColumnName)
      End Set
    End Property

    Public Property LB4_Anno() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_261.LB4_AnnoColumn), Me.dt740_261.LB4_AnnoColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        ' Accepted values come from this one pipe-separated string: the listed years and a
        ' four-space blank entry that fills the column's full width of 4. Adding a year means
        ' extending this string. A Nothing value skips the test like an empty string and is
        ' stored, which clears the column.
        If Value = "" OrElse Array.IndexOf("    |2023|2024|2025".Split("|"c), Value) >= 0 Then
          ' Reached for an empty string, for Nothing, and for any entry of the list. The value is
          ' handed to SetField unchanged.
          MyBase.SetField(Me(Me.dt740_261.LB4_AnnoColumn), Value, Me.dt740_261.LB4_AnnoColumn.ColumnName)
        Else
          ' Any other value is not stored. The column keeps its previous value, the caller gets no
          ' exception, and MsgBox blocks until the dialog is closed. Value cannot be Nothing here,
          ' because in VB Nothing compares equal to an empty string, so ToString does not throw.
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna LB4_Anno della tabella 740_261", Value.ToString))
        End If
      End Set
    End Property

    Public Property LB5_Durata() As Short
      Get
        Return MyBase.GetFieldShort(Me(Me.dt740_261.LB5_DurataColumn), Me.dt740_261.LB5_DurataColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        MyBase.SetField(Me(Me.dt740_261.LB5_DurataColumn), Value, Me.dt740_261.LB5_DurataColumn.ColumnName)
      End Set
    End Property

    Public Property LB8_CodCom() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_261.LB8_CodComColumn), Me.dt740_261.LB8_CodComColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(Me.dt740_261.LB8_CodComColumn), Value, Me.dt740_261.LB8_CodComColumn.ColumnName)
      End Set
    End Property

    Public Property LB6_Comune() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_261.LB6_ComuneColumn), Me.dt740_261.LB6_ComuneColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(Me.dt740_261.LB6_ComuneColumn), Value, Me.dt740_261.LB6_ComuneColumn.ColumnName)
      End Set
    End Property

    Public Property LB7_Pro() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_261.LB7_ProColumn), Me.dt740_261.LB7_ProColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(Me.dt740_261.LB7_ProColumn), Value, Me.dt740_261.LB7_ProColumn.ColumnName)
      End Set
    End Property

    Public Property LB9_Tipo() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_261.LB9_TipoColumn), Me.dt740_261.LB9_TipoColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(Me.dt740_261.LB9_TipoColumn), Value, Me.dt740_261.LB9_TipoColumn.ColumnName)
      End Set
    End Property

    Public Property LB10_Ind() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_261.LB10_IndColumn), Me.dt740_261.LB10_IndColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(Me.dt740_261.LB10_IndColumn), Value, Me.dt740_261.LB10_IndColumn.ColumnName)
      End Set
    End Property

    Public Property LB11_NumCiv() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_261.LB11_NumCivColumn), Me.dt740_261.LB11_NumCivColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(Me.dt740_261.LB11_NumCivColumn), Value, Me.dt740_261.LB11_NumCivColumn.ColumnName)
      End Set
    End Property

    Public Property LB12_Scala() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_261.LB12_ScalaColumn), Me.dt740_261.LB12_ScalaColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(Me.dt740_261.LB12_ScalaColumn), Value, Me.dt740_261.LB12_ScalaColumn.ColumnName)
      End Set
    End Property

    Public Property LB13_Interno() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_261.LB13_InternoColumn), Me.dt740_261.LB13_InternoColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(Me.dt740_261.LB13_InternoColumn), Value, Me.dt740_261.LB13_InternoColumn.ColumnName)
      End Set
    End Property

    Public Property LB14_Sezione() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_261.LB14_SezioneColumn), Me.dt740_261.LB14_SezioneColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(Me.dt740_261.LB14_SezioneColumn), Value, Me.dt740_261.LB14_SezioneColumn.ColumnName)
      End Set
    End Property

    Public Property LB15_Foglio() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_261.LB15_FoglioColumn), Me.dt740_261.LB15_FoglioColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(Me.dt740_261.LB15_FoglioColumn), Value, Me.dt740_261.LB15_FoglioColumn.ColumnName)
      End Set
    End Property

    Public Property LB16_ParticellaNum() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_261.LB16_ParticellaNumColumn), Me.dt740_261.LB16_ParticellaNumColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(Me.dt740_261.LB16_ParticellaNumColumn), Value, Me.dt740_261.LB16_ParticellaNumColumn.ColumnName)
      End Set
    End Property

    Public Property LB17_ParticellaDen() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_261.LB17_ParticellaDenColumn), Me.dt740_261.LB17_ParticellaDenColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(Me.dt740_261.LB17_ParticellaDenColumn), Value, Me.dt740_261.LB17_ParticellaDenColumn.ColumnName)
      End Set
    End Property

    Public Property LB18_SubAlt() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_261.LB18_SubAltColumn), Me.dt740_261.LB18_SubAltColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(Me.dt740_261.LB18_SubAltColumn), Value, Me.dt740_261.LB18_SubAltColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The parameterless getter passes False as the last argument of GetFieldDec. The ReadOnly
    ''' overload below lets the caller choose that flag.
    ''' </summary>
    Public Overloads Property LB19_ImpCorr() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt740_261.LB19_ImpCorrColumn), Me.dt740_261.LB19_ImpCorrColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(Me(Me.dt740_261.LB19_ImpCorrColumn), Value, Me.dt740_261.LB19_ImpCorrColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Identical to the plain getter except that bolNegative is forwarded to GetFieldDec. This
    ''' overload cannot be assigned.
    ''' </summary>
    Public Overloads ReadOnly Property LB19_ImpCorr(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt740_261.LB19_ImpCorrColumn), Me.dt740_261.LB19_ImpCorrColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Same pair of getters as LB19_ImpCorr: False by default, and the flag chosen by the caller in
    ''' the overload below.
    ''' </summary>
    Public Overloads Property LB20_RitOper() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt740_261.LB20_RitOperColumn), Me.dt740_261.LB20_RitOperColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(Me(Me.dt740_261.LB20_RitOperColumn), Value, Me.dt740_261.LB20_RitOperColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Forwards bolNegative to GetFieldDec for LB20_RitOper, mirroring the LB19_ImpCorr overload.
    ''' </summary>
    Public Overloads ReadOnly Property LB20_RitOper(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt740_261.LB20_RitOperColumn), Me.dt740_261.LB20_RitOperColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property LB21_LocNoPropr() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_261.LB21_LocNoProprColumn), Me.dt740_261.LB21_LocNoProprColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(Me.dt740_261.LB21_LocNoProprColumn), Value, Me.dt740_261.LB21_LocNoProprColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Sys_NumArc is the only key column that is not one of the Chiave fields. Like them, it must
    ''' be non-null before the row is added.
    ''' </summary>
    Public Property Sys_NumArc() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_261.Sys_NumArcColumn), Me.dt740_261.Sys_NumArcColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(Me.dt740_261.Sys_NumArcColumn), Value, Me.dt740_261.Sys_NumArcColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Normally the value assigned automatically when the row was created. Setting it overrides
    ''' that value, and the column does not check uniqueness.
    ''' </summary>
    Public Property Sys_Identity() As Integer
      Get
        Return MyBase.GetFieldInt(Me(Me.dt740_261.Sys_IdentityColumn), Me.dt740_261.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        MyBase.SetField(Me(Me.dt740_261.Sys_IdentityColumn), Value, Me.dt740_261.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Must be set on every new row before Add_740_261Row, because the column rejects null and has
    ''' no default.
    ''' </summary>
    Public Property Sys_NumDic() As Integer
      Get
        Return MyBase.GetFieldInt(Me(Me.dt740_261.Sys_NumDicColumn), Me.dt740_261.Sys_NumDicColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        MyBase.SetField(Me(Me.dt740_261.Sys_NumDicColumn), Value, Me.dt740_261.Sys_NumDicColumn.ColumnName)
      End Set
    End Property

  End Class

End Class
