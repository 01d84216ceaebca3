''' <summary>
''' Defines a typed, serializable DataSet that holds one table named 740_266, with a nested typed
''' table class and a typed row class. The parameterless constructor builds the schema in code. The
''' serialization constructor rebuilds the schema from an XML schema string and merges it in. Both
''' paths end with the cached table and column references bound, through InitClass or InitVars. The
''' table declares 34 columns, caps string lengths, numbers Sys_Identity automatically and makes six
''' columns a primary key that FindByKey searches. Row properties route reads through the inherited
''' GetFieldString or GetFieldInt and writes through SetField before storing the value in the cell.
''' </summary>
<Serializable()> _
<System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_266
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

  ''' <summary>
  ''' Cached reference to the typed table, returned by the _740_266 property. InitClass or InitVars
  ''' sets it. It stays Nothing when a deserialized schema has no table named 740_266.
  ''' </summary>
  Private dt740_266 As _740_266DataTable

  ''' <summary>
  ''' Builds the full schema in code: the dataset name, constraint enforcement and the typed table
  ''' with all its columns and its key.
  ''' </summary>
  Public Sub New()
    InitClass()
  End Sub

  ''' <summary>
  ''' Rebuilds the dataset from serialized state. The schema string is read into a scratch DataSet,
  ''' and only the table named 740_266 is recreated as a typed table. If the "XmlSchema" entry holds
  ''' Nothing, the schema is built in code instead. GetSerializationData runs last in both branches,
  ''' once the tables exist.
  ''' </summary>
  Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
    ' GetValue throws a SerializationException when the entry is absent, so only an entry whose
    ' value is Nothing reaches the Else branch.
    Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
    If Not (strSchema Is Nothing) Then
      Dim ds As DataSet = New DataSet()
      ' Only the schema is read here, so the scratch DataSet has tables and columns but no rows.
      ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
      ' Is binds tighter than Not, so this tests that the scratch schema contains the table.
      ' Without it the typed table is never added, and InitVars leaves the cached reference as
      ' Nothing.
      If (Not (ds.Tables("740_266")) Is Nothing) Then
        ' The DataTable overload of the typed table's constructor copies only the table name, so
        ' the table added here has no columns until the Merge below adds them.
        Tables.Add(New _740_266DataTable(ds.Tables("740_266")))
      End If
      ' The name and the constraint setting are copied before Merge, so the merged schema is
      ' checked under the serialized EnforceConstraints value.
      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      ' MissingSchemaAction.Add copies every column, key and constraint of the scratch schema into
      ' the matching typed table by name. This is how the column-less table from the step above
      ' gets its columns. No rows travel, because the scratch DataSet has none.
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      ' Binds the cached table and column fields after Merge. Calling it earlier would find no
      ' columns and leave every column field Nothing.
      InitVars()
    Else
      InitClass()
    End If
    GetSerializationData(info, context)
  End Sub

  ''' <summary>
  ''' Rebinds the cached references by name after the Tables collection has been filled from outside
  ''' InitClass, as in deserialization and Clone. A missing table leaves the field Nothing and skips
  ''' the column binding.
  ''' </summary>
  Friend Sub InitVars()
    dt740_266 = CType(Tables("740_266"), _740_266DataTable)
    If Not dt740_266 Is Nothing Then
      dt740_266.InitVars()
    End If
  End Sub

  ''' <summary>
  ''' EnforceConstraints True means the table's primary key is checked on every add and key change,
  ''' not only when the flag is switched back on later.
  ''' </summary>
  Private Sub InitClass()
    DataSetName = "ds740_266"
    EnforceConstraints = True
    dt740_266 = New _740_266DataTable()
    Tables.Add(dt740_266)
  End Sub

  ''' <summary>
  ''' Returning False tells the DataSet's persistence machinery not to write the Tables collection
  ''' as a property. The table schema is instead recreated by InitClass or read from the XmlSchema
  ''' entry.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Relations are likewise not persisted as a property; this dataset defines none in code.
  ''' </summary>
  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Returns the first table whose runtime type equals objtype exactly; a subclass of objtype does
  ''' not match. It returns Nothing when no table matches or when objtype is Nothing. For example,
  ''' GetTabellaByType(GetType(_740_266DataTable)) yields the 740_266 table. A plain DataTable asked
  ''' for by its own type would fail the implicit conversion to DataTableBase.
  ''' </summary>
  Public Function GetTabellaByType(ByVal objtype As System.Type) As Framework.Base.Serv_DefBase.DataTableBase

    Dim dt As System.Data.DataTable

    For Each dt In Me.Tables
      If dt.GetType.Equals(objtype) Then
        Return dt
      End If
    Next

    Return Nothing
  End Function

  Public ReadOnly Property _740_266() As _740_266DataTable
    Get
      Return dt740_266
    End Get
  End Property

  ''' <summary>
  ''' MyBase.Clone copies the schema into a new instance without rows. InitVars then rebinds the
  ''' copy's cached references to the copy's own table and columns, so its _740_266 property does
  ''' not point at this instance's table.
  ''' </summary>
  Public Overrides Function Clone() As DataSet
    Dim ds740_266 As ds740_266 = CType(MyBase.Clone, ds740_266)
    ds740_266.InitVars()
    Return ds740_266
  End Function

  ''' <summary>
  ''' Typed table for 740_266. It keeps a field per column so the row properties can reach columns
  ''' without name lookups, and it makes the Rows collection enumerable and indexable as typed rows.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _740_266DataTable
    Inherits Framework.Base.Serv_DefBase.DataTableBase
    Implements System.Collections.IEnumerable

    ''' <summary>
    ''' Column references cached by InitClass or InitVars. Each is returned unchanged by its
    ''' matching Column property, and a row property passes one of these to the row indexer on every
    ''' read and write.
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
    Private dcCodAnnota As DataColumn
    Private dcAnnota1 As DataColumn
    Private dcAnnota2 As DataColumn
    Private dcAnnota3 As DataColumn
    Private dcAnnota4 As DataColumn
    Private dcAnnota5 As DataColumn
    Private dcAnnota6 As DataColumn
    Private dcAnnota7 As DataColumn
    Private dcAnnota8 As DataColumn
    Private dcAnnota9 As DataColumn
    Private dcAnnota10 As DataColumn
    Private dcAnnota11 As DataColumn
    Private dcAnnota12 As DataColumn
    Private dcAnnota13 As DataColumn
    Private dcAnnota14 As DataColumn
    Private dcAnnota15 As DataColumn
    Private dcAnnota16 As DataColumn
    Private dcAnnota17 As DataColumn
    Private dcAnnota18 As DataColumn
    Private dcAnnota19 As DataColumn
    Private dcAnnota20 As DataColumn
    Private dcChiaveMov060 As DataColumn
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn

    ''' <summary>
    ''' Builds a table with all columns and the primary key, then sets the inherited settings. The
    ''' values match those of the other constructor, so a table rebuilt during deserialization
    ''' carries the same settings.
    ''' </summary>
    Friend Sub New()
      MyBase.New("740_266")
      InitClass()
      ' nomeDatabase, yearForDbUnico, schema, ordineAggiornamento and programNS are inherited
      ' fields; only the base class uses them.
      nomeDatabase = "BNSTUDIO-2025"
      yearForDbUnico = "2025"
      schema = ""
      ordineAggiornamento = 0
      programNS = "daltadex"
    End Sub

    ''' <summary>
    ''' Used only when rebuilding from a schema. It takes just the TableName of the given table and
    ''' creates no columns. The columns arrive through the dataset's Merge, and InitVars must run
    ''' afterwards before any column property is used.
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
      MyBase.New(table.TableName)
      nomeDatabase = "BNSTUDIO-2025"
      yearForDbUnico = "2025"
      schema = ""
      ordineAggiornamento = 0
      programNS = "daltadex"
    End Sub

    ''' <summary>
    ''' Looks up each column by name. DataColumnCollection matches case-sensitively first and then
    ''' case-insensitively. A name absent from the schema leaves that field, and the property
    ''' returning it, Nothing.
    ''' </summary>
    Friend Sub InitVars()
      dcFLAG = Columns("FLAG")
      dcDatVar = Columns("DatVar")
      dcOraVar = Columns("OraVar")
      dcFlagEdit = Columns("FlagEdit")
      dcChiavePadreDic = Columns("ChiavePadreDic")
      dcChiavePadreCustom = Columns("ChiavePadreCustom")
      dcChiavePadreMov = Columns("ChiavePadreMov")
      dcChiaveCustom = Columns("ChiaveCustom")
      dcChiaveMov = Columns("ChiaveMov")
      dcCodAnnota = Columns("CodAnnota")
      dcAnnota1 = Columns("Annota1")
      dcAnnota2 = Columns("Annota2")
      dcAnnota3 = Columns("Annota3")
      dcAnnota4 = Columns("Annota4")
      dcAnnota5 = Columns("Annota5")
      dcAnnota6 = Columns("Annota6")
      dcAnnota7 = Columns("Annota7")
      dcAnnota8 = Columns("Annota8")
      dcAnnota9 = Columns("Annota9")
      dcAnnota10 = Columns("Annota10")
      dcAnnota11 = Columns("Annota11")
      dcAnnota12 = Columns("Annota12")
      dcAnnota13 = Columns("Annota13")
      dcAnnota14 = Columns("Annota14")
      dcAnnota15 = Columns("Annota15")
      dcAnnota16 = Columns("Annota16")
      dcAnnota17 = Columns("Annota17")
      dcAnnota18 = Columns("Annota18")
      dcAnnota19 = Columns("Annota19")
      dcAnnota20 = Columns("Annota20")
      dcChiaveMov060 = Columns("ChiaveMov060")
      dcSys_NumArc = Columns("Sys_NumArc")
      dcSys_Identity = Columns("Sys_Identity")
      dcSys_NumDic = Columns("Sys_NumDic")
    End Sub

    ''' <summary>
    ''' Creates the 34 columns in a fixed order. The ordinal of each column follows this order,
    ''' which ItemArray and positional access rely on. All string columns cap their length, and
    ''' assigning a longer string to a cell throws an ArgumentException.
    ''' </summary>
    Private Sub InitClass()
      dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, MappingType.Element)
      ' MaxLength 1: "A" is stored, while assigning "AB" throws when the cell is written.
      dcFLAG.MaxLength = 1
      Columns.Add(dcFLAG)

      dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, MappingType.Element)
      ' Six characters at most. A value such as "123456" fits, while "1234567" is rejected.
      dcDatVar.MaxLength = 6
      Columns.Add(dcDatVar)

      dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, MappingType.Element)
      dcOraVar.MaxLength = 4
      Columns.Add(dcOraVar)

      dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, MappingType.Element)
      dcFlagEdit.MaxLength = 1
      Columns.Add(dcFlagEdit)

      dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, MappingType.Element)
      dcChiavePadreDic.MaxLength = 4
      ' The PK extended property is a marker for other code only; it does not create a key. Six
      ' columns carry it: ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom,
      ' ChiaveMov and CodAnnota. The key actually built at the end of this method swaps CodAnnota
      ' for Sys_NumArc.
      dcChiavePadreDic.ExtendedProperties.Add("PK", True)
      Columns.Add(dcChiavePadreDic)

      dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, MappingType.Element)
      dcChiavePadreCustom.MaxLength = 3
      dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
      Columns.Add(dcChiavePadreCustom)

      dcChiavePadreMov = New DataColumn("ChiavePadreMov", GetType(System.String), Nothing, MappingType.Element)
      dcChiavePadreMov.MaxLength = 6
      dcChiavePadreMov.ExtendedProperties.Add("PK", True)
      Columns.Add(dcChiavePadreMov)

      dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, MappingType.Element)
      dcChiaveCustom.MaxLength = 3
      dcChiaveCustom.ExtendedProperties.Add("PK", True)
      Columns.Add(dcChiaveCustom)

      dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, MappingType.Element)
      dcChiaveMov.MaxLength = 4
      dcChiaveMov.ExtendedProperties.Add("PK", True)
      Columns.Add(dcChiaveMov)

      dcCodAnnota = New DataColumn("CodAnnota", GetType(System.String), Nothing, MappingType.Element)
      dcCodAnnota.MaxLength = 2
      ' CodAnnota carries the PK marker but is not part of Uqc740_266, so two rows differing only
      ' in CodAnnota violate the primary key.
      dcCodAnnota.ExtendedProperties.Add("PK", True)
      Columns.Add(dcCodAnnota)

      dcAnnota1 = New DataColumn("Annota1", GetType(System.String), Nothing, MappingType.Element)
      ' Annota1 through Annota20 are identical 70-character text columns with no key role.
      dcAnnota1.MaxLength = 70
      Columns.Add(dcAnnota1)

      dcAnnota2 = New DataColumn("Annota2", GetType(System.String), Nothing, MappingType.Element)
      dcAnnota2.MaxLength = 70
      Columns.Add(dcAnnota2)

      dcAnnota3 = New DataColumn("Annota3", GetType(System.String), Nothing, MappingType.Element)
      dcAnnota3.MaxLength = 70
      Columns.Add(dcAnnota3)

      dcAnnota4 = New DataColumn("Annota4", GetType(System.String), Nothing, MappingType.Element)
      dcAnnota4.MaxLength = 70
      Columns.Add(dcAnnota4)

      dcAnnota5 = New DataColumn("Annota5", GetType(System.String), Nothing, MappingType.Element)
      dcAnnota5.MaxLength = 70
      Columns.Add(dcAnnota5)

      dcAnnota6 = New DataColumn("Annota6", GetType(System.String), Nothing, MappingType.Element)
      dcAnnota6.MaxLength = 70
      Columns.Add(dcAnnota6)

      dcAnnota7 = New DataColumn("Annota7", GetType(System.String), Nothing, MappingType.Element)
      dcAnnota7.MaxLength = 70
      Columns.Add(dcAnnota7)

      dcAnnota8 = New DataColumn("Annota8", GetType(System.String), Nothing, MappingType.Element)
      dcAnnota8.MaxLength = 70
      Columns.Add(dcAnnota8)

      dcAnnota9 = New DataColumn("Annota9", GetType(System.String), Nothing, MappingType.Element)
      dcAnnota9.MaxLength = 70
      Columns.Add(dcAnnota9)

      dcAnnota10 = New DataColumn("Annota10", GetType(System.String), Nothing, MappingType.Element)
      dcAnnota10.MaxLength = 70
      Columns.Add(dcAnnota10)

      dcAnnota11 = New DataColumn("Annota11", GetType(System.String), Nothing, MappingType.Element)
      dcAnnota11.MaxLength = 70
      Columns.Add(dcAnnota11)

      dcAnnota12 = New DataColumn("Annota12", GetType(System.String), Nothing, MappingType.Element)
      dcAnnota12.MaxLength = 70
      Columns.Add(dcAnnota12)

      dcAnnota13 = New DataColumn("Annota13", GetType(System.String), Nothing, MappingType.Element)
      dcAnnota13.MaxLength = 70
      Columns.Add(dcAnnota13)

      dcAnnota14 = New DataColumn("Annota14", GetType(System.String), Nothing, MappingType.Element)
      dcAnnota14.MaxLength = 70
      Columns.Add(dcAnnota14)

      dcAnnota15 = New DataColumn("Annota15", GetType(System.String), Nothing, MappingType.Element)
      dcAnnota15.MaxLength = 70
      Columns.Add(dcAnnota15)

      dcAnnota16 = New DataColumn("Annota16", GetType(System.String), Nothing, MappingType.Element)
      dcAnnota16.MaxLength = 70
      Columns.Add(dcAnnota16)

      dcAnnota17 = New DataColumn("Annota17", GetType(System.String), Nothing, MappingType.Element)
      dcAnnota17.MaxLength = 70
      Columns.Add(dcAnnota17)

      dcAnnota18 = New DataColumn("Annota18", GetType(System.String), Nothing, MappingType.Element)
      dcAnnota18.MaxLength = 70
      Columns.Add(dcAnnota18)

      dcAnnota19 = New DataColumn("Annota19", GetType(System.String), Nothing, MappingType.Element)
      dcAnnota19.MaxLength = 70
      Columns.Add(dcAnnota19)

      dcAnnota20 = New DataColumn("Annota20", GetType(System.String), Nothing, MappingType.Element)
      dcAnnota20.MaxLength = 70
      Columns.Add(dcAnnota20)

      dcChiaveMov060 = New DataColumn("ChiaveMov060", GetType(System.String), Nothing, MappingType.Element)
      ' ChiaveMov060 has the same width as ChiaveMov but is neither marked PK nor part of the key.
      dcChiaveMov060.MaxLength = 4
      Columns.Add(dcChiaveMov060)

      dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, MappingType.Element)
      ' Sys_NumArc has no PK marker but is the sixth column of the primary key below. As a key
      ' column it must be set on every row before the row is added.
      dcSys_NumArc.MaxLength = 3
      Columns.Add(dcSys_NumArc)

      dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, MappingType.Element)
      ' The first row created from NewRow gets 1, the next 2, and so on, counting per table
      ' instance. A row whose value is set explicitly keeps that value.
      dcSys_Identity.AllowDBNull = False
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1
      Columns.Add(dcSys_Identity)

      dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, MappingType.Element)
      ' Non-null with no default value, so a row added without setting Sys_NumDic throws a
      ' NoNullAllowedException from Rows.Add.
      dcSys_NumDic.AllowDBNull = False
      Columns.Add(dcSys_NumDic)
      ' The True argument makes these six columns the table's PrimaryKey, which also makes them
      ' non-null and enables Rows.Find. With the dataset's EnforceConstraints on, adding a second
      ' row with the same six values throws a ConstraintException. CaseSensitive defaults to
      ' False, so keys differing only in letter case, such as "ab" and "AB", also collide.
      Constraints.Add(New UniqueConstraint("Uqc740_266", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiavePadreMov, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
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

    Public ReadOnly Property CodAnnotaColumn() As DataColumn
      Get
        Return dcCodAnnota
      End Get
    End Property

    Public ReadOnly Property Annota1Column() As DataColumn
      Get
        Return dcAnnota1
      End Get
    End Property

    Public ReadOnly Property Annota2Column() As DataColumn
      Get
        Return dcAnnota2
      End Get
    End Property

    Public ReadOnly Property Annota3Column() As DataColumn
      Get
        Return dcAnnota3
      End Get
    End Property

    Public ReadOnly Property Annota4Column() As DataColumn
      Get
        Return dcAnnota4
      End Get
    End Property

    Public ReadOnly Property Annota5Column() As DataColumn
      Get
        Return dcAnnota5
      End Get
    End Property

    Public ReadOnly Property Annota6Column() As DataColumn
      Get
        Return dcAnnota6
      End Get
    End Property

    Public ReadOnly Property Annota7Column() As DataColumn
      Get
        Return dcAnnota7
      End Get
    End Property

    Public ReadOnly Property Annota8Column() As DataColumn
      Get
        Return dcAnnota8
      End Get
    End Property

    Public ReadOnly Property Annota9Column() As DataColumn
      Get
        Return dcAnnota9
      End Get
    End Property

    Public ReadOnly Property Annota10Column() As DataColumn
      Get
        Return dcAnnota10
      End Get
    End Property

    Public ReadOnly Property Annota11Column() As DataColumn
      Get
        Return dcAnnota11
      End Get
    End Property

    Public ReadOnly Property Annota12Column() As DataColumn
      Get
        Return dcAnnota12
      End Get
    End Property

    Public ReadOnly Property Annota13Column() As DataColumn
      Get
        Return dcAnnota13
      End Get
    End Property

    Public ReadOnly Property Annota14Column() As DataColumn
      Get
        Return dcAnnota14
      End Get
    End Property

    Public ReadOnly Property Annota15Column() As DataColumn
      Get
        Return dcAnnota15
      End Get
    End Property

    Public ReadOnly Property Annota16Column() As DataColumn
      Get
        Return dcAnnota16
      End Get
    End Property

    Public ReadOnly Property Annota17Column() As DataColumn
      Get
        Return dcAnnota17
      End Get
    End Property

    Public ReadOnly Property Annota18Column() As DataColumn
      Get
        Return dcAnnota18
      End Get
    End Property

    Public ReadOnly Property Annota19Column() As DataColumn
      Get
        Return dcAnnota19
      End Get
    End Property

    Public ReadOnly Property Annota20Column() As DataColumn
      Get
        Return dcAnnota20
      End Get
    End Property

    Public ReadOnly Property ChiaveMov060Column() As DataColumn
      Get
        Return dcChiaveMov060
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
    ''' Counts every row in Rows, including rows marked Deleted that have not yet been accepted, so
    ''' it can exceed the number of live rows.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
      Get
        Return Rows.Count
      End Get
    End Property

    ''' <summary>
    ''' Indexes the Rows collection directly, so deleted rows are returned as well. The cast
    ''' succeeds because NewRowFromBuilder makes every row of this table a _740_266Row.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal index As Integer) As _740_266Row
      Get
        Return CType(Rows(index), _740_266Row)
      End Get
    End Property

    ''' <summary>
    ''' Copies the schema without rows. InitVars rebinds the copy's cached columns to its own
    ''' Columns collection, so the copy's rows do not read through this table's column objects.
    ''' </summary>
    Public Overrides Function Clone() As DataTable
      Dim dt740_266 As _740_266DataTable = CType(MyBase.Clone, _740_266DataTable)
      dt740_266.InitVars()
      Return dt740_266
    End Function

    ''' <summary>
    ''' Returns a detached row with Sys_Identity already assigned by auto-increment. The row is not
    ''' in the table until it is passed to Add_740_266Row.
    ''' </summary>
    Public Function New_740_266Row() As _740_266Row
      Return CType(NewRow, _740_266Row)
    End Function

    ''' <summary>
    ''' Rows.Remove deletes the row and accepts that change at once. The row leaves the table with
    ''' no pending Deleted state, so change tracking has no deletion to report for it.
    ''' </summary>
    Public Sub Remove_740_266Row(ByVal row As _740_266Row)
      Rows.Remove(row)
    End Sub

    ''' <summary>
    ''' This is where the table's rules apply to a new row: the primary key must be non-null and
    ''' unique, Sys_NumDic must be set and string lengths must fit.
    ''' </summary>
    Public Overloads Sub Add_740_266Row(ByVal row As _740_266Row)
      Rows.Add(row)
    End Sub

    ''' <summary>
    ''' Enumerates Rows in insertion order, including deleted rows. Each item is a _740_266Row.
    ''' </summary>
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return Rows.GetEnumerator
    End Function

    ''' <summary>
    ''' Every row the table creates, through NewRow, Clone or Merge, is built here as a _740_266Row.
    ''' Item, FindByKey and the row constructor's cast depend on this.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New _740_266Row(builder)
    End Function

    ''' <summary>
    ''' Reports the typed row class to the DataTable base, which uses it wherever it needs an array
    ''' of this table's rows.
    ''' </summary>
    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_740_266Row)
    End Function

    ''' <summary>
    ''' The arguments must follow the primary key's column order, which is the order given in
    ''' Uqc740_266, not the order of the PK markers. The function returns Nothing when no row
    ''' matches. Matching ignores letter case by default, and CodAnnota plays no part. For example,
    ''' FindByKey("0001", "001", "000001", "001", "0001", "001") returns the one row holding those
    ''' six values, if any.
    ''' </summary>
    Public Overloads Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiavePadreMov As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_266Row
      Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_266Row)
    End Function
  End Class

  ''' <summary>
  ''' Typed row for 740_266. Each column is exposed as a property that converts values through the
  ''' inherited GetFieldString, GetFieldInt and SetField helpers.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _740_266Row
    Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
    ''' <summary>
    ''' The owning typed table, cached once so each property reaches its column without casting
    ''' Table again.
    ''' </summary>
    Private dt740_266 As _740_266DataTable

    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      ' Table is set by the builder, and this constructor runs only through the table's
      ' NewRowFromBuilder, so the cast always targets a _740_266DataTable.
      dt740_266 = CType(Me.Table, _740_266DataTable)
    End Sub

    Public Property FLAG() As String
      Get
        ' Reading a property writes obj back to the column after GetFieldString only if it no
        ' longer matches the cell. A plain get therefore raises no ColumnChanging or ColumnChanged.
        ' On a deleted row the first read throws DeletedRowInaccessibleException. Every property
        ' of this class follows the same pattern.
        Dim obj As Object = Me(dt740_266.FLAGColumn)
        Dim ris As String = Me.GetFieldString(obj, dt740_266.FLAGColumn.ColumnName)
        If Not Object.Equals(Me(dt740_266.FLAGColumn), obj) Then Me(dt740_266.FLAGColumn) = obj
        Return ris
      End Get
      Set(ByVal value As String)
        ' The setter starts from the current cell value, lets SetField work from it and the new
        ' value, and always stores the result back. The rules on column length, key uniqueness and
        ' non-null therefore apply on the final assignment, not inside SetField.
        Dim obj As Object = Me(dt740_266.FLAGColumn)
        Me.SetField(obj, value, dt740_266.FLAGColumn.ColumnName)
        Me(dt740_266.FLAGColumn) = obj
      End Set
    End Property

    Public Property DatVar() As String
      Get
        Dim obj As Object = Me(dt740_266.DatVarColumn)
        Dim ris As String = Me.GetFieldString(obj, dt740_266.DatVarColumn.ColumnName)
        If Not Object.Equals(Me(dt740_266.DatVarColumn), obj) Then Me(dt740_266.DatVarColumn) = obj
        Return ris
      End Get
      Set(ByVal value As String)
        Dim obj As Object = Me(dt740_266.DatVarColumn)
        Me.SetField(obj, value, dt740_266.DatVarColumn.ColumnName)
        Me(dt740_266.DatVarColumn) = obj
      End Set
    End Property

    Public Property OraVar() As String
      Get
        Dim obj As Object = Me(dt740_266.OraVarColumn)
        Dim ris As String = Me.GetFieldString(obj, dt740_266.OraVarColumn.ColumnName)
        If Not Object.Equals(Me(dt740_266.OraVarColumn), obj) Then Me(dt740_266.OraVarColumn) = obj
        Return ris
      End Get
      Set(ByVal value As String)
        Dim obj As Object = Me(dt740_266.OraVarColumn)
        Me.SetField(obj, value, dt740_266.OraVarColumn.ColumnName)
        Me(dt740_266.OraVarColumn) = obj
      End Set
    End Property

    Public Property FlagEdit() As String
      Get
        Dim obj As Object = Me(dt740_266.FlagEditColumn)
        Dim ris As String = Me.GetFieldString(obj, dt740_266.FlagEditColumn.ColumnName)
        If Not Object.Equals(Me(dt740_266.FlagEditColumn), obj) Then Me(dt740_266.FlagEditColumn) = obj
        Return ris
      End Get
      Set(ByVal value As String)
        Dim obj As Object = Me(dt740_266.FlagEditColumn)
        Me.SetField(obj, value, dt740_266.FlagEditColumn.ColumnName)
        Me(dt740_266.FlagEditColumn) = obj
      End Set
    End Property

    Public Property ChiavePadreDic() As String
      Get
        Dim obj As Object = Me(dt740_266.ChiavePadreDicColumn)
        Dim ris As String = Me.GetFieldString(obj, dt740_266.ChiavePadreDicColumn.ColumnName)
        ' ChiavePadreDic is a key column, so any write-back from this getter also passes through
        ' the primary key uniqueness check.
        If Not Object.Equals(Me(dt740_266.ChiavePadreDicColumn), obj) Then Me(dt740_266.ChiavePadreDicColumn) = obj
        Return ris
      End Get
      Set(ByVal value As String)
        Dim obj As Object = Me(dt740_266.ChiavePadreDicColumn)
        Me.SetField(obj, value, dt740_266.ChiavePadreDicColumn.ColumnName)
        ' On a row already in the table, changing this key column to a value whose six-column key
        ' matches another row throws a ConstraintException here.
        Me(dt740_266.ChiavePadreDicColumn) = obj
      End Set
    End Property

    Public Property ChiavePadreCustom() As String
      Get
        Dim obj As Object = Me(dt740_266.ChiavePadreCustomColumn)
        Dim ris As String = Me.GetFieldString(obj, dt740_266.ChiavePadreCustomColumn.ColumnName)
        If Not Object.Equals(Me(dt740_266.ChiavePadreCustomColumn), obj) Then Me(dt740_266.ChiavePadreCustomColumn) = obj
        Return ris
      End Get
      Set(ByVal value As String)
        Dim obj As Object = Me(dt740_266.ChiavePadreCustomColumn)
        Me.SetField(obj, value, dt740_266.ChiavePadreCustomColumn.ColumnName)
        ' Three characters at most, and part of the key, so the same length and uniqueness checks
        ' apply on this assignment.
        Me(dt740_266.ChiavePadreCustomColumn) = obj
      End Set
    End Property

    Public Property ChiavePadreMov() As String
      Get
        Dim obj As Object = Me(dt740_266.ChiavePadreMovColumn)
        Dim ris As String = Me.GetFieldString(obj, dt740_266.ChiavePadreMovColumn.ColumnName)
        If Not Object.Equals(Me(dt740_266.ChiavePadreMovColumn), obj) Then Me(dt740_266.ChiavePadreMovColumn) = obj
        Return ris
      End Get
      Set(ByVal value As String)
        Dim obj As Object = Me(dt740_266.ChiavePadreMovColumn)
        Me.SetField(obj, value, dt740_266.ChiavePadreMovColumn.ColumnName)
        ' ChiavePadreMov allows six characters, unlike ChiaveMov's four; both are key columns.
        Me(dt740_266.ChiavePadreMovColumn) = obj
      End Set
    End Property

    Public Property ChiaveCustom() As String
      Get
        Dim obj As Object = Me(dt740_266.ChiaveCustomColumn)
        Dim ris As String = Me.GetFieldString(obj, dt740_266.ChiaveCustomColumn.ColumnName)
        If Not Object.Equals(Me(dt740_266.ChiaveCustomColumn), obj) Then Me(dt740_266.ChiaveCustomColumn) = obj
        Return ris
      End Get
      Set(ByVal value As String)
        Dim obj As Object = Me(dt740_266.ChiaveCustomColumn)
        Me.SetField(obj, value, dt740_266.ChiaveCustomColumn.ColumnName)
        Me(dt740_266.ChiaveCustomColumn) = obj
      End Set
    End Property

    Public Property ChiaveMov() As String
      Get
        Dim obj As Object = Me(dt740_266.ChiaveMovColumn)
        Dim ris As String = Me.GetFieldString(obj, dt740_266.ChiaveMovColumn.ColumnName)
        If Not Object.Equals(Me(dt740_266.ChiaveMovColumn), obj) Then Me(dt740_266.ChiaveMovColumn) = obj
        Return ris
      End Get
      Set(ByVal value As String)
        Dim obj As Object = Me(dt740_266.ChiaveMovColumn)
        Me.SetField(obj, value, dt740_266.ChiaveMovColumn.ColumnName)
        ' ChiaveMov takes at most four characters and is the fifth column of the primary key.
        Me(dt740_266.ChiaveMovColumn) = obj
      End Set
    End Property

    Public Property CodAnnota() As String
      Get
        Dim obj As Object = Me(dt740_266.CodAnnotaColumn)
        Dim ris As String = Me.GetFieldString(obj, dt740_266.CodAnnotaColumn.ColumnName)
        If Not Object.Equals(Me(dt740_266.CodAnnotaColumn), obj) Then Me(dt740_266.CodAnnotaColumn) = obj
        Return ris
      End Get
      Set(ByVal value As String)
        Dim obj As Object = Me(dt740_266.CodAnnotaColumn)
        Me.SetField(obj, value, dt740_266.CodAnnotaColumn.ColumnName)
        ' CodAnnota is outside the primary key, so this assignment checks only its two-character
        ' length.
        Me(dt740_266.CodAnnotaColumn) = obj
      End Set
    End Property

    Public Property Annota1() As String
      Get
        Dim obj As Object = Me(dt740_266.Annota1Column)
        Dim ris As String = Me.GetFieldString(obj, dt740_266.Annota1Column.ColumnName)
        If Not Object.Equals(Me(dt740_266.Annota1Column), obj) Then Me(dt740_266.Annota1Column) = obj
        Return ris
      End Get
      Set(ByVal value As String)
        Dim obj As Object = Me(dt740_266.Annota1Column)
        Me.SetField(obj, value, dt740_266.Annota1Column.ColumnName)
        ' Any value longer than 70 characters is rejected when the cell is written. The same holds
        ' for every Annota setter down to Annota20.
        Me(dt740_266.Annota1Column) = obj
      End Set
    End Property

    Public Property Annota2() As String
      Get
        Dim obj As Object = Me(dt740_266.Annota2Column)
        Dim ris As String = Me.GetFieldString(obj, dt740_266.Annota2Column.ColumnName)
        If Not Object.Equals(Me(dt740_266.Annota2Column), obj) Then Me(dt740_266.Annota2Column) = obj
        Return ris
      End Get
      Set(ByVal value As String)
        Dim obj As Object = Me(dt740_266.Annota2Column)
        Me.SetField(obj, value, dt740_266.Annota2Column.ColumnName)
        Me(dt740_266.Annota2Column) = obj
      End Set
    End Property

    Public Property Annota3() As String
      Get
        Dim obj As Object = Me(dt740_266.Annota3Column)
        Dim ris As String = Me.GetFieldString(obj, dt740_266.Annota3Column.ColumnName)
        If Not Object.Equals(Me(dt740_266.Annota3Column), obj) Then Me(dt740_266.Annota3Column) = obj
        Return ris
      End Get
      Set(ByVal value As String)
        Dim obj As Object = Me(dt740_266.Annota3Column)
        Me.SetField(obj, value, dt740_266.Annota3Column.ColumnName)
        Me(dt740_266.Annota3Column) = obj
      End Set
    End Property

    Public Property Annota4() As String
      Get
        Dim obj As Object = Me(dt740_266.Annota4Column)
        Dim ris As String = Me.GetFieldString(obj, dt740_266.Annota4Column.ColumnName)
        If Not Object.Equals(Me(dt740_266.Annota4Column), obj) Then Me(dt740_266.Annota4Column) = obj
        Return ris
      End Get
      Set(ByVal value As String)
        Dim obj As Object = Me(dt740_266.Annota4Column)
        Me.SetField(obj, value, dt740_266.Annota4Column.ColumnName)
        Me(dt740_266.Annota4Column) = obj
      End Set
    End Property

    Public Property Annota5() As String
      Get
        Dim obj As Object = Me(dt740_266.Annota5Column)
        Dim ris As String = Me.GetFieldString(obj, dt740_266.Annota5Column.ColumnName)
        If Not Object.Equals(Me(dt740_266.Annota5Column), obj) Then Me(dt740_266.Annota5Column) = obj
        Return ris
      End Get
      Set(ByVal value As String)
        Dim obj As Object = Me(dt740_266.Annota5Column)
        Me.SetField(obj, value, dt740_266.Annota5Column.ColumnName)
        Me(dt740_266.Annota5Column) = obj
      End Set
    End Property

    Public Property Annota6() As String
      Get
        Dim obj As Object = Me(dt740_266.Annota6Column)
        Dim ris As String = Me.GetFieldString(obj, dt740_266.Annota6Column.ColumnName)
        If Not Object.Equals(Me(dt740_266.Annota6Column), obj) Then Me(dt740_266.Annota6Column) = obj
        Return ris
      End Get
      Set(ByVal value As String)
        Dim obj As Object = Me(dt740_266.Annota6Column)
        Me.SetField(obj, value, dt740_266.Annota6Column.ColumnName)
        ' Annota6 is a plain text column, so this write touches no constraint beyond its length.
        Me(dt740_266.Annota6Column) = obj
      End Set
    End Property

    Public Property Annota7() As String
      Get
        Dim obj As Object = Me(dt740_266.Annota7Column)
        Dim ris As String = Me.GetFieldString(obj, dt740_266.Annota7Column.ColumnName)
        If Not Object.Equals(Me(dt740_266.Annota7Column), obj) Then Me(dt740_266.Annota7Column) = obj
        Return ris
      End Get
      Set(ByVal value As String)
        Dim obj As Object = Me(dt740_266.Annota7Column)
        Me.SetField(obj, value, dt740_266.Annota7Column.ColumnName)
        Me(dt740_266.Annota7Column) = obj
      End Set
    End Property

    Public Property Annota8() As String
      Get
        Dim obj As Object = Me(dt740_266.Annota8Column)
        Dim ris As String = Me.GetFieldString(obj, dt740_266.Annota8Column.ColumnName)
        If Not Object.Equals(Me(dt740_266.Annota8Column), obj) Then Me(dt740_266.Annota8Column) = obj
        Return ris
      End Get
      Set(ByVal value As String)
        Dim obj As Object = Me(dt740_266.Annota8Column)
        Me.SetField(obj, value, dt740_266.Annota8Column.ColumnName)
        Me(dt740_266.Annota8Column) = obj
      End Set
    End Property

    Public Property Annota9() As String
      Get
        Dim obj As Object = Me(dt740_266.Annota9Column)
        Dim ris As String = Me.GetFieldString(obj, dt740_266.Annota9Column.ColumnName)
        If Not Object.Equals(Me(dt740_266.Annota9Column), obj) Then Me(dt740_266.Annota9Column) = obj
        Return ris
      End Get
      Set(ByVal value As String)
        Dim obj As Object = Me(dt740_266.Annota9Column)
        Me.SetField(obj, value, dt740_266.Annota9Column.ColumnName)
        Me(dt740_266.Annota9Column) = obj
      End Set
    End Property

    Public Property Annota10() As String
      Get
        Dim obj As Object = Me(dt740_266.Annota10Column)
        Dim ris As String = Me.GetFieldString(obj, dt740_266.Annota10Column.ColumnName)
        If Not Object.Equals(Me(dt740_266.Annota10Column), obj) Then Me(dt740_266.Annota10Column) = obj
        Return ris
      End Get
      Set(ByVal value As String)
        Dim obj As Object = Me(dt740_266.Annota10Column)
        Me.SetField(obj, value, dt740_266.Annota10Column.ColumnName)
        Me(dt740_266.Annota10Column) = obj
      End Set
    End Property

    Public Property Annota11() As String
      Get
        Dim obj As Object = Me(dt740_266.Annota11Column)
        Dim ris As String = Me.GetFieldString(obj, dt740_266.Annota11Column.ColumnName)
        If Not Object.Equals(Me(dt740_266.Annota11Column), obj) Then Me(dt740_266.Annota11Column) = obj
        Return ris
      End Get
      Set(ByVal value As String)
        Dim obj As Object = Me(dt740_266.Annota11Column)
        Me.SetField(obj, value, dt740_266.Annota11Column.ColumnName)
        ' Annota11 follows the same length rule as the other Annota columns.
        Me(dt740_266.Annota11Column) = obj
      End Set
    End Property

    Public Property Annota12() As String
      Get
        Dim obj As Object = Me(dt740_266.Annota12Column)
        Dim ris As String = Me.GetFieldString(obj, dt740_266.Annota12Column.ColumnName)
        If Not Object.Equals(Me(dt740_266.Annota12Column), obj) Then Me(dt740_266.Annota12Column) = obj
        Return ris
      End Get
      Set(ByVal value As String)
        Dim obj As Object = Me(dt740_266.Annota12Column)
        Me.SetField(obj, value, dt740_266.Annota12Column.ColumnName)
        Me(dt740_266.Annota12Column) = obj
      End Set
    End Property

    Public Property Annota13() As String
      Get
        Dim obj As Object = Me(dt740_266.Annota13Column)
        Dim ris As String = Me.GetFieldString(obj, dt740_266.Annota13Column.ColumnName)
        If Not Object.Equals(Me(dt740_266.Annota13Column), obj) Then Me(dt740_266.Annota13Column) = obj
        Return ris
      End Get
      Set(ByVal value As String)
        Dim obj As Object = Me(dt740_266.Annota13Column)
        Me.SetField(obj, value, dt740_266.Annota13Column.ColumnName)
        Me(dt740_266.Annota13Column) = obj
      End Set
    End Property

    Public Property Annota14() As String
      Get
        Dim obj As Object = Me(dt740_266.Annota14Column)
        Dim ris As String = Me.GetFieldString(obj, dt740_266.Annota14Column.ColumnName)
        If Not Object.Equals(Me(dt740_266.Annota14Column), obj) Then Me(dt740_266.Annota14Column) = obj
        Return ris
      End Get
      Set(ByVal value As String)
        Dim obj As Object = Me(dt740_266.Annota14Column)
        Me.SetField(obj, value, dt740_266.Annota14Column.ColumnName)
        Me(dt740_266.Annota14Column) = obj
      End Set
    End Property

    Public Property Annota15() As String
      Get
        Dim obj As Object = Me(dt740_266.Annota15Column)
        Dim ris As String = Me.GetFieldString(obj, dt740_266.Annota15Column.ColumnName)
        If Not Object.Equals(Me(dt740_266.Annota15Column), obj) Then Me(dt740_266.Annota15Column) = obj
        Return ris
      End Get
      Set(ByVal value As String)
        Dim obj As Object = Me(dt740_266.Annota15Column)
        Me.SetField(obj, value, dt740_266.Annota15Column.ColumnName)
        Me(dt740_266.Annota15Column) = obj
      End Set
    End Property

    Public Property Annota16() As String
      Get
        Dim obj As Object = Me(dt740_266.Annota16Column)
        Dim ris As String = Me.GetFieldString(obj, dt740_266.Annota16Column.ColumnName)
        If Not Object.Equals(Me(dt740_266.Annota16Column), obj) Then Me(dt740_266.Annota16Column) = obj
        Return ris
      End Get
      Set(ByVal value As String)
        Dim obj As Object = Me(dt740_266.Annota16Column)
        Me.SetField(obj, value, dt740_266.Annota16Column.ColumnName)
        ' Annota16 takes at most 70 characters, like the other Annota columns.
        Me(dt740_266.Annota16Column) = obj
      End Set
    End Property

    Public Property Annota17() As String
      Get
        Dim obj As Object = Me(dt740_266.Annota17Column)
        Dim ris As String = Me.GetFieldString(obj, dt740_266.Annota17Column.ColumnName)
        If Not Object.Equals(Me(dt740_266.Annota17Column), obj) Then Me(dt740_266.Annota17Column) = obj
        Return ris
      End Get
      Set(ByVal value As String)
        Dim obj As Object = Me(dt740_266.Annota17Column)
        Me.SetField(obj, value, dt740_266.Annota17Column.ColumnName)
        Me(dt740_266.Annota17Column) = obj
      End Set
    End Property

    Public Property Annota18() As String
      Get
        Dim obj As Object = Me(dt740_266.Annota18Column)
        Dim ris As String = Me.GetFieldString(obj, dt740_266.Annota18Column.ColumnName)
        If Not Object.Equals(Me(dt740_266.Annota18Column), obj) Then Me(dt740_266.Annota18Column) = obj
        Return ris
      End Get
      Set(ByVal value As String)
        Dim obj As Object = Me(dt740_266.Annota18Column)
        Me.SetField(obj, value, dt740_266.Annota18Column.ColumnName)
        Me(dt740_266.Annota18Column) = obj
      End Set
    End Property

    Public Property Annota19() As String
      Get
        Dim obj As Object = Me(dt740_266.Annota19Column)
        Dim ris As String = Me.GetFieldString(obj, dt740_266.Annota19Column.ColumnName)
        If Not Object.Equals(Me(dt740_266.Annota19Column), obj) Then Me(dt740_266.Annota19Column) = obj
        Return ris
      End Get
      Set(ByVal value As String)
        Dim obj As Object = Me(dt740_266.Annota19Column)
        Me.SetField(obj, value, dt740_266.Annota19Column.ColumnName)
        Me(dt740_266.Annota19Column) = obj
      End Set
    End Property

    Public Property Annota20() As String
      Get
        Dim obj As Object = Me(dt740_266.Annota20Column)
        Dim ris As String = Me.GetFieldString(obj, dt740_266.Annota20Column.ColumnName)
        If Not Object.Equals(Me(dt740_266.Annota20Column), obj) Then Me(dt740_266.Annota20Column) = obj
        Return ris
      End Get
      Set(ByVal value As String)
        Dim obj As Object = Me(dt740_266.Annota20Column)
        Me.SetField(obj, value, dt740_266.Annota20Column.ColumnName)
        ' Annota20 is the last of the 70-character text columns.
        Me(dt740_266.Annota20Column) = obj
      End Set
    End Property

    Public Property ChiaveMov060() As String
      Get
        Dim obj As Object = Me(dt740_266.ChiaveMov060Column)
        Dim ris As String = Me.GetFieldString(obj, dt740_266.ChiaveMov060Column.ColumnName)
        If Not Object.Equals(Me(dt740_266.ChiaveMov060Column), obj) Then Me(dt740_266.ChiaveMov060Column) = obj
        Return ris
      End Get
      Set(ByVal value As String)
        Dim obj As Object = Me(dt740_266.ChiaveMov060Column)
        Me.SetField(obj, value, dt740_266.ChiaveMov060Column.ColumnName)
        ' ChiaveMov060 is checked only for its four-character length; its value has no effect on
        ' FindByKey.
        Me(dt740_266.ChiaveMov060Column) = obj
      End Set
    End Property

    Public Property Sys_NumArc() As String
      Get
        Dim obj As Object = Me(dt740_266.Sys_NumArcColumn)
        Dim ris As String = Me.GetFieldString(obj, dt740_266.Sys_NumArcColumn.ColumnName)
        If Not Object.Equals(Me(dt740_266.Sys_NumArcColumn), obj) Then Me(dt740_266.Sys_NumArcColumn) = obj
        Return ris
      End Get
      Set(ByVal value As String)
        Dim obj As Object = Me(dt740_266.Sys_NumArcColumn)
        Me.SetField(obj, value, dt740_266.Sys_NumArcColumn.ColumnName)
        ' Sys_NumArc is the last key column. Changing it on an added row re-checks the six-column
        ' key, and it cannot be cleared to null.
        Me(dt740_266.Sys_NumArcColumn) = obj
      End Set
    End Property

    Public Property Sys_Identity() As Integer
      Get
        Dim obj As Object = Me(dt740_266.Sys_IdentityColumn)
        ' Integer columns read through GetFieldInt instead of GetFieldString; how it handles a
        ' null cell is up to that helper.
        Dim ris As Int32 = Me.GetFieldInt(obj, dt740_266.Sys_IdentityColumn.ColumnName)
        If Not Object.Equals(Me(dt740_266.Sys_IdentityColumn), obj) Then Me(dt740_266.Sys_IdentityColumn) = obj
        Return ris
      End Get
      Set(ByVal value As Integer)
        Dim obj As Object = Me(dt740_266.Sys_IdentityColumn)
        Me.SetField(obj, value, dt740_266.Sys_IdentityColumn.ColumnName)
        ' Writing Sys_Identity overrides the number assigned at NewRow. The column also rejects
        ' null, since AllowDBNull is False.
        Me(dt740_266.Sys_IdentityColumn) = obj
      End Set
    End Property

    Public Property Sys_NumDic() As Integer
      Get
        Dim obj As Object = Me(dt740_266.Sys_NumDicColumn)
        ' Sys_NumDic is non-null, so on a row that is in the table this read finds a value set
        ' before the row was added.
        Dim ris As Int32 = Me.GetFieldInt(obj, dt740_266.Sys_NumDicColumn.ColumnName)
        If Not Object.Equals(Me(dt740_266.Sys_NumDicColumn), obj) Then Me(dt740_266.Sys_NumDicColumn) = obj
        Return ris
      End Get
      Set(ByVal value As Integer)
        Dim obj As Object = Me(dt740_266.Sys_NumDicColumn)
        Me.SetField(obj, value, dt740_266.Sys_NumDicColumn.ColumnName)
        ' Assigning here is the only way this class sets Sys_NumDic. A row must get a value before
        ' Add_740_266Row, or the add fails.
        Me(dt740_266.Sys_NumDicColumn) = obj
      End Set
    End Property
  End Class
End Class
