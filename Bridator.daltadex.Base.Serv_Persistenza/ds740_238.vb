' A typed ADO.NET DataSet holding one table named "740_238" with seventeen columns, plus nested
' typed table and row classes for strongly typed access to it. The dataset owns the table and the
' table caches its DataColumn objects in fields. Each row caches its owning table so its
' properties can read and write through those columns using inherited helpers. New instances
' define the schema in code through InitClass. Deserialized instances instead rebuild it from an
' embedded XML schema and a Merge, then call InitVars to rebind the cached fields by name, as
' Clone also does.
Imports System.Runtime.Serialization
Imports System.Xml

Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Serializable plus the protected (SerializationInfo, StreamingContext) constructor below let the
''' dataset round-trip through serialization; DebuggerStepThrough makes the debugger step over its
''' members.
''' </summary>
<Serializable()> _
<System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_238
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the single table, set by InitClass or InitVars; it stays Nothing if a
    ''' deserialized schema had no "740_238" table.
    ''' </summary>
    Private dt740_238 As _740_238DataTable

    ''' <summary>
    ''' Builds an empty dataset whose table, columns and unique key are all defined in code.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. When the "XmlSchema" entry holds a schema, it is read into a
    ''' scratch DataSet, a typed table shell with the same name is added, and Merge copies the
    ''' schema's columns into it before InitVars binds the cached fields. Otherwise the code-defined
    ''' schema from InitClass is used. In both branches the row data is loaded last, once the tables
    ''' exist.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()

        ' GetValue throws if the entry is absent; an entry holding Nothing makes strSchema Nothing
        ' and selects the InitClass branch.
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))

        If strSchema IsNot Nothing Then
            Dim ds As New DataSet()
            ' Only the schema is read from the string, not any data; the scratch DataSet serves
            ' solely as the source for the Merge below.
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))

            ' The typed table is created through the constructor that takes a DataTable, which
            ' sets only its name and metadata and defines no columns; its columns arrive with the
            ' Merge.
            If ds.Tables("740_238") IsNot Nothing Then
                Tables.Add(New _740_238DataTable(ds.Tables("740_238")))
            End If

            ' Name and constraint enforcement come from the serialized schema rather than from the
            ' InitClass defaults.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints

            ' With preserveChanges False and MissingSchemaAction.Add, columns and other schema
            ' found in ds but missing here are added, which is how the empty typed table shell
            ' receives its columns.
            Me.Merge(ds, False, MissingSchemaAction.Add)

            ' Must follow the merge, because InitVars looks columns up by name and they exist only
            ' afterwards.
            InitVars()
        Else
            InitClass()
        End If

        ' Loads the serialized rows into the schema built above.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached table field by looking up "740_238" in Tables, then lets the table rebind
    ''' its column fields. The lookup yields Nothing when the table is absent, hence the guard;
    ''' CType throws InvalidCastException if a table by that name is not a _740_238DataTable.
    ''' </summary>
    Friend Sub InitVars()

        dt740_238 = CType(Tables("740_238"), _740_238DataTable)

        If Not (dt740_238 Is Nothing) Then
            dt740_238.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Code-defined schema: names the dataset, turns constraint enforcement on so the table's
    ''' unique key is checked on every add and key change, and creates and registers the single
    ''' table.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "ds740_238"
        EnforceConstraints = True

        dt740_238 = New _740_238DataTable()
        Tables.Add(dt740_238)
    End Sub

    ''' <summary>
    ''' Returning False here and in ShouldSerializeRelations tells DataSet not to persist the Tables
    ''' and Relations properties on their own; the deserialization constructor rebuilds them from
    ''' the XmlSchema entry instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Linear search returning the first table whose runtime type equals objtype exactly; a
    ''' subclass does not match, and Nothing is returned when none matches. After the parameterless
    ''' constructor, passing GetType(_740_238DataTable) returns the same object as the _740_238
    ''' property.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dt As DataTable

        For Each dt In Me.Tables
            If dt.GetType.Equals(objtype) Then
                ' Throws InvalidCastException if the matched table does not derive from
                ' DataTableBase.
                Return CType(dt, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field, so after deserialization from a schema without that table this is
    ''' Nothing.
    ''' </summary>
    Public ReadOnly Property _740_238() As _740_238DataTable
        Get
            Return dt740_238
        End Get
    End Property

    ''' <summary>
    ''' DataSet.Clone creates a new instance of this same type and copies the schema without rows,
    ''' so the cast holds; InitVars then makes the clone's _740_238 property return the clone's own
    ''' table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_238 = CType(MyBase.Clone, ds740_238)
        cln.InitVars()

        Return cln
    End Function

    ''' <summary>
    ''' Typed table: defines the columns, hands fixed metadata to its base, holds the composite
    ''' unique key, and offers typed helpers to create, add, remove, enumerate and look up rows.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_238DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Cached column objects, filled by InitClass when the schema is defined in code, or by
        ''' InitVars when the columns already exist, as after a Merge or Clone.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcP56_Codice As DataColumn
        Private dcP56_Anno As DataColumn
        Private dcP56_ImportoSpesa As DataColumn
        Private dcP56_Perc As DataColumn
        Private dcP56_Importo As DataColumn
        Private dcP56_ImportoCalc As DataColumn
        Private dcP56_ImportoRata As DataColumn
        Private dcP56_PerC4 As DataColumn
        Private dcP56_Rata As DataColumn
        Private dcP56_Opzione As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_ProcessId As DataColumn
        Private dcSys_UserNumber As DataColumn

        ''' <summary>
        ''' Used by the dataset's InitClass: columns and the key are built first, then the base
        ''' metadata is assigned with the same values the other constructor uses.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_238")
            InitClass()
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Takes only the given table's name and copies none of its columns, so this table has no
        ''' schema until a Merge supplies columns, and InitVars must run before the cached column
        ''' fields are usable.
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
        ''' Looks each column up by name; an unknown name sets that field to Nothing rather than
        ''' raising an error, and the matching row property then fails with a NullReferenceException
        ''' when used.
        ''' </summary>
        Friend Sub InitVars()

            dcFLAG = Columns("FLAG")
            dcChiavePadre = Columns("ChiavePadre")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcChiaveMov = Columns("ChiaveMov")
            dcP56_Codice = Columns("P56_Codice")
            dcP56_Anno = Columns("P56_Anno")
            dcP56_ImportoSpesa = Columns("P56_ImportoSpesa")
            dcP56_Perc = Columns("P56_Perc")
            dcP56_Importo = Columns("P56_Importo")
            dcP56_ImportoCalc = Columns("P56_ImportoCalc")
            dcP56_ImportoRata = Columns("P56_ImportoRata")
            dcP56_PerC4 = Columns("P56_PerC4")
            dcP56_Rata = Columns("P56_Rata")
            dcP56_Opzione = Columns("P56_Opzione")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_ProcessId = Columns("Sys_ProcessId")
            dcSys_UserNumber = Columns("Sys_UserNumber")
        End Sub

        ''' <summary>
        ''' Defines all seventeen columns in order. String columns carry a MaxLength, so assigning a
        ''' longer value throws; for example "AB" cannot be stored in FLAG, whose limit is 1. The
        ''' three key string columns get a "PK" extended property, which nothing in this class
        ''' reads.
        ''' </summary>
        Private Sub InitClass()

            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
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
            dcP56_Codice = New DataColumn("P56_Codice", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcP56_Codice)
            dcP56_Anno = New DataColumn("P56_Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcP56_Anno.MaxLength = 4
            Columns.Add(dcP56_Anno)
            dcP56_ImportoSpesa = New DataColumn("P56_ImportoSpesa", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcP56_ImportoSpesa)
            dcP56_Perc = New DataColumn("P56_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcP56_Perc)
            dcP56_Importo = New DataColumn("P56_Importo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcP56_Importo)
            dcP56_ImportoCalc = New DataColumn("P56_ImportoCalc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcP56_ImportoCalc)
            dcP56_ImportoRata = New DataColumn("P56_ImportoRata", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcP56_ImportoRata)
            dcP56_PerC4 = New DataColumn("P56_PerC4", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcP56_PerC4)
            dcP56_Rata = New DataColumn("P56_Rata", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcP56_Rata)
            dcP56_Opzione = New DataColumn("P56_Opzione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcP56_Opzione.MaxLength = 1
            Columns.Add(dcP56_Opzione)
            ' Generated locally: with seed 1 and step 1 the first row created gets 1, the next 2,
            ' and so on; nulls are refused.
            dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            dcSys_ProcessId = New System.Data.DataColumn("Sys_ProcessId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSys_ProcessId)
            dcSys_UserNumber = New System.Data.DataColumn("Sys_UserNumber", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSys_UserNumber)
            ' The final True makes this constraint the table's primary key, which FindByKey needs
            ' and which also forbids nulls in the five columns. Two rows with the same three key
            ' strings, process id 7 and user number 3 collide, and the second add throws a
            ' ConstraintException; with user number 4 on one of them, both can exist.
            Constraints.Add(New System.Data.UniqueConstraint("Uqc740_238", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcChiaveMov, dcSys_ProcessId, dcSys_UserNumber}, True))
        End Sub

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

        Public ReadOnly Property P56_CodiceColumn() As DataColumn
            Get
                Return dcP56_Codice
            End Get
        End Property

        Public ReadOnly Property P56_AnnoColumn() As DataColumn
            Get
                Return dcP56_Anno
            End Get
        End Property

        Public ReadOnly Property P56_ImportoSpesaColumn() As DataColumn
            Get
                Return dcP56_ImportoSpesa
            End Get
        End Property

        Public ReadOnly Property P56_PercColumn() As DataColumn
            Get
                Return dcP56_Perc
            End Get
        End Property

        Public ReadOnly Property P56_ImportoColumn() As DataColumn
            Get
                Return dcP56_Importo
            End Get
        End Property

        Public ReadOnly Property P56_ImportoCalcColumn() As DataColumn
            Get
                Return dcP56_ImportoCalc
            End Get
        End Property

        Public ReadOnly Property P56_ImportoRataColumn() As DataColumn
            Get
                Return dcP56_ImportoRata
            End Get
        End Property

        Public ReadOnly Property P56_PerC4Column() As DataColumn
            Get
                Return dcP56_PerC4
            End Get
        End Property

        Public ReadOnly Property P56_RataColumn() As DataColumn
            Get
                Return dcP56_Rata
            End Get
        End Property

        Public ReadOnly Property P56_OpzioneColumn() As DataColumn
            Get
                Return dcP56_Opzione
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
        ''' Counts every row in the collection, including rows marked Deleted that changes have not
        ''' yet removed.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Throws IndexOutOfRangeException for an index outside the collection; the cast succeeds
        ''' because NewRowFromBuilder makes every row this table creates a _740_238Row.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_238Row
            Get
                Return CType(Me.Rows(index), _740_238Row)
            End Get
        End Property

        ''' <summary>
        ''' DataTable.Clone creates a new instance of this type with copied columns and no rows;
        ''' InitVars rebinds the clone's column fields to the clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_238DataTable = CType(MyBase.Clone, _740_238DataTable)
            cln.InitVars()

            Return cln
        End Function

        ''' <summary>
        ''' NewRow builds a detached row through NewRowFromBuilder, so the cast holds; the row
        ''' already has its defaults, including the next Sys_Identity value, and must still be added
        ''' with Add_740_238Row.
        ''' </summary>
        Public Function New_740_238Row() As _740_238Row
            Return CType(Me.NewRow(), _740_238Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely, so it is not left in a Deleted
        ''' state.
        ''' </summary>
        Public Sub Remove_740_238Row(ByVal row As _740_238Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Throws ConstraintException if the five-column key duplicates an existing row while
        ''' constraints are enforced, and ArgumentException if the row already belongs to a table.
        ''' </summary>
        Public Sub Add_740_238Row(ByVal row As _740_238Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Lets For Each run directly over the table, yielding its rows in collection order.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' DataTable calls this for every row it creates, whether through NewRow or while merging
        ''' or loading data, so all rows here are _740_238Row instances.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_238Row(builder)
        End Function

        ''' <summary>
        ''' Reports the row class to DataTable, which uses it when building typed row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_238Row)
        End Function

        ''' <summary>
        ''' Looks up a row by the primary key set in InitClass, with the values in that key's column
        ''' order; returns Nothing when no row matches, and Rows.Find throws
        ''' MissingPrimaryKeyException if the table has no primary key.
        ''' </summary>
        Public Function FindByKey( _
                    ByVal ChiavePadre As System.String, _
                    ByVal ChiaveCustom As System.String, _
                    ByVal ChiaveMov As System.String, _
                    ByVal Sys_ProcessId As System.Int32, _
                    ByVal Sys_UserNumber As System.Int32) As _740_238Row
            Return CType(Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}), _
    _740_238Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row: each property reads or writes one column through helpers inherited from
    ''' DataRowBase, passing the current cell value and the column name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_238Row
        Inherits DataRowBase

        ''' <summary>
        ''' Owning table cached at construction so every property reaches the column objects without
        ''' casting Table each time.
        ''' </summary>
        Private dt740_238 As _740_238DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Table is already set by the builder; the cast holds because rows are built only
            ' through this table's NewRowFromBuilder.
            dt740_238 = CType(Table, _740_238DataTable)
        End Sub

        ''' <summary>
        ''' Me(column) reads the cell's current value; that value and the column name go to
        ''' GetFieldString, whose conversion the base class defines.
        ''' </summary>
        Public Property FLAG() As System.String
            Get
                Return GetFieldString(Me(dt740_238.FLAGColumn), dt740_238.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Of System.String)(Me(dt740_238.FLAGColumn), Value, dt740_238.FLAGColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The three key strings, ChiavePadre, ChiaveCustom and ChiaveMov, refuse values longer
        ''' than 4, 3 and 4 characters respectively, and changing one on a row already in the table
        ''' rechecks the unique key.
        ''' </summary>
        Public Property ChiavePadre() As System.String
            Get
                Return GetFieldString(Me(dt740_238.ChiavePadreColumn), dt740_238.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Of System.String)(Me(dt740_238.ChiavePadreColumn), Value, dt740_238.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As System.String
            Get
                Return GetFieldString(Me(dt740_238.ChiaveCustomColumn), dt740_238.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Of System.String)(Me(dt740_238.ChiaveCustomColumn), Value, dt740_238.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As System.String
            Get
                Return GetFieldString(Me(dt740_238.ChiaveMovColumn), dt740_238.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Of System.String)(Me(dt740_238.ChiaveMovColumn), Value, dt740_238.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Int16 columns are read through GetFieldShort, which takes no bolNegative flag, so they
        ''' have no read-only overload.
        ''' </summary>
        Public Property P56_Codice() As System.Int16
            Get
                Return GetFieldShort(Me(dt740_238.P56_CodiceColumn), dt740_238.P56_CodiceColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                SetField(Of System.Int16)(Me(dt740_238.P56_CodiceColumn), Value, dt740_238.P56_CodiceColumn.ColumnName)
            End Set
        End Property

        Public Property P56_Anno() As System.String
            Get
                Return GetFieldString(Me(dt740_238.P56_AnnoColumn), dt740_238.P56_AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Of System.String)(Me(dt740_238.P56_AnnoColumn), Value, dt740_238.P56_AnnoColumn.ColumnName)
            End Set
        End Property

        Public Property P56_ImportoSpesa() As System.Decimal
            Get
                ' The parameterless form always passes False as the last argument; the read-only
                ' overload below forwards the caller's bolNegative instead.
                Return GetFieldDec(Me(dt740_238.P56_ImportoSpesaColumn), dt740_238.P56_ImportoSpesaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Of System.Decimal)(Me(dt740_238.P56_ImportoSpesaColumn), Value, dt740_238.P56_ImportoSpesaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P56_ImportoSpesa(bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dt740_238.P56_ImportoSpesaColumn), dt740_238.P56_ImportoSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P56_Perc() As System.Decimal
            Get
                Return GetFieldDec(Me(dt740_238.P56_PercColumn), dt740_238.P56_PercColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Of System.Decimal)(Me(dt740_238.P56_PercColumn), Value, dt740_238.P56_PercColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P56_Perc(bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dt740_238.P56_PercColumn), dt740_238.P56_PercColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Int64 columns follow the same pattern through GetFieldlong, with the same
        ''' parameterless and bolNegative forms.
        ''' </summary>
        Public Property P56_Importo() As System.Int64
            Get
                Return GetFieldlong(Me(dt740_238.P56_ImportoColumn), dt740_238.P56_ImportoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Of System.Int64)(Me(dt740_238.P56_ImportoColumn), Value, dt740_238.P56_ImportoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P56_Importo(bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_238.P56_ImportoColumn), dt740_238.P56_ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P56_ImportoCalc() As System.Int64
            Get
                Return GetFieldlong(Me(dt740_238.P56_ImportoCalcColumn), dt740_238.P56_ImportoCalcColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Of System.Int64)(Me(dt740_238.P56_ImportoCalcColumn), Value, dt740_238.P56_ImportoCalcColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P56_ImportoCalc(bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_238.P56_ImportoCalcColumn), dt740_238.P56_ImportoCalcColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P56_ImportoRata() As System.Int64
            Get
                Return GetFieldlong(Me(dt740_238.P56_ImportoRataColumn), dt740_238.P56_ImportoRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Of System.Int64)(Me(dt740_238.P56_ImportoRataColumn), Value, dt740_238.P56_ImportoRataColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P56_ImportoRata(bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_238.P56_ImportoRataColumn), dt740_238.P56_ImportoRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P56_PerC4() As System.Int16
            Get
                Return GetFieldShort(Me(dt740_238.P56_PerC4Column), dt740_238.P56_PerC4Column.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                SetField(Of System.Int16)(Me(dt740_238.P56_PerC4Column), Value, dt740_238.P56_PerC4Column.ColumnName)
            End Set
        End Property

        Public Property P56_Rata() As System.Int16
            Get
                Return GetFieldShort(Me(dt740_238.P56_RataColumn), dt740_238.P56_RataColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                SetField(Of System.Int16)(Me(dt740_238.P56_RataColumn), Value, dt740_238.P56_RataColumn.ColumnName)
            End Set
        End Property

        Public Property P56_Opzione() As System.String
            Get
                Return GetFieldString(Me(dt740_238.P56_OpzioneColumn), dt740_238.P56_OpzioneColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Of System.String)(Me(dt740_238.P56_OpzioneColumn), Value, dt740_238.P56_OpzioneColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Setting this replaces the auto-incremented value; the column refuses nulls.
        ''' </summary>
        Public Property Sys_Identity() As System.Int32
            Get
                Return GetFieldInt(Me(dt740_238.Sys_IdentityColumn), dt740_238.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                SetField(Of System.Int32)(Me(dt740_238.Sys_IdentityColumn), Value, dt740_238.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_ProcessId and Sys_UserNumber are the last two parts of the unique key, so changing
        ''' either on a row in the table rechecks uniqueness and can throw ConstraintException.
        ''' </summary>
        Public Property Sys_ProcessId() As System.Int32
            Get
                Return GetFieldInt(Me(dt740_238.Sys_ProcessIdColumn), dt740_238.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                SetField(Of System.Int32)(Me(dt740_238.Sys_ProcessIdColumn), Value, dt740_238.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_UserNumber() As System.Int32
            Get
                Return GetFieldInt(Me(dt740_238.Sys_UserNumberColumn), dt740_238.Sys_UserNumberColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                SetField(Of System.Int32)(Me(dt740_238.Sys_UserNumberColumn), Value, dt740_238.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
