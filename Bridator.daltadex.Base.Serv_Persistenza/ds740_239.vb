' Defines a typed ADO.NET DataSet holding a single table named "740_239": the nested table class
' declares its columns, a five-column key and lookup helpers, and the nested row class exposes
' each column as a typed property. A new dataset builds the table in code through InitClass. A
' deserialized one instead rebuilds the table from the stored XML schema, merges that schema in
' and then binds its cached column fields through InitVars. Any table object not built by the
' table's own InitClass must have InitVars run before row properties are used, because rows read
' and write values only through those cached DataColumn fields. Reads and writes are delegated to
' DataRowBase helpers, which receive the current value and the column name.
Imports System
Imports System.Collections
Imports System.Data
Imports System.Data.SqlTypes
Imports System.Runtime.Serialization
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Typed container whose dt740_239 field caches the single table so the _740_239 property needs no
''' lookup by name; that field is set in InitClass or InitVars and must be refreshed whenever the
''' Tables collection is rebuilt.
''' </summary>
<Serializable(), _
DebuggerStepThrough _
> _
Public Class ds740_239
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the table inside Tables; it stays Nothing only when a deserialized
    ''' schema has no table named "740_239".
    ''' </summary>
    Private dt740_239 As _740_239DataTable

    ''' <summary>
    ''' Code-built path: creates the schema and the empty table, with no rows.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor; it rebuilds the schema first and only then restores the rows,
    ''' because the rows need the columns to exist.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        ' Without a schema entry it falls back to the code-built schema, just as the parameterless
        ' constructor does.
        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet
            ds = New DataSet()
            ' The schema is loaded into a separate DataSet first so the table can be found by name
            ' and wrapped in the typed class before merging.
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            If Not (ds.Tables("740_239") Is Nothing) Then
                ' The wrapping constructor copies only the name; the columns arrive through the
                ' Merge below, since MissingSchemaAction.Add adds every schema column the typed
                ' table lacks.
                Tables.Add(New _740_239DataTable(ds.Tables("740_239")))
            End If
            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints

            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)

            ' Must follow the Merge: the columns exist only from this point, and binding earlier
            ' would leave every cached field Nothing.
            InitVars()
        Else
            InitClass()
        End If
        ' Reads the serialized rows into whichever tables are now present; it runs on both paths,
        ' so data is restored whether the schema came from the stream or from InitClass.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached table by name; when that table is absent, the table-level InitVars is
    ''' skipped and dt740_239 stays Nothing.
    ''' </summary>
    Friend Sub InitVars()
        dt740_239 = CType(Tables("740_239"), _740_239DataTable)
        If Not (dt740_239) Is Nothing Then
            dt740_239.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        DataSetName = "ds740_239"
        ' With EnforceConstraints True, the unique key built in the table's InitClass rejects
        ' duplicate key rows as soon as they are added.
        EnforceConstraints = True
        dt740_239 = New _740_239DataTable()
        Tables.Add(dt740_239)
    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables and Relations collections from being serialized as
    ''' properties; the typed table is recreated instead by InitClass or by the schema path of the
    ''' deserialization constructor.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Matches the exact runtime type with Equals, so a table whose type only derives from objtype
    ''' is not returned; with no match the result is Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim objTable As DataTable
        For Each objTable In Tables
            If (objTable.GetType.Equals(objtype)) Then
                ' If objtype names a table type that does not derive from DataTableBase, this cast
                ' throws InvalidCastException.
                Return CType(objTable, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _740_239() As _740_239DataTable
        Get
            Return dt740_239
        End Get
    End Property

    ''' <summary>
    ''' The clone holds its own table object, so InitVars must repoint dt740_239 at it; otherwise
    ''' the copy's typed property would reach this dataset's table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_239 = CType(MyBase.Clone, ds740_239)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Strongly typed table; its columns are created once in InitClass and then reached through the
    ''' dc fields, which InitVars rebinds by name for tables built in any other way.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _740_239DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Cached column references used by every row accessor; each one is Nothing until InitClass
        ''' or InitVars has run.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcCalcolo As DataColumn
        Private dcP56_ParIva As DataColumn
        Private dcP56_Codice2 As DataColumn
        Private dcP56_Anno2 As DataColumn
        Private dcP56_ImportoSpesa2 As DataColumn
        Private dcP56_ImportoCalc2 As DataColumn
        Private dcP56_ImportoRata2 As DataColumn
        Private dcP56_Per2C4 As DataColumn
        Private dcP56_Rata2 As DataColumn
        Private dcP56_Opzione2 As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_ProcessId As DataColumn
        Private dcSys_UserNumber As DataColumn

        ''' <summary>
        ''' Builds the full column set and then sets the base-class metadata (database name, year,
        ''' empty schema, update order 0, program namespace); the other constructor repeats the same
        ''' values, so both kinds of table carry them.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_239")
            InitClass()

            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Wrapping constructor used during deserialization: it adds no columns and does not call
        ''' InitVars, so the owner must merge the schema and call InitVars afterwards.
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
        ''' Columns(name) returns Nothing for an unknown name, so a schema missing any of these
        ''' columns leaves that field Nothing, and the matching row property throws when it is used.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Columns("FLAG")
            dcChiavePadre = Columns("ChiavePadre")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcChiaveMov = Columns("ChiaveMov")
            dcCalcolo = Columns("Calcolo")
            dcP56_ParIva = Columns("P56_ParIva")
            dcP56_Codice2 = Columns("P56_Codice2")
            dcP56_Anno2 = Columns("P56_Anno2")
            dcP56_ImportoSpesa2 = Columns("P56_ImportoSpesa2")
            dcP56_ImportoCalc2 = Columns("P56_ImportoCalc2")
            dcP56_ImportoRata2 = Columns("P56_ImportoRata2")
            dcP56_Per2C4 = Columns("P56_Per2C4")
            dcP56_Rata2 = Columns("P56_Rata2")
            dcP56_Opzione2 = Columns("P56_Opzione2")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_ProcessId = Columns("Sys_ProcessId")
            dcSys_UserNumber = Columns("Sys_UserNumber")
        End Sub

        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' String columns with a MaxLength reject longer values when they are set: assigning
            ' "AB" to this column raises an ArgumentException because its limit is one character.
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The "PK" extended property only tags the column for other code to read; the key that
            ' ADO.NET actually enforces is the constraint added at the end of this method.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadre)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)
            dcChiaveMov = New DataColumn("ChiaveMov", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveMov)
            dcCalcolo = New DataColumn("Calcolo", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalcolo)
            dcP56_ParIva = New DataColumn("P56_ParIva", GetType(String), Nothing, System.Data.MappingType.Element)
            dcP56_ParIva.MaxLength = 11
            Columns.Add(dcP56_ParIva)
            dcP56_Codice2 = New DataColumn("P56_Codice2", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcP56_Codice2)
            dcP56_Anno2 = New DataColumn("P56_Anno2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcP56_Anno2.MaxLength = 4
            Columns.Add(dcP56_Anno2)
            ' This amount is Decimal while the next two amounts are Long, and the row class reads
            ' each of them with the getter that matches its type.
            dcP56_ImportoSpesa2 = New DataColumn("P56_ImportoSpesa2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcP56_ImportoSpesa2)
            dcP56_ImportoCalc2 = New DataColumn("P56_ImportoCalc2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcP56_ImportoCalc2)
            dcP56_ImportoRata2 = New DataColumn("P56_ImportoRata2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcP56_ImportoRata2)
            dcP56_Per2C4 = New DataColumn("P56_Per2C4", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcP56_Per2C4)
            dcP56_Rata2 = New DataColumn("P56_Rata2", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcP56_Rata2)
            dcP56_Opzione2 = New DataColumn("P56_Opzione2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcP56_Opzione2.MaxLength = 1
            Columns.Add(dcP56_Opzione2)
            ' Sys_Identity is generated by the table, so rows added in sequence get 1, 2, 3 and so
            ' on; it is not part of the key, so two rows that differ only here still collide.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(Int32), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSys_ProcessId)
            dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(Int32), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSys_UserNumber)
            ' Passing True makes this five-column constraint the table's PrimaryKey, which sets
            ' AllowDBNull False on those columns and gives FindByKey its lookup; a second row with
            ' the same five values raises a ConstraintException.
            Constraints.Add(New UniqueConstraint("Uqc740_239", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcChiaveMov, dcSys_ProcessId, dcSys_UserNumber}, True))
        End Sub

        ''' <summary>
        ''' Column accessors return the cached fields, so they reflect whatever InitClass or
        ''' InitVars last bound.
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

        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return dcCalcolo
            End Get
        End Property

        Public ReadOnly Property P56_ParIvaColumn() As DataColumn
            Get
                Return dcP56_ParIva
            End Get
        End Property

        Public ReadOnly Property P56_Codice2Column() As DataColumn
            Get
                Return dcP56_Codice2
            End Get
        End Property

        Public ReadOnly Property P56_Anno2Column() As DataColumn
            Get
                Return dcP56_Anno2
            End Get
        End Property

        Public ReadOnly Property P56_ImportoSpesa2Column() As DataColumn
            Get
                Return dcP56_ImportoSpesa2
            End Get
        End Property

        Public ReadOnly Property P56_ImportoCalc2Column() As DataColumn
            Get
                Return dcP56_ImportoCalc2
            End Get
        End Property

        Public ReadOnly Property P56_ImportoRata2Column() As DataColumn
            Get
                Return dcP56_ImportoRata2
            End Get
        End Property

        Public ReadOnly Property P56_Per2C4Column() As DataColumn
            Get
                Return dcP56_Per2C4
            End Get
        End Property

        Public ReadOnly Property P56_Rata2Column() As DataColumn
            Get
                Return dcP56_Rata2
            End Get
        End Property

        Public ReadOnly Property P56_Opzione2Column() As DataColumn
            Get
                Return dcP56_Opzione2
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
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index goes straight to Rows, so a value outside 0 to Count - 1 throws
        ''' IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_239Row
            Get
                Return CType(Rows(index), _740_239Row)
            End Get
        End Property

        ''' <summary>
        ''' The copy has its own column objects, so InitVars must repoint the dc fields at them;
        ''' otherwise they would still refer to this table's columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_239DataTable = CType(MyBase.Clone, _740_239DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Returns a detached row with this table's schema; it becomes part of the table only after
        ''' Add_740_239Row.
        ''' </summary>
        Public Function New_740_239Row() As _740_239Row
            Return CType(NewRow, _740_239Row)
        End Function

        ''' <summary>
        ''' Rows.Remove drops the row outright instead of marking it Deleted, so no pending delete
        ''' is left in the change set.
        ''' </summary>
        Public Sub Remove_740_239Row(ByVal row As _740_239Row)
            Rows.Remove(row)
        End Sub

        Public Sub Add_740_239Row(ByVal row As _740_239Row)
            ' Rows.Add throws ArgumentException for a row that already belongs to this table or to
            ' another one, and throws ConstraintException when the five key values duplicate an
            ' existing row.
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Yields the rows as plain objects, so callers cast each item to _740_239Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Together with GetRowType, this override makes every row the table creates a _740_239Row,
        ''' which the casts in Item and New_740_239Row depend on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_239Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_239Row)
        End Function

        ''' <summary>
        ''' Values must follow the constraint's column order: ChiavePadre, ChiaveCustom, ChiaveMov,
        ''' Sys_ProcessId, Sys_UserNumber. For example, FindByKey("A", "B", "C", 5, 2) returns only
        ''' the row where all five match, and Nothing if no row does; Rows.Find needs a primary key,
        ''' which a wrapped table has only if the merged schema supplied one.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _740_239Row
            Return CType(Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}), _740_239Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row whose properties map one-to-one onto the table's columns and hand conversion to
    ''' the DataRowBase helpers.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _740_239Row
        Inherits DataRowBase
        ''' <summary>
        ''' The owning table, cast once in the constructor so every property can reach the cached
        ''' column fields without a further cast.
        ''' </summary>
        Private dt740_239 As _740_239DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt740_239 = CType(Me.Table, _740_239DataTable)

        End Sub

        Public Property FLAG() As String
            Get
                ' Each getter passes the column's current value and the column name to the
                ' DataRowBase helper that matches the column type set in InitClass; setters pass
                ' the new value the same way.
                Return Me.GetFieldString(Me(dt740_239.FLAGColumn), dt740_239.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_239.FLAGColumn), Value, dt740_239.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me(dt740_239.ChiavePadreColumn), dt740_239.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_239.ChiavePadreColumn), Value, dt740_239.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(dt740_239.ChiaveCustomColumn), dt740_239.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_239.ChiaveCustomColumn), Value, dt740_239.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return Me.GetFieldString(Me(dt740_239.ChiaveMovColumn), dt740_239.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_239.ChiaveMovColumn), Value, dt740_239.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property Calcolo() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_239.CalcoloColumn), dt740_239.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_239.CalcoloColumn), Value, dt740_239.CalcoloColumn.ColumnName)
            End Set
        End Property

        Public Property P56_ParIva() As String
            Get
                Return Me.GetFieldString(Me(dt740_239.P56_ParIvaColumn), dt740_239.P56_ParIvaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_239.P56_ParIvaColumn), Value, dt740_239.P56_ParIvaColumn.ColumnName)
            End Set
        End Property

        Public Property P56_Codice2() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_239.P56_Codice2Column), dt740_239.P56_Codice2Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_239.P56_Codice2Column), Value, dt740_239.P56_Codice2Column.ColumnName)
            End Set
        End Property

        Public Property P56_Anno2() As String
            Get
                Return Me.GetFieldString(Me(dt740_239.P56_Anno2Column), dt740_239.P56_Anno2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_239.P56_Anno2Column), Value, dt740_239.P56_Anno2Column.ColumnName)
            End Set
        End Property

        Public Property P56_ImportoSpesa2() As Decimal
            Get
                ' The plain getter always passes False as the last argument; the read-only
                ' overload below lets the caller choose that argument.
                Return Me.GetFieldDec(Me(dt740_239.P56_ImportoSpesa2Column), dt740_239.P56_ImportoSpesa2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_239.P56_ImportoSpesa2Column), Value, dt740_239.P56_ImportoSpesa2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overload keyed by bolNegative, which is forwarded unchanged to GetFieldDec; it has no
        ''' setter, so writes go through the property above.
        ''' </summary>
        Public ReadOnly Property P56_ImportoSpesa2(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(dt740_239.P56_ImportoSpesa2Column), dt740_239.P56_ImportoSpesa2Column.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' Same pattern as the spending amount, but read through GetFieldlong because this column
        ''' holds Long values.
        ''' </summary>
        Public Property P56_ImportoCalc2() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_239.P56_ImportoCalc2Column), dt740_239.P56_ImportoCalc2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_239.P56_ImportoCalc2Column), Value, dt740_239.P56_ImportoCalc2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P56_ImportoCalc2(ByVal bolNegative As Boolean) As Long

            Get
                Return Me.GetFieldlong(Me(dt740_239.P56_ImportoCalc2Column), dt740_239.P56_ImportoCalc2Column.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' Has the same plain and bolNegative pair as the computed amount, again backed by a Long
        ''' column.
        ''' </summary>
        Public Property P56_ImportoRata2() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_239.P56_ImportoRata2Column), dt740_239.P56_ImportoRata2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_239.P56_ImportoRata2Column), Value, dt740_239.P56_ImportoRata2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P56_ImportoRata2(ByVal bolNegative As Boolean) As Long

            Get
                Return Me.GetFieldlong(Me(dt740_239.P56_ImportoRata2Column), dt740_239.P56_ImportoRata2Column.ColumnName, bolNegative)
            End Get

        End Property
        Public Property P56_Per2C4() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_239.P56_Per2C4Column), dt740_239.P56_Per2C4Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_239.P56_Per2C4Column), Value, dt740_239.P56_Per2C4Column.ColumnName)
            End Set
        End Property

        Public Property P56_Rata2() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_239.P56_Rata2Column), dt740_239.P56_Rata2Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_239.P56_Rata2Column), Value, dt740_239.P56_Rata2Column.ColumnName)
            End Set
        End Property

        Public Property P56_Opzione2() As String
            Get
                Return Me.GetFieldString(Me(dt740_239.P56_Opzione2Column), dt740_239.P56_Opzione2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_239.P56_Opzione2Column), Value, dt740_239.P56_Opzione2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The column auto-increments, yet this setter can still overwrite the generated number;
        ''' the column has AllowDBNull False, so the value cannot be null.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(dt740_239.Sys_IdentityColumn), dt740_239.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dt740_239.Sys_IdentityColumn), Value, dt740_239.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_ProcessId and Sys_UserNumber are the last two key columns, so changing them on a row
        ''' already in the table rechecks the key and can raise a ConstraintException.
        ''' </summary>
        Public Property Sys_ProcessId() As Integer
            Get
                Return Me.GetFieldInt(Me(dt740_239.Sys_ProcessIdColumn), dt740_239.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dt740_239.Sys_ProcessIdColumn), Value, dt740_239.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_UserNumber() As Integer
            Get
                Return Me.GetFieldInt(Me(dt740_239.Sys_UserNumberColumn), dt740_239.Sys_UserNumberColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dt740_239.Sys_UserNumberColumn), Value, dt740_239.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
