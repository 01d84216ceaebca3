''' <summary>
''' Defines a typed DataSet holding one table named 740_005, the typed table class with its 38
''' columns, and a typed row class whose properties read and write those columns. The dataset builds
''' the table from code in InitClass or, when deserialized, rebuilds it from an XML schema, merges
''' that schema in, and then calls InitVars. InitVars points the cached table and column fields at
''' the merged objects. Rows reach their cells only through the table's cached column fields, so any
''' path that creates or copies a table must end with InitVars before rows are used. A three-column
''' primary key over ChiavePadre, ChiaveCustom and Sys_NumArc backs FindByKey.
''' </summary>
<System.Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_005
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

  ''' <summary>
  ''' Cached reference to the dataset's single typed table, returned by the _740_005 property.
  ''' InitClass sets it on normal construction, and InitVars sets it after deserialization or
  ''' cloning; it is Nothing when no table named 740_005 exists.
  ''' </summary>
  Private dt740_005 As _740_005DataTable

  Sub New()
    MyBase.New()
    ' Builds the table and its columns from code, so a dataset created this way needs no later
    ' InitVars call.
    InitClass()
  End Sub

  ''' <summary>
  ''' Deserialization constructor: it restores the schema first and the data second, because rows
  ''' can only be loaded into columns that already exist.
  ''' </summary>
  Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
    ' The schema is stored as an XML string under the key XmlSchema. SerializationInfo.GetValue
    ' throws if that key is absent, so the Else branch below runs only when the stored value
    ' itself is Nothing.
    Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))

    If (Not (strSchema) Is Nothing) Then
      Dim ds As DataSet = New DataSet()
      ' Only the schema is read into this temporary dataset; it carries no rows and is used to
      ' copy table structure and dataset settings.
      ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
      ' The typed table is created through the constructor that takes only the table name, so it
      ' starts with no columns; the Merge below supplies them. If the schema has no table with
      ' exactly this name, no typed table is added.
      If (Not (ds.Tables("740_005")) Is Nothing) Then Me.Tables.Add(New _740_005DataTable(ds.Tables("740_005")))
      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      ' MissingSchemaAction.Add makes Merge copy every column and constraint the typed table
      ' lacks, which here is all of them. It also adds any other tables present in the schema as
      ' plain DataTables.
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      ' Must run after Merge: InitVars looks the table and columns up by name, and before the
      ' merge those lookups would find nothing and leave the cached fields Nothing.
      Me.InitVars()
    Else
      ' Without a stored schema, the dataset falls back to the same code-built table as the
      ' parameterless constructor.
      Me.InitClass()
    End If

    ' Loads the serialized row data into the tables prepared above; calling it earlier would leave
    ' the data without matching columns.
    GetSerializationData(info, context)
  End Sub

  Friend Sub InitVars()
    ' CType of a missing table yields Nothing rather than throwing, hence the guard before
    ' rebinding the columns.
    dt740_005 = CType(Me.Tables("740_005"), _740_005DataTable)
    If (dt740_005 IsNot Nothing) Then dt740_005.InitVars()
  End Sub

  Private Sub InitClass()
    ' Sets the name the dataset reports, for example in XML written from it.
    Me.DataSetName = "ds740_005"
    ' With constraints enforced, adding or editing a row that duplicates the three-column key
    ' throws a ConstraintException.
    Me.EnforceConstraints = True

    dt740_005 = New _740_005DataTable
    Me.Tables.Add(dt740_005)
  End Sub

  ''' <summary>
  ''' Returning False stops the Tables collection from being persisted as a separate property; the
  ''' table structure is rebuilt in code or from the XmlSchema entry instead.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Same as ShouldSerializeTables, for relations; this dataset defines none in code.
  ''' </summary>
  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Returns the first table whose runtime type equals objtype exactly, or Nothing when none
  ''' matches. A base class or interface type never matches, because the comparison is type
  ''' equality, not assignability.
  ''' </summary>
  Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
    Dim dt As DataTable

    For Each dt In Me.Tables
      ' DirectCast throws InvalidCastException if the matching table is not a DataTableBase, for
      ' example when objtype is plain DataTable and a merged untyped table has that type.
      If Object.Equals(dt.GetType, objtype) Then Return DirectCast(dt, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
    Next

    Return Nothing
  End Function

  ''' <summary>
  ''' Exposes the cached field directly, so it reflects whatever the last InitClass or InitVars call
  ''' bound.
  ''' </summary>
  Public ReadOnly Property _740_005() As _740_005DataTable
    Get
      Return Me.dt740_005
    End Get
  End Property

  Public Overrides Function Clone() As DataSet
    ' The base clone copies the structure but not this class's private table field, so the copy's
    ' field must be rebound before it is used.
    Dim cln As ds740_005 = CType(MyBase.Clone, ds740_005)

    ' Rebinds the clone's cached table and column fields by name; without this, the clone's
    ' _740_005 property could return Nothing.
    cln.InitVars()

    Return cln
  End Function

  ''' <summary>
  ''' Typed table for 740_005. Each column is held in a private field and exposed through a
  ''' read-only property, and the row class reads those properties on every get and set. The fields
  ''' are filled either by InitClass, which creates the columns, or by InitVars, which finds
  ''' existing columns by name.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()>  _
  Public Class _740_005DataTable
    Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
    Implements System.Collections.IEnumerable

    ''' <summary>
    ''' One field per column, bound in InitClass or InitVars. Row accessors pass these fields as
    ''' indexers, so they must be bound before any row property is used.
    ''' </summary>
    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiavePadre As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcCodAnaR As DataColumn
    Private dcDatVarAnaR As DataColumn
    Private dcOraVarAnaR As DataColumn
    Private dcDatVarCarR As DataColumn
    Private dcOraVarCarR As DataColumn
    Private dcDatCarEPrec As DataColumn
    Private dcDatCarE As DataColumn
    Private dcCodFisE As DataColumn
    Private dcCognomE As DataColumn
    Private dcNomeE As DataColumn
    Private dcSessoE As DataColumn
    Private dcDatNasE As DataColumn
    Private dcCodComE As DataColumn
    Private dcComNasE As DataColumn
    Private dcProNasE As DataColumn
    Private dcCodComResE As DataColumn
    Private dcComResE As DataColumn
    Private dcProResE As DataColumn
    Private dcCapResE As DataColumn
    Private dcResEstero As DataColumn
    Private dcIndResE As DataColumn
    Private dcTelefonoE As DataColumn
    Private dcCodCarE As DataColumn
    Private dcDatIniE As DataColumn
    Private dcDatFinE As DataColumn
    Private dcNonTerm As DataColumn
    Private dcCodFisSoc As DataColumn
    Private dcCodAnaSocR As DataColumn
    Private dcForzaQuadro As DataColumn
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn

    ''' <summary>
    ''' Parameterless constructor: creates the columns itself, then sets the base-class settings.
    ''' </summary>
    Friend Sub New()
      MyBase.New("740_005")
      InitClass()
      ' Both constructors assign identical values to these base-class properties, so a table built
      ' from code and one rebuilt during deserialization carry the same settings.
      Me.NomeDatabase = "TELROTRO-2025"
      Me.YearForDbUnico = "2025"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "daltadex"
    End Sub

    Friend Sub New(ByVal table As DataTable)
      ' Takes only the table's name from the given table; no columns or rows are copied. The
      ' caller must merge the schema in and then call InitVars, as the dataset's deserialization
      ' constructor does.
      MyBase.New(table.TableName)

      Me.NomeDatabase = "TELROTRO-2025"
      Me.YearForDbUnico = "2025"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "daltadex"
    End Sub

    Friend Sub InitVars()
      ' Each lookup is by exact column name, and DataColumnCollection returns Nothing for an
      ' unknown name. A renamed or missing column therefore leaves its field Nothing, and that row
      ' property fails on use.
      dcFLAG = MyBase.Columns("FLAG")
      dcDatVar = MyBase.Columns("DatVar")
      dcOraVar = MyBase.Columns("OraVar")
      dcFlagEdit = MyBase.Columns("FlagEdit")
      dcChiavePadre = MyBase.Columns("ChiavePadre")
      dcChiaveCustom = MyBase.Columns("ChiaveCustom")
      dcCodAnaR = MyBase.Columns("CodAnaR")
      dcDatVarAnaR = MyBase.Columns("DatVarAnaR")
      dcOraVarAnaR = MyBase.Columns("OraVarAnaR")
      dcDatVarCarR = MyBase.Columns("DatVarCarR")
      dcOraVarCarR = MyBase.Columns("OraVarCarR")
      dcDatCarEPrec = MyBase.Columns("DatCarEPrec")
      dcDatCarE = MyBase.Columns("DatCarE")
      dcCodFisE = MyBase.Columns("CodFisE")
      dcCognomE = MyBase.Columns("CognomE")
      dcNomeE = MyBase.Columns("NomeE")
      dcSessoE = MyBase.Columns("SessoE")
      dcDatNasE = MyBase.Columns("DatNasE")
      dcCodComE = MyBase.Columns("CodComE")
      dcComNasE = MyBase.Columns("ComNasE")
      dcProNasE = MyBase.Columns("ProNasE")
      dcCodComResE = MyBase.Columns("CodComResE")
      dcComResE = MyBase.Columns("ComResE")
      dcProResE = MyBase.Columns("ProResE")
      dcCapResE = MyBase.Columns("CapResE")
      dcResEstero = MyBase.Columns("ResEstero")
      dcIndResE = MyBase.Columns("IndResE")
      dcTelefonoE = MyBase.Columns("TelefonoE")
      dcCodCarE = MyBase.Columns("CodCarE")
      dcDatIniE = MyBase.Columns("DatIniE")
      dcDatFinE = MyBase.Columns("DatFinE")
      dcNonTerm = MyBase.Columns("NonTerm")
      dcCodFisSoc = MyBase.Columns("CodFisSoc")
      dcCodAnaSocR = MyBase.Columns("CodAnaSocR")
      dcForzaQuadro = MyBase.Columns("ForzaQuadro")
      dcSys_NumArc = MyBase.Columns("Sys_NumArc")
      dcSys_Identity = MyBase.Columns("Sys_Identity")
      dcSys_NumDic = MyBase.Columns("Sys_NumDic")
    End Sub

    Private Sub InitClass()
      ' All columns except Sys_Identity and Sys_NumDic are strings. MaxLength is enforced by the
      ' DataTable: for example, assigning a 17-character value to CodFisE, whose limit is 16,
      ' throws an ArgumentException.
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

      dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiavePadre.MaxLength = 4
      ' The PK extended property is metadata only; the key the table enforces is the
      ' UniqueConstraint added at the end of InitClass. That constraint also includes Sys_NumArc,
      ' which carries no PK property.
      dcChiavePadre.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiavePadre)

      dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiaveCustom.MaxLength = 3
      dcChiaveCustom.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiaveCustom)

      dcCodAnaR = New DataColumn("CodAnaR", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCodAnaR.MaxLength = 12
      MyBase.Columns.Add(dcCodAnaR)

      dcDatVarAnaR = New DataColumn("DatVarAnaR", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcDatVarAnaR.MaxLength = 8
      MyBase.Columns.Add(dcDatVarAnaR)

      dcOraVarAnaR = New DataColumn("OraVarAnaR", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcOraVarAnaR.MaxLength = 6
      MyBase.Columns.Add(dcOraVarAnaR)

      dcDatVarCarR = New DataColumn("DatVarCarR", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcDatVarCarR.MaxLength = 8
      MyBase.Columns.Add(dcDatVarCarR)

      dcOraVarCarR = New DataColumn("OraVarCarR", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcOraVarCarR.MaxLength = 6
      MyBase.Columns.Add(dcOraVarCarR)

      dcDatCarEPrec = New DataColumn("DatCarEPrec", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcDatCarEPrec.MaxLength = 8
      MyBase.Columns.Add(dcDatCarEPrec)

      dcDatCarE = New DataColumn("DatCarE", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcDatCarE.MaxLength = 8
      MyBase.Columns.Add(dcDatCarE)

      dcCodFisE = New DataColumn("CodFisE", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCodFisE.MaxLength = 16
      MyBase.Columns.Add(dcCodFisE)

      dcCognomE = New DataColumn("CognomE", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCognomE.MaxLength = 20
      MyBase.Columns.Add(dcCognomE)

      dcNomeE = New DataColumn("NomeE", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcNomeE.MaxLength = 20
      MyBase.Columns.Add(dcNomeE)

      dcSessoE = New DataColumn("SessoE", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcSessoE.MaxLength = 1
      MyBase.Columns.Add(dcSessoE)

      dcDatNasE = New DataColumn("DatNasE", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcDatNasE.MaxLength = 8
      MyBase.Columns.Add(dcDatNasE)

      dcCodComE = New DataColumn("CodComE", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCodComE.MaxLength = 4
      MyBase.Columns.Add(dcCodComE)

      dcComNasE = New DataColumn("ComNasE", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcComNasE.MaxLength = 28
      MyBase.Columns.Add(dcComNasE)

      dcProNasE = New DataColumn("ProNasE", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcProNasE.MaxLength = 2
      MyBase.Columns.Add(dcProNasE)

      dcCodComResE = New DataColumn("CodComResE", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCodComResE.MaxLength = 4
      MyBase.Columns.Add(dcCodComResE)

      dcComResE = New DataColumn("ComResE", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcComResE.MaxLength = 28
      MyBase.Columns.Add(dcComResE)

      dcProResE = New DataColumn("ProResE", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcProResE.MaxLength = 2
      MyBase.Columns.Add(dcProResE)

      dcCapResE = New DataColumn("CapResE", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCapResE.MaxLength = 5
      MyBase.Columns.Add(dcCapResE)

      dcResEstero = New DataColumn("ResEstero", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcResEstero.MaxLength = 1
      MyBase.Columns.Add(dcResEstero)

      dcIndResE = New DataColumn("IndResE", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcIndResE.MaxLength = 30
      MyBase.Columns.Add(dcIndResE)

      dcTelefonoE = New DataColumn("TelefonoE", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcTelefonoE.MaxLength = 14
      MyBase.Columns.Add(dcTelefonoE)

      dcCodCarE = New DataColumn("CodCarE", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCodCarE.MaxLength = 2
      MyBase.Columns.Add(dcCodCarE)

      dcDatIniE = New DataColumn("DatIniE", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcDatIniE.MaxLength = 8
      MyBase.Columns.Add(dcDatIniE)

      dcDatFinE = New DataColumn("DatFinE", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcDatFinE.MaxLength = 8
      MyBase.Columns.Add(dcDatFinE)

      dcNonTerm = New DataColumn("NonTerm", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcNonTerm.MaxLength = 1
      MyBase.Columns.Add(dcNonTerm)

      dcCodFisSoc = New DataColumn("CodFisSoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCodFisSoc.MaxLength = 11
      MyBase.Columns.Add(dcCodFisSoc)

      dcCodAnaSocR = New DataColumn("CodAnaSocR", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCodAnaSocR.MaxLength = 12
      MyBase.Columns.Add(dcCodAnaSocR)

      dcForzaQuadro = New DataColumn("ForzaQuadro", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcForzaQuadro.MaxLength = 1
      MyBase.Columns.Add(dcForzaQuadro)

      dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcSys_NumArc.MaxLength = 3
      MyBase.Columns.Add(dcSys_NumArc)

      ' Sys_Identity is numbered by the table itself. With seed 1 and step 1, the first new row
      ' gets 1 and the next gets 2, counting from the highest value already present.
      dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      dcSys_Identity.AllowDBNull = False
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1
      MyBase.Columns.Add(dcSys_Identity)

      dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      ' Sys_NumDic has no default and does not accept DBNull. A row from New_740_005Row must get a
      ' value here before Add_740_005Row, or the add throws NoNullAllowedException.
      dcSys_NumDic.AllowDBNull = False
      MyBase.Columns.Add(dcSys_NumDic)

      ' The final argument True makes this the table's primary key, which is what Rows.Find in
      ' FindByKey requires. Making these columns the primary key also stops them from accepting
      ' DBNull, so all three must be set before a row is added.
      Me.Constraints.Add(New UniqueConstraint("Uqc740_005", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))

    End Sub

    ''' <summary>
    ''' Column accessors return the cached fields, and the row properties below call them on every
    ''' access.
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

    Public ReadOnly Property CodAnaRColumn() As DataColumn
      Get
        Return dcCodAnaR
      End Get
    End Property

    Public ReadOnly Property DatVarAnaRColumn() As DataColumn
      Get
        Return dcDatVarAnaR
      End Get
    End Property

    Public ReadOnly Property OraVarAnaRColumn() As DataColumn
      Get
        Return dcOraVarAnaR
      End Get
    End Property

    Public ReadOnly Property DatVarCarRColumn() As DataColumn
      Get
        Return dcDatVarCarR
      End Get
    End Property

    Public ReadOnly Property OraVarCarRColumn() As DataColumn
      Get
        Return dcOraVarCarR
      End Get
    End Property

    Public ReadOnly Property DatCarEPrecColumn() As DataColumn
      Get
        Return dcDatCarEPrec
      End Get
    End Property

    Public ReadOnly Property DatCarEColumn() As DataColumn
      Get
        Return dcDatCarE
      End Get
    End Property

    Public ReadOnly Property CodFisEColumn() As DataColumn
      Get
        Return dcCodFisE
      End Get
    End Property

    Public ReadOnly Property CognomEColumn() As DataColumn
      Get
        Return dcCognomE
      End Get
    End Property

    Public ReadOnly Property NomeEColumn() As DataColumn
      Get
        Return dcNomeE
      End Get
    End Property

    Public ReadOnly Property SessoEColumn() As DataColumn
      Get
        Return dcSessoE
      End Get
    End Property

    Public ReadOnly Property DatNasEColumn() As DataColumn
      Get
        Return dcDatNasE
      End Get
    End Property

    Public ReadOnly Property CodComEColumn() As DataColumn
      Get
        Return dcCodComE
      End Get
    End Property

    Public ReadOnly Property ComNasEColumn() As DataColumn
      Get
        Return dcComNasE
      End Get
    End Property

    Public ReadOnly Property ProNasEColumn() As DataColumn
      Get
        Return dcProNasE
      End Get
    End Property

    Public ReadOnly Property CodComResEColumn() As DataColumn
      Get
        Return dcCodComResE
      End Get
    End Property

    Public ReadOnly Property ComResEColumn() As DataColumn
      Get
        Return dcComResE
      End Get
    End Property

    Public ReadOnly Property ProResEColumn() As DataColumn
      Get
        Return dcProResE
      End Get
    End Property

    Public ReadOnly Property CapResEColumn() As DataColumn
      Get
        Return dcCapResE
      End Get
    End Property

    Public ReadOnly Property ResEsteroColumn() As DataColumn
      Get
        Return dcResEstero
      End Get
    End Property

    Public ReadOnly Property IndResEColumn() As DataColumn
      Get
        Return dcIndResE
      End Get
    End Property

    Public ReadOnly Property TelefonoEColumn() As DataColumn
      Get
        Return dcTelefonoE
      End Get
    End Property

    Public ReadOnly Property CodCarEColumn() As DataColumn
      Get
        Return dcCodCarE
      End Get
    End Property

    Public ReadOnly Property DatIniEColumn() As DataColumn
      Get
        Return dcDatIniE
      End Get
    End Property

    Public ReadOnly Property DatFinEColumn() As DataColumn
      Get
        Return dcDatFinE
      End Get
    End Property

    Public ReadOnly Property NonTermColumn() As DataColumn
      Get
        Return dcNonTerm
      End Get
    End Property

    Public ReadOnly Property CodFisSocColumn() As DataColumn
      Get
        Return dcCodFisSoc
      End Get
    End Property

    Public ReadOnly Property CodAnaSocRColumn() As DataColumn
      Get
        Return dcCodAnaSocR
      End Get
    End Property

    Public ReadOnly Property ForzaQuadroColumn() As DataColumn
      Get
        Return dcForzaQuadro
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

    Public ReadOnly Property Count() As Integer
      Get
        ' Counts every row in the collection, including rows marked Deleted but not yet accepted.
        Return Me.Rows.Count
      End Get
    End Property

    Public Default ReadOnly Property Item(ByVal index As Integer) As _740_005Row
      Get
        ' Throws IndexOutOfRangeException when index is outside 0 to Count - 1. The cast succeeds
        ' because every row is created through NewRowFromBuilder.
        Return CType(Me.Rows(index), _740_005Row)
      End Get
    End Property

    Public Overrides Function Clone() As DataTable
      ' The base clone copies the columns and constraints but not the private column fields of
      ' this class.
      Dim cln As _740_005DataTable = CType(MyBase.Clone, _740_005DataTable)

      ' Rebinds the clone's column fields by name; without this, row properties on the clone would
      ' use fields that were never bound.
      cln.InitVars()

      Return cln
    End Function

    Public Function New_740_005Row() As _740_005Row
      ' NewRow goes through NewRowFromBuilder, so the result is always a _740_005Row. It stays
      ' detached from the table until it is passed to Add_740_005Row.
      Return CType(Me.NewRow, _740_005Row)
    End Function

    Public Sub Remove_740_005Row(ByVal row As _740_005Row)
      ' Rows.Remove takes the row out of the collection outright instead of leaving it marked
      ' Deleted, so the removal shows up in no later change set.
      Me.Rows.Remove(row)
    End Sub

    Public Sub Add_740_005Row(ByVal row As _740_005Row)
      ' Adding checks MaxLength, AllowDBNull and the three-column key. Setting a duplicate key
      ' throws ConstraintException, and leaving Sys_NumDic or a key column unset throws
      ' NoNullAllowedException.
      Me.Rows.Add(row)
    End Sub

    ''' <summary>
    ''' Enumerates the underlying DataRow collection; each item can be cast to _740_005Row. Changing
    ''' the Rows collection during a For Each invalidates the enumerator.
    ''' </summary>
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return (Me.Rows.GetEnumerator)
    End Function

    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      ' The DataTable calls this whenever it builds a row, which is how NewRow, loading and
      ' merging all produce typed rows.
      Return New _740_005Row(builder)
    End Function

    Protected Overrides Function GetRowType() As Global.System.Type
      ' Tells the base table which row class to use when it creates row arrays, so those arrays
      ' hold _740_005Row elements.
      Return GetType(_740_005Row)
    End Function

    Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _740_005Row
      ' The values must be given in key order: ChiavePadre, ChiaveCustom, Sys_NumArc. Matching is
      ' on exact values, and the result is Nothing when no row has that key.
      Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _740_005Row)
    End Function
  End Class

  ''' <summary>
  ''' Typed row for 740_005. Each property indexes the row with the owning table's cached column and
  ''' hands the value to helpers inherited from DataRowBase, passing the column name with it.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()>  _
  Public Class _740_005Row
    Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

    ''' <summary>
    ''' The owning table, cached once when the row is built, so each property can reach the column
    ''' fields without a cast.
    ''' </summary>
    Private dt740_005 As _740_005DataTable

    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)

      ' Me.Table is already set by the DataRowBuilder, and NewRowFromBuilder guarantees it is a
      ' _740_005DataTable, so the cast cannot fail for rows this table creates.
      dt740_005 = CType(Me.Table, _740_005DataTable)
    End Sub

    Public Property FLAG() As String
      Get
        ' The getter passes the raw cell value, which may be DBNull, to GetFieldString, so how an
        ' empty cell reads is decided by that base helper. The other string properties follow the
        ' same pattern.
        Return GetFieldString(Me(dt740_005.FLAGColumn), dt740_005.FLAGColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        ' The setter passes the current cell, the new value and the column name to SetField, so
        ' the write goes through the base helper rather than assigning to the cell directly. Every
        ' property setter works this way.
        SetField(Me(Me.dt740_005.FLAGColumn), Value, Me.dt740_005.FLAGColumn.ColumnName)
      End Set
    End Property

    Public Property DatVar() As String
      Get
        Return GetFieldString(Me(dt740_005.DatVarColumn), dt740_005.DatVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt740_005.DatVarColumn), Value, Me.dt740_005.DatVarColumn.ColumnName)
      End Set
    End Property

    Public Property OraVar() As String
      Get
        Return GetFieldString(Me(dt740_005.OraVarColumn), dt740_005.OraVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt740_005.OraVarColumn), Value, Me.dt740_005.OraVarColumn.ColumnName)
      End Set
    End Property

    Public Property FlagEdit() As String
      Get
        Return GetFieldString(Me(dt740_005.FlagEditColumn), dt740_005.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt740_005.FlagEditColumn), Value, Me.dt740_005.FlagEditColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadre() As String
      Get
        Return GetFieldString(Me(dt740_005.ChiavePadreColumn), dt740_005.ChiavePadreColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt740_005.ChiavePadreColumn), Value, Me.dt740_005.ChiavePadreColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveCustom() As String
      Get
        Return GetFieldString(Me(dt740_005.ChiaveCustomColumn), dt740_005.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt740_005.ChiaveCustomColumn), Value, Me.dt740_005.ChiaveCustomColumn.ColumnName)
      End Set
    End Property

    Public Property CodAnaR() As String
      Get
        Return GetFieldString(Me(dt740_005.CodAnaRColumn), dt740_005.CodAnaRColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt740_005.CodAnaRColumn), Value, Me.dt740_005.CodAnaRColumn.ColumnName)
      End Set
    End Property

    Public Property DatVarAnaR() As String
      Get
        Return GetFieldString(Me(dt740_005.DatVarAnaRColumn), dt740_005.DatVarAnaRColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt740_005.DatVarAnaRColumn), Value, Me.dt740_005.DatVarAnaRColumn.ColumnName)
      End Set
    End Property

    Public Property OraVarAnaR() As String
      Get
        Return GetFieldString(Me(dt740_005.OraVarAnaRColumn), dt740_005.OraVarAnaRColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt740_005.OraVarAnaRColumn), Value, Me.dt740_005.OraVarAnaRColumn.ColumnName)
      End Set
    End Property

    Public Property DatVarCarR() As String
      Get
        Return GetFieldString(Me(dt740_005.DatVarCarRColumn), dt740_005.DatVarCarRColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt740_005.DatVarCarRColumn), Value, Me.dt740_005.DatVarCarRColumn.ColumnName)
      End Set
    End Property

    Public Property OraVarCarR() As String
      Get
        Return GetFieldString(Me(dt740_005.OraVarCarRColumn), dt740_005.OraVarCarRColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt740_005.OraVarCarRColumn), Value, Me.dt740_005.OraVarCarRColumn.ColumnName)
      End Set
    End Property

    Public Property DatCarEPrec() As String
      Get
        Return GetFieldString(Me(dt740_005.DatCarEPrecColumn), dt740_005.DatCarEPrecColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt740_005.DatCarEPrecColumn), Value, Me.dt740_005.DatCarEPrecColumn.ColumnName)
      End Set
    End Property

    Public Property DatCarE() As String
      Get
        Return GetFieldString(Me(dt740_005.DatCarEColumn), dt740_005.DatCarEColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt740_005.DatCarEColumn), Value, Me.dt740_005.DatCarEColumn.ColumnName)
      End Set
    End Property

    Public Property CodFisE() As String
      Get
        Return GetFieldString(Me(dt740_005.CodFisEColumn), dt740_005.CodFisEColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt740_005.CodFisEColumn), Value, Me.dt740_005.CodFisEColumn.ColumnName)
      End Set
    End Property

    Public Property CognomE() As String
      Get
        Return GetFieldString(Me(dt740_005.CognomEColumn), dt740_005.CognomEColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt740_005.CognomEColumn), Value, Me.dt740_005.CognomEColumn.ColumnName)
      End Set
    End Property

    Public Property NomeE() As String
      Get
        Return GetFieldString(Me(dt740_005.NomeEColumn), dt740_005.NomeEColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt740_005.NomeEColumn), Value, Me.dt740_005.NomeEColumn.ColumnName)
      End Set
    End Property

    Public Property SessoE() As String
      Get
        Return GetFieldString(Me(dt740_005.SessoEColumn), dt740_005.SessoEColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        ' Allowed values are blank, M and F. An empty value or Nothing clears the field.
        If String.IsNullOrEmpty(Value) OrElse Array.IndexOf(New String() {" ", "M", "F"}, Value) >= 0 Then
          SetField(Me(Me.dt740_005.SessoEColumn), Value, Me.dt740_005.SessoEColumn.ColumnName)
        Else
          ' A rejected value shows a message box and leaves the cell unchanged, with no exception
          ' raised. Array.IndexOf compares strings exactly and case-sensitively, so "m" is
          ' rejected while "M" is stored.
          MsgBox($"Il valore {Value.ToString} non e' un valore ammesso nel combo associato alla colonna SessoE della tabella 740_005")
        End If
      End Set
    End Property

    Public Property DatNasE() As String
      Get
        Return GetFieldString(Me(dt740_005.DatNasEColumn), dt740_005.DatNasEColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt740_005.DatNasEColumn), Value, Me.dt740_005.DatNasEColumn.ColumnName)
      End Set
    End Property

    Public Property CodComE() As String
      Get
        Return GetFieldString(Me(dt740_005.CodComEColumn), dt740_005.CodComEColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt740_005.CodComEColumn), Value, Me.dt740_005.CodComEColumn.ColumnName)
      End Set
    End Property

    Public Property ComNasE() As String
      Get
        Return GetFieldString(Me(dt740_005.ComNasEColumn), dt740_005.ComNasEColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt740_005.ComNasEColumn), Value, Me.dt740_005.ComNasEColumn.ColumnName)
      End Set
    End Property

    Public Property ProNasE() As String
      Get
        Return GetFieldString(Me(dt740_005.ProNasEColumn), dt740_005.ProNasEColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt740_005.ProNasEColumn), Value, Me.dt740_005.ProNasEColumn.ColumnName)
      End Set
    End Property

    Public Property CodComResE() As String
      Get
        Return GetFieldString(Me(dt740_005.CodComResEColumn), dt740_005.CodComResEColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt740_005.CodComResEColumn), Value, Me.dt740_005.CodComResEColumn.ColumnName)
      End Set
    End Property

    Public Property ComResE() As String
      Get
        Return GetFieldString(Me(dt740_005.ComResEColumn), dt740_005.ComResEColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt740_005.ComResEColumn), Value, Me.dt740_005.ComResEColumn.ColumnName)
      End Set
    End Property

    Public Property ProResE() As String
      Get
        Return GetFieldString(Me(dt740_005.ProResEColumn), dt740_005.ProResEColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt740_005.ProResEColumn), Value, Me.dt740_005.ProResEColumn.ColumnName)
      End Set
    End Property

    Public Property CapResE() As String
      Get
        Return GetFieldString(Me(dt740_005.CapResEColumn), dt740_005.CapResEColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt740_005.CapResEColumn), Value, Me.dt740_005.CapResEColumn.ColumnName)
      End Set
    End Property

    Public Property ResEstero() As String
      Get
        Return GetFieldString(Me(dt740_005.ResEsteroColumn), dt740_005.ResEsteroColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt740_005.ResEsteroColumn), Value, Me.dt740_005.ResEsteroColumn.ColumnName)
      End Set
    End Property

    Public Property IndResE() As String
      Get
        Return GetFieldString(Me(dt740_005.IndResEColumn), dt740_005.IndResEColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt740_005.IndResEColumn), Value, Me.dt740_005.IndResEColumn.ColumnName)
      End Set
    End Property

    Public Property TelefonoE() As String
      Get
        Return GetFieldString(Me(dt740_005.TelefonoEColumn), dt740_005.TelefonoEColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt740_005.TelefonoEColumn), Value, Me.dt740_005.TelefonoEColumn.ColumnName)
      End Set
    End Property

    Public Property CodCarE() As String
      Get
        Return GetFieldString(Me(dt740_005.CodCarEColumn), dt740_005.CodCarEColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        ' Codes are two characters, with single digits padded by a leading space to match
        ' MaxLength 2. For example, " 1" is found at index 1 and stored, while "1" returns -1 and
        ' is rejected. In Visual Basic, Nothing = "" is True, so Nothing also passes this check.
        If Value = "" OrElse Array.IndexOf(New String() {"  ", " 1", " 2", " 3", " 5", " 6", " 7", " 8", "10", "11", "12", "13"}, Value) >= 0 Then
          SetField(Me(Me.dt740_005.CodCarEColumn), Value, Me.dt740_005.CodCarEColumn.ColumnName)
        Else
          ' As for SessoE, an invalid code only shows a message and keeps the previous value;
          ' callers get no error to react to.
          MsgBox($"Il valore {Value.ToString} non e' un valore ammesso nel combo associato alla colonna CodCarE della tabella 740_005")
        End If
      End Set
    End Property

    Public Property DatIniE() As String
      Get
        Return GetFieldString(Me(dt740_005.DatIniEColumn), dt740_005.DatIniEColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt740_005.DatIniEColumn), Value, Me.dt740_005.DatIniEColumn.ColumnName)
      End Set
    End Property

    Public Property DatFinE() As String
      Get
        Return GetFieldString(Me(dt740_005.DatFinEColumn), dt740_005.DatFinEColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt740_005.DatFinEColumn), Value, Me.dt740_005.DatFinEColumn.ColumnName)
      End Set
    End Property

    Public Property NonTerm() As String
      Get
        Return GetFieldString(Me(dt740_005.NonTermColumn), dt740_005.NonTermColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt740_005.NonTermColumn), Value, Me.dt740_005.NonTermColumn.ColumnName)
      End Set
    End Property

    Public Property CodFisSoc() As String
      Get
        Return GetFieldString(Me(dt740_005.CodFisSocColumn), dt740_005.CodFisSocColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt740_005.CodFisSocColumn), Value, Me.dt740_005.CodFisSocColumn.ColumnName)
      End Set
    End Property

    Public Property CodAnaSocR() As String
      Get
        Return GetFieldString(Me(dt740_005.CodAnaSocRColumn), dt740_005.CodAnaSocRColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt740_005.CodAnaSocRColumn), Value, Me.dt740_005.CodAnaSocRColumn.ColumnName)
      End Set
    End Property

    Public Property ForzaQuadro() As String
      Get
        Return GetFieldString(Me(dt740_005.ForzaQuadroColumn), dt740_005.ForzaQuadroColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt740_005.ForzaQuadroColumn), Value, Me.dt740_005.ForzaQuadroColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Sys_NumArc is the third column of the primary key. Changing it on a row already in the table
    ''' re-checks the key and throws ConstraintException if another row has the same three values.
    ''' </summary>
    Public Property Sys_NumArc() As String
      Get
        Return GetFieldString(Me(dt740_005.Sys_NumArcColumn), dt740_005.Sys_NumArcColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt740_005.Sys_NumArcColumn), Value, Me.dt740_005.Sys_NumArcColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The table fills this value automatically as rows are created. Writing it by hand bypasses
    ''' that numbering, and the column does not accept DBNull.
    ''' </summary>
    Public Property Sys_Identity() As Integer
      Get
        Return GetFieldInt(Me(dt740_005.Sys_IdentityColumn), dt740_005.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        SetField(Me(Me.dt740_005.Sys_IdentityColumn), Value, Me.dt740_005.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' No default value exists, so the value must be assigned before the row is added to the table.
    ''' </summary>
    Public Property Sys_NumDic() As Integer
      Get
        Return GetFieldInt(Me(dt740_005.Sys_NumDicColumn), dt740_005.Sys_NumDicColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        SetField(Me(Me.dt740_005.Sys_NumDicColumn), Value, Me.dt740_005.Sys_NumDicColumn.ColumnName)
      End Set
    End Property
  End Class

End Class
