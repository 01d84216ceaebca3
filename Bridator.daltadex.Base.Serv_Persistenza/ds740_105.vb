' Defines a typed DataSet that holds one table, 740_105, whose rows carry three string key parts,
' a year string, a short, four long amounts and three integer system columns. The DataSet builds
' the table in InitClass. On deserialization it instead rebuilds the table from a stored XML
' schema and then rebinds its cached field with InitVars. The table's own InitVars or InitClass
' caches every DataColumn, and each typed row reads and writes those cached columns through its
' owning table, passing every value through the DataRowBase helpers. Rows are unique on a
' five-column primary key, which FindByKey searches.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization
Imports System.Xml


<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_105
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the single table; the _740_105 property returns it directly, so it must
    ''' match Tables("740_105") after construction, deserialization and cloning.
    ''' </summary>
    Private dt740_105 As _740_105DataTable

    ''' <summary>
    ''' Default construction: InitClass creates and registers the table, so _740_105 can be used at
    ''' once.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()
        ' A stored Nothing takes the Else branch and builds a fresh table with InitClass;
        ' SerializationInfo.GetValue throws if no XmlSchema entry was stored at all.
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ' Only the schema is read into the scratch DataSet, so ds ends up with tables and
            ' columns but no rows.
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            If Not (ds.Tables("740_105") Is Nothing) Then
                ' The typed table is added first, empty and named after the source table, so the
                ' Merge below fills this typed instance with the schema's columns instead of
                ' creating a plain DataTable of the same name.
                Tables.Add(New _740_105DataTable(ds.Tables("740_105")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With preserveChanges False and MissingSchemaAction.Add, the merge copies into this
            ' DataSet every column of the schema and any extra table it contains.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must follow Merge: before it the typed table has no columns, so the lookups in the
            ' table's InitVars would all give Nothing.
            InitVars()
        Else
            InitClass()
        End If
        MyBase.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached field by table name; if no 740_105 table exists, dt740_105 becomes
    ''' Nothing, the table's InitVars is skipped, and _740_105 returns Nothing.
    ''' </summary>
    Friend Sub InitVars()
        dt740_105 = CType(Tables("740_105"), _740_105DataTable)

        If Not (dt740_105 Is Nothing) Then
            dt740_105.InitVars()
        End If

    End Sub

    Private Sub InitClass()
        ' NON aggiungere codice qui
        Me.DataSetName = "ds740_105"
        ' With constraints enforced, the table's five-column unique key is checked whenever a row
        ' is added or its key values change.
        Me.EnforceConstraints = True
        '#### INIZIO Modifica manuale
        '#### Imposto una tabella dt principale, in quel caso non tradurra la dichiarazione
        dt740_105 = New _740_105DataTable()
        Tables.Add(dt740_105)
        '#### FINE Modifica manuale

    End Sub

    ''' <summary>
    ''' Returning False here and for Relations reports these collections as not needing
    ''' serialization; the table is recreated by InitClass or by the schema-based constructor
    ''' instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Matches on the exact runtime type through Object.Equals, so a table of a derived type does
    ''' not match; the first match wins, and Nothing is returned when none matches or Tables is
    ''' empty.
    ''' </summary>
    Public Overloads Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim objTable As DataTable
        For Each objTable In Tables
            If Object.Equals(objTable.GetType, objtype) Then
                Return CType(objTable, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _740_105() As _740_105DataTable
        Get
            Return dt740_105
        End Get
    End Property

    ''' <summary>
    ''' The base Clone yields a ds740_105 with the same schema; InitVars then points dt740_105 at
    ''' the table inside the clone, so _740_105 on the clone returns the clone's own table.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As ds740_105 = CType(MyBase.Clone, ds740_105)
        cln.InitVars()
        Return cln
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_105DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column references, set by InitClass when the table is built or by InitVars from an
        ''' existing Columns collection; every typed row property and column property reads through
        ''' them.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcCR12Anno As DataColumn
        Private dcCR12Reint As DataColumn
        Private dcCR12Somma As DataColumn
        Private dcCR12ResPrec As DataColumn
        Private dcCR12Credito As DataColumn
        Private dcCR12DiCuiF24 As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_ProcessId As DataColumn
        Private dcSys_UserNumber As DataColumn

        ''' <summary>
        ''' Builds the columns and key first, then sets the base-class settings; the other
        ''' constructor assigns the same values, so a table built either way carries identical
        ''' settings.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_105")
            InitClass()
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Copies only the source table's name and does not call InitClass, so the columns must
        ''' arrive later, as in the DataSet's deserialization Merge, and be bound with InitVars.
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
        ''' Looks each column up by name in the current Columns; a name that is absent leaves its
        ''' field Nothing, and the matching column property then returns Nothing.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcChiavePadre = MyBase.Columns("ChiavePadre")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcChiaveMov = MyBase.Columns("ChiaveMov")
            dcCR12Anno = MyBase.Columns("CR12Anno")
            dcCR12Reint = MyBase.Columns("CR12Reint")
            dcCR12Somma = MyBase.Columns("CR12Somma")
            dcCR12ResPrec = MyBase.Columns("CR12ResPrec")
            dcCR12Credito = MyBase.Columns("CR12Credito")
            dcCR12DiCuiF24 = MyBase.Columns("CR12DiCuiF24")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
            dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
        End Sub

        Private Sub InitClass()
            ' MaxLength caps the string length; DataColumn throws an ArgumentException when a
            ' longer string is stored, for example two characters in FLAG.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)

            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The PK extended property marks ChiavePadre, ChiaveCustom and ChiaveMov as metadata
            ' only; the actual primary key is the constraint created at the end of InitClass,
            ' which also includes Sys_ProcessId and Sys_UserNumber.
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

            dcCR12Anno = New DataColumn("CR12Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCR12Anno.MaxLength = 4
            MyBase.Columns.Add(dcCR12Anno)

            ' CR12Reint is a 16-bit integer, while the four amount columns that follow are 64-bit.
            dcCR12Reint = New DataColumn("CR12Reint", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCR12Reint)

            dcCR12Somma = New DataColumn("CR12Somma", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCR12Somma)

            dcCR12ResPrec = New DataColumn("CR12ResPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCR12ResPrec)

            dcCR12Credito = New DataColumn("CR12Credito", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCR12Credito)

            dcCR12DiCuiF24 = New DataColumn("CR12DiCuiF24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCR12DiCuiF24)

            ' Non-null and auto-numbered from the table's counter: the first three rows added to a
            ' new table receive 1, 2 and 3. It is not part of the key.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)

            dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSys_ProcessId)

            dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSys_UserNumber)

            ' The True argument makes this the table's primary key, in the order ChiavePadre,
            ' ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber. Two rows may share the three
            ' string parts if either integer differs, but adding a second row with all five equal
            ' throws a ConstraintException.
            Me.Constraints.Add(New UniqueConstraint("Uqc740_105", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcChiaveMov, dcSys_ProcessId, dcSys_UserNumber}, True))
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

        Public ReadOnly Property CR12AnnoColumn() As DataColumn
            Get
                Return dcCR12Anno
            End Get
        End Property

        Public ReadOnly Property CR12ReintColumn() As DataColumn
            Get
                Return dcCR12Reint
            End Get
        End Property

        Public ReadOnly Property CR12SommaColumn() As DataColumn
            Get
                Return dcCR12Somma
            End Get
        End Property

        Public ReadOnly Property CR12ResPrecColumn() As DataColumn
            Get
                Return dcCR12ResPrec
            End Get
        End Property

        Public ReadOnly Property CR12CreditoColumn() As DataColumn
            Get
                Return dcCR12Credito
            End Get
        End Property

        Public ReadOnly Property CR12DiCuiF24Column() As DataColumn
            Get
                Return dcCR12DiCuiF24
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
        ''' Counts every entry in Rows, including rows marked Deleted whose deletion has not yet
        ''' been accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Int32
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes Rows by position; an index outside 0 to Count-1 throws from the row collection.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Int32) As _740_105Row
            Get
                Return CType(MyBase.Rows(index), _740_105Row)
            End Get
        End Property

        ''' <summary>
        ''' After the base clone copies the schema, InitVars re-reads the column fields from the
        ''' clone's own Columns, so the clone's rows never use the original's columns.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _740_105DataTable = CType(MyBase.Clone, _740_105DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The row comes from NewRowFromBuilder, so the cast succeeds; it stays detached, and
        ''' outside both the key check and the count, until Add_740_105Row.
        ''' </summary>
        Public Function New_740_105Row() As _740_105Row
            Return CType(MyBase.NewRow, _740_105Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection outright instead of marking it Deleted,
        ''' so no deleted-row state remains for it.
        ''' </summary>
        Public Sub Remove_740_105Row(ByVal row As _740_105Row)
            MyBase.Rows().Remove(row)
        End Sub

        ''' <summary>
        ''' Adding validates the five-column key and assigns the next Sys_Identity value if the row
        ''' has none yet.
        ''' </summary>
        Public Sub Add_740_105Row(ByVal row As _740_105Row)
            MyBase.Rows().Add(row)
        End Sub

        ''' <summary>
        ''' Yields rows typed as Object, so a For Each over the table must cast each item to
        ''' _740_105Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' DataTable calls this for every new row, which is why every row in this table is a
        ''' _740_105Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _740_105Row(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class to DataTable, which uses it when it creates arrays of rows.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_105Row)
        End Function

        ''' <summary>
        ''' Argument order must match the primary key order set in InitClass; Rows.Find returns
        ''' Nothing when no row has all five values.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_ProcessId As System.Int32, ByVal Sys_UserNumber As System.Int32) As _740_105Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}), _740_105Row)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_105Row
        Inherits DataRowBase

        ''' <summary>
        ''' Owning table, cached at construction; every property reaches its column through it.
        ''' </summary>
        Private dt740_105 As _740_105DataTable

        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Table is already set by the DataRowBuilder, so the cast gives this row's own typed
            ' table.
            dt740_105 = CType(Table, _740_105DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                ' Getter pattern shared by every property: read the raw cell into v, convert it
                ' with the base helper for the property's type, and keep the converted result as
                ' the return value.
                Dim col As DataColumn = dt740_105.FLAGColumn
                Dim v As Object = (Me(dt740_105.FLAGColumn))
                FLAG = MyBase.GetFieldString(v, col.ColumnName)
                ' Writes v back only when it no longer equals the stored cell after the helper
                ' call; a plain read whose value is unchanged leaves the cell untouched.
                If Not Object.Equals(Me(col), v) Then Me(col) = v
            End Get
            Set(ByVal Value As String)
                ' Setter pattern shared by every property: start from the current cell value, let
                ' SetField combine it with Value, then always store v, even when it is unchanged.
                Dim col As DataColumn = dt740_105.FLAGColumn
                Dim v As Object = (Me(dt740_105.FLAGColumn))
                MyBase.SetField(v, Value, col.ColumnName)
                Me(col) = v
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                Dim col As DataColumn = dt740_105.ChiavePadreColumn
                Dim v As Object = (Me(dt740_105.ChiavePadreColumn))
                ChiavePadre = MyBase.GetFieldString(v, col.ColumnName)
                If Not Object.Equals(Me(col), v) Then Me(col) = v
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_105.ChiavePadreColumn
                Dim v As Object = (Me(dt740_105.ChiavePadreColumn))
                MyBase.SetField(v, Value, col.ColumnName)
                Me(col) = v
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Dim col As DataColumn = dt740_105.ChiaveCustomColumn
                Dim v As Object = (Me(dt740_105.ChiaveCustomColumn))
                ChiaveCustom = MyBase.GetFieldString(v, col.ColumnName)
                If Not Object.Equals(Me(col), v) Then Me(col) = v
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_105.ChiaveCustomColumn
                Dim v As Object = (Me(dt740_105.ChiaveCustomColumn))
                MyBase.SetField(v, Value, col.ColumnName)
                Me(col) = v
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Dim col As DataColumn = dt740_105.ChiaveMovColumn
                Dim v As Object = (Me(dt740_105.ChiaveMovColumn))
                ChiaveMov = MyBase.GetFieldString(v, col.ColumnName)
                If Not Object.Equals(Me(col), v) Then Me(col) = v
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_105.ChiaveMovColumn
                Dim v As Object = (Me(dt740_105.ChiaveMovColumn))
                MyBase.SetField(v, Value, col.ColumnName)
                Me(col) = v
            End Set
        End Property

        Public Property CR12Anno() As String
            Get
                Dim col As DataColumn = dt740_105.CR12AnnoColumn
                Dim v As Object = (Me(dt740_105.CR12AnnoColumn))
                CR12Anno = MyBase.GetFieldString(v, col.ColumnName)
                If Not Object.Equals(Me(col), v) Then Me(col) = v
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_105.CR12AnnoColumn
                Dim v As Object = (Me(dt740_105.CR12AnnoColumn))
                MyBase.SetField(v, Value, col.ColumnName)
                Me(col) = v
            End Set
        End Property

        Public Property CR12Reint() As Int16
            Get
                Dim col As DataColumn = dt740_105.CR12ReintColumn
                Dim v As Object = (Me(dt740_105.CR12ReintColumn))
                CR12Reint = MyBase.GetFieldShort(v, col.ColumnName)
                If Not Object.Equals(Me(col), v) Then Me(col) = v
            End Get
            Set(ByVal Value As Int16)
                Dim col As DataColumn = dt740_105.CR12ReintColumn
                Dim v As Object = (Me(dt740_105.CR12ReintColumn))
                MyBase.SetField(v, Value, col.ColumnName)
                Me(col) = v
            End Set
        End Property

        Public Property CR12Somma() As Int64
            Get
                ' The parameterless getter always passes False, so reading CR12Somma equals
                ' reading CR12Somma(False).
                Return CR12Somma(False)
            End Get
            Set(ByVal Value As Int64)
                Dim col As DataColumn = dt740_105.CR12SommaColumn
                Dim v As Object = (Me(dt740_105.CR12SommaColumn))
                MyBase.SetField(v, Value, col.ColumnName)
                Me(col) = v
            End Set
        End Property

        Public ReadOnly Property CR12Somma(ByVal bolNegative As Boolean) As Int64
            Get
                Dim col As DataColumn = dt740_105.CR12SommaColumn
                Dim v As Object = (Me(dt740_105.CR12SommaColumn))
                ' bolNegative is passed unchanged to GetFieldLong; the same applies to the three
                ' other long amounts.
                CR12Somma = MyBase.GetFieldLong(v, col.ColumnName, bolNegative)
                If Not Object.Equals(Me(col), v) Then Me(col) = v
            End Get
        End Property

        Public Property CR12ResPrec() As Int64
            Get
                ' Same delegation as CR12Somma: False is always passed to the parameterized
                ' getter.
                Return CR12ResPrec(False)
            End Get
            Set(ByVal Value As Int64)
                Dim col As DataColumn = dt740_105.CR12ResPrecColumn
                Dim v As Object = (Me(dt740_105.CR12ResPrecColumn))
                MyBase.SetField(v, Value, col.ColumnName)
                Me(col) = v
            End Set
        End Property

        Public ReadOnly Property CR12ResPrec(ByVal bolNegative As Boolean) As Int64
            Get
                Dim col As DataColumn = dt740_105.CR12ResPrecColumn
                Dim v As Object = (Me(dt740_105.CR12ResPrecColumn))
                CR12ResPrec = MyBase.GetFieldLong(v, col.ColumnName, bolNegative)
                If Not Object.Equals(Me(col), v) Then Me(col) = v
            End Get
        End Property

        Public Property CR12Credito() As Int64
            Get
                ' Same delegation: the parameterless form equals CR12Credito(False).
                Return CR12Credito(False)
            End Get
            Set(ByVal Value As Int64)
                Dim col As DataColumn = dt740_105.CR12CreditoColumn
                Dim v As Object = (Me(dt740_105.CR12CreditoColumn))
                MyBase.SetField(v, Value, col.ColumnName)
                Me(col) = v
            End Set
        End Property

        Public ReadOnly Property CR12Credito(ByVal bolNegative As Boolean) As Int64
            Get
                Dim col As DataColumn = dt740_105.CR12CreditoColumn
                Dim v As Object = (Me(dt740_105.CR12CreditoColumn))
                CR12Credito = MyBase.GetFieldLong(v, col.ColumnName, bolNegative)
                If Not Object.Equals(Me(col), v) Then Me(col) = v
            End Get
        End Property

        Public Property CR12DiCuiF24() As Int64
            Get
                ' Same delegation: the parameterless form equals CR12DiCuiF24(False).
                Return CR12DiCuiF24(False)
            End Get
            Set(ByVal Value As Int64)
                Dim col As DataColumn = dt740_105.CR12DiCuiF24Column
                Dim v As Object = (Me(dt740_105.CR12DiCuiF24Column))
                MyBase.SetField(v, Value, col.ColumnName)
                Me(col) = v
            End Set
        End Property

        Public ReadOnly Property CR12DiCuiF24(ByVal bolNegative As Boolean) As Int64
            Get
                Dim col As DataColumn = dt740_105.CR12DiCuiF24Column
                Dim v As Object = (Me(dt740_105.CR12DiCuiF24Column))
                CR12DiCuiF24 = MyBase.GetFieldLong(v, col.ColumnName, bolNegative)
                If Not Object.Equals(Me(col), v) Then Me(col) = v
            End Get
        End Property

        Public Property Sys_Identity() As Int32
            Get
                Dim col As DataColumn = dt740_105.Sys_IdentityColumn
                Dim v As Object = (Me(dt740_105.Sys_IdentityColumn))
                Sys_Identity = MyBase.GetFieldInt(v, col.ColumnName)
                If Not Object.Equals(Me(col), v) Then Me(col) = v
            End Get
            Set(ByVal Value As Int32)
                ' Setting this explicitly replaces the auto-increment value for this row; the
                ' table's counter is not reset by it.
                Dim col As DataColumn = dt740_105.Sys_IdentityColumn
                Dim v As Object = (Me(dt740_105.Sys_IdentityColumn))
                MyBase.SetField(v, Value, col.ColumnName)
                Me(col) = v
            End Set
        End Property

        Public Property Sys_ProcessId() As Int32
            Get
                Dim col As DataColumn = dt740_105.Sys_ProcessIdColumn
                Dim v As Object = (Me(dt740_105.Sys_ProcessIdColumn))
                Sys_ProcessId = MyBase.GetFieldInt(v, col.ColumnName)
                If Not Object.Equals(Me(col), v) Then Me(col) = v
            End Get
            Set(ByVal Value As Int32)
                ' Part of the primary key, so changing it on an attached row is checked against
                ' the other rows' keys.
                Dim col As DataColumn = dt740_105.Sys_ProcessIdColumn
                Dim v As Object = (Me(dt740_105.Sys_ProcessIdColumn))
                MyBase.SetField(v, Value, col.ColumnName)
                Me(col) = v
            End Set
        End Property

        Public Property Sys_UserNumber() As Int32
            Get
                Dim col As DataColumn = dt740_105.Sys_UserNumberColumn
                Dim v As Object = (Me(dt740_105.Sys_UserNumberColumn))
                Sys_UserNumber = MyBase.GetFieldInt(v, col.ColumnName)
                If Not Object.Equals(Me(col), v) Then Me(col) = v
            End Get
            Set(ByVal Value As Int32)
                ' Also part of the primary key; a change that makes all five key values equal to
                ' another row's throws a ConstraintException.
                Dim col As DataColumn = dt740_105.Sys_UserNumberColumn
                Dim v As Object = (Me(dt740_105.Sys_UserNumberColumn))
                MyBase.SetField(v, Value, col.ColumnName)
                Me(col) = v
            End Set
        End Property

    End Class

End Class
