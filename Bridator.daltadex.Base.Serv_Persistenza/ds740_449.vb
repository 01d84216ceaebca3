' Holds the records of table "740_449" as a typed DataSet with one typed table and one typed row
' class. The parameterless constructor builds the schema in code, while the serialization
' constructor rebuilds it from an "XmlSchema" entry, merges it in, and then reads the serialized
' data. Every path that gets its columns from somewhere other than InitClass (deserialization,
' Clone) must call InitVars afterwards, because the dataset, its table and each row read their
' cached typed references. Rows come only from the table's builder override, so every row in the
' collection is a _740_449Row whose properties read and write values by the table's cached
' columns.
Option Strict Off
Option Explicit On

Imports System.Data
Imports System.Runtime.Serialization


''' <summary>
''' Serializable lets the dataset go through the serialization constructor below, and
''' DebuggerStepThrough makes the debugger step over all of its members.
''' </summary>
<Serializable(), _
   System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_449
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region " Data Table "

  ''' <summary>
  ''' Typed reference to the single table. It is set by InitClass or InitVars and stays Nothing if
  ''' neither finds or creates the table.
  ''' </summary>
  Private dt740_449 As _740_449DataTable
  Public Overloads ReadOnly Property _740_449() As _740_449DataTable
    Get
      Return dt740_449
    End Get
  End Property

#End Region


  ''' <summary>
  ''' Builds the schema entirely in code, with no XML involved.
  ''' </summary>
  Public Sub New()
    InitClass()
  End Sub

  ''' <summary>
  ''' Deserialization path: the schema comes first and the rows afterwards, so the rows land in a
  ''' table that already has its columns and unique key.
  ''' </summary>
  Protected Sub New(info As SerializationInfo, context As StreamingContext)
    Dim xsdSerializedDataSet As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
    If xsdSerializedDataSet IsNot Nothing Then
      Dim xsdDs As New DataSet
      xsdDs.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(xsdSerializedDataSet)))

      ' The typed table built here copies only the name of the schema table; its columns are added
      ' by the Merge below. If the schema has no such table, none is added here.
      If xsdDs.Tables("740_449") IsNot Nothing Then
        Me.Tables.Add(New _740_449DataTable(xsdDs.Tables("740_449")))
      End If

      ' Name and constraint checking are copied from the serialized schema before the merge, so
      ' the merge runs under the same EnforceConstraints setting.
      DataSetName = xsdDs.DataSetName
      EnforceConstraints = xsdDs.EnforceConstraints
      ' MissingSchemaAction.Add lets the merge add the schema's columns and constraints to the
      ' nearly empty typed table. preserveChanges False means the incoming schema wins on
      ' conflicts.
      Merge(xsdDs, False, MissingSchemaAction.Add)
      ' Rebinds the cached table and column fields to the merged objects; without this the typed
      ' accessors would return Nothing.
      InitVars()
    Else
      ' No schema in the stream, so the default schema is built exactly as in the parameterless
      ' constructor.
      InitClass()
    End If
    ' Runs in both branches and reads the serialized row data into the tables that now exist.
    GetSerializationData(info, context)
  End Sub
  ''' <summary>
  ''' Looks the table up by name. If it is missing, the field becomes Nothing and the table's own
  ''' rebinding is skipped. If a table of another type holds that name, the CType raises an
  ''' InvalidCastException.
  ''' </summary>
  Friend Sub InitVars()
    '--- tabella 740_449
    dt740_449 = CType(MyBase.Tables("740_449"), _740_449DataTable)
    If Not dt740_449 Is Nothing Then
      dt740_449.InitVars()
    End If

  End Sub
  ''' <summary>
  ''' EnforceConstraints True makes the table's unique key and non-null columns checked as rows are
  ''' added or changed.
  ''' </summary>
  Private Sub InitClass()
    DataSetName = "ds740_449"
    EnforceConstraints = True
    '--- tabella 740_449
    dt740_449 = New _740_449DataTable()
    MyBase.Tables.Add(dt740_449)

  End Sub

  ''' <summary>
  ''' Returning False keeps the Tables collection out of the DataSet's own persistence, because the
  ''' tables are always recreated by InitClass or from the XmlSchema entry.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' The same applies to relations; this dataset defines none.
  ''' </summary>
  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Linear scan that returns the first table whose runtime type is exactly objtype. Subclasses do
  ''' not match, and Nothing gives no match. For example, GetType(_740_449DataTable) returns the
  ''' single table, and any other type returns Nothing. A match on a table that does not derive from
  ''' DataTableBase fails in the cast.
  ''' </summary>
  Public Function GetTabellaByType(objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
    Dim dt As DataTable
    For Each dt In Me.Tables
      If dt.GetType.Equals(objtype) Then
        Return CType(dt, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
      End If
    Next
    Return Nothing
  End Function
  ''' <summary>
  ''' The base Clone copies the schema without rows. InitVars then points the clone's typed field at
  ''' the clone's own table instead of leaving it unset.
  ''' </summary>
  Public Overrides Function Clone() As DataSet
    Dim cln As ds740_449 = CType(MyBase.Clone, ds740_449)
    cln.InitVars()
    Return cln
  End Function

#Region " Strongly TypeChecked DataTable "
  ''' <summary>
  ''' Typed table. It caches each DataColumn in a field so the row properties reach columns by
  ''' reference rather than by name, and it enumerates as its Rows collection.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _740_449DataTable
    Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
    Implements System.Collections.IEnumerable

    ''' <summary>
    ''' Cached column references, all of the same kind. InitClass sets them when it creates the
    ''' columns, and InitVars sets them when the columns come from a merge or clone. They are
    ''' Nothing until one of the two has run.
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

    Private dcRigo As DataColumn

    Private dcDataEstr As DataColumn

    Private dcSerie As DataColumn

    Private dcNumEstr As DataColumn

    Private dcSottNum As DataColumn

    Private dcCodComUffReg As DataColumn

    Private dcSubCod As DataColumn

    Private dcComUffReg As DataColumn

    Private dcCodIdContr As DataColumn

    Private dcNo30GG As DataColumn

    Private dcAnnoPresEstr As DataColumn

    Private dcSys_NumArc As DataColumn

    Private dcSys_Identity As DataColumn

    Private dcSys_NumDic As DataColumn

    ''' <summary>
    ''' Builds every column and the unique key, then assigns the fixed settings held by the base
    ''' class. The other constructor assigns the same values, so the two must be changed together.
    ''' </summary>
    Friend Sub New()
      MyBase.New("740_449")
      InitClass()
      NomeDatabase = "BNSTUDIO-2025"
      YearForDbUnico = "2025"
      Schema = ""
      OrdineAggiornamento = 0
      ProgramNs = "daltadex"
    End Sub

    ''' <summary>
    ''' Used during deserialization. It keeps only the source table's name and creates no columns,
    ''' so InitVars must run after the merge has added them.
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
    ''' Rebinds each field by column name. A name missing from Columns yields Nothing, and the
    ''' matching typed accessor and row property then have no column to use.
    ''' </summary>
    Friend Sub InitVars()
      '--- inizializzazione colonne
      dcFLAG = Columns("FLAG")

      dcDatVar = Columns("DatVar")

      dcOraVar = Columns("OraVar")

      dcFlagEdit = Columns("FlagEdit")

      dcChiavePadreDic = Columns("ChiavePadreDic")

      dcChiavePadreCustom = Columns("ChiavePadreCustom")

      dcChiavePadreMov = Columns("ChiavePadreMov")

      dcChiaveCustom = Columns("ChiaveCustom")

      dcChiaveMov = Columns("ChiaveMov")

      dcRigo = Columns("Rigo")

      dcDataEstr = Columns("DataEstr")

      dcSerie = Columns("Serie")

      dcNumEstr = Columns("NumEstr")

      dcSottNum = Columns("SottNum")

      dcCodComUffReg = Columns("CodComUffReg")

      dcSubCod = Columns("SubCod")

      dcComUffReg = Columns("ComUffReg")

      dcCodIdContr = Columns("CodIdContr")

      dcNo30GG = Columns("No30GG")

      dcAnnoPresEstr = Columns("AnnoPresEstr")

      dcSys_NumArc = Columns("Sys_NumArc")

      dcSys_Identity = Columns("Sys_Identity")

      dcSys_NumDic = Columns("Sys_NumDic")

    End Sub
    ''' <summary>
    ''' Creates the columns in a fixed order. A MaxLength on a string column is enforced on
    ''' assignment, so for example writing "AB" into FLAG (length 1) raises an ArgumentException.
    ''' </summary>
    Private Sub InitClass()
      '--- creazione colonne 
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

      dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiavePadreDic.MaxLength = 4
      ' The "PK" entry is only metadata on the column for code that reads ExtendedProperties. The
      ' actual key is the unique constraint at the end of this method.
      dcChiavePadreDic.ExtendedProperties.Add("PK", True)

      Columns.Add(dcChiavePadreDic)

      dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiavePadreCustom.MaxLength = 3
      dcChiavePadreCustom.ExtendedProperties.Add("PK", True)

      Columns.Add(dcChiavePadreCustom)

      dcChiavePadreMov = New DataColumn("ChiavePadreMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiavePadreMov.MaxLength = 4
      dcChiavePadreMov.ExtendedProperties.Add("PK", True)

      Columns.Add(dcChiavePadreMov)

      dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiaveCustom.MaxLength = 3
      dcChiaveCustom.ExtendedProperties.Add("PK", True)

      Columns.Add(dcChiaveCustom)

      dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiaveMov.MaxLength = 4
      dcChiaveMov.ExtendedProperties.Add("PK", True)

      Columns.Add(dcChiaveMov)

      ' Rigo is Int16, so it accepts only -32768 through 32767, and it has no length limit.
      dcRigo = New DataColumn("Rigo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)

      Columns.Add(dcRigo)

      dcDataEstr = New DataColumn("DataEstr", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcDataEstr.MaxLength = 8

      Columns.Add(dcDataEstr)

      dcSerie = New DataColumn("Serie", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcSerie.MaxLength = 2

      Columns.Add(dcSerie)

      dcNumEstr = New DataColumn("NumEstr", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcNumEstr.MaxLength = 9

      Columns.Add(dcNumEstr)

      dcSottNum = New DataColumn("SottNum", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcSottNum.MaxLength = 3

      Columns.Add(dcSottNum)

      dcCodComUffReg = New DataColumn("CodComUffReg", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCodComUffReg.MaxLength = 3

      Columns.Add(dcCodComUffReg)

      dcSubCod = New DataColumn("SubCod", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcSubCod.MaxLength = 1

      Columns.Add(dcSubCod)

      dcComUffReg = New DataColumn("ComUffReg", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcComUffReg.MaxLength = 28

      Columns.Add(dcComUffReg)

      dcCodIdContr = New DataColumn("CodIdContr", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCodIdContr.MaxLength = 17

      Columns.Add(dcCodIdContr)

      dcNo30GG = New DataColumn("No30GG", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcNo30GG.MaxLength = 1

      Columns.Add(dcNo30GG)

      dcAnnoPresEstr = New DataColumn("AnnoPresEstr", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcAnnoPresEstr.MaxLength = 4

      Columns.Add(dcAnnoPresEstr)

      dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcSys_NumArc.MaxLength = 3

      Columns.Add(dcSys_NumArc)

      ' Sys_Identity is filled by the table itself: with seed 1 and step 1, the first three new
      ' rows get 1, 2 and 3. Assigning a value through the row property overrides this.
      dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      dcSys_Identity.AllowDBNull = False
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1

      Columns.Add(dcSys_Identity)

      ' Sys_NumDic has no default and rejects DBNull, so a row added without a value here fails
      ' with a NoNullAllowedException.
      dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      dcSys_NumDic.AllowDBNull = False

      Columns.Add(dcSys_NumDic)

      ' The final True makes these six columns the table's primary key, which also makes them
      ' non-null and enables Rows.Find. Sys_NumArc belongs to the key even though it has no "PK"
      ' mark. Adding a row that repeats all six values raises a ConstraintException, and string
      ' comparison follows the table's CaseSensitive setting.
      Constraints.Add(New UniqueConstraint("Uqc740_449", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiavePadreMov, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))

    End Sub

    ''' <summary>
    ''' Each column accessor returns the cached field unchanged, so it is Nothing until InitClass or
    ''' InitVars has run.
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

    Public ReadOnly Property RigoColumn() As DataColumn
      Get
        Return dcRigo
      End Get
    End Property

    Public ReadOnly Property DataEstrColumn() As DataColumn
      Get
        Return dcDataEstr
      End Get
    End Property

    Public ReadOnly Property SerieColumn() As DataColumn
      Get
        Return dcSerie
      End Get
    End Property

    Public ReadOnly Property NumEstrColumn() As DataColumn
      Get
        Return dcNumEstr
      End Get
    End Property

    Public ReadOnly Property SottNumColumn() As DataColumn
      Get
        Return dcSottNum
      End Get
    End Property

    Public ReadOnly Property CodComUffRegColumn() As DataColumn
      Get
        Return dcCodComUffReg
      End Get
    End Property

    Public ReadOnly Property SubCodColumn() As DataColumn
      Get
        Return dcSubCod
      End Get
    End Property

    Public ReadOnly Property ComUffRegColumn() As DataColumn
      Get
        Return dcComUffReg
      End Get
    End Property

    Public ReadOnly Property CodIdContrColumn() As DataColumn
      Get
        Return dcCodIdContr
      End Get
    End Property

    Public ReadOnly Property No30GGColumn() As DataColumn
      Get
        Return dcNo30GG
      End Get
    End Property

    Public ReadOnly Property AnnoPresEstrColumn() As DataColumn
      Get
        Return dcAnnoPresEstr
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
    ''' Counts every row in Rows, including rows marked Deleted but not yet accepted.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
      Get
        Return Rows.Count
      End Get
    End Property

    ''' <summary>
    ''' Zero-based position in Rows; an index outside 0 to Count-1 raises an
    ''' IndexOutOfRangeException. The cast holds because NewRowFromBuilder builds every row.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal index As Integer) As _740_449Row
      Get
        Return CType(Rows(index), _740_449Row)
      End Get
    End Property

    ''' <summary>
    ''' As with the dataset, the base Clone copies the columns and constraints, and InitVars
    ''' repoints the clone's column fields at its own columns.
    ''' </summary>
    Public Overrides Function Clone() As DataTable
      Dim cln As _740_449DataTable = CType(MyBase.Clone, _740_449DataTable)
      cln.InitVars()
      Return cln
    End Function

    ''' <summary>
    ''' The new row is detached and already has its next Sys_Identity value. It joins the table only
    ''' through Add_740_449Row, where the null and unique checks apply.
    ''' </summary>
    Public Function New_740_449Row() As _740_449Row
      Return CType(Me.NewRow, _740_449Row)
    End Function

    ''' <summary>
    ''' Rows.Remove drops the row from the collection outright instead of marking it Deleted, so no
    ''' row state is left behind for it.
    ''' </summary>
    Public Sub Remove_740_449Row(ByVal row As _740_449Row)
      Rows.Remove(row)
    End Sub

    Public Sub Add_740_449Row(ByVal row As _740_449Row)
      Rows.Add(row)
    End Sub

    ''' <summary>
    ''' Yields the rows as DataRow objects, each of which can be cast to _740_449Row.
    ''' </summary>
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return Rows.GetEnumerator
    End Function

    ''' <summary>
    ''' Every row the table creates, including rows from NewRow, merges and loads, is built here as
    ''' the typed row.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New _740_449Row(builder)
    End Function

    ''' <summary>
    ''' Reports the typed row class as this table's row type to the base DataTable.
    ''' </summary>
    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_740_449Row)
    End Function

    ''' <summary>
    ''' Arguments must follow the key's column order. For example, FindByKey(a, b, c, d, e, n)
    ''' returns the row whose six key columns equal those values, or Nothing if none does.
    ''' </summary>
    Public Function FindByKey(ChiavePadreDic As String, ChiavePadreCustom As String, ChiavePadreMov As String, ChiaveCustom As String, ChiaveMov As String, Sys_NumArc As String) As _740_449Row
      Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_449Row)
    End Function


  End Class

  ''' <summary>
  ''' Typed row. Each property reaches its value through the owning table's cached column and passes
  ''' the column name to the base helpers.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _740_449Row
    Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

    ''' <summary>
    ''' The owning table, captured when the row is built, so the property accessors never have to
    ''' look the table up again.
    ''' </summary>
    Private dt740_449 As _740_449DataTable

    ''' <summary>
    ''' Table is already set by the builder, and its cast always succeeds because only
    ''' _740_449DataTable creates these rows.
    ''' </summary>
    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      dt740_449 = CType(Table, _740_449DataTable)
    End Sub

    ''' <summary>
    ''' Reads go through GetFieldString with the current value and column name. Writes hand the
    ''' current value, the new value and the name to SetField, so any null or conversion handling
    ''' lives in the base class.
    ''' </summary>
    Public Property FLAG() As String
      Get
        Return GetFieldString(Me(dt740_449.FLAGColumn), dt740_449.FLAGColumn.ColumnName)
      End Get
      Set(Value As String)
        SetField(Me(dt740_449.FLAGColumn), value, dt740_449.FLAGColumn.ColumnName)
      End Set
    End Property

    Public Property DatVar() As String
      Get
        Return GetFieldString(Me(dt740_449.DatVarColumn), dt740_449.DatVarColumn.ColumnName)
      End Get
      Set(Value As String)
        SetField(Me(dt740_449.DatVarColumn), value, dt740_449.DatVarColumn.ColumnName)
      End Set
    End Property

    Public Property OraVar() As String
      Get
        Return GetFieldString(Me(dt740_449.OraVarColumn), dt740_449.OraVarColumn.ColumnName)
      End Get
      Set(Value As String)
        SetField(Me(dt740_449.OraVarColumn), value, dt740_449.OraVarColumn.ColumnName)
      End Set
    End Property

    Public Property FlagEdit() As String
      Get
        Return GetFieldString(Me(dt740_449.FlagEditColumn), dt740_449.FlagEditColumn.ColumnName)
      End Get
      Set(Value As String)
        SetField(Me(dt740_449.FlagEditColumn), value, dt740_449.FlagEditColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreDic() As String
      Get
        Return GetFieldString(Me(dt740_449.ChiavePadreDicColumn), dt740_449.ChiavePadreDicColumn.ColumnName)
      End Get
      Set(Value As String)
        SetField(Me(dt740_449.ChiavePadreDicColumn), value, dt740_449.ChiavePadreDicColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreCustom() As String
      Get
        Return GetFieldString(Me(dt740_449.ChiavePadreCustomColumn), dt740_449.ChiavePadreCustomColumn.ColumnName)
      End Get
      Set(Value As String)
        SetField(Me(dt740_449.ChiavePadreCustomColumn), value, dt740_449.ChiavePadreCustomColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreMov() As String
      Get
        Return GetFieldString(Me(dt740_449.ChiavePadreMovColumn), dt740_449.ChiavePadreMovColumn.ColumnName)
      End Get
      Set(Value As String)
        SetField(Me(dt740_449.ChiavePadreMovColumn), value, dt740_449.ChiavePadreMovColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveCustom() As String
      Get
        Return GetFieldString(Me(dt740_449.ChiaveCustomColumn), dt740_449.ChiaveCustomColumn.ColumnName)
      End Get
      Set(Value As String)
        SetField(Me(dt740_449.ChiaveCustomColumn), value, dt740_449.ChiaveCustomColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveMov() As String
      Get
        Return GetFieldString(Me(dt740_449.ChiaveMovColumn), dt740_449.ChiaveMovColumn.ColumnName)
      End Get
      Set(Value As String)
        SetField(Me(dt740_449.ChiaveMovColumn), value, dt740_449.ChiaveMovColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Short-typed counterpart of the string properties, using GetFieldShort to match the Int16
    ''' column.
    ''' </summary>
    Public Property Rigo() As Short
      Get
        Return GetFieldShort(Me(dt740_449.RigoColumn), dt740_449.RigoColumn.ColumnName)
      End Get
      Set(Value As Short)
        SetField(Me(dt740_449.RigoColumn), value, dt740_449.RigoColumn.ColumnName)
      End Set
    End Property

    Public Property DataEstr() As String
      Get
        Return GetFieldString(Me(dt740_449.DataEstrColumn), dt740_449.DataEstrColumn.ColumnName)
      End Get
      Set(Value As String)
        SetField(Me(dt740_449.DataEstrColumn), value, dt740_449.DataEstrColumn.ColumnName)
      End Set
    End Property

    Public Property Serie() As String
      Get
        Return GetFieldString(Me(dt740_449.SerieColumn), dt740_449.SerieColumn.ColumnName)
      End Get
      Set(Value As String)
        SetField(Me(dt740_449.SerieColumn), value, dt740_449.SerieColumn.ColumnName)
      End Set
    End Property

    Public Property NumEstr() As String
      Get
        Return GetFieldString(Me(dt740_449.NumEstrColumn), dt740_449.NumEstrColumn.ColumnName)
      End Get
      Set(Value As String)
        SetField(Me(dt740_449.NumEstrColumn), value, dt740_449.NumEstrColumn.ColumnName)
      End Set
    End Property

    Public Property SottNum() As String
      Get
        Return GetFieldString(Me(dt740_449.SottNumColumn), dt740_449.SottNumColumn.ColumnName)
      End Get
      Set(Value As String)
        SetField(Me(dt740_449.SottNumColumn), value, dt740_449.SottNumColumn.ColumnName)
      End Set
    End Property

    Public Property CodComUffReg() As String
      Get
        Return GetFieldString(Me(dt740_449.CodComUffRegColumn), dt740_449.CodComUffRegColumn.ColumnName)
      End Get
      Set(Value As String)
        SetField(Me(dt740_449.CodComUffRegColumn), value, dt740_449.CodComUffRegColumn.ColumnName)
      End Set
    End Property

    Public Property SubCod() As String
      Get
        Return GetFieldString(Me(dt740_449.SubCodColumn), dt740_449.SubCodColumn.ColumnName)
      End Get
      Set(Value As String)
        SetField(Me(dt740_449.SubCodColumn), value, dt740_449.SubCodColumn.ColumnName)
      End Set
    End Property

    Public Property ComUffReg() As String
      Get
        Return GetFieldString(Me(dt740_449.ComUffRegColumn), dt740_449.ComUffRegColumn.ColumnName)
      End Get
      Set(Value As String)
        SetField(Me(dt740_449.ComUffRegColumn), value, dt740_449.ComUffRegColumn.ColumnName)
      End Set
    End Property

    Public Property CodIdContr() As String
      Get
        Return GetFieldString(Me(dt740_449.CodIdContrColumn), dt740_449.CodIdContrColumn.ColumnName)
      End Get
      Set(Value As String)
        SetField(Me(dt740_449.CodIdContrColumn), value, dt740_449.CodIdContrColumn.ColumnName)
      End Set
    End Property

    Public Property No30GG() As String
      Get
        Return GetFieldString(Me(dt740_449.No30GGColumn), dt740_449.No30GGColumn.ColumnName)
      End Get
      Set(Value As String)
        SetField(Me(dt740_449.No30GGColumn), value, dt740_449.No30GGColumn.ColumnName)
      End Set
    End Property

    Public Property AnnoPresEstr() As String
      Get
        Return GetFieldString(Me(dt740_449.AnnoPresEstrColumn), dt740_449.AnnoPresEstrColumn.ColumnName)
      End Get
      Set(Value As String)
        SetField(Me(dt740_449.AnnoPresEstrColumn), value, dt740_449.AnnoPresEstrColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_NumArc() As String
      Get
        Return GetFieldString(Me(dt740_449.Sys_NumArcColumn), dt740_449.Sys_NumArcColumn.ColumnName)
      End Get
      Set(Value As String)
        SetField(Me(dt740_449.Sys_NumArcColumn), value, dt740_449.Sys_NumArcColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Int32 accessor for the auto-numbered column; the setter replaces the number the table
    ''' assigned.
    ''' </summary>
    Public Property Sys_Identity() As Integer
      Get
        Return GetFieldInt(Me(dt740_449.Sys_IdentityColumn), dt740_449.Sys_IdentityColumn.ColumnName)
      End Get
      Set(Value As Integer)
        SetField(Me(dt740_449.Sys_IdentityColumn), value, dt740_449.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Int32 accessor for the non-null column that must be filled before the row is added.
    ''' </summary>
    Public Property Sys_NumDic() As Integer
      Get
        Return GetFieldInt(Me(dt740_449.Sys_NumDicColumn), dt740_449.Sys_NumDicColumn.ColumnName)
      End Get
      Set(Value As Integer)
        SetField(Me(dt740_449.Sys_NumDicColumn), value, dt740_449.Sys_NumDicColumn.ColumnName)
      End Set
    End Property

  End Class

#End Region



End Class
