' Defines a typed DataSet that holds one table named 740_141, together with its typed table class
' and its typed row class, all built on the framework's DataSetBase, DataTableBase and
' DataRowBase. The table's structure is built in one of two ways. On normal construction the code
' creates it. On deserialization it is rebuilt from a schema string stored in the
' SerializationInfo, and InitVars must then bind the cached table and column fields to the columns
' actually present. Every row is created through NewRowFromBuilder, so each row is a _740_141Row
' that caches its table and reads and writes each cell through the base class field helpers. A
' five-column unique constraint also serves as the primary key that FindByKey searches.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Serializable, so the dataset can be passed through runtime serialization; deserialization comes
''' in through the protected constructor that takes SerializationInfo.
''' </summary>
<System.Serializable(), System.Diagnostics.DebuggerStepThrough()> Public Class ds740_141
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

  ''' <summary>
  ''' Cached reference to the single typed table. InitClass sets it on normal construction, InitVars
  ''' sets it after deserialization or cloning, and the _740_141 property returns it.
  ''' </summary>
  Private dt740_141 As _740_141DataTable

#Region " DataSet Initalization "
  ''' <summary>
  ''' Normal construction builds the table and its columns in code rather than from a schema.
  ''' </summary>
  Public Sub New()
    MyBase.New()
    InitClass()
  End Sub

  ''' <summary>
  ''' If the stream carries a non-Nothing XmlSchema entry, the structure is rebuilt from that
  ''' schema; otherwise the table is built in code as in the parameterless constructor. In both
  ''' cases GetSerializationData then reads the row data.
  ''' </summary>
  Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
    MyBase.New()

    ' A stored Nothing sends control to the InitClass branch.
    Dim schema As String = info.GetValue("XmlSchema", GetType(String))
    If Not schema Is Nothing Then
      Dim ds As New DataSet
      Dim schemaReader As New Xml.XmlTextReader(New IO.StringReader(schema))
      ' Clearing the resolver stops the schema reader from fetching external resources that the
      ' schema text refers to.
      schemaReader.XmlResolver = Nothing
      ds.ReadXmlSchema(schemaReader)
      ' The typed table is added before the merge so that Merge matches it by the name 740_141 and
      ' fills this instance, instead of adding a plain DataTable with that name.
      If Not ds.Tables("740_141") Is Nothing Then
        ' This constructor copies only the table name, so the new table starts empty and its
        ' columns arrive through the Merge below.
        Me.Tables.Add(New _740_141DataTable(ds.Tables("740_141")))
      End If
      ' The dataset name and the constraint setting are taken from the schema here, not from
      ' InitClass.
      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      ' The temporary dataset holds schema only, so this merge copies columns, constraints and any
      ' extra tables into this dataset; MissingSchemaAction.Add lets elements missing here be
      ' created.
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      ' InitVars must come after the Merge, because only then do the typed table's columns exist;
      ' run earlier, every column field would be left Nothing.
      InitVars()
    Else
      InitClass()
    End If
    ' This runs on both branches and loads the serialized row data into the tables that now exist.
    Me.GetSerializationData(info, context)

  End Sub

  ''' <summary>
  ''' Rebinds dt740_141 to whatever table named 740_141 the collection holds, then rebinds that
  ''' table's column fields. If no such table exists, the field stays Nothing and the column step is
  ''' skipped.
  ''' </summary>
  Friend Sub InitVars()
    dt740_141 = CType(Me.Tables("740_141"), _740_141DataTable)
    If Not dt740_141 Is Nothing Then
      dt740_141.InitVars()
    End If

  End Sub

  ''' <summary>
  ''' Builds the dataset in code. Constraints are enforced, so the table's unique key is checked
  ''' whenever rows are added or changed.
  ''' </summary>
  Private Sub InitClass()
    Me.DataSetName = "ds740_141"
    Me.EnforceConstraints = True

    dt740_141 = New _740_141DataTable
    Me.Tables.Add(dt740_141)

  End Sub

  ''' <summary>
  ''' Returning False tells the designer serializer not to persist the Tables collection; the
  ''' constructors build it themselves.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' The same applies to Relations; this dataset defines none.
  ''' </summary>
  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Returns the first table whose runtime type equals objtype exactly, so a base type or subclass
  ''' does not match. With the single table here, passing GetType(_740_141DataTable) returns it, and
  ''' any other type returns Nothing.
  ''' </summary>
  Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase

    For Each tbl As DataTable In Me.Tables
      If tbl.GetType().Equals(objtype) Then

        Return CType(tbl, DataTableBase)
      End If
    Next


    Return Nothing
  End Function

#End Region

#Region " DataSet Properties "
  ''' <summary>
  ''' Typed access to the table; it is Nothing if a deserialized schema had no 740_141 table.
  ''' </summary>
  Public ReadOnly Property _740_141() As _740_141DataTable
    Get
      Return dt740_141
    End Get
  End Property

#End Region

  ''' <summary>
  ''' MyBase.Clone copies the structure, without rows, into a new ds740_141. InitVars then points
  ''' the clone's typed field and column fields at the clone's own table.
  ''' </summary>
  Public Overrides Function Clone() As DataSet
    Dim cln As ds740_141 = CType(MyBase.Clone, ds740_141)
    cln.InitVars()
    Return cln
  End Function

#Region " DataRowChangeEvent "

#End Region
  '---------------------------------------------------------------------
  '
  'DataTableBase : DataTable
  '
  '---------------------------------------------------------------------
  <System.Diagnostics.DebuggerStepThrough()> Public Class _740_141DataTable
    Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
    Implements IEnumerable

    ''' <summary>
    ''' Column fields used by the row properties and the column accessors. InitClass creates them;
    ''' InitVars looks them up again by name when the columns came from a schema or a clone.
    ''' </summary>
    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiavePadreDic As DataColumn
    Private dcChiavePadreCustom As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcCR31Codice As DataColumn
    Private dcCR31Importo As DataColumn
    Private dcCR31Residuo As DataColumn
    Private dcCR31Rata As DataColumn
    Private dcCR31RataPrec As DataColumn
    Private dcCR31DiCui As DataColumn
    Private dcCR31Quota As DataColumn
    Private dcProvenienzaSCSP As DataColumn
    Private dcParIvaSCSP As DataColumn
    Private dcStatoSCSP As DataColumn
    Private dcCR31QuotaCod1415 As DataColumn
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn

#Region " DataTable Initalization "
    ''' <summary>
    ''' Builds the columns in code, then sets base-class properties that are given the same values
    ''' in both constructors.
    ''' </summary>
    Friend Sub New()
      MyBase.New("740_141")

      InitClass()
      MyBase.NomeDatabase = "TELROTRO-2025"
      MyBase.YearForDbUnico = "2025"
      MyBase.Schema = ""
      MyBase.OrdineAggiornamento = 0
      MyBase.ProgramNs = "daltadex"
    End Sub
    ''' <summary>
    ''' Used on the deserialization path. It takes only the schema table's name, so the table has no
    ''' columns and its column fields stay Nothing until the dataset merges the schema and calls
    ''' InitVars.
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
    ''' Looks up each column by name. A name missing from the collection leaves its field Nothing,
    ''' and any row property that uses that field would then fail.
    ''' </summary>
    Friend Sub InitVars()
      Me.dcFLAG = MyBase.Columns("FLAG")
      Me.dcDatVar = MyBase.Columns("DatVar")
      Me.dcOraVar = MyBase.Columns("OraVar")
      Me.dcFlagEdit = MyBase.Columns("FlagEdit")
      Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
      Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
      Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
      Me.dcCR31Codice = MyBase.Columns("CR31Codice")
      Me.dcCR31Importo = MyBase.Columns("CR31Importo")
      Me.dcCR31Residuo = MyBase.Columns("CR31Residuo")
      Me.dcCR31Rata = MyBase.Columns("CR31Rata")
      Me.dcCR31RataPrec = MyBase.Columns("CR31RataPrec")
      Me.dcCR31DiCui = MyBase.Columns("CR31DiCui")
      Me.dcCR31Quota = MyBase.Columns("CR31Quota")
      Me.dcProvenienzaSCSP = MyBase.Columns("ProvenienzaSCSP")
      Me.dcParIvaSCSP = MyBase.Columns("ParIvaSCSP")
      Me.dcStatoSCSP = MyBase.Columns("StatoSCSP")
      Me.dcCR31QuotaCod1415 = MyBase.Columns("CR31QuotaCod1415")
      Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
      Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
      Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")

    End Sub
    ''' <summary>
    ''' MaxLength limits the string columns, and a longer value is refused by the DataColumn with an
    ''' exception. The PK entry is only an extended property; DataTable does not act on it, and the
    ''' actual key is the constraint built at the end.
    ''' </summary>
    Private Sub InitClass()
      Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcFLAG.MaxLength = 1
      MyBase.Columns.Add(dcFLAG)
      Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcDatVar.MaxLength = 6
      MyBase.Columns.Add(dcDatVar)
      Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcOraVar.MaxLength = 4
      MyBase.Columns.Add(dcOraVar)
      Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcFlagEdit.MaxLength = 1
      MyBase.Columns.Add(dcFlagEdit)
      Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcChiavePadreDic.MaxLength = 4
      Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiavePadreDic)
      Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcChiavePadreCustom.MaxLength = 3
      Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiavePadreCustom)
      Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcChiaveCustom.MaxLength = 3
      Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiaveCustom)
      ' Marked PK here, but the constraint below uses a different set of columns, so the marker
      ' and the table's real key have to be changed separately.
      Me.dcCR31Codice = New DataColumn("CR31Codice", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Me.dcCR31Codice.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcCR31Codice)
      Me.dcCR31Importo = New DataColumn("CR31Importo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcCR31Importo)
      Me.dcCR31Residuo = New DataColumn("CR31Residuo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcCR31Residuo)
      Me.dcCR31Rata = New DataColumn("CR31Rata", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcCR31Rata)
      Me.dcCR31RataPrec = New DataColumn("CR31RataPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcCR31RataPrec)
      Me.dcCR31DiCui = New DataColumn("CR31DiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcCR31DiCui)
      Me.dcCR31Quota = New DataColumn("CR31Quota", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcCR31Quota)
      Me.dcProvenienzaSCSP = New DataColumn("ProvenienzaSCSP", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcProvenienzaSCSP)
      Me.dcParIvaSCSP = New DataColumn("ParIvaSCSP", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcParIvaSCSP.MaxLength = 11
      MyBase.Columns.Add(dcParIvaSCSP)
      Me.dcStatoSCSP = New DataColumn("StatoSCSP", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcStatoSCSP.MaxLength = 1
      MyBase.Columns.Add(dcStatoSCSP)
      Me.dcCR31QuotaCod1415 = New DataColumn("CR31QuotaCod1415", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcCR31QuotaCod1415)
      Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcSys_NumArc.MaxLength = 3
      MyBase.Columns.Add(dcSys_NumArc)
      ' Identity column: new rows get 1, 2, 3 and so on, and nulls are refused.
      Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      Me.dcSys_Identity.AllowDBNull = False
      Me.dcSys_Identity.AutoIncrement = True
      Me.dcSys_Identity.AutoIncrementSeed = 1
      Me.dcSys_Identity.AutoIncrementStep = 1
      MyBase.Columns.Add(dcSys_Identity)
      ' Nulls are refused and there is no default or auto-increment, so every row needs this value
      ' before it is added.
      Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      Me.dcSys_NumDic.AllowDBNull = False
      MyBase.Columns.Add(dcSys_NumDic)


      ' pk(4) declares five slots, indices 0 to 4. This order is the order in which FindByKey must
      ' pass its values.
      Dim pk(4) As DataColumn
      pk(0) = dcChiavePadreDic
      pk(1) = dcChiavePadreCustom
      pk(2) = dcChiaveCustom
      pk(3) = dcSys_NumArc
      pk(4) = dcSys_Identity

      ' The True argument makes this constraint the table's PrimaryKey, which Rows.Find depends
      ' on. With EnforceConstraints on, a second row with the same five values throws
      ' ConstraintException. Because Sys_Identity auto-increments, two added rows still differ
      ' when the other four key values match, unless the identity is set by hand.
      Dim keyC As Constraint = New UniqueConstraint("Uqc740_141", pk, True)
      MyBase.Constraints.Add(keyC)

    End Sub

#End Region

#Region " DataTable Properties "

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
    Public ReadOnly Property CR31CodiceColumn() As DataColumn
      Get
        Return dcCR31Codice
      End Get
    End Property
    Public ReadOnly Property CR31ImportoColumn() As DataColumn
      Get
        Return dcCR31Importo
      End Get
    End Property
    Public ReadOnly Property CR31ResiduoColumn() As DataColumn
      Get
        Return dcCR31Residuo
      End Get
    End Property
    Public ReadOnly Property CR31RataColumn() As DataColumn
      Get
        Return dcCR31Rata
      End Get
    End Property
    Public ReadOnly Property CR31RataPrecColumn() As DataColumn
      Get
        Return dcCR31RataPrec
      End Get
    End Property
    Public ReadOnly Property CR31DiCuiColumn() As DataColumn
      Get
        Return dcCR31DiCui
      End Get
    End Property
    Public ReadOnly Property CR31QuotaColumn() As DataColumn
      Get
        Return dcCR31Quota
      End Get
    End Property
    Public ReadOnly Property ProvenienzaSCSPColumn() As DataColumn
      Get
        Return dcProvenienzaSCSP
      End Get
    End Property
    Public ReadOnly Property ParIvaSCSPColumn() As DataColumn
      Get
        Return dcParIvaSCSP
      End Get
    End Property
    Public ReadOnly Property StatoSCSPColumn() As DataColumn
      Get
        Return dcStatoSCSP
      End Get
    End Property
    Public ReadOnly Property CR31QuotaCod1415Column() As DataColumn
      Get
        Return dcCR31QuotaCod1415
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
#Region " Custom Property "


#End Region
    ''' <summary>
    ''' Same value as Rows.Count.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
      Get
        Return Me.Rows.Count
      End Get
    End Property
#Region " DataTable Indexer "
    ''' <summary>
    ''' Casts the row at the given index; an index outside 0 to Count - 1 makes the Rows collection
    ''' throw.
    ''' </summary>
    Public Default ReadOnly Property Item(ByVal index As Integer) As _740_141Row
      Get
        Return CType(Me.Rows(index), _740_141Row)
      End Get
    End Property

#End Region
    ''' <summary>
    ''' The base Clone copies the columns into a new table of this class; InitVars then rebinds the
    ''' copy's column fields to those copied columns.
    ''' </summary>
    Public Overrides Function Clone() As DataTable
      Dim cln As _740_141DataTable = CType(MyBase.Clone, _740_141DataTable)
      cln.InitVars()
      Return cln
    End Function
    '---------------------------------------------------------------------
    '
    'DataTableBase : DataTable - Set/Get column
    '
    '---------------------------------------------------------------------
#Region " Clear, New, Add, Remove, Get record "
    ''' <summary>
    ''' Returns a detached row of the typed class, created through NewRowFromBuilder; it becomes
    ''' part of the table only through Add_740_141Row.
    ''' </summary>
    Public Function New_740_141Row() As _740_141Row
      Return CType(Me.NewRow, _740_141Row)
    End Function
    ''' <summary>
    ''' Rows.Remove takes the row out at once, so it is not kept as a Deleted row for change
    ''' tracking.
    ''' </summary>
    Public Sub Remove_740_141Row(ByVal row As _740_141Row)
      Me.Rows.Remove(row)
    End Sub
    ''' <summary>
    ''' Add checks the unique key and the non-null columns, so a duplicate key or a missing
    ''' Sys_NumDic throws here.
    ''' </summary>
    Public Sub Add_740_141Row(ByVal row As _740_141Row)
      Me.Rows.Add(row)
    End Sub

    ''' <summary>
    ''' Enumerates DataRow objects; each can be cast to _740_141Row because of NewRowFromBuilder.
    ''' </summary>
    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
      Return Me.Rows.GetEnumerator
    End Function
#End Region


#Region " DataTable New Row "
    ''' <summary>
    ''' These two overrides make NewRow, loads and merges produce _740_141Row instances, which the
    ''' casts in the indexer, FindByKey and the row constructor rely on.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
      Return New _740_141Row(builder)
    End Function
    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_740_141Row)
    End Function

#End Region

#Region " Primary Key "
    ''' <summary>
    ''' Values must follow the constraint's column order. The result is Nothing when no row matches;
    ''' for example, Sys_Identity 3 with the four matching strings returns the third row
    ''' auto-numbered in a fresh table.
    ''' </summary>
    Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_141Row
      Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_141Row)
    End Function
#End Region

  End Class 'End of DataTable '
  '---------------------------------------------------------------------
  '
  'DataRowBase : DataRow
  '
  '---------------------------------------------------------------------
  <System.Diagnostics.DebuggerStepThrough()> Public Class _740_141Row
    Inherits DataRowBase

    ''' <summary>
    ''' The owning table, cached once so that every property can reach its column objects.
    ''' </summary>
    Private dt740_141 As _740_141DataTable

    ''' <summary>
    ''' The builder has already attached the row to its table, and this row is only created by
    ''' _740_141DataTable, so the cast succeeds.
    ''' </summary>
    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)

      dt740_141 = CType(Me.Table, _740_141DataTable)

    End Sub

#Region " DataColumn Properties "
    ''' <summary>
    ''' Each property passes the current cell value and the column name to a DataRowBase helper.
    ''' Getters use the helper that matches the column type; all setters share SetField.
    ''' </summary>
    Public Property FLAG() As System.String
      Get
        Return MyBase.GetFieldString(MyBase.Item(dt740_141.FLAGColumn), dt740_141.FLAGColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        MyBase.SetField(MyBase.Item(dt740_141.FLAGColumn), Value, dt740_141.FLAGColumn.ColumnName)
      End Set
    End Property

    Public Property DatVar() As System.String
      Get
        Return MyBase.GetFieldString(MyBase.Item(dt740_141.DatVarColumn), dt740_141.DatVarColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        MyBase.SetField(MyBase.Item(dt740_141.DatVarColumn), Value, dt740_141.DatVarColumn.ColumnName)
      End Set
    End Property

    Public Property OraVar() As System.String
      Get
        Return MyBase.GetFieldString(MyBase.Item(dt740_141.OraVarColumn), dt740_141.OraVarColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        MyBase.SetField(MyBase.Item(dt740_141.OraVarColumn), Value, dt740_141.OraVarColumn.ColumnName)
      End Set
    End Property

    Public Property FlagEdit() As System.String
      Get
        Return MyBase.GetFieldString(MyBase.Item(dt740_141.FlagEditColumn), dt740_141.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        MyBase.SetField(MyBase.Item(dt740_141.FlagEditColumn), Value, dt740_141.FlagEditColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreDic() As System.String
      Get
        Return MyBase.GetFieldString(MyBase.Item(dt740_141.ChiavePadreDicColumn), dt740_141.ChiavePadreDicColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        MyBase.SetField(MyBase.Item(dt740_141.ChiavePadreDicColumn), Value, dt740_141.ChiavePadreDicColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreCustom() As System.String
      Get
        Return MyBase.GetFieldString(MyBase.Item(dt740_141.ChiavePadreCustomColumn), dt740_141.ChiavePadreCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        MyBase.SetField(MyBase.Item(dt740_141.ChiavePadreCustomColumn), Value, dt740_141.ChiavePadreCustomColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveCustom() As System.String
      Get
        Return MyBase.GetFieldString(MyBase.Item(dt740_141.ChiaveCustomColumn), dt740_141.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        MyBase.SetField(MyBase.Item(dt740_141.ChiaveCustomColumn), Value, dt740_141.ChiaveCustomColumn.ColumnName)
      End Set
    End Property

    Public Property CR31Codice() As Int16
      Get
        Return MyBase.GetFieldShort(MyBase.Item(dt740_141.CR31CodiceColumn), dt740_141.CR31CodiceColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        ' Wrapping both sides in pipes makes the match exact. For example, 1 becomes |1|, which is
        ' not in the list, so it is rejected; 11 becomes |11|, which is found. A rejected value
        ' shows a message box and leaves the field unchanged without raising an exception.
        If Not "|0|2|3|4|9|10|11|12|13|14|15|16|17|18|21|".Contains("|" & Value.ToString & "|") Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CR31Codice della tabella 740_141", Value.ToString))
        Else
          MyBase.SetField(MyBase.Item(dt740_141.CR31CodiceColumn), Value, dt740_141.CR31CodiceColumn.ColumnName)
        End If
      End Set
    End Property

    Public Property CR31Importo() As Int64
      Get
        Return MyBase.GetFieldLong(MyBase.Item(dt740_141.CR31ImportoColumn), dt740_141.CR31ImportoColumn.ColumnName)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(MyBase.Item(dt740_141.CR31ImportoColumn), Value, dt740_141.CR31ImportoColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Read-only overload that passes bolNegative on to GetFieldLong; every Int64 column below
    ''' repeats this pattern.
    ''' </summary>
    Public ReadOnly Property CR31Importo(ByVal bolNegative As Boolean) As Int64
      Get
        Return MyBase.GetFieldLong(MyBase.Item(dt740_141.CR31ImportoColumn), dt740_141.CR31ImportoColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property CR31Residuo() As Int64
      Get
        Return MyBase.GetFieldLong(MyBase.Item(dt740_141.CR31ResiduoColumn), dt740_141.CR31ResiduoColumn.ColumnName)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(MyBase.Item(dt740_141.CR31ResiduoColumn), Value, dt740_141.CR31ResiduoColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property CR31Residuo(ByVal bolNegative As Boolean) As Int64
      Get
        Return MyBase.GetFieldLong(MyBase.Item(dt740_141.CR31ResiduoColumn), dt740_141.CR31ResiduoColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property CR31Rata() As Int64
      Get
        Return MyBase.GetFieldLong(MyBase.Item(dt740_141.CR31RataColumn), dt740_141.CR31RataColumn.ColumnName)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(MyBase.Item(dt740_141.CR31RataColumn), Value, dt740_141.CR31RataColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property CR31Rata(ByVal bolNegative As Boolean) As Int64
      Get
        Return MyBase.GetFieldLong(MyBase.Item(dt740_141.CR31RataColumn), dt740_141.CR31RataColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property CR31RataPrec() As Int64
      Get
        Return MyBase.GetFieldLong(MyBase.Item(dt740_141.CR31RataPrecColumn), dt740_141.CR31RataPrecColumn.ColumnName)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(MyBase.Item(dt740_141.CR31RataPrecColumn), Value, dt740_141.CR31RataPrecColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property CR31RataPrec(ByVal bolNegative As Boolean) As Int64
      Get
        Return MyBase.GetFieldLong(MyBase.Item(dt740_141.CR31RataPrecColumn), dt740_141.CR31RataPrecColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property CR31DiCui() As Int64
      Get
        Return MyBase.GetFieldLong(MyBase.Item(dt740_141.CR31DiCuiColumn), dt740_141.CR31DiCuiColumn.ColumnName)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(MyBase.Item(dt740_141.CR31DiCuiColumn), Value, dt740_141.CR31DiCuiColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property CR31DiCui(ByVal bolNegative As Boolean) As Int64
      Get
        Return MyBase.GetFieldLong(MyBase.Item(dt740_141.CR31DiCuiColumn), dt740_141.CR31DiCuiColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property CR31Quota() As Int64
      Get
        Return MyBase.GetFieldLong(MyBase.Item(dt740_141.CR31QuotaColumn), dt740_141.CR31QuotaColumn.ColumnName)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(MyBase.Item(dt740_141.CR31QuotaColumn), Value, dt740_141.CR31QuotaColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property CR31Quota(ByVal bolNegative As Boolean) As Int64
      Get
        Return MyBase.GetFieldLong(MyBase.Item(dt740_141.CR31QuotaColumn), dt740_141.CR31QuotaColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property ProvenienzaSCSP() As Int16
      Get
        Return MyBase.GetFieldShort(MyBase.Item(dt740_141.ProvenienzaSCSPColumn), dt740_141.ProvenienzaSCSPColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        ' This list has no outer pipes, so the number's text is searched as a substring. 0, 1 and
        ' 2 are found, while 12 is not, since the text holds 1|2. A rejected value is handled the
        ' same way as for CR31Codice.
        If Not "0|1|2".Contains(Value.ToString) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna ProvenienzaSCSP della tabella 740_141", Value.ToString))
        Else
          MyBase.SetField(MyBase.Item(dt740_141.ProvenienzaSCSPColumn), Value, dt740_141.ProvenienzaSCSPColumn.ColumnName)
        End If
      End Set
    End Property

    ''' <summary>
    ''' Unlike the two checked properties, this setter has no list check; only the column's
    ''' MaxLength of 11 limits the value.
    ''' </summary>
    Public Property ParIvaSCSP() As System.String
      Get
        Return MyBase.GetFieldString(MyBase.Item(dt740_141.ParIvaSCSPColumn), dt740_141.ParIvaSCSPColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        MyBase.SetField(MyBase.Item(dt740_141.ParIvaSCSPColumn), Value, dt740_141.ParIvaSCSPColumn.ColumnName)
      End Set
    End Property

    Public Property StatoSCSP() As System.String
      Get
        Return MyBase.GetFieldString(MyBase.Item(dt740_141.StatoSCSPColumn), dt740_141.StatoSCSPColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        MyBase.SetField(MyBase.Item(dt740_141.StatoSCSPColumn), Value, dt740_141.StatoSCSPColumn.ColumnName)
      End Set
    End Property

    Public Property CR31QuotaCod1415() As Int64
      Get
        Return MyBase.GetFieldLong(MyBase.Item(dt740_141.CR31QuotaCod1415Column), dt740_141.CR31QuotaCod1415Column.ColumnName)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(MyBase.Item(dt740_141.CR31QuotaCod1415Column), Value, dt740_141.CR31QuotaCod1415Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property CR31QuotaCod1415(ByVal bolNegative As Boolean) As Int64
      Get
        Return MyBase.GetFieldLong(MyBase.Item(dt740_141.CR31QuotaCod1415Column), dt740_141.CR31QuotaCod1415Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Sys_NumArc() As System.String
      Get
        Return MyBase.GetFieldString(MyBase.Item(dt740_141.Sys_NumArcColumn), dt740_141.Sys_NumArcColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        MyBase.SetField(MyBase.Item(dt740_141.Sys_NumArcColumn), Value, dt740_141.Sys_NumArcColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Setting this replaces the auto-increment value. Because the column is part of the key, the
    ''' new value must keep the five-column key unique.
    ''' </summary>
    Public Property Sys_Identity() As Int32
      Get
        Return MyBase.GetFieldInt(MyBase.Item(dt740_141.Sys_IdentityColumn), dt740_141.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal Value As Int32)
        MyBase.SetField(MyBase.Item(dt740_141.Sys_IdentityColumn), Value, dt740_141.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_NumDic() As Int32
      Get
        Return MyBase.GetFieldInt(MyBase.Item(dt740_141.Sys_NumDicColumn), dt740_141.Sys_NumDicColumn.ColumnName)
      End Get
      Set(ByVal Value As Int32)
        MyBase.SetField(MyBase.Item(dt740_141.Sys_NumDicColumn), Value, dt740_141.Sys_NumDicColumn.ColumnName)
      End Set
    End Property

#End Region

#Region " TableRelation "

#End Region

  End Class 'End of Row '
End Class 'End of DataSet '
