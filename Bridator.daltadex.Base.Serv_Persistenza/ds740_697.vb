' Defines a typed DataSet that holds one table named "740_697", together with its typed table and
' typed row classes. A new DataSet builds the table's 36 columns and its six-column primary key in
' the table's InitClass. A DataSet rebuilt from serialization works differently: it reads an XML
' schema, creates an empty typed table, merges the schema's columns into it and then binds the
' cached column fields through InitVars. Rows reach their values only through the table's cached
' DataColumn fields, so InitClass or InitVars must have run before any row property is read or
' written. Both Clone overrides repeat that binding for the copy.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Typed container whose one table is reached through the _740_697 property or GetTabellaByType;
''' the protected constructor below rebuilds it from a stored schema during deserialization.
''' </summary>
<System.Serializable(), System.Diagnostics.DebuggerStepThrough()> Public Class ds740_697
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

  ''' <summary>
  ''' Cached reference to the table in Tables. InitClass sets it for a new instance, InitVars sets
  ''' it after deserialization or cloning, and the _740_697 property returns it as it is.
  ''' </summary>
  Private dt740_697 As _740_697DataTable

  ''' <summary>
  ''' Parameterless construction path: InitClass creates the table with its full column set, so a
  ''' new instance is usable without any schema.
  ''' </summary>
  Public Sub New()
    MyBase.New()
    Me.InitClass()
  End Sub

  ''' <summary>
  ''' Deserialization path. The stored "XmlSchema" string decides between rebuilding from the schema
  ''' and falling back to InitClass; in both cases GetSerializationData runs last, once the table
  ''' exists.
  ''' </summary>
  Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
    Dim strSchema As String

    ' SerializationInfo.GetValue throws when the entry is absent, so Nothing here arises only when
    ' the entry was stored as a null string.
    strSchema = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
    If strSchema IsNot Nothing Then
      Dim ds As New System.Data.DataSet
      ' ReadXmlSchema loads table and column definitions only, with no rows, into a scratch
      ' DataSet that serves purely as the source of structure.
      ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
      ' The table constructor that takes a DataTable copies only its name, so the typed table
      ' starts with no columns; the Merge below supplies them.
      If ds.Tables("740_697") IsNot Nothing Then _
        Me.Tables.Add(New _740_697DataTable(ds.Tables("740_697")))
      ' Name and constraint setting come from the stored schema rather than from the values
      ' InitClass would have set.
      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      ' With MissingSchemaAction.Add, columns present in the schema but absent here are created,
      ' and this is how the column-less typed table gets its columns. Any table in the schema
      ' other than 740_697 is added as a plain DataTable.
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      ' Must follow the Merge: before it the table has no columns for InitVars to find, and every
      ' column field would be left Nothing.
      InitVars()
    Else
      ' No stored schema, so build the default table exactly as the parameterless constructor
      ' does.
      InitClass()
    End If
    Me.GetSerializationData(info, context)
  End Sub

  ''' <summary>
  ''' Re-points the table field at whatever table named "740_697" is now in Tables and, when there
  ''' is one, makes that table rebind its column fields.
  ''' </summary>
  Friend Sub InitVars()
    ' CType throws InvalidCastException if a table of that name is not the typed class; a missing
    ' table gives Nothing, which the next line guards.
    Me.dt740_697 = CType(Me.Tables("740_697"), _740_697DataTable)
    If Me.dt740_697 IsNot Nothing Then _
      dt740_697.InitVars()
  End Sub


  ''' <summary>
  ''' Default structure: names the DataSet, switches constraint checking on so the table's unique
  ''' key is enforced on each row change, and adds one freshly built typed table.
  ''' </summary>
  Private Sub InitClass()
    Me.DataSetName = "ds740_697"
    Me.EnforceConstraints = True

    ' The field and the Tables entry are the same object from here on, which the _740_697 property
    ' relies on.
    Me.dt740_697 = New _740_697DataTable
    Me.Tables.Add(dt740_697)
  End Sub

  ''' <summary>
  ''' Returning False from this override and the next keeps the Tables and Relations collections out
  ''' of designer-style serialization of this DataSet; the constructors recreate the table instead.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Linear search of Tables for a table whose runtime type equals objtype exactly. A base type
  ''' does not match, so passing GetType(DataTableBase) does not find the typed table, while
  ''' GetType(_740_697DataTable) does. Nothing comes back when no table qualifies.
  ''' </summary>
  Public Function GetTabellaByType(ByVal objtype As Type) As Framework.Base.Serv_DefBase.DataTableBase
    Dim dt As DataTable

    For Each dt In Me.Tables
      If Object.Equals(dt.GetType(), objtype) Then Return DirectCast(dt, Framework.Base.Serv_DefBase.DataTableBase)
    Next
    Return Nothing
  End Function
  ''' <summary>
  ''' Returns the cached field rather than doing a fresh lookup, so it stays accurate only while
  ''' InitClass or InitVars has kept the field in step with Tables.
  ''' </summary>
  Public ReadOnly Property _740_697() As _740_697DataTable
    Get
      Return dt740_697
    End Get
  End Property

  ''' <summary>
  ''' The base Clone builds the copy's tables itself, so the copy's cached field may point at a
  ''' table outside its Tables collection until InitVars re-points it. The copy holds structure
  ''' only, with no rows.
  ''' </summary>
  Public Overrides Function Clone() As System.Data.DataSet
    Dim cln As ds740_697 = CType(MyBase.Clone, ds740_697)

    cln.InitVars()

    Return cln
  End Function

  ''' <summary>
  ''' Typed table: InitClass defines the columns, InitVars recovers them by name when they were
  ''' created elsewhere, and the Column properties expose them to the row class. Enumerating it
  ''' yields the rows themselves.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()> Public Class _740_697DataTable
    Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
    Implements System.Collections.IEnumerable


    ''' <summary>
    ''' One cached DataColumn per column, assigned either by InitClass when it creates the column or
    ''' by InitVars when it looks the column up by name; every row property reads through these
    ''' fields.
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
    Private dcTerrPrec As DataColumn
    Private dcRedDom As DataColumn
    Private dcTitolo As DataColumn
    Private dcRedAgr As DataColumn
    Private dcGiorni As DataColumn
    Private dcQuota As DataColumn
    Private dcAffitto As DataColumn
    Private dcCasiPar As DataColumn
    Private dcTotREseImu As DataColumn
    Private dcColtDir As DataColumn
    Private dcTotRDom As DataColumn
    Private dcTotRImpDom As DataColumn
    Private dcTotRImpEseIMU As DataColumn
    Private dcTotReddDomImp As DataColumn
    Private dcDomNoImp As DataColumn
    Private dcTotRAgr As DataColumn
    Private dcTotRImpAgr As DataColumn
    Private dcTotRNoImpAgr As DataColumn
    Private dcTotRImpDom_R As DataColumn
    Private dcTotRImpEseIMU_R As DataColumn
    Private dcTotReddDomImp_R As DataColumn
    Private dcTotRImpAgr_R As DataColumn
    Private dcDomIAP As DataColumn
    Private dcProdVeg As DataColumn
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn


    ''' <summary>
    ''' Construction path that builds the columns itself; the DataSet's InitClass uses it.
    ''' </summary>
    Friend Sub New()
      ' The DataSet finds this table through this name, both in its InitVars and in the
      ' deserialization constructor.
      MyBase.New("740_697")
      Me.InitClass()

      ' The same five base-class settings appear in both constructors with identical values; a
      ' change to one must be repeated in the other.
      Me.NomeDatabase = "TELROTRO-2025"
      Me.YearForDbUnico = "2025"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "daltadex"
    End Sub

    ''' <summary>
    ''' Takes only the name from the given table. No columns are created and InitVars is not called
    ''' here, so the caller must add columns and then call InitVars, as the DataSet's
    ''' deserialization constructor does.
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
    ''' Columns(name) yields Nothing for a name not in the table, so a schema missing any of these
    ''' 36 names leaves that field Nothing, and the matching row property fails when used.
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
      dcTerrPrec = MyBase.Columns("TerrPrec")
      dcRedDom = MyBase.Columns("RedDom")
      dcTitolo = MyBase.Columns("Titolo")
      dcRedAgr = MyBase.Columns("RedAgr")
      dcGiorni = MyBase.Columns("Giorni")
      dcQuota = MyBase.Columns("Quota")
      dcAffitto = MyBase.Columns("Affitto")
      dcCasiPar = MyBase.Columns("CasiPar")
      dcTotREseImu = MyBase.Columns("TotREseImu")
      dcColtDir = MyBase.Columns("ColtDir")
      dcTotRDom = MyBase.Columns("TotRDom")
      dcTotRImpDom = MyBase.Columns("TotRImpDom")
      dcTotRImpEseIMU = MyBase.Columns("TotRImpEseIMU")
      dcTotReddDomImp = MyBase.Columns("TotReddDomImp")
      dcDomNoImp = MyBase.Columns("DomNoImp")
      dcTotRAgr = MyBase.Columns("TotRAgr")
      dcTotRImpAgr = MyBase.Columns("TotRImpAgr")
      dcTotRNoImpAgr = MyBase.Columns("TotRNoImpAgr")
      dcTotRImpDom_R = MyBase.Columns("TotRImpDom_R")
      dcTotRImpEseIMU_R = MyBase.Columns("TotRImpEseIMU_R")
      dcTotReddDomImp_R = MyBase.Columns("TotReddDomImp_R")
      dcTotRImpAgr_R = MyBase.Columns("TotRImpAgr_R")
      dcDomIAP = MyBase.Columns("DomIAP")
      dcProdVeg = MyBase.Columns("ProdVeg")
      dcSys_NumArc = MyBase.Columns("Sys_NumArc")
      dcSys_Identity = MyBase.Columns("Sys_Identity")
      dcSys_NumDic = MyBase.Columns("Sys_NumDic")
    End Sub

    ''' <summary>
    ''' Column order here sets each column's ordinal. String columns carry a MaxLength that
    ''' DataColumn enforces on assignment: writing a two-character value to FLAG, whose MaxLength is
    ''' 1, throws instead of truncating.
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
      ' The "PK" extended property tags this and the four other Chiave columns for code that reads
      ' ExtendedProperties; nothing in this file reads the tag, and the key itself comes from the
      ' constraint at the end.
      dcChiavePadreDic.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiavePadreDic)
      dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiavePadreCustom.MaxLength = 3
      dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiavePadreCustom)
      dcChiavePadreMov = New DataColumn("ChiavePadreMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiavePadreMov.MaxLength = 4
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
      dcTerrPrec = New DataColumn("TerrPrec", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcTerrPrec.MaxLength = 1
      MyBase.Columns.Add(dcTerrPrec)
      ' Decimal and Int16 columns have neither a MaxLength nor a default value, so a new row holds
      ' DBNull in them until they are set.
      dcRedDom = New DataColumn("RedDom", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcRedDom)
      dcTitolo = New DataColumn("Titolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTitolo)
      dcRedAgr = New DataColumn("RedAgr", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcRedAgr)
      dcGiorni = New DataColumn("Giorni", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcGiorni)
      dcQuota = New DataColumn("Quota", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcQuota)
      dcAffitto = New DataColumn("Affitto", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcAffitto)
      dcCasiPar = New DataColumn("CasiPar", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcCasiPar)
      dcTotREseImu = New DataColumn("TotREseImu", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcTotREseImu.MaxLength = 1
      MyBase.Columns.Add(dcTotREseImu)
      dcColtDir = New DataColumn("ColtDir", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcColtDir.MaxLength = 1
      MyBase.Columns.Add(dcColtDir)
      ' The Int64 columns from here through DomIAP are read back through GetFieldLong rather than
      ' GetFieldDec.
      dcTotRDom = New DataColumn("TotRDom", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTotRDom)
      dcTotRImpDom = New DataColumn("TotRImpDom", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTotRImpDom)
      dcTotRImpEseIMU = New DataColumn("TotRImpEseIMU", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTotRImpEseIMU)
      dcTotReddDomImp = New DataColumn("TotReddDomImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTotReddDomImp)
      dcDomNoImp = New DataColumn("DomNoImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcDomNoImp)
      dcTotRAgr = New DataColumn("TotRAgr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTotRAgr)
      dcTotRImpAgr = New DataColumn("TotRImpAgr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTotRImpAgr)
      dcTotRNoImpAgr = New DataColumn("TotRNoImpAgr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTotRNoImpAgr)
      dcTotRImpDom_R = New DataColumn("TotRImpDom_R", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTotRImpDom_R)
      dcTotRImpEseIMU_R = New DataColumn("TotRImpEseIMU_R", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTotRImpEseIMU_R)
      dcTotReddDomImp_R = New DataColumn("TotReddDomImp_R", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTotReddDomImp_R)
      dcTotRImpAgr_R = New DataColumn("TotRImpAgr_R", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTotRImpAgr_R)
      dcDomIAP = New DataColumn("DomIAP", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcDomIAP)
      dcProdVeg = New DataColumn("ProdVeg", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcProdVeg.MaxLength = 1
      MyBase.Columns.Add(dcProdVeg)
      dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcSys_NumArc.MaxLength = 3
      MyBase.Columns.Add(dcSys_NumArc)
      ' Auto-increment with seed 1 and step 1: the first row created from this table gets 1, the
      ' next gets 2, and so on, independent of the key columns.
      dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      dcSys_Identity.AllowDBNull = False
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1
      MyBase.Columns.Add(dcSys_Identity)
      ' AllowDBNull is False with no auto-increment, so Sys_NumDic must be set on each new row
      ' before it is added to Rows, or the add throws NoNullAllowedException.
      dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      dcSys_NumDic.AllowDBNull = False
      MyBase.Columns.Add(dcSys_NumDic)
      ' Passing True makes this unique constraint the table's primary key over the six columns in
      ' this order, which also forbids DBNull in them; Rows.Find in FindByKey depends on that key.
      ' Adding a second row with the same six values throws ConstraintException while constraints
      ' are enforced.
      Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_697", New System.Data.DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiavePadreMov, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
    End Sub

    ''' <summary>
    ''' These accessors return the cached fields, so they are Nothing until InitClass or InitVars
    ''' has assigned them; the row class resolves every value through them.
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

    Public ReadOnly Property TerrPrecColumn() As DataColumn
      Get
        Return dcTerrPrec
      End Get
    End Property

    Public ReadOnly Property RedDomColumn() As DataColumn
      Get
        Return dcRedDom
      End Get
    End Property

    Public ReadOnly Property TitoloColumn() As DataColumn
      Get
        Return dcTitolo
      End Get
    End Property

    Public ReadOnly Property RedAgrColumn() As DataColumn
      Get
        Return dcRedAgr
      End Get
    End Property

    Public ReadOnly Property GiorniColumn() As DataColumn
      Get
        Return dcGiorni
      End Get
    End Property

    Public ReadOnly Property QuotaColumn() As DataColumn
      Get
        Return dcQuota
      End Get
    End Property

    Public ReadOnly Property AffittoColumn() As DataColumn
      Get
        Return dcAffitto
      End Get
    End Property

    Public ReadOnly Property CasiParColumn() As DataColumn
      Get
        Return dcCasiPar
      End Get
    End Property

    Public ReadOnly Property TotREseImuColumn() As DataColumn
      Get
        Return dcTotREseImu
      End Get
    End Property

    Public ReadOnly Property ColtDirColumn() As DataColumn
      Get
        Return dcColtDir
      End Get
    End Property

    Public ReadOnly Property TotRDomColumn() As DataColumn
      Get
        Return dcTotRDom
      End Get
    End Property

    Public ReadOnly Property TotRImpDomColumn() As DataColumn
      Get
        Return dcTotRImpDom
      End Get
    End Property

    Public ReadOnly Property TotRImpEseIMUColumn() As DataColumn
      Get
        Return dcTotRImpEseIMU
      End Get
    End Property

    Public ReadOnly Property TotReddDomImpColumn() As DataColumn
      Get
        Return dcTotReddDomImp
      End Get
    End Property

    Public ReadOnly Property DomNoImpColumn() As DataColumn
      Get
        Return dcDomNoImp
      End Get
    End Property

    Public ReadOnly Property TotRAgrColumn() As DataColumn
      Get
        Return dcTotRAgr
      End Get
    End Property

    Public ReadOnly Property TotRImpAgrColumn() As DataColumn
      Get
        Return dcTotRImpAgr
      End Get
    End Property

    Public ReadOnly Property TotRNoImpAgrColumn() As DataColumn
      Get
        Return dcTotRNoImpAgr
      End Get
    End Property

    Public ReadOnly Property TotRImpDom_RColumn() As DataColumn
      Get
        Return dcTotRImpDom_R
      End Get
    End Property

    Public ReadOnly Property TotRImpEseIMU_RColumn() As DataColumn
      Get
        Return dcTotRImpEseIMU_R
      End Get
    End Property

    Public ReadOnly Property TotReddDomImp_RColumn() As DataColumn
      Get
        Return dcTotReddDomImp_R
      End Get
    End Property

    Public ReadOnly Property TotRImpAgr_RColumn() As DataColumn
      Get
        Return dcTotRImpAgr_R
      End Get
    End Property

    Public ReadOnly Property DomIAPColumn() As DataColumn
      Get
        Return dcDomIAP
      End Get
    End Property

    Public ReadOnly Property ProdVegColumn() As DataColumn
      Get
        Return dcProdVeg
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
    ''' Row count of this table, which includes rows marked Deleted but not yet accepted.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
      Get
        Return MyBase.Rows.Count
      End Get
    End Property

    ''' <summary>
    ''' Positional access: an index outside 0 to Count-1 throws from Rows. The cast holds because
    ''' NewRowFromBuilder is what builds this table's rows.
    ''' </summary>
    Public Default ReadOnly Property Item(ByVal index As Integer) As _740_697Row
      Get
        Return CType(MyBase.Rows(index), _740_697Row)
      End Get
    End Property


    ''' <summary>
    ''' Same rebinding as the DataSet's Clone. The base clone creates the copy's columns, so
    ''' InitVars must re-point the copy's fields at them, or its row properties would index by
    ''' columns of another table.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataTable
      Dim dt As _740_697DataTable = CType(MyBase.Clone, _740_697DataTable)

      dt.InitVars()

      Return dt
    End Function

    ''' <summary>
    ''' NewRow fills defaults, including the next Sys_Identity value, and returns a detached row
    ''' built by NewRowFromBuilder; the row joins the table only through Add_740_697Row.
    ''' </summary>
    Public Function New_740_697Row() As _740_697Row
      Return CType(Me.NewRow, _740_697Row)
    End Function

    ''' <summary>
    ''' Rows.Remove takes the row out at once instead of marking it Deleted, so no pending deletion
    ''' is left for later change tracking to see.
    ''' </summary>
    Public Sub Remove_740_697Row(ByVal row As _740_697Row)
      MyBase.Rows.Remove(row)
    End Sub

    ''' <summary>
    ''' MaxLength, the non-null columns and the six-column key are all checked at this point; on
    ''' failure the call throws and the row stays detached.
    ''' </summary>
    Public Sub Add_740_697Row(ByVal row As _740_697Row)
      MyBase.Rows.Add(row)
    End Sub

    ''' <summary>
    ''' Enumerates Rows directly, so For Each over the table yields _740_697Row objects; the rows
    ''' must not be added or removed during the loop.
    ''' </summary>
    Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return MyBase.Rows.GetEnumerator
    End Function

    ''' <summary>
    ''' Hook that makes each row this table creates a _740_697Row; without it the casts in Item,
    ''' New_740_697Row and FindByKey would fail.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
      Return New _740_697Row(builder)
    End Function

    ''' <summary>
    ''' Tells DataTable which row type to use for the arrays it creates, such as the result of
    ''' Select.
    ''' </summary>
    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_740_697Row)
    End Function
    ''' <summary>
    ''' Arguments must follow the constraint's column order. Find returns Nothing when no row
    ''' matches, and string comparison follows the table's CaseSensitive setting.
    ''' </summary>
    Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiavePadreMov As System.String, ByVal ChiaveCustom As System.String, ByVal ChiaveMov As System.String, ByVal Sys_NumArc As System.String) As _740_697Row
      Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_697Row)
    End Function
  End Class

  ''' <summary>
  ''' Typed row: each property hands the current value of one column, plus that column's name, to a
  ''' getter or setter on the base row class, so conversion and null handling happen there.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()> Public Class _740_697Row
    Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

    ''' <summary>
    ''' Owning table, cached once so each property reaches its column without casting Me.Table
    ''' again.
    ''' </summary>
    Private dt740_697 As _740_697DataTable

    Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
      MyBase.New(rb)
      ' Me.Table is already set by the builder at this point, and the cast holds because
      ' _740_697DataTable is what creates this row type.
      dt740_697 = CType(Me.Table, _740_697DataTable)


    End Sub

    ''' <summary>
    ''' Every property from here on indexes the row by a cached DataColumn of the table, so it works
    ''' only while that table's column fields are bound.
    ''' </summary>
    Public Property FLAG() As String
      Get
        Return MyBase.GetFieldString(MyBase.Item(dt740_697.FLAGColumn), dt740_697.FLAGColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(MyBase.Item(dt740_697.FLAGColumn), value, dt740_697.FLAGColumn.ColumnName)
      End Set
    End Property

    Public Property DatVar() As String
      Get
        Return MyBase.GetFieldString(MyBase.Item(dt740_697.DatVarColumn), dt740_697.DatVarColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(MyBase.Item(dt740_697.DatVarColumn), value, dt740_697.DatVarColumn.ColumnName)
      End Set
    End Property

    Public Property OraVar() As String
      Get
        Return MyBase.GetFieldString(MyBase.Item(dt740_697.OraVarColumn), dt740_697.OraVarColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(MyBase.Item(dt740_697.OraVarColumn), value, dt740_697.OraVarColumn.ColumnName)
      End Set
    End Property

    Public Property FlagEdit() As String
      Get
        Return MyBase.GetFieldString(MyBase.Item(dt740_697.FlagEditColumn), dt740_697.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(MyBase.Item(dt740_697.FlagEditColumn), value, dt740_697.FlagEditColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Key column: changing it on a row already in the table is checked against the unique
    ''' constraint and throws if the six values then collide with another row's.
    ''' </summary>
    Public Property ChiavePadreDic() As String
      Get
        Return MyBase.GetFieldString(MyBase.Item(dt740_697.ChiavePadreDicColumn), dt740_697.ChiavePadreDicColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(MyBase.Item(dt740_697.ChiavePadreDicColumn), value, dt740_697.ChiavePadreDicColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreCustom() As String
      Get
        Return MyBase.GetFieldString(MyBase.Item(dt740_697.ChiavePadreCustomColumn), dt740_697.ChiavePadreCustomColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(MyBase.Item(dt740_697.ChiavePadreCustomColumn), value, dt740_697.ChiavePadreCustomColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreMov() As String
      Get
        Return MyBase.GetFieldString(MyBase.Item(dt740_697.ChiavePadreMovColumn), dt740_697.ChiavePadreMovColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(MyBase.Item(dt740_697.ChiavePadreMovColumn), value, dt740_697.ChiavePadreMovColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveCustom() As String
      Get
        Return MyBase.GetFieldString(MyBase.Item(dt740_697.ChiaveCustomColumn), dt740_697.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(MyBase.Item(dt740_697.ChiaveCustomColumn), value, dt740_697.ChiaveCustomColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveMov() As String
      Get
        Return MyBase.GetFieldString(MyBase.Item(dt740_697.ChiaveMovColumn), dt740_697.ChiaveMovColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(MyBase.Item(dt740_697.ChiaveMovColumn), value, dt740_697.ChiaveMovColumn.ColumnName)
      End Set
    End Property

    Public Property TerrPrec() As String
      Get
        Return MyBase.GetFieldString(MyBase.Item(dt740_697.TerrPrecColumn), dt740_697.TerrPrecColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(MyBase.Item(dt740_697.TerrPrecColumn), value, dt740_697.TerrPrecColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Decimal getters come in pairs: this form passes False as the last GetFieldDec argument,
    ''' while the parameterised form below passes the caller's bolNegative. Both share this one
    ''' setter.
    ''' </summary>
    Public Property RedDom() As Decimal
      Get
        Return MyBase.GetFieldDec(MyBase.Item(dt740_697.RedDomColumn), dt740_697.RedDomColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        MyBase.SetField(MyBase.Item(dt740_697.RedDomColumn), value, dt740_697.RedDomColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Overloaded by parameter: row.RedDom reads with False and row.RedDom(True) reads with True;
    ''' only the parameterless form can be assigned.
    ''' </summary>
    Public ReadOnly Property RedDom(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(MyBase.Item(dt740_697.RedDomColumn), dt740_697.RedDomColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Int16 columns use GetFieldShort, which takes no bolNegative argument, so they have no second
    ''' read form.
    ''' </summary>
    Public Property Titolo() As Int16
      Get
        Return MyBase.GetFieldShort(MyBase.Item(dt740_697.TitoloColumn), dt740_697.TitoloColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        MyBase.SetField(MyBase.Item(dt740_697.TitoloColumn), value, dt740_697.TitoloColumn.ColumnName)
      End Set
    End Property

    Public Property RedAgr() As Decimal
      Get
        Return MyBase.GetFieldDec(MyBase.Item(dt740_697.RedAgrColumn), dt740_697.RedAgrColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        MyBase.SetField(MyBase.Item(dt740_697.RedAgrColumn), value, dt740_697.RedAgrColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property RedAgr(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(MyBase.Item(dt740_697.RedAgrColumn), dt740_697.RedAgrColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property Giorni() As Int16
      Get
        Return MyBase.GetFieldShort(MyBase.Item(dt740_697.GiorniColumn), dt740_697.GiorniColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        MyBase.SetField(MyBase.Item(dt740_697.GiorniColumn), value, dt740_697.GiorniColumn.ColumnName)
      End Set
    End Property

    Public Property Quota() As Decimal
      Get
        Return MyBase.GetFieldDec(MyBase.Item(dt740_697.QuotaColumn), dt740_697.QuotaColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        MyBase.SetField(MyBase.Item(dt740_697.QuotaColumn), value, dt740_697.QuotaColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Quota(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(MyBase.Item(dt740_697.QuotaColumn), dt740_697.QuotaColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property Affitto() As Decimal
      Get
        Return MyBase.GetFieldDec(MyBase.Item(dt740_697.AffittoColumn), dt740_697.AffittoColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        MyBase.SetField(MyBase.Item(dt740_697.AffittoColumn), value, dt740_697.AffittoColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Affitto(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(MyBase.Item(dt740_697.AffittoColumn), dt740_697.AffittoColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property CasiPar() As Int16
      Get
        Return MyBase.GetFieldShort(MyBase.Item(dt740_697.CasiParColumn), dt740_697.CasiParColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        MyBase.SetField(MyBase.Item(dt740_697.CasiParColumn), value, dt740_697.CasiParColumn.ColumnName)
      End Set
    End Property

    Public Property TotREseImu() As String
      Get
        Return MyBase.GetFieldString(MyBase.Item(dt740_697.TotREseImuColumn), dt740_697.TotREseImuColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(MyBase.Item(dt740_697.TotREseImuColumn), value, dt740_697.TotREseImuColumn.ColumnName)
      End Set
    End Property

    Public Property ColtDir() As String
      Get
        Return MyBase.GetFieldString(MyBase.Item(dt740_697.ColtDirColumn), dt740_697.ColtDirColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(MyBase.Item(dt740_697.ColtDirColumn), value, dt740_697.ColtDirColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Int64 columns follow the same getter pair pattern, using GetFieldLong.
    ''' </summary>
    Public Property TotRDom() As Long
      Get
        Return MyBase.GetFieldLong(MyBase.Item(dt740_697.TotRDomColumn), dt740_697.TotRDomColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        MyBase.SetField(MyBase.Item(dt740_697.TotRDomColumn), value, dt740_697.TotRDomColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property TotRDom(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldLong(MyBase.Item(dt740_697.TotRDomColumn), dt740_697.TotRDomColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property TotRImpDom() As Long
      Get
        Return MyBase.GetFieldLong(MyBase.Item(dt740_697.TotRImpDomColumn), dt740_697.TotRImpDomColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        MyBase.SetField(MyBase.Item(dt740_697.TotRImpDomColumn), value, dt740_697.TotRImpDomColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property TotRImpDom(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldLong(MyBase.Item(dt740_697.TotRImpDomColumn), dt740_697.TotRImpDomColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property TotRImpEseIMU() As Long
      Get
        Return MyBase.GetFieldLong(MyBase.Item(dt740_697.TotRImpEseIMUColumn), dt740_697.TotRImpEseIMUColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        MyBase.SetField(MyBase.Item(dt740_697.TotRImpEseIMUColumn), value, dt740_697.TotRImpEseIMUColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property TotRImpEseIMU(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldLong(MyBase.Item(dt740_697.TotRImpEseIMUColumn), dt740_697.TotRImpEseIMUColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property TotReddDomImp() As Long
      Get
        Return MyBase.GetFieldLong(MyBase.Item(dt740_697.TotReddDomImpColumn), dt740_697.TotReddDomImpColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        MyBase.SetField(MyBase.Item(dt740_697.TotReddDomImpColumn), value, dt740_697.TotReddDomImpColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property TotReddDomImp(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldLong(MyBase.Item(dt740_697.TotReddDomImpColumn), dt740_697.TotReddDomImpColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property DomNoImp() As Long
      Get
        Return MyBase.GetFieldLong(MyBase.Item(dt740_697.DomNoImpColumn), dt740_697.DomNoImpColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        MyBase.SetField(MyBase.Item(dt740_697.DomNoImpColumn), value, dt740_697.DomNoImpColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property DomNoImp(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldLong(MyBase.Item(dt740_697.DomNoImpColumn), dt740_697.DomNoImpColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property TotRAgr() As Long
      Get
        Return MyBase.GetFieldLong(MyBase.Item(dt740_697.TotRAgrColumn), dt740_697.TotRAgrColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        MyBase.SetField(MyBase.Item(dt740_697.TotRAgrColumn), value, dt740_697.TotRAgrColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property TotRAgr(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldLong(MyBase.Item(dt740_697.TotRAgrColumn), dt740_697.TotRAgrColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property TotRImpAgr() As Long
      Get
        Return MyBase.GetFieldLong(MyBase.Item(dt740_697.TotRImpAgrColumn), dt740_697.TotRImpAgrColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        MyBase.SetField(MyBase.Item(dt740_697.TotRImpAgrColumn), value, dt740_697.TotRImpAgrColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property TotRImpAgr(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldLong(MyBase.Item(dt740_697.TotRImpAgrColumn), dt740_697.TotRImpAgrColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property TotRNoImpAgr() As Long
      Get
        Return MyBase.GetFieldLong(MyBase.Item(dt740_697.TotRNoImpAgrColumn), dt740_697.TotRNoImpAgrColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        MyBase.SetField(MyBase.Item(dt740_697.TotRNoImpAgrColumn), value, dt740_697.TotRNoImpAgrColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property TotRNoImpAgr(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldLong(MyBase.Item(dt740_697.TotRNoImpAgrColumn), dt740_697.TotRNoImpAgrColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' The _R columns are plain Int64 columns like the others; nothing in this file links their
    ''' values to the columns of similar name.
    ''' </summary>
    Public Property TotRImpDom_R() As Long
      Get
        Return MyBase.GetFieldLong(MyBase.Item(dt740_697.TotRImpDom_RColumn), dt740_697.TotRImpDom_RColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        MyBase.SetField(MyBase.Item(dt740_697.TotRImpDom_RColumn), value, dt740_697.TotRImpDom_RColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property TotRImpDom_R(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldLong(MyBase.Item(dt740_697.TotRImpDom_RColumn), dt740_697.TotRImpDom_RColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property TotRImpEseIMU_R() As Long
      Get
        Return MyBase.GetFieldLong(MyBase.Item(dt740_697.TotRImpEseIMU_RColumn), dt740_697.TotRImpEseIMU_RColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        MyBase.SetField(MyBase.Item(dt740_697.TotRImpEseIMU_RColumn), value, dt740_697.TotRImpEseIMU_RColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property TotRImpEseIMU_R(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldLong(MyBase.Item(dt740_697.TotRImpEseIMU_RColumn), dt740_697.TotRImpEseIMU_RColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property TotReddDomImp_R() As Long
      Get
        Return MyBase.GetFieldLong(MyBase.Item(dt740_697.TotReddDomImp_RColumn), dt740_697.TotReddDomImp_RColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        MyBase.SetField(MyBase.Item(dt740_697.TotReddDomImp_RColumn), value, dt740_697.TotReddDomImp_RColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property TotReddDomImp_R(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldLong(MyBase.Item(dt740_697.TotReddDomImp_RColumn), dt740_697.TotReddDomImp_RColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property TotRImpAgr_R() As Long
      Get
        Return MyBase.GetFieldLong(MyBase.Item(dt740_697.TotRImpAgr_RColumn), dt740_697.TotRImpAgr_RColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        MyBase.SetField(MyBase.Item(dt740_697.TotRImpAgr_RColumn), value, dt740_697.TotRImpAgr_RColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property TotRImpAgr_R(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldLong(MyBase.Item(dt740_697.TotRImpAgr_RColumn), dt740_697.TotRImpAgr_RColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property DomIAP() As Long
      Get
        Return MyBase.GetFieldLong(MyBase.Item(dt740_697.DomIAPColumn), dt740_697.DomIAPColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        MyBase.SetField(MyBase.Item(dt740_697.DomIAPColumn), value, dt740_697.DomIAPColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property DomIAP(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldLong(MyBase.Item(dt740_697.DomIAPColumn), dt740_697.DomIAPColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property ProdVeg() As String
      Get
        Return MyBase.GetFieldString(MyBase.Item(dt740_697.ProdVegColumn), dt740_697.ProdVegColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(MyBase.Item(dt740_697.ProdVegColumn), value, dt740_697.ProdVegColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Part of the six-column key, with the same collision rule on change as the Chiave columns.
    ''' </summary>
    Public Property Sys_NumArc() As String
      Get
        Return MyBase.GetFieldString(MyBase.Item(dt740_697.Sys_NumArcColumn), dt740_697.Sys_NumArcColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(MyBase.Item(dt740_697.Sys_NumArcColumn), value, dt740_697.Sys_NumArcColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Normally filled by the auto-increment when the row is created; assigning it replaces that
    ''' value for this row.
    ''' </summary>
    Public Property Sys_Identity() As Integer
      Get
        Return MyBase.GetFieldInt(MyBase.Item(dt740_697.Sys_IdentityColumn), dt740_697.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal value As Integer)
        MyBase.SetField(MyBase.Item(dt740_697.Sys_IdentityColumn), value, dt740_697.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Required column; a row cannot be added to the table while this is DBNull.
    ''' </summary>
    Public Property Sys_NumDic() As Integer
      Get
        Return MyBase.GetFieldInt(MyBase.Item(dt740_697.Sys_NumDicColumn), dt740_697.Sys_NumDicColumn.ColumnName)
      End Get
      Set(ByVal value As Integer)
        MyBase.SetField(MyBase.Item(dt740_697.Sys_NumDicColumn), value, dt740_697.Sys_NumDicColumn.ColumnName)
      End Set
    End Property
  End Class
End Class
