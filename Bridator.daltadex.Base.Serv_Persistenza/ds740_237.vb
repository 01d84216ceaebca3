' Defines a typed ADO.NET DataSet that holds one table, "740_237", along with its typed table and
' row classes. The outer class builds or restores the table and keeps a field pointing at it. The
' nested table class creates seventeen columns and a five-column primary key, and caches each
' DataColumn in a field. The row class reads and writes cells through those cached columns using
' the base row helpers. The cached fields must be bound by InitClass or InitVars before any row
' property is used, and InitVars is re-run after cloning and after schema-based deserialization.
' Rows are created with New_740_237Row, filled in, then attached with Add_740_237Row, where the
' key constraint is checked.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Xml
Imports System.Runtime.Serialization

''' <summary>
''' Serializable routes binary serialization through the (info, context) constructor below;
''' DebuggerStepThrough makes the debugger step over this code.
''' </summary>
<Serializable(), _
 DebuggerStepThrough()> _
Public Class ds740_237
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the single typed table, set by InitClass or InitVars and returned by the
    ''' _740_237 property; it stays Nothing if a deserialized schema had no "740_237" table.
    ''' </summary>
    Private dt740_237 As _740_237DataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. When the info carries an "XmlSchema" string, the schema is
    ''' parsed into a scratch DataSet and a typed table shell is added if the schema has "740_237".
    ''' Merge with MissingSchemaAction.Add then brings the schema's columns and any other tables
    ''' into this instance, and InitVars binds the cached fields by name. Without a schema,
    ''' InitClass builds the table from scratch.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' A missing "XmlSchema" entry makes GetValue throw rather than return Nothing, so the Else
        ' branch runs only when the stored value itself is Nothing.
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If Not (strSchema Is Nothing) Then
            Dim ds As New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The DataTable overload of the typed table constructor copies only the table name,
            ' not the columns; the columns arrive through the Merge below.
            If Not (ds.Tables("740_237") Is Nothing) Then Me.Tables.Add(New _740_237DataTable(ds.Tables("740_237")))
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge matches tables by name, so because the typed shell was added first, the
            ' schema's "740_237" columns land in that typed instance instead of in a plain
            ' DataTable copied from the scratch set.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must follow the Merge, because before it the typed table has no columns and every
            ' cached column field would come out Nothing.
            InitVars()
        Else
            InitClass()
        End If
        ' Runs in both branches and last, once the tables and their cached fields exist.
        MyBase.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Re-binds the dataset field to the table named "740_237", then lets that table re-bind its
    ''' column fields. If no such table exists, the field stays Nothing and the table step is
    ''' skipped.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt740_237 = CType(MyBase.Tables("740_237"), _740_237DataTable)
        If (Not dt740_237 Is Nothing) Then dt740_237.InitVars()
    End Sub

    ''' <summary>
    ''' With EnforceConstraints True, the table's primary key is checked whenever a row is added or
    ''' its key columns change. The typed table's own InitClass builds the columns and key during
    ''' construction.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds740_237"
        Me.EnforceConstraints = True

        dt740_237 = New _740_237DataTable()
        Me.Tables.Add(dt740_237)
    End Sub

    ''' <summary>
    ''' Tells the DataSet serialization machinery that the Tables collection need not be persisted
    ''' as a property, because InitClass or the schema constructor rebuilds it.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same reasoning for Relations; InitClass defines none.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Finds a table by exact runtime type, since GetType.Equals does not match subclasses. For
    ''' example, GetType(_740_237DataTable) returns the typed table, while GetType(DataTableBase)
    ''' returns Nothing. A match whose type does not derive from DataTableBase makes the CType raise
    ''' InvalidCastException.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        For Each dt As DataTable In MyBase.Tables
            If dt.GetType.Equals(objtype) Then
                Return CType(dt, DataTableBase)
            End If
        Next
        GetTabellaByType = Nothing
    End Function

    ''' <summary>
    ''' Typed access to the single table; it is Nothing only when deserialization found no "740_237"
    ''' table.
    ''' </summary>
    Public ReadOnly Property _740_237() As _740_237DataTable
        Get
            Return Me.dt740_237
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the structure but not the data, and InitVars then points the clone's
    ''' field at the clone's own "740_237" table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_237 = CType(MyBase.Clone, ds740_237)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Typed table for "740_237". Its column fields are filled either by InitClass for a new table
    ''' or by InitVars for a table whose columns came from elsewhere, and every typed row property
    ''' reads through them.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _740_237DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column references. Each is Nothing until InitClass or InitVars has run; InitVars
        ''' looks each one up by its exact column name.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcCR31Codice As DataColumn
        Private dcCR31Importo As DataColumn
        Private dcCR31Residuo As DataColumn
        Private dcCR31Rata As DataColumn
        Private dcCR31DiCui As DataColumn
        Private dcCR31Quota As DataColumn
        Private dcProvenienzaSCSP As DataColumn
        Private dcParIvaSCSP As DataColumn
        Private dcStatoSCSP As DataColumn
        Private dcCR31RataPrec As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_ProcessId As System.Data.DataColumn
        Private dcSys_UserNumber As System.Data.DataColumn
        ''' <summary>
        ''' Creates the columns first, then sets the base table properties. The DataTable overload
        ''' below sets the same five property values, so both constructors must be kept in step.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_237")
            InitClass()
            MyBase.NomeDatabase = "TELROTRO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub
        ''' <summary>
        ''' Used when the table is rebuilt from a schema. Only the name is taken from the given
        ''' table, and the column fields stay Nothing until the owning dataset calls InitVars after
        ''' merging.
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
        ''' DataColumnCollection returns Nothing for an unknown name, so a renamed or missing column
        ''' leaves its field Nothing, and the matching row property then fails when used.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
            Me.dcCR31Codice = MyBase.Columns("CR31Codice")
            Me.dcCR31Importo = MyBase.Columns("CR31Importo")
            Me.dcCR31Residuo = MyBase.Columns("CR31Residuo")
            Me.dcCR31Rata = MyBase.Columns("CR31Rata")
            Me.dcCR31DiCui = MyBase.Columns("CR31DiCui")
            Me.dcCR31Quota = MyBase.Columns("CR31Quota")
            Me.dcProvenienzaSCSP = MyBase.Columns("ProvenienzaSCSP")
            Me.dcParIvaSCSP = MyBase.Columns("ParIvaSCSP")
            Me.dcStatoSCSP = MyBase.Columns("StatoSCSP")
            Me.dcCR31RataPrec = MyBase.Columns("CR31RataPrec")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
            Me.dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
        End Sub
        ''' <summary>
        ''' Builds all seventeen columns in a fixed order, then the primary key. String columns get
        ''' a MaxLength, so ADO.NET rejects a longer value on assignment; for example, ChiavePadre
        ''' takes at most 4 characters, so "ABCDE" is refused.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The "PK" extended property is set on ChiavePadre, ChiaveCustom and ChiaveMov only,
            ' while the primary key built at the end also includes Sys_ProcessId and
            ' Sys_UserNumber.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadre)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveMov)
            ' CR31Codice and ProvenienzaSCSP are Int16, so they hold -32768 to 32767, while the
            ' other CR31 numeric columns are Int64.
            dcCR31Codice = New DataColumn("CR31Codice", GetType(Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCR31Codice)
            dcCR31Importo = New DataColumn("CR31Importo", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCR31Importo)
            dcCR31Residuo = New DataColumn("CR31Residuo", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCR31Residuo)
            dcCR31Rata = New DataColumn("CR31Rata", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCR31Rata)
            dcCR31DiCui = New DataColumn("CR31DiCui", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCR31DiCui)
            dcCR31Quota = New DataColumn("CR31Quota", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCR31Quota)
            dcProvenienzaSCSP = New DataColumn("ProvenienzaSCSP", GetType(Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcProvenienzaSCSP)
            dcParIvaSCSP = New DataColumn("ParIvaSCSP", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcParIvaSCSP.MaxLength = 11
            MyBase.Columns.Add(dcParIvaSCSP)
            dcStatoSCSP = New DataColumn("StatoSCSP", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcStatoSCSP.MaxLength = 1
            MyBase.Columns.Add(dcStatoSCSP)
            dcCR31RataPrec = New DataColumn("CR31RataPrec", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCR31RataPrec)
            ' Sys_Identity is a non-null counter generated by the table. With seed 1 and step 1,
            ' each new row gets the next value (1, 2, 3 and so on) unless a value is set
            ' explicitly. It is not part of the key.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSys_ProcessId)
            dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSys_UserNumber)
            ' The third argument True makes this five-column unique constraint the table's
            ' PrimaryKey, which also forbids nulls in those columns. Rows therefore need
            ' Sys_ProcessId and Sys_UserNumber set before they are added, and two rows equal in
            ' all five columns raise ConstraintException.
            MyBase.Constraints.Add(New UniqueConstraint("Uqc740_237", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcChiaveMov, dcSys_ProcessId, dcSys_UserNumber}, True))
        End Sub

        ''' <summary>
        ''' The row class uses these accessors to locate cells and read column names, so they return
        ''' Nothing until the fields are bound.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return dcFLAG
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
        Public ReadOnly Property CR31RataPrecColumn() As DataColumn
            Get
                Return dcCR31RataPrec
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
        ''' Counts every entry in Rows, including rows marked Deleted that have not yet been
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Indexes Rows by position, from 0 to Count - 1; an index outside that range raises an
        ''' exception from Rows. The cast holds because NewRowFromBuilder creates only _740_237Row
        ''' instances.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_237Row
            Get
                Return CType(MyBase.Rows(index), _740_237Row)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern as the dataset Clone: the base copies the structure, then InitVars points
        ''' the clone's column fields at its own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_237DataTable = CType(MyBase.Clone, _740_237DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the result is a typed row with this table's
        ''' schema and a fresh Sys_Identity value. It stays detached until it is passed to
        ''' Add_740_237Row.
        ''' </summary>
        Public Function New_740_237Row() As _740_237Row
            Return CType(NewRow(), _740_237Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection rather than marking it Deleted, so no
        ''' Deleted-state row remains in the table.
        ''' </summary>
        Public Sub Remove_740_237Row(ByVal row As _740_237Row)
            MyBase.Rows.Remove(row)
        End Sub
        ''' <summary>
        ''' Attaching is where the key is checked: a duplicate five-column key raises
        ''' ConstraintException, and a null key column raises NoNullAllowedException.
        ''' </summary>
        Public Sub Add_740_237Row(ByVal row As _740_237Row)
            MyBase.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Enumerates Rows as untyped objects, deleted rows included, so callers cast each item to
        ''' _740_237Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' These two overrides make ADO.NET build and report _740_237Row for every row of this
        ''' table, which the casts in Item, New_740_237Row and FindByKey rely on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_237Row(builder)
        End Function
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_237Row)
        End Function
        ''' <summary>
        ''' The array order must match the key columns: ChiavePadre, ChiaveCustom, ChiaveMov,
        ''' Sys_ProcessId, Sys_UserNumber. For example, FindByKey("A1", "B2", "C3", 10, 2) returns
        ''' the row holding exactly those five values, or Nothing when none matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_ProcessId As [Int32], ByVal Sys_UserNumber As [Int32]) As _740_237Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}), _740_237Row)
        End Function
    End Class

    ''' <summary>
    ''' Typed row for "740_237". Every property passes the current cell value and the column name to
    ''' a base row helper.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _740_237Row
        Inherits DataRowBase

        ''' <summary>
        ''' The owning typed table, taken from the builder's table at construction. Every property
        ''' uses it to reach the cached columns, so the table's column fields must be bound first.
        ''' </summary>
        Private dt740_237 As _740_237DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_237 = CType(Me.Table, _740_237DataTable)
        End Sub

        ''' <summary>
        ''' String getters pass the cell value and column name to GetFieldString, and setters pass
        ''' the current cell value, the new value and the column name to SetField.
        ''' </summary>
        Public Property FLAG() As System.String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_237.FLAGColumn), dt740_237.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(MyBase.Item(dt740_237.FLAGColumn), Value, dt740_237.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadre() As System.String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_237.ChiavePadreColumn), dt740_237.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(MyBase.Item(dt740_237.ChiavePadreColumn), Value, dt740_237.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As System.String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_237.ChiaveCustomColumn), dt740_237.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(MyBase.Item(dt740_237.ChiaveCustomColumn), Value, dt740_237.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveMov() As System.String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_237.ChiaveMovColumn), dt740_237.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(MyBase.Item(dt740_237.ChiaveMovColumn), Value, dt740_237.ChiaveMovColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Int16 columns are read through GetFieldShort rather than the Int64 helper.
        ''' </summary>
        Public Property CR31Codice() As System.Int16
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_237.CR31CodiceColumn), dt740_237.CR31CodiceColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                MyBase.SetField(MyBase.Item(dt740_237.CR31CodiceColumn), Value, dt740_237.CR31CodiceColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The parameterless getter calls GetFieldlong with False, while the read-only overload
        ''' below forwards a caller-chosen flag; VB picks between the two by argument count.
        ''' </summary>
        Public Property CR31Importo() As System.Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_237.CR31ImportoColumn), dt740_237.CR31ImportoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(MyBase.Item(dt740_237.CR31ImportoColumn), Value, dt740_237.CR31ImportoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The same read as CR31Importo, but with bolNegative supplied by the caller. It has no
        ''' setter, so writes go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property CR31Importo(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_237.CR31ImportoColumn), dt740_237.CR31ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' CR31Residuo, CR31Rata, CR31DiCui, CR31Quota and CR31RataPrec follow the same pair
        ''' pattern as CR31Importo.
        ''' </summary>
        Public Property CR31Residuo() As System.Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_237.CR31ResiduoColumn), dt740_237.CR31ResiduoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(MyBase.Item(dt740_237.CR31ResiduoColumn), Value, dt740_237.CR31ResiduoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CR31Residuo(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_237.CR31ResiduoColumn), dt740_237.CR31ResiduoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CR31Rata() As System.Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_237.CR31RataColumn), dt740_237.CR31RataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(MyBase.Item(dt740_237.CR31RataColumn), Value, dt740_237.CR31RataColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CR31Rata(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_237.CR31RataColumn), dt740_237.CR31RataColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CR31DiCui() As System.Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_237.CR31DiCuiColumn), dt740_237.CR31DiCuiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(MyBase.Item(dt740_237.CR31DiCuiColumn), Value, dt740_237.CR31DiCuiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CR31DiCui(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_237.CR31DiCuiColumn), dt740_237.CR31DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CR31Quota() As System.Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_237.CR31QuotaColumn), dt740_237.CR31QuotaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(MyBase.Item(dt740_237.CR31QuotaColumn), Value, dt740_237.CR31QuotaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CR31Quota(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_237.CR31QuotaColumn), dt740_237.CR31QuotaColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ProvenienzaSCSP() As System.Int16
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_237.ProvenienzaSCSPColumn), dt740_237.ProvenienzaSCSPColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                MyBase.SetField(MyBase.Item(dt740_237.ProvenienzaSCSPColumn), Value, dt740_237.ProvenienzaSCSPColumn.ColumnName)
            End Set
        End Property
        Public Property ParIvaSCSP() As System.String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_237.ParIvaSCSPColumn), dt740_237.ParIvaSCSPColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(MyBase.Item(dt740_237.ParIvaSCSPColumn), Value, dt740_237.ParIvaSCSPColumn.ColumnName)
            End Set
        End Property
        Public Property StatoSCSP() As System.String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_237.StatoSCSPColumn), dt740_237.StatoSCSPColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(MyBase.Item(dt740_237.StatoSCSPColumn), Value, dt740_237.StatoSCSPColumn.ColumnName)
            End Set
        End Property
        Public Property CR31RataPrec() As System.Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_237.CR31RataPrecColumn), dt740_237.CR31RataPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(MyBase.Item(dt740_237.CR31RataPrecColumn), Value, dt740_237.CR31RataPrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CR31RataPrec(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_237.CR31RataPrecColumn), dt740_237.CR31RataPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Sys_Identity is generated when the row is created, so reading a new row already yields a
        ''' number, and setting it replaces the generated value.
        ''' </summary>
        Public Property Sys_Identity() As System.Int32
            Get
                Return MyBase.GetFieldInt(MyBase.Item(dt740_237.Sys_IdentityColumn), dt740_237.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                MyBase.SetField(MyBase.Item(dt740_237.Sys_IdentityColumn), Value, dt740_237.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Sys_ProcessId and Sys_UserNumber belong to the primary key, so they need non-null values
        ''' before the row is added. A change on an attached row is checked again against the key
        ''' constraint.
        ''' </summary>
        Public Property Sys_ProcessId() As [Int32]
            Get
                Return MyBase.GetFieldInt(MyBase.Item(dt740_237.Sys_ProcessIdColumn), dt740_237.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set(ByVal Value As [Int32])
                MyBase.SetField(MyBase.Item(dt740_237.Sys_ProcessIdColumn), Value, dt740_237.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_UserNumber() As [Int32]
            Get
                Return MyBase.GetFieldInt(MyBase.Item(dt740_237.Sys_UserNumberColumn), dt740_237.Sys_UserNumberColumn.ColumnName)
            End Get
            Set(ByVal Value As [Int32])
                MyBase.SetField(MyBase.Item(dt740_237.Sys_UserNumberColumn), Value, dt740_237.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
