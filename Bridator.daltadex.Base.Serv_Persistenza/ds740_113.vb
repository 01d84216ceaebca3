' Defines a typed DataSet that holds one table named 740_113. Each row carries three short string
' key parts, a set of integer, decimal and one-character columns, and system columns for identity,
' process and user. The outer data set builds or restores that table and keeps a typed reference
' to it. The nested table class declares the columns, a five-column primary key and the hooks that
' make the table create typed rows. The nested row class exposes each column as a typed property
' whose reads and writes go through base-class helpers. Column and table references are cached in
' fields, so after deserialization or Clone, InitVars must run before any typed property is used.
Option Strict Off
Option Explicit On

Imports System.Data.SqlClient
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Xml

''' <summary>
''' Serializable works together with the protected constructor that takes SerializationInfo, so a
''' serialized instance can be rebuilt. DebuggerStepThrough makes the debugger step over these
''' members.
''' </summary>
<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_113
	Inherits DataSetBase

	#Region " SQL Classes code generation "  
    ''' <summary>
    ''' Typed reference to the single table. InitClass or InitVars sets it. It stays Nothing when a
    ''' deserialized schema has no table named 740_113.
    ''' </summary>
    Private dt740_113 As _740_113DataTable

    ''' <summary>
    ''' Default construction always builds the table and its columns from scratch through InitClass.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub


    'costruttore che implementa la deserializzazione
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()

        ' The schema string is read from the entry named XmlSchema. SerializationInfo.GetValue
        ' throws a SerializationException if that entry is absent.
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
        If Not strSchema Is Nothing Then
            Dim dsTmp As DataSet = New DataSet()

            ' Only the schema is read here, into a scratch data set, so the typed table can be
            ' built to match it. No rows are read at this step.
            dsTmp.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))

            ' The typed table is added only when the schema names 740_113. The copying constructor
            ' takes just the table name, so this table has no columns yet.
            If Not dsTmp.Tables("740_113") Is Nothing Then _
                Me.Tables.Add(New _740_113DataTable(dsTmp.Tables("740_113")))

            ' The name and the constraint setting come from the serialized schema instead of the
            ' InitClass defaults, so a restored instance keeps whatever was serialized.
            Me.DataSetName = dsTmp.DataSetName
            Me.EnforceConstraints = dsTmp.EnforceConstraints
            ' MissingSchemaAction.Add copies into the empty typed table the columns and other
            ' schema parts it lacks. This is how the restored table gets its columns, because the
            ' table-copying constructor does not call InitClass.
            Me.Merge(dsTmp, False, System.Data.MissingSchemaAction.Add)

            InitVars()  'deve essere chiamato, perchè il DataBinding non prende i riferimenti delle tabelle e colonne dopo la deserializzazione
        Else
            ' Without a schema string the instance is built fresh, exactly as the default
            ' constructor does.
            InitClass()
        End If
        ' The base class receives the serialization data only after the table exists, and this
        ' holds in both branches.
        MyBase.GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Rebinds the cached table reference and then the table's cached column references.
    ''' Deserialization and Clone both call it.
    ''' </summary>
    Friend Sub InitVars()
        ' CType yields Nothing when no table has this name. It throws an InvalidCastException if a
        ' table with this name is not the typed class.
        Me.dt740_113 = CType(Tables("740_113"), _740_113DataTable)
        If Not Me.dt740_113 Is Nothing Then Me.dt740_113.InitVars()
    End Sub


    Private Sub InitClass()
        DataSetName = "ds740_113"
        ' With constraints enforced, the five-column unique key is checked on every add or key
        ' change, not only when constraints are turned back on.
        EnforceConstraints = True


        dt740_113 = New _740_113DataTable()
        Tables.Add(dt740_113)

    End Sub

    ''' <summary>
    ''' Returning False tells the designer's serialization not to write the Tables collection. The
    ''' class rebuilds its tables itself in InitClass.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same reasoning as for Tables: there are no relations to persist.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Scans Tables in order and returns the first table whose runtime type equals objtype exactly.
    ''' A subclass of the requested type does not match.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim objTab As DataTable
        For Each objTab In Tables
            ' For example, GetTabellaByType(GetType(ds740_113._740_113DataTable)) returns the
            ' single table. Passing GetType(DataTable) returns Nothing, because the table's
            ' runtime type is the typed class.
            If Object.Equals(objTab.GetType, objtype) Then
                Return objTab
            End If
        Next
        ' Reached when no table matches, including when Tables is empty.
        Return Nothing
    End Function


    ''' <summary>
    ''' Can return Nothing after deserializing a schema that lacks the table.
    ''' </summary>
    Public ReadOnly Property _740_113() As _740_113DataTable
        Get
            Return dt740_113
        End Get
    End Property

    ''' <summary>
    ''' The copy needs its own cached references to its own table and columns. Without InitVars its
    ''' fields would stay Nothing or would not point at the clone's table.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As ds740_113 = CType(MyBase.Clone, ds740_113)
        cln.InitVars()
        Return cln
    End Function

  ''' <summary>
  ''' Typed table with a fixed column layout. It is enumerable so callers can loop over its rows
  ''' directly.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()> Public Class _740_113DataTable
    Inherits DataTableBase
    Implements System.Collections.IEnumerable

    ''' <summary>
    ''' Column references cached here are read by every row property. InitClass fills them when the
    ''' table is built from scratch, and InitVars fills them when the columns came from elsewhere.
    ''' </summary>
    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiavePadre As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcChiaveMov As DataColumn
    Private dcN1_TotRDom As DataColumn
    Private dcN1_Titolo As DataColumn
    Private dcN1_TotRAgr As DataColumn
    Private dcN1_Giorni As DataColumn
    Private dcN1_Quota As DataColumn
    Private dcN1_Affitto As DataColumn
    Private dcN1_CasiPar As DataColumn
    Private dcN1_TerrPrec As DataColumn
    Private dcTotREseImu As DataColumn
    Private dcN1_ColtDir As DataColumn
    Private dcN1_TotReddDomImp As DataColumn
    Private dcN1_TotRImpAgr As DataColumn
    Private dcFiller01 As DataColumn
    Private dcN1_DomNoImp As DataColumn
    Private dcN1_DomIAP As DataColumn
    Private dcN1_TotRNoImpAgr As DataColumn
    Private dcN1_ProdVeg As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_ProcessId As DataColumn
    Private dcSys_UserNumber As DataColumn

    ''' <summary>
    ''' Builds the columns, then sets the base-class settings. Both constructors assign the same
    ''' settings, so a table restored from a schema matches a fresh one.
    ''' </summary>
    Friend Sub New()
      MyBase.New("740_113")
      Me.InitClass()

      MyClass.NomeDatabase = "TELROTRO-2025"
      MyClass.YearForDbUnico = "2025"

      MyClass.Schema = ""
      MyClass.OrdineAggiornamento = 0
      MyClass.ProgramNs = "daltadex"
    End Sub

    ''' <summary>
    ''' Takes only the name of the given table. Columns are not created here; they arrive later
    ''' through a Merge, and the cached column fields stay Nothing until InitVars runs.
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
      MyBase.New(table.TableName)
      MyClass.NomeDatabase = "TELROTRO-2025"
      MyClass.YearForDbUnico = "2025"

      MyClass.Schema = ""
      MyClass.OrdineAggiornamento = 0
      MyClass.ProgramNs = "daltadex"
    End Sub

    ''' <summary>
    ''' Looks up each column by name. A name missing from Columns leaves its field Nothing, and the
    ''' matching row property then throws a NullReferenceException when it reads ColumnName.
    ''' </summary>
    Friend Sub InitVars()
      dcFLAG = Columns("FLAG")
      dcDatVar = Columns("DatVar")
      dcOraVar = Columns("OraVar")
      dcFlagEdit = Columns("FlagEdit")
      dcChiavePadre = Columns("ChiavePadre")
      dcChiaveCustom = Columns("ChiaveCustom")
      dcChiaveMov = Columns("ChiaveMov")
      dcN1_TotRDom = Columns("N1_TotRDom")
      dcN1_Titolo = Columns("N1_Titolo")
      dcN1_TotRAgr = Columns("N1_TotRAgr")
      dcN1_Giorni = Columns("N1_Giorni")
      dcN1_Quota = Columns("N1_Quota")
      dcN1_Affitto = Columns("N1_Affitto")
      dcN1_CasiPar = Columns("N1_CasiPar")
      dcN1_TerrPrec = Columns("N1_TerrPrec")
      dcTotREseImu = Columns("TotREseImu")
      dcN1_ColtDir = Columns("N1_ColtDir")
      dcN1_TotReddDomImp = Columns("N1_TotReddDomImp")
      dcN1_TotRImpAgr = Columns("N1_TotRImpAgr")
      dcFiller01 = Columns("Filler01")
      dcN1_DomNoImp = Columns("N1_DomNoImp")
      dcN1_DomIAP = Columns("N1_DomIAP")
      dcN1_TotRNoImpAgr = Columns("N1_TotRNoImpAgr")
      dcN1_ProdVeg = Columns("N1_ProdVeg")
      dcSys_Identity = Columns("Sys_Identity")
      dcSys_ProcessId = Columns("Sys_ProcessId")
      dcSys_UserNumber = Columns("Sys_UserNumber")
    End Sub

    Private Sub InitClass()
      ' MaxLength limits string columns: assigning a longer string throws an ArgumentException.
      ' For example, a seven-character DatVar is rejected because that column allows six.
      dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcFLAG.MaxLength = 1
      Columns.Add(dcFLAG)
      dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcDatVar.MaxLength = 6
      Columns.Add(dcDatVar)
      dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcOraVar.MaxLength = 4
      Columns.Add(dcOraVar)
      dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcFlagEdit.MaxLength = 1
      Columns.Add(dcFlagEdit)
      dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiavePadre.MaxLength = 4
      ' The PK extended property tags only the three business key columns. Nothing in this class
      ' reads it, and it does not by itself create a key.
      dcChiavePadre.ExtendedProperties.Add("PK", True)
      Columns.Add(dcChiavePadre)
      dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiaveCustom.MaxLength = 3
      dcChiaveCustom.ExtendedProperties.Add("PK", True)
      Columns.Add(dcChiaveCustom)
      dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiaveMov.MaxLength = 4
      dcChiaveMov.ExtendedProperties.Add("PK", True)
      Columns.Add(dcChiaveMov)
      ' Numeric columns have no length limit. An assigned value must convert to the column type,
      ' such as Int64 here or Int16 and Decimal below, or the assignment throws.
      dcN1_TotRDom = New DataColumn("N1_TotRDom", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcN1_TotRDom)
      dcN1_Titolo = New DataColumn("N1_Titolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcN1_Titolo)
      dcN1_TotRAgr = New DataColumn("N1_TotRAgr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcN1_TotRAgr)
      dcN1_Giorni = New DataColumn("N1_Giorni", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcN1_Giorni)
      dcN1_Quota = New DataColumn("N1_Quota", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcN1_Quota)
      dcN1_Affitto = New DataColumn("N1_Affitto", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcN1_Affitto)
      dcN1_CasiPar = New DataColumn("N1_CasiPar", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcN1_CasiPar)
      dcN1_TerrPrec = New DataColumn("N1_TerrPrec", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcN1_TerrPrec.MaxLength = 1
      Columns.Add(dcN1_TerrPrec)
      dcTotREseImu = New DataColumn("TotREseImu", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcTotREseImu.MaxLength = 1
      Columns.Add(dcTotREseImu)
      dcN1_ColtDir = New DataColumn("N1_ColtDir", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcN1_ColtDir.MaxLength = 1
      Columns.Add(dcN1_ColtDir)
      dcN1_TotReddDomImp = New DataColumn("N1_TotReddDomImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcN1_TotReddDomImp)
      dcN1_TotRImpAgr = New DataColumn("N1_TotRImpAgr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcN1_TotRImpAgr)
      dcFiller01 = New DataColumn("Filler01", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcFiller01)
      dcN1_DomNoImp = New DataColumn("N1_DomNoImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcN1_DomNoImp)
      dcN1_DomIAP = New DataColumn("N1_DomIAP", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcN1_DomIAP)
      dcN1_TotRNoImpAgr = New DataColumn("N1_TotRNoImpAgr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcN1_TotRNoImpAgr)
      dcN1_ProdVeg = New DataColumn("N1_ProdVeg", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcN1_ProdVeg.MaxLength = 1
      Columns.Add(dcN1_ProdVeg)
      dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      ' Sys_Identity numbers rows added to this table as 1, 2, 3 and so on. It cannot hold null,
      ' and it is not part of the unique key.
      dcSys_Identity.AllowDBNull = False
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1
      Columns.Add(dcSys_Identity)
      dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcSys_ProcessId)
      dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcSys_UserNumber)
      ' The True argument makes these five columns the table's primary key. That makes them
      ' non-nullable and lets Rows.Find work in FindByKey. Two rows may share ChiavePadre,
      ' ChiaveCustom and ChiaveMov if Sys_ProcessId or Sys_UserNumber differs. A second row equal
      ' in all five throws a ConstraintException.
      Me.Constraints.Add(New UniqueConstraint("Uqc740_113", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcChiaveMov, dcSys_ProcessId, dcSys_UserNumber}, True))
    End Sub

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

    Public ReadOnly Property ChiaveMovColumn() As DataColumn
      Get
        Return dcChiaveMov
      End Get
    End Property

    Public ReadOnly Property N1_TotRDomColumn() As DataColumn
      Get
        Return dcN1_TotRDom
      End Get
    End Property

    Public ReadOnly Property N1_TitoloColumn() As DataColumn
      Get
        Return dcN1_Titolo
      End Get
    End Property

    Public ReadOnly Property N1_TotRAgrColumn() As DataColumn
      Get
        Return dcN1_TotRAgr
      End Get
    End Property

    Public ReadOnly Property N1_GiorniColumn() As DataColumn
      Get
        Return dcN1_Giorni
      End Get
    End Property

    Public ReadOnly Property N1_QuotaColumn() As DataColumn
      Get
        Return dcN1_Quota
      End Get
    End Property

    Public ReadOnly Property N1_AffittoColumn() As DataColumn
      Get
        Return dcN1_Affitto
      End Get
    End Property

    Public ReadOnly Property N1_CasiParColumn() As DataColumn
      Get
        Return dcN1_CasiPar
      End Get
    End Property

    Public ReadOnly Property N1_TerrPrecColumn() As DataColumn
      Get
        Return dcN1_TerrPrec
      End Get
    End Property

    Public ReadOnly Property TotREseImuColumn() As DataColumn
      Get
        Return dcTotREseImu
      End Get
    End Property

    Public ReadOnly Property N1_ColtDirColumn() As DataColumn
      Get
        Return dcN1_ColtDir
      End Get
    End Property

    Public ReadOnly Property N1_TotReddDomImpColumn() As DataColumn
      Get
        Return dcN1_TotReddDomImp
      End Get
    End Property

    Public ReadOnly Property N1_TotRImpAgrColumn() As DataColumn
      Get
        Return dcN1_TotRImpAgr
      End Get
    End Property

    Public ReadOnly Property Filler01Column() As DataColumn
      Get
        Return dcFiller01
      End Get
    End Property

    Public ReadOnly Property N1_DomNoImpColumn() As DataColumn
      Get
        Return dcN1_DomNoImp
      End Get
    End Property

    Public ReadOnly Property N1_DomIAPColumn() As DataColumn
      Get
        Return dcN1_DomIAP
      End Get
    End Property

    Public ReadOnly Property N1_TotRNoImpAgrColumn() As DataColumn
      Get
        Return dcN1_TotRNoImpAgr
      End Get
    End Property

    Public ReadOnly Property N1_ProdVegColumn() As DataColumn
      Get
        Return dcN1_ProdVeg
      End Get
    End Property

    Public ReadOnly Property Sys_IdentityColumn() As DataColumn
      Get
        Return dcSys_Identity
      End Get
    End Property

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
    ''' Counts every row in the collection, including rows marked deleted but not yet accepted.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
      Get
        Return Me.Rows.Count
      End Get
    End Property

    ''' <summary>
    ''' Throws an IndexOutOfRangeException when index is negative or not below Count.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal index As Integer) As _740_113Row
      Get
        Return CType(Me.Rows(index), _740_113Row)
      End Get
    End Property


        ''' <summary>
        ''' The clone is built by the base class, so its cached column fields must be rebound to the
        ''' clone's own columns before it is returned.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim obj As _740_113DataTable = CType(MyBase.Clone(), _740_113DataTable)
            obj.InitVars()
            Return obj

        End Function


    ''' <summary>
    ''' NewRow goes through NewRowFromBuilder, so the cast always succeeds. The row stays detached
    ''' until Add_740_113Row is called.
    ''' </summary>
    Public Function New_740_113Row() As _740_113Row
      Return CType(NewRow(), _740_113Row)
    End Function

    ''' <summary>
    ''' Rows.Remove deletes the row and accepts the deletion right away. The removed row therefore
    ''' no longer appears as a deleted change.
    ''' </summary>
    Public Sub Remove_740_113Row(ByVal row As _740_113Row)
      Rows.Remove(row)
    End Sub

    ''' <summary>
    ''' Adding enforces the unique key and the non-null rules on the five key columns and
    ''' Sys_Identity.
    ''' </summary>
    Public Sub Add_740_113Row(ByVal row As _740_113Row)
      Rows.Add(row)
    End Sub

    ''' <summary>
    ''' The enumerator yields the rows as plain objects, so callers cast each one to _740_113Row.
    ''' </summary>
    Public Function GetEnumerator() As System.Collections.IEnumerator _
     Implements System.Collections.IEnumerable.GetEnumerator
      Return Me.Rows.GetEnumerator()
    End Function

    ''' <summary>
    ''' DataTable calls this hook whenever it creates a row, which is why NewRow and loading produce
    ''' typed rows.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New _740_113Row(builder)
    End Function

    ''' <summary>
    ''' Tells DataTable which row type to use when it builds typed row arrays.
    ''' </summary>
    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_740_113Row)
    End Function

    ''' <summary>
    ''' Retrieve a row by a set of primery key values using the order of the primery keys
    ''' </summary>
    Public Function FindByKey(ByVal ChiavePadre As System.String, ByVal ChiaveCustom As System.String, ByVal ChiaveMov As System.String, ByVal Sys_ProcessId As System.Int32, ByVal Sys_UserNumber As System.Int32) As _740_113Row
      ' The values must follow the constraint's column order. The call returns Nothing when no row
      ' matches.
      Return CType(Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}), _740_113Row)
    End Function

  End Class

  '''<summary>
  '''Represents strongly named DataRow class.
  '''</summary>
  <System.Diagnostics.DebuggerStepThrough()> Public Class _740_113Row
    Inherits DataRowBase

    ''' <summary>
    ''' Cached owning table, used to reach the cached column objects without a lookup by name on
    ''' each access.
    ''' </summary>
    Private dt740_113 As _740_113DataTable

    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
        ' Me.Table is already set by the builder, so the row can cache its typed table during
        ' construction.
        Me.dt740_113 = CType(Me.Table, _740_113DataTable)
    End Sub

    Public Property FLAG() As String
      Get
              ' Reads the raw value through the column object and passes the column name along, so
              ' the helper can name the column it is handling.
              Return GetFieldString(Me(dt740_113.FLAGColumn), dt740_113.FLAGColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
              ' The setter passes the current cell, the new value and the column name to the base
              ' helper, which performs the write.
              setField(Me(dt740_113.FLAGColumn), Value, dt740_113.FLAGColumn.ColumnName)
      End Set
    End Property

    Public Property DatVar() As String
      Get
              Return GetFieldString(Me(dt740_113.DatVarColumn), dt740_113.DatVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
              setField(Me(dt740_113.DatVarColumn), Value, dt740_113.DatVarColumn.ColumnName)
      End Set
    End Property

    Public Property OraVar() As String
      Get
              Return GetFieldString(Me(dt740_113.OraVarColumn), dt740_113.OraVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
              setField(Me(dt740_113.OraVarColumn), Value, dt740_113.OraVarColumn.ColumnName)
      End Set
    End Property

    Public Property FlagEdit() As String
      Get
              Return GetFieldString(Me(dt740_113.FlagEditColumn), dt740_113.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
              setField(Me(dt740_113.FlagEditColumn), Value, dt740_113.FlagEditColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadre() As String
      Get
              Return GetFieldString(Me(dt740_113.ChiavePadreColumn), dt740_113.ChiavePadreColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
              setField(Me(dt740_113.ChiavePadreColumn), Value, dt740_113.ChiavePadreColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveCustom() As String
      Get
              Return GetFieldString(Me(dt740_113.ChiaveCustomColumn), dt740_113.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
              setField(Me(dt740_113.ChiaveCustomColumn), Value, dt740_113.ChiaveCustomColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveMov() As String
      Get
              Return GetFieldString(Me(dt740_113.ChiaveMovColumn), dt740_113.ChiaveMovColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
              setField(Me(dt740_113.ChiaveMovColumn), Value, dt740_113.ChiaveMovColumn.ColumnName)
      End Set
    End Property

    Public Property N1_TotRDom() As Int64
      Get
              ' The parameterless getter is the same as calling the overload below with
              ' bolNegative set to False.
              Return GetFieldlong(Me(dt740_113.N1_TotRDomColumn), dt740_113.N1_TotRDomColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
              setField(Me(dt740_113.N1_TotRDomColumn), Value, dt740_113.N1_TotRDomColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' This overload passes the caller's bolNegative straight to GetFieldlong. The Decimal
    ''' overloads below do the same with GetFieldDec.
    ''' </summary>
    Public ReadOnly Property N1_TotRDom(ByVal bolNegative As Boolean) As Int64
      Get
              Return GetFieldlong(Me(dt740_113.N1_TotRDomColumn), dt740_113.N1_TotRDomColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property N1_Titolo() As Int16
      Get
              Return GetFieldShort(Me(dt740_113.N1_TitoloColumn), dt740_113.N1_TitoloColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
              setField(Me(dt740_113.N1_TitoloColumn), Value, dt740_113.N1_TitoloColumn.ColumnName)
      End Set
    End Property

    Public Property N1_TotRAgr() As Int64
      Get
              Return GetFieldlong(Me(dt740_113.N1_TotRAgrColumn), dt740_113.N1_TotRAgrColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
              setField(Me(dt740_113.N1_TotRAgrColumn), Value, dt740_113.N1_TotRAgrColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property N1_TotRAgr(ByVal bolNegative As Boolean) As Int64
      Get
              Return GetFieldlong(Me(dt740_113.N1_TotRAgrColumn), dt740_113.N1_TotRAgrColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property N1_Giorni() As Int16
      Get
              Return GetFieldShort(Me(dt740_113.N1_GiorniColumn), dt740_113.N1_GiorniColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
              setField(Me(dt740_113.N1_GiorniColumn), Value, dt740_113.N1_GiorniColumn.ColumnName)
      End Set
    End Property

    Public Property N1_Quota() As Decimal
      Get
              ' Decimal columns use GetFieldDec with the same False default as the Int64 getters.
              Return GetFieldDec(Me(dt740_113.N1_QuotaColumn), dt740_113.N1_QuotaColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
              setField(Me(dt740_113.N1_QuotaColumn), Value, dt740_113.N1_QuotaColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property N1_Quota(ByVal bolNegative As Boolean) As Decimal
      Get
              Return GetFieldDec(Me(dt740_113.N1_QuotaColumn), dt740_113.N1_QuotaColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property N1_Affitto() As Decimal
      Get
              Return GetFieldDec(Me(dt740_113.N1_AffittoColumn), dt740_113.N1_AffittoColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
              setField(Me(dt740_113.N1_AffittoColumn), Value, dt740_113.N1_AffittoColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property N1_Affitto(ByVal bolNegative As Boolean) As Decimal
      Get
              Return GetFieldDec(Me(dt740_113.N1_AffittoColumn), dt740_113.N1_AffittoColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property N1_CasiPar() As Int16
      Get
              Return GetFieldShort(Me(dt740_113.N1_CasiParColumn), dt740_113.N1_CasiParColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
              setField(Me(dt740_113.N1_CasiParColumn), Value, dt740_113.N1_CasiParColumn.ColumnName)
      End Set
    End Property

    Public Property N1_TerrPrec() As String
      Get
              Return GetFieldString(Me(dt740_113.N1_TerrPrecColumn), dt740_113.N1_TerrPrecColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
              setField(Me(dt740_113.N1_TerrPrecColumn), Value, dt740_113.N1_TerrPrecColumn.ColumnName)
      End Set
    End Property

    Public Property TotREseImu() As String
      Get
              Return GetFieldString(Me(dt740_113.TotREseImuColumn), dt740_113.TotREseImuColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
              setField(Me(dt740_113.TotREseImuColumn), Value, dt740_113.TotREseImuColumn.ColumnName)
      End Set
    End Property

    Public Property N1_ColtDir() As String
      Get
              Return GetFieldString(Me(dt740_113.N1_ColtDirColumn), dt740_113.N1_ColtDirColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
              setField(Me(dt740_113.N1_ColtDirColumn), Value, dt740_113.N1_ColtDirColumn.ColumnName)
      End Set
    End Property

    Public Property N1_TotReddDomImp() As Int64
      Get
              Return GetFieldlong(Me(dt740_113.N1_TotReddDomImpColumn), dt740_113.N1_TotReddDomImpColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
              setField(Me(dt740_113.N1_TotReddDomImpColumn), Value, dt740_113.N1_TotReddDomImpColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property N1_TotReddDomImp(ByVal bolNegative As Boolean) As Int64
      Get
              Return GetFieldlong(Me(dt740_113.N1_TotReddDomImpColumn), dt740_113.N1_TotReddDomImpColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property N1_TotRImpAgr() As Int64
      Get
              Return GetFieldlong(Me(dt740_113.N1_TotRImpAgrColumn), dt740_113.N1_TotRImpAgrColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
              setField(Me(dt740_113.N1_TotRImpAgrColumn), Value, dt740_113.N1_TotRImpAgrColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property N1_TotRImpAgr(ByVal bolNegative As Boolean) As Int64
      Get
              Return GetFieldlong(Me(dt740_113.N1_TotRImpAgrColumn), dt740_113.N1_TotRImpAgrColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property Filler01() As Int64
      Get
              Return GetFieldlong(Me(dt740_113.Filler01Column), dt740_113.Filler01Column.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
              setField(Me(dt740_113.Filler01Column), Value, dt740_113.Filler01Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Filler01(ByVal bolNegative As Boolean) As Int64
      Get
              Return GetFieldlong(Me(dt740_113.Filler01Column), dt740_113.Filler01Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property N1_DomNoImp() As Int64
      Get
              Return GetFieldlong(Me(dt740_113.N1_DomNoImpColumn), dt740_113.N1_DomNoImpColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
              setField(Me(dt740_113.N1_DomNoImpColumn), Value, dt740_113.N1_DomNoImpColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property N1_DomNoImp(ByVal bolNegative As Boolean) As Int64
      Get
              Return GetFieldlong(Me(dt740_113.N1_DomNoImpColumn), dt740_113.N1_DomNoImpColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property N1_DomIAP() As Int64
      Get
              Return GetFieldlong(Me(dt740_113.N1_DomIAPColumn), dt740_113.N1_DomIAPColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
              setField(Me(dt740_113.N1_DomIAPColumn), Value, dt740_113.N1_DomIAPColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property N1_DomIAP(ByVal bolNegative As Boolean) As Int64
      Get
              Return GetFieldlong(Me(dt740_113.N1_DomIAPColumn), dt740_113.N1_DomIAPColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property N1_TotRNoImpAgr() As Int64
      Get
              Return GetFieldlong(Me(dt740_113.N1_TotRNoImpAgrColumn), dt740_113.N1_TotRNoImpAgrColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
              setField(Me(dt740_113.N1_TotRNoImpAgrColumn), Value, dt740_113.N1_TotRNoImpAgrColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property N1_TotRNoImpAgr(ByVal bolNegative As Boolean) As Int64
      Get
              Return GetFieldlong(Me(dt740_113.N1_TotRNoImpAgrColumn), dt740_113.N1_TotRNoImpAgrColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property N1_ProdVeg() As String
      Get
              Return GetFieldString(Me(dt740_113.N1_ProdVegColumn), dt740_113.N1_ProdVegColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
              setField(Me(dt740_113.N1_ProdVegColumn), Value, dt740_113.N1_ProdVegColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_Identity() As Integer
      Get
              ' Sys_Identity is read as Integer to match its Int32 column type.
              Return GetFieldInt(Me(dt740_113.Sys_IdentityColumn), dt740_113.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
              ' A value set here replaces the auto-incremented number for this row, and it must
              ' not be null.
              setField(Me(dt740_113.Sys_IdentityColumn), Value, dt740_113.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_ProcessId() As Integer
      Get
              Return GetFieldInt(Me(dt740_113.Sys_ProcessIdColumn), dt740_113.Sys_ProcessIdColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
              setField(Me(dt740_113.Sys_ProcessIdColumn), Value, dt740_113.Sys_ProcessIdColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_UserNumber() As Integer
      Get
              Return GetFieldInt(Me(dt740_113.Sys_UserNumberColumn), dt740_113.Sys_UserNumberColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
              setField(Me(dt740_113.Sys_UserNumberColumn), Value, dt740_113.Sys_UserNumberColumn.ColumnName)
      End Set
    End Property

  End Class

  #End Region

End Class
