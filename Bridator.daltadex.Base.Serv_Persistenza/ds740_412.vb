' Defines a typed ADO.NET DataSet that holds one table named "740_412", together with its strongly
' typed table class and row class. The outer set creates the table in code or rebuilds it from a
' serialized schema, and it keeps a typed reference to the table in a field. The table class
' builds the columns and a five-column unique primary key, exposes each column, and finds rows by
' that key. The row class reads and writes each field through helper methods of its base class,
' using the column objects cached by the table. Whenever the table or columns are replaced, as in
' deserialization or cloning, InitVars must run so the cached fields point at the live objects.
' Several Int16 setters store only values from a fixed list; for any other value they show a
' message box.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' The set owns one typed table. Its field and the _740_412 property are usable only after
''' InitClass has run (new instance) or InitVars has run (deserialized or cloned instance).
''' </summary>
<Serializable(), _
  System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_412
  Inherits DataSetBase
  ''' <summary>
  ''' Cached typed reference to the table held in Tables. It is Nothing until InitClass or InitVars
  ''' assigns it. After deserialization it stays Nothing if the schema carried no table named
  ''' "740_412".
  ''' </summary>
  Private dt740_412 As _740_412DataTable


#Region "Costruttori Sub "
  ''' <summary>
  ''' Builds an empty set whose table, columns and key are created in code rather than read from a
  ''' schema.
  ''' </summary>
  Public Sub New()
    MyBase.New()
    Call InitClass()
  End Sub


  ''' <summary>
  ''' Deserialization constructor. When the info carries a schema, the set is rebuilt from it
  ''' instead of from InitClass. The typed table is created empty, with only the schema table's
  ''' name. Merge with MissingSchemaAction.Add then brings the schema's columns into it. Only after
  ''' that can InitVars bind the column fields, because before Merge the typed table has no columns.
  ''' Without a schema string, the set falls back to the code-built layout. In both branches
  ''' GetSerializationData runs last, so serialized rows load into tables whose columns already
  ''' exist.
  ''' </summary>
  Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
    MyBase.New()
    Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))

    If (Not strSchema Is Nothing) Then
      Dim ds As New DataSet
      ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
      ' The typed table is added only when the schema names a table "740_412". Otherwise Merge
      ' still adds the schema's tables as plain DataTables, and InitVars leaves the typed field
      ' Nothing.
      If (Not ds.Tables("740_412") Is Nothing) Then
        Me.Tables.Add(New _740_412DataTable(ds.Tables("740_412")))
      End If
      ' Name and constraint enforcement are copied from the schema before Merge, so the rebuilt
      ' set keeps the serialized settings instead of the values InitClass would have set.
      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      ' With preserveChanges set to False, incoming schema objects are merged into the existing
      ' empty typed table instead of being kept aside.
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      Call InitVars()
    Else
      Call InitClass()
    End If
    Call GetSerializationData(info, context)
  End Sub


  ''' <summary>
  ''' Re-binds the cached table field by looking the table up by name, then lets the table re-bind
  ''' its own column fields. If a table with that name exists but is a plain DataTable, the CType
  ''' conversion fails with InvalidCastException.
  ''' </summary>
  Friend Sub InitVars()
    Me.dt740_412 = CType(Me.Tables("740_412"), _740_412DataTable)

    ' Column rebinding is skipped when the table is absent, which happens after deserializing a
    ' schema without it.
    If Not (Me.dt740_412 Is Nothing) Then
      Me.dt740_412.InitVars()
    End If
  End Sub


  Private Sub InitClass()
    Me.DataSetName = "ds740_412"
    ' With EnforceConstraints True, the unique key built in the table's InitClass is checked on
    ' each Add and key change. A duplicate key is therefore rejected at once, not later.
    Me.EnforceConstraints = True

    ' The parameterless table constructor builds all columns and the key, so the set is usable
    ' right after New.
    Me.dt740_412 = New _740_412DataTable
    Me.Tables.Add(Me.dt740_412)


  End Sub

#End Region

  ''' <summary>
  ''' Returning False here and in ShouldSerializeRelations tells serializers that consult
  ''' ShouldSerialize methods not to persist these collections. The typed set recreates its table
  ''' itself.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Returns the first table whose runtime type equals objtype exactly, so neither a subclass nor a
  ''' base type matches; the result is Nothing when no table matches. For example, passing
  ''' GetType(_740_412DataTable) returns the table built in InitClass. The DataTable is handed back
  ''' as DataTableBase through a late conversion, which Option Strict Off permits.
  ''' </summary>
  Public Overloads Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
    Dim myTb As DataTable

    For Each myTb In Me.Tables
      If myTb.GetType.Equals(objtype) Then
        Return myTb
      End If
    Next
    Return Nothing
  End Function


  ''' <summary>
  ''' May be Nothing after deserializing a schema that lacks the table; see InitVars.
  ''' </summary>
  Public ReadOnly Property _740_412() As _740_412DataTable
    Get
      Return Me.dt740_412
    End Get
  End Property
  ''' <summary>
  ''' MyBase.Clone yields a new set of this same type that holds copies of the table structure.
  ''' InitVars then re-reads the table by name, so the clone's cached field refers to the table the
  ''' clone actually contains and not to an object left over from its construction.
  ''' </summary>
  Public Overrides Function Clone() As DataSet
    Dim cln As ds740_412 = CType(MyBase.Clone, ds740_412)
    cln.InitVars()
    Return cln
  End Function


  ''' <summary>
  ''' Typed table. Its columns come from InitClass (code-built path) or from a merged schema that
  ''' InitVars then binds. Every column field and every *Column property is Nothing until one of
  ''' these has run.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()> _
 Public Class _740_412DataTable
    Inherits DataTableBase
    Implements System.Collections.IEnumerable

    ''' <summary>
    ''' Cached column objects. The row class reads them on every property get and set, both for the
    ''' value and for the column name.
    ''' </summary>
    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiavePadreDic As DataColumn
    Private dcChiavePadreCustom As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcChiaveMov As DataColumn
    Private dcDataIni As DataColumn
    Private dcDataFin As DataColumn
    Private dcCodReg As DataColumn
    Private dcObbiettivo As DataColumn
    Private dcTipologiaCosti As DataColumn
    Private dcCostiAgev As DataColumn
    Private dcIntAiuto As DataColumn
    Private dcImpAiutoSpet As DataColumn
    Private dcCodRegBase As DataColumn
    Private dcQuadro As DataColumn
    Private dcTipoNorma As DataColumn
    Private dcAnno As DataColumn
    Private dcNumero As DataColumn
    Private dcArticolo As DataColumn
    Private dcEstensione As DataColumn
    Private dcComma_Num As DataColumn
    Private dcComma_Est As DataColumn
    Private dcComma_Let As DataColumn
    Private dcCodAtt As DataColumn
    Private dcSettore As DataColumn
    Private dcTipoSIEG As DataColumn
    Private dcCodCar As DataColumn
    Private dcCodCom As DataColumn
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn


    ''' <summary>
    ''' Code-built path: InitClass creates the columns and the key first, then the base-class
    ''' settings are assigned.
    ''' </summary>
    Friend Sub New()
      MyBase.New("740_412")
      Call InitClass()
      MyBase.NomeDatabase = "TELROTRO-2025"
      MyBase.YearForDbUnico = "2025"
      MyBase.Schema = ""
      MyBase.OrdineAggiornamento = 0
      MyBase.ProgramNs = "daltadex"

    End Sub


    ''' <summary>
    ''' Used by the deserialization path. It takes only the name and creates no columns, so the
    ''' caller must merge columns in and call InitVars. The base settings get the same values as in
    ''' the parameterless constructor, so both paths configure the table alike.
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
      MyBase.New(table.TableName)

      MyBase.NomeDatabase = "TELROTRO-2025"
      MyBase.YearForDbUnico = "2025"
      MyBase.Schema = ""
      MyBase.OrdineAggiornamento = 0
      MyBase.ProgramNs = "daltadex"
    End Sub


    ''' <summary>
    ''' Looks up each column by name. A name missing from the table leaves that field Nothing
    ''' instead of raising an error. A row property that touches such a column then fails when it
    ''' reads ColumnName.
    ''' </summary>
    Friend Sub InitVars()
      Me.dcFLAG = MyBase.Columns("FLAG")
      Me.dcDatVar = MyBase.Columns("DatVar")
      Me.dcOraVar = MyBase.Columns("OraVar")
      Me.dcFlagEdit = MyBase.Columns("FlagEdit")
      Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
      Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
      Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
      Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
      Me.dcDataIni = MyBase.Columns("DataIni")
      Me.dcDataFin = MyBase.Columns("DataFin")
      Me.dcCodReg = MyBase.Columns("CodReg")
      Me.dcObbiettivo = MyBase.Columns("Obbiettivo")
      Me.dcTipologiaCosti = MyBase.Columns("TipologiaCosti")
      Me.dcCostiAgev = MyBase.Columns("CostiAgev")
      Me.dcIntAiuto = MyBase.Columns("IntAiuto")
      Me.dcImpAiutoSpet = MyBase.Columns("ImpAiutoSpet")
      Me.dcCodRegBase = MyBase.Columns("CodRegBase")
      Me.dcQuadro = MyBase.Columns("Quadro")
      Me.dcTipoNorma = MyBase.Columns("TipoNorma")
      Me.dcAnno = MyBase.Columns("Anno")
      Me.dcNumero = MyBase.Columns("Numero")
      Me.dcArticolo = MyBase.Columns("Articolo")
      Me.dcEstensione = MyBase.Columns("Estensione")
      Me.dcComma_Num = MyBase.Columns("Comma_Num")
      Me.dcComma_Est = MyBase.Columns("Comma_Est")
      Me.dcComma_Let = MyBase.Columns("Comma_Let")
      Me.dcCodAtt = MyBase.Columns("CodAtt")
      Me.dcSettore = MyBase.Columns("Settore")
      Me.dcTipoSIEG = MyBase.Columns("TipoSIEG")
      Me.dcCodCar = MyBase.Columns("CodCar")
      Me.dcCodCom = MyBase.Columns("CodCom")
      Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
      Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
      Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")

    End Sub


    ''' <summary>
    ''' Creates each column with a fixed type and, for string columns, a MaxLength. DataColumn
    ''' rejects a longer string with an ArgumentException: assigning "AB" to FLAG, whose MaxLength
    ''' is 1, fails.
    ''' </summary>
    Private Sub InitClass()
      Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcFLAG.MaxLength = 1
      MyBase.Columns.Add(Me.dcFLAG)

      Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcDatVar.MaxLength = 6
      MyBase.Columns.Add(Me.dcDatVar)

      Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcOraVar.MaxLength = 4
      MyBase.Columns.Add(Me.dcOraVar)

      Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcFlagEdit.MaxLength = 1
      MyBase.Columns.Add(Me.dcFlagEdit)

      Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcChiavePadreDic.MaxLength = 4
      ' The "PK" extended property is metadata on the column only. Uniqueness is actually enforced
      ' by the constraint built at the end of this method.
      Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcChiavePadreDic)

      Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcChiavePadreCustom.MaxLength = 3
      Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcChiavePadreCustom)

      Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcChiaveCustom.MaxLength = 3
      Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcChiaveCustom)

      Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcChiaveMov.MaxLength = 4
      Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcChiaveMov)

      Me.dcDataIni = New DataColumn("DataIni", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcDataIni.MaxLength = 8
      MyBase.Columns.Add(Me.dcDataIni)

      Me.dcDataFin = New DataColumn("DataFin", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcDataFin.MaxLength = 8
      MyBase.Columns.Add(Me.dcDataFin)

      Me.dcCodReg = New DataColumn("CodReg", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcCodReg.MaxLength = 2
      MyBase.Columns.Add(Me.dcCodReg)

      ' Int16 columns such as this one hold codes. The allowed values are checked by the matching
      ' row setters, not by the column, so values loaded or merged directly bypass that check.
      Me.dcObbiettivo = New DataColumn("Obbiettivo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcObbiettivo)

      Me.dcTipologiaCosti = New DataColumn("TipologiaCosti", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcTipologiaCosti)

      ' CostiAgev and ImpAiutoSpet are Int64 and IntAiuto is Decimal. The row class reads these
      ' three through base helpers that also take a bolNegative flag.
      Me.dcCostiAgev = New DataColumn("CostiAgev", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcCostiAgev)

      Me.dcIntAiuto = New DataColumn("IntAiuto", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcIntAiuto)

      Me.dcImpAiutoSpet = New DataColumn("ImpAiutoSpet", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcImpAiutoSpet)

      Me.dcCodRegBase = New DataColumn("CodRegBase", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcCodRegBase.MaxLength = 2
      MyBase.Columns.Add(Me.dcCodRegBase)

      Me.dcQuadro = New DataColumn("Quadro", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcQuadro)

      Me.dcTipoNorma = New DataColumn("TipoNorma", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcTipoNorma)

      Me.dcAnno = New DataColumn("Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcAnno.MaxLength = 4
      MyBase.Columns.Add(Me.dcAnno)

      Me.dcNumero = New DataColumn("Numero", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcNumero.MaxLength = 5
      MyBase.Columns.Add(Me.dcNumero)

      Me.dcArticolo = New DataColumn("Articolo", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcArticolo.MaxLength = 5
      MyBase.Columns.Add(Me.dcArticolo)

      Me.dcEstensione = New DataColumn("Estensione", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcEstensione)

      Me.dcComma_Num = New DataColumn("Comma_Num", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcComma_Num.MaxLength = 5
      MyBase.Columns.Add(Me.dcComma_Num)

      Me.dcComma_Est = New DataColumn("Comma_Est", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcComma_Est)

      Me.dcComma_Let = New DataColumn("Comma_Let", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcComma_Let.MaxLength = 5
      MyBase.Columns.Add(Me.dcComma_Let)

      Me.dcCodAtt = New DataColumn("CodAtt", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcCodAtt.MaxLength = 6
      MyBase.Columns.Add(Me.dcCodAtt)

      Me.dcSettore = New DataColumn("Settore", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcSettore)

      Me.dcTipoSIEG = New DataColumn("TipoSIEG", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcTipoSIEG)

      Me.dcCodCar = New DataColumn("CodCar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcCodCar.MaxLength = 20
      MyBase.Columns.Add(Me.dcCodCar)

      Me.dcCodCom = New DataColumn("CodCom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcCodCom.MaxLength = 4
      MyBase.Columns.Add(Me.dcCodCom)

      Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcSys_NumArc.MaxLength = 3
      MyBase.Columns.Add(Me.dcSys_NumArc)

      ' Auto-increment with seed 1 and step 1 numbers new rows 1, 2, 3 within this table instance.
      ' AllowDBNull False is always met because each new row gets a value. The column is not part
      ' of the key.
      Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      Me.dcSys_Identity.AllowDBNull = False
      Me.dcSys_Identity.AutoIncrement = True
      Me.dcSys_Identity.AutoIncrementSeed = 1
      Me.dcSys_Identity.AutoIncrementStep = 1
      MyBase.Columns.Add(Me.dcSys_Identity)

      ' Sys_NumDic has no default and disallows DBNull, so adding a row without setting it raises
      ' NoNullAllowedException.
      Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      Me.dcSys_NumDic.AllowDBNull = False
      MyBase.Columns.Add(Me.dcSys_NumDic)


      ' A VB array declared with upper bound 4 has five slots, one for each key column listed
      ' below.
      Dim pk(4) As DataColumn
      pk(0) = Me.dcChiavePadreDic
      pk(1) = Me.dcChiavePadreCustom
      pk(2) = Me.dcChiaveCustom
      pk(3) = Me.dcChiaveMov
      pk(4) = Me.dcSys_NumArc
      ' The True argument makes this the table's primary key, which Rows.Find in FindByKey needs.
      ' It also forbids DBNull in all five columns. For example, two rows that both have the key
      ' parts "A", "B", "C", "D", "E" cannot coexist: the second Add raises ConstraintException
      ' while EnforceConstraints is True.
      Dim idx As New System.Data.UniqueConstraint("Uqc740_412", pk, True)

      MyBase.Constraints.Add(idx)


    End Sub
    ''' <summary>
    ''' The column accessors simply return the cached fields, so they give Nothing until InitClass
    ''' or InitVars has run.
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

    Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
      Get
        Return Me.dcChiavePadreDic
      End Get
    End Property

    Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
      Get
        Return Me.dcChiavePadreCustom
      End Get
    End Property

    Public ReadOnly Property ChiaveCustomColumn() As DataColumn
      Get
        Return Me.dcChiaveCustom
      End Get
    End Property

    Public ReadOnly Property ChiaveMovColumn() As DataColumn
      Get
        Return Me.dcChiaveMov
      End Get
    End Property

    Public ReadOnly Property DataIniColumn() As DataColumn
      Get
        Return Me.dcDataIni
      End Get
    End Property

    Public ReadOnly Property DataFinColumn() As DataColumn
      Get
        Return Me.dcDataFin
      End Get
    End Property

    Public ReadOnly Property CodRegColumn() As DataColumn
      Get
        Return Me.dcCodReg
      End Get
    End Property

    Public ReadOnly Property ObbiettivoColumn() As DataColumn
      Get
        Return Me.dcObbiettivo
      End Get
    End Property

    Public ReadOnly Property TipologiaCostiColumn() As DataColumn
      Get
        Return Me.dcTipologiaCosti
      End Get
    End Property

    Public ReadOnly Property CostiAgevColumn() As DataColumn
      Get
        Return Me.dcCostiAgev
      End Get
    End Property

    Public ReadOnly Property IntAiutoColumn() As DataColumn
      Get
        Return Me.dcIntAiuto
      End Get
    End Property

    Public ReadOnly Property ImpAiutoSpetColumn() As DataColumn
      Get
        Return Me.dcImpAiutoSpet
      End Get
    End Property

    Public ReadOnly Property CodRegBaseColumn() As DataColumn
      Get
        Return Me.dcCodRegBase
      End Get
    End Property

    Public ReadOnly Property QuadroColumn() As DataColumn
      Get
        Return Me.dcQuadro
      End Get
    End Property

    Public ReadOnly Property TipoNormaColumn() As DataColumn
      Get
        Return Me.dcTipoNorma
      End Get
    End Property

    Public ReadOnly Property AnnoColumn() As DataColumn
      Get
        Return Me.dcAnno
      End Get
    End Property

    Public ReadOnly Property NumeroColumn() As DataColumn
      Get
        Return Me.dcNumero
      End Get
    End Property

    Public ReadOnly Property ArticoloColumn() As DataColumn
      Get
        Return Me.dcArticolo
      End Get
    End Property

    Public ReadOnly Property EstensioneColumn() As DataColumn
      Get
        Return Me.dcEstensione
      End Get
    End Property

    Public ReadOnly Property Comma_NumColumn() As DataColumn
      Get
        Return Me.dcComma_Num
      End Get
    End Property

    Public ReadOnly Property Comma_EstColumn() As DataColumn
      Get
        Return Me.dcComma_Est
      End Get
    End Property

    Public ReadOnly Property Comma_LetColumn() As DataColumn
      Get
        Return Me.dcComma_Let
      End Get
    End Property

    Public ReadOnly Property CodAttColumn() As DataColumn
      Get
        Return Me.dcCodAtt
      End Get
    End Property

    Public ReadOnly Property SettoreColumn() As DataColumn
      Get
        Return Me.dcSettore
      End Get
    End Property

    Public ReadOnly Property TipoSIEGColumn() As DataColumn
      Get
        Return Me.dcTipoSIEG
      End Get
    End Property

    Public ReadOnly Property CodCarColumn() As DataColumn
      Get
        Return Me.dcCodCar
      End Get
    End Property

    Public ReadOnly Property CodComColumn() As DataColumn
      Get
        Return Me.dcCodCom
      End Get
    End Property

    Public ReadOnly Property Sys_NumArcColumn() As DataColumn
      Get
        Return Me.dcSys_NumArc
      End Get
    End Property

    Public ReadOnly Property Sys_IdentityColumn() As DataColumn
      Get
        Return Me.dcSys_Identity
      End Get
    End Property

    Public ReadOnly Property Sys_NumDicColumn() As DataColumn
      Get
        Return Me.dcSys_NumDic
      End Get
    End Property


    ''' <summary>
    ''' Counts every row in the collection, including rows marked Deleted whose changes are not yet
    ''' accepted.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
      Get
        Return MyBase.Rows.Count
      End Get
    End Property

    ''' <summary>
    ''' Casts by position. An index outside 0 to Count - 1 throws from the rows collection.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal index As Integer) As _740_412Row
      Get
        Return CType(MyBase.Rows.Item(index), _740_412Row)
      End Get
    End Property

    ''' <summary>
    ''' Re-reads each column from the clone, so the clone's fields match its own columns and not
    ''' this table's.
    ''' </summary>
    Public Overrides Function Clone() As DataTable
      Dim cln As _740_412DataTable = CType(MyBase.Clone, _740_412DataTable)
      cln.InitVars()
      Return cln
    End Function


    ''' <summary>
    ''' NewRow calls NewRowFromBuilder below, so the cast succeeds. The row stays detached until
    ''' Add_740_412Row adds it.
    ''' </summary>
    Public Function New_740_412Row() As _740_412Row
      Return CType(MyBase.NewRow, _740_412Row)
    End Function

    ''' <summary>
    ''' Rows.Remove deletes and accepts in one step. The row leaves the table at once, with no
    ''' Deleted state left for a later update to act on.
    ''' </summary>
    Public Sub Remove_740_412Row(ByVal row As _740_412Row)
      MyBase.Rows.Remove(row)
    End Sub

    ''' <summary>
    ''' Fails for a row that belongs to another table, for a duplicate five-part key, or for a row
    ''' with Sys_NumDic unset.
    ''' </summary>
    Public Sub Add_740_412Row(ByVal row As _740_412Row)
      MyBase.Rows.Add(row)
    End Sub

    ''' <summary>
    ''' Enumerates the plain rows collection, so each item is typed as DataRow and must be cast to
    ''' _740_412Row.
    ''' </summary>
    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
      Return MyBase.Rows.GetEnumerator
    End Function

    ''' <summary>
    ''' DataTable calls this for each new row. This is what makes NewRow, and so New_740_412Row,
    ''' produce the typed row class.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New _740_412Row(builder)
    End Function

    ''' <summary>
    ''' Reports the typed row class to DataTable, keeping it consistent with NewRowFromBuilder.
    ''' </summary>
    Protected Overrides Function GetRowType() As Type
      Return GetType(_740_412Row)
    End Function

    ''' <summary>
    ''' Arguments must follow the key order ChiavePadreDic, ChiavePadreCustom, ChiaveCustom,
    ''' ChiaveMov, Sys_NumArc. The result is Nothing when no row matches.
    ''' </summary>
    Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_412Row
      Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_412Row)
    End Function
  End Class


  ''' <summary>
  ''' Typed row. Each property fetches the raw value with Me(column) and passes it, with the column
  ''' name, to a base helper for reading or writing. Every property depends on the table reference
  ''' cached in the constructor.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _740_412Row
    Inherits DataRowBase
    Private dt740_412 As _740_412DataTable

    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      ' The builder has already attached the row to its owning table, so the cast gives the typed
      ' table. The row keeps it for all later column lookups.
      Me.dt740_412 = CType(Me.Table, _740_412DataTable)
    End Sub

    ''' <summary>
    ''' The getter passes the current raw value and the column name to GetFieldString. The setter
    ''' passes the current value, the new value and the name to SetField.
    ''' </summary>
    Public Property FLAG() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_412.FLAGColumn), Me.dt740_412.FLAGColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(Me.dt740_412.FLAGColumn), Value, Me.dt740_412.FLAGColumn.ColumnName)
      End Set
    End Property

    Public Property DatVar() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_412.DatVarColumn), Me.dt740_412.DatVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(Me.dt740_412.DatVarColumn), Value, Me.dt740_412.DatVarColumn.ColumnName)
      End Set
    End Property

    Public Property OraVar() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_412.OraVarColumn), Me.dt740_412.OraVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(Me.dt740_412.OraVarColumn), Value, Me.dt740_412.OraVarColumn.ColumnName)
      End Set
    End Property

    Public Property FlagEdit() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_412.FlagEditColumn), Me.dt740_412.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(Me.dt740_412.FlagEditColumn), Value, Me.dt740_412.FlagEditColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' This and the next three properties, plus Sys_NumArc, form the primary key. A change that
    ''' duplicates another row's key is rejected while constraints are enforced.
    ''' </summary>
    Public Property ChiavePadreDic() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_412.ChiavePadreDicColumn), Me.dt740_412.ChiavePadreDicColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(Me.dt740_412.ChiavePadreDicColumn), Value, Me.dt740_412.ChiavePadreDicColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreCustom() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_412.ChiavePadreCustomColumn), Me.dt740_412.ChiavePadreCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(Me.dt740_412.ChiavePadreCustomColumn), Value, Me.dt740_412.ChiavePadreCustomColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveCustom() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_412.ChiaveCustomColumn), Me.dt740_412.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(Me.dt740_412.ChiaveCustomColumn), Value, Me.dt740_412.ChiaveCustomColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveMov() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_412.ChiaveMovColumn), Me.dt740_412.ChiaveMovColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(Me.dt740_412.ChiaveMovColumn), Value, Me.dt740_412.ChiaveMovColumn.ColumnName)
      End Set
    End Property

    Public Property DataIni() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_412.DataIniColumn), Me.dt740_412.DataIniColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(Me.dt740_412.DataIniColumn), Value, Me.dt740_412.DataIniColumn.ColumnName)
      End Set
    End Property

    Public Property DataFin() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_412.DataFinColumn), Me.dt740_412.DataFinColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(Me.dt740_412.DataFinColumn), Value, Me.dt740_412.DataFinColumn.ColumnName)
      End Set
    End Property

    Public Property CodReg() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_412.CodRegColumn), Me.dt740_412.CodRegColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(Me.dt740_412.CodRegColumn), Value, Me.dt740_412.CodRegColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Getter reads through GetFieldShort, as do the other Int16 properties.
    ''' </summary>
    Public Property Obbiettivo() As Int16
      Get
        Return MyBase.GetFieldShort(Me(Me.dt740_412.ObbiettivoColumn), Me.dt740_412.ObbiettivoColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        ' The value's decimal text must occur in the pipe-separated list. For example, 5 gives
        ' "5", which is absent from "0|1|2|3|4". A message box then appears and the stored value
        ' is left unchanged, with no exception raised to the caller.
        If Not "0|1|2|3|4".Contains(Value.ToString) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Obbiettivo della tabella 740_412", _
                               Value.ToString))
        Else
          MyBase.SetField(Me(Me.dt740_412.ObbiettivoColumn), Value, Me.dt740_412.ObbiettivoColumn.ColumnName)
        End If

      End Set
    End Property

    Public Property TipologiaCosti() As Int16
      Get
        Return MyBase.GetFieldShort(Me(Me.dt740_412.TipologiaCostiColumn), Me.dt740_412.TipologiaCostiColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        ' Same text test. This list adds 31 after 0 to 20, so 31 is stored while 25 only shows the
        ' message.
        If Not "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|31".Contains(Value.ToString) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipologiaCosti della tabella 740_412", _
                               Value.ToString))
        Else
          MyBase.SetField(Me(Me.dt740_412.TipologiaCostiColumn), Value, Me.dt740_412.TipologiaCostiColumn.ColumnName)
        End If

      End Set
    End Property

    Public Property CostiAgev() As Int64
      Get
        ' This form passes False for the flag. The overload below lets the caller choose the flag
        ' value.
        Return MyBase.GetFieldlong(Me(Me.dt740_412.CostiAgevColumn), Me.dt740_412.CostiAgevColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(Me(Me.dt740_412.CostiAgevColumn), Value, Me.dt740_412.CostiAgevColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Read-only overload that forwards bolNegative to GetFieldlong unchanged; it writes nothing.
    ''' </summary>
    Public ReadOnly Property CostiAgev(ByVal bolNegative As Boolean) As Int64
      Get
        Return MyBase.GetFieldlong(Me(Me.dt740_412.CostiAgevColumn), Me.dt740_412.CostiAgevColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property IntAiuto() As Decimal
      Get
        ' This form passes False as the flag to GetFieldDec; the overload below forwards the
        ' caller's choice.
        Return MyBase.GetFieldDec(Me(Me.dt740_412.IntAiutoColumn), Me.dt740_412.IntAiutoColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(Me(Me.dt740_412.IntAiutoColumn), Value, Me.dt740_412.IntAiutoColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property IntAiuto(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt740_412.IntAiutoColumn), Me.dt740_412.IntAiutoColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property ImpAiutoSpet() As Int64
      Get
        ' Same pattern as CostiAgev: False here, caller's flag in the overload.
        Return MyBase.GetFieldlong(Me(Me.dt740_412.ImpAiutoSpetColumn), Me.dt740_412.ImpAiutoSpetColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(Me(Me.dt740_412.ImpAiutoSpetColumn), Value, Me.dt740_412.ImpAiutoSpetColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ImpAiutoSpet(ByVal bolNegative As Boolean) As Int64
      Get
        Return MyBase.GetFieldlong(Me(Me.dt740_412.ImpAiutoSpetColumn), Me.dt740_412.ImpAiutoSpetColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property CodRegBase() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_412.CodRegBaseColumn), Me.dt740_412.CodRegBaseColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(Me.dt740_412.CodRegBaseColumn), Value, Me.dt740_412.CodRegBaseColumn.ColumnName)
      End Set
    End Property

    Public Property Quadro() As Int16
      Get
        Return MyBase.GetFieldShort(Me(Me.dt740_412.QuadroColumn), Me.dt740_412.QuadroColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        ' The list runs from 0 to 24, so for example 25 produces the message and is not stored.
        If Not "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|21|22|23|24".Contains(Value.ToString) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Quadro della tabella 740_412", _
                               Value.ToString))
        Else
          MyBase.SetField(Me(Me.dt740_412.QuadroColumn), Value, Me.dt740_412.QuadroColumn.ColumnName)
        End If

      End Set
    End Property

    Public Property TipoNorma() As Int16
      Get
        Return MyBase.GetFieldShort(Me(Me.dt740_412.TipoNormaColumn), Me.dt740_412.TipoNormaColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        ' Only 0 to 5 pass. For example, 6 gives "6", which is not in the list, so the field keeps
        ' its previous value.
        If Not "0|1|2|3|4|5".Contains(Value.ToString) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoNorma della tabella 740_412", _
                               Value.ToString))
        Else
          MyBase.SetField(Me(Me.dt740_412.TipoNormaColumn), Value, Me.dt740_412.TipoNormaColumn.ColumnName)
        End If

      End Set
    End Property

    Public Property Anno() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_412.AnnoColumn), Me.dt740_412.AnnoColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(Me.dt740_412.AnnoColumn), Value, Me.dt740_412.AnnoColumn.ColumnName)
      End Set
    End Property

    Public Property Numero() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_412.NumeroColumn), Me.dt740_412.NumeroColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(Me.dt740_412.NumeroColumn), Value, Me.dt740_412.NumeroColumn.ColumnName)
      End Set
    End Property

    Public Property Articolo() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_412.ArticoloColumn), Me.dt740_412.ArticoloColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(Me.dt740_412.ArticoloColumn), Value, Me.dt740_412.ArticoloColumn.ColumnName)
      End Set
    End Property

    Public Property Estensione() As Int16
      Get
        Return MyBase.GetFieldShort(Me(Me.dt740_412.EstensioneColumn), Me.dt740_412.EstensioneColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        ' Estensione and Comma_Est share the list 0 to 31. For example, 32 gives "32", which is
        ' absent from it, so the value is rejected.
        If Not "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|21|22|23|24|25|26|27|28|29|30|31".Contains(Value.ToString) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Estensione della tabella 740_412", _
                               Value.ToString))
        Else
          MyBase.SetField(Me(Me.dt740_412.EstensioneColumn), Value, Me.dt740_412.EstensioneColumn.ColumnName)
        End If

      End Set
    End Property

    Public Property Comma_Num() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_412.Comma_NumColumn), Me.dt740_412.Comma_NumColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(Me.dt740_412.Comma_NumColumn), Value, Me.dt740_412.Comma_NumColumn.ColumnName)
      End Set
    End Property

    Public Property Comma_Est() As Int16
      Get
        Return MyBase.GetFieldShort(Me(Me.dt740_412.Comma_EstColumn), Me.dt740_412.Comma_EstColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        If Not "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|21|22|23|24|25|26|27|28|29|30|31".Contains(Value.ToString) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Comma_Est della tabella 740_412", _
                               Value.ToString))
        Else
          MyBase.SetField(Me(Me.dt740_412.Comma_EstColumn), Value, Me.dt740_412.Comma_EstColumn.ColumnName)
        End If

      End Set
    End Property

    Public Property Comma_Let() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_412.Comma_LetColumn), Me.dt740_412.Comma_LetColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(Me.dt740_412.Comma_LetColumn), Value, Me.dt740_412.Comma_LetColumn.ColumnName)
      End Set
    End Property

    Public Property CodAtt() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_412.CodAttColumn), Me.dt740_412.CodAttColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(Me.dt740_412.CodAttColumn), Value, Me.dt740_412.CodAttColumn.ColumnName)
      End Set
    End Property

    Public Property Settore() As Int16
      Get
        Return MyBase.GetFieldShort(Me(Me.dt740_412.SettoreColumn), Me.dt740_412.SettoreColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        ' The list skips 2. Setting 2 finds no "2" in "0|1|3|4|5", so only the message appears and
        ' the field is not stored.
        If Not "0|1|3|4|5".Contains(Value.ToString) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Settore della tabella 740_412", _
                               Value.ToString))
        Else
          MyBase.SetField(Me(Me.dt740_412.SettoreColumn), Value, Me.dt740_412.SettoreColumn.ColumnName)
        End If

      End Set
    End Property

    Public Property TipoSIEG() As Int16
      Get
        Return MyBase.GetFieldShort(Me(Me.dt740_412.TipoSIEGColumn), Me.dt740_412.TipoSIEGColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        ' Values 0 to 13 pass. For example, 14 is rejected with the message.
        If Not "0|1|2|3|4|5|6|7|8|9|10|11|12|13".Contains(Value.ToString) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoSIEG della tabella 740_412", _
                               Value.ToString))
        Else
          MyBase.SetField(Me(Me.dt740_412.TipoSIEGColumn), Value, Me.dt740_412.TipoSIEGColumn.ColumnName)
        End If

      End Set
    End Property

    Public Property CodCar() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_412.CodCarColumn), Me.dt740_412.CodCarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(Me.dt740_412.CodCarColumn), Value, Me.dt740_412.CodCarColumn.ColumnName)
      End Set
    End Property

    Public Property CodCom() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_412.CodComColumn), Me.dt740_412.CodComColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(Me.dt740_412.CodComColumn), Value, Me.dt740_412.CodComColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Fifth key part. Because it is in the primary key, it cannot be DBNull when the row is added.
    ''' </summary>
    Public Property Sys_NumArc() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_412.Sys_NumArcColumn), Me.dt740_412.Sys_NumArcColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(Me.dt740_412.Sys_NumArcColumn), Value, Me.dt740_412.Sys_NumArcColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Normally filled by the column's auto-increment. Writing it replaces the generated number for
    ''' this row.
    ''' </summary>
    Public Property Sys_Identity() As Int32
      Get
        Return MyBase.GetFieldInt(Me(Me.dt740_412.Sys_IdentityColumn), Me.dt740_412.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal Value As Int32)
        MyBase.SetField(Me(Me.dt740_412.Sys_IdentityColumn), Value, Me.dt740_412.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Must be set before Add_740_412Row, because the column disallows DBNull and has no default.
    ''' </summary>
    Public Property Sys_NumDic() As Int32
      Get
        Return MyBase.GetFieldInt(Me(Me.dt740_412.Sys_NumDicColumn), Me.dt740_412.Sys_NumDicColumn.ColumnName)
      End Get
      Set(ByVal Value As Int32)
        MyBase.SetField(Me(Me.dt740_412.Sys_NumDicColumn), Value, Me.dt740_412.Sys_NumDicColumn.ColumnName)
      End Set
    End Property
  End Class
End Class
