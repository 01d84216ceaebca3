' A typed ADO.NET DataSet holding one table, "740_184", with eleven columns, plus a nested typed
' table class and a typed row class. The default constructor builds the schema in code. The
' serialization constructor rebuilds it from a stored XML schema string. Both the dataset and the
' table keep direct references to their table and columns in fields. Those fields must be
' refreshed through InitVars whenever the objects are built from an existing schema, such as after
' deserialization or Clone. Row properties route each cell through base-class field helpers and
' write the resulting value back into the cell.
Imports Bridator.Framework.Base.Serv_DefBase
''' <summary>
''' Serializable together with the (info, context) constructor below lets the dataset be rebuilt
''' during .NET serialization; DebuggerStepThrough makes the debugger step over this code.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_184
    Inherits DataSetBase
#Region "Construttore"
    ''' <summary>
    ''' Builds the table and its columns from scratch, so the cached field dt740_184 is set at once.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub
    ''' <summary>
    ''' When a schema string was stored, the table is recreated from it rather than from InitClass,
    ''' so the column layout comes from the stream, not from this code.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not strSchema Is Nothing Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' A schema without a "740_184" table adds nothing here; InitVars then leaves dt740_184
            ' as Nothing.
            If Not ds.Tables("740_184") Is Nothing Then
                ' This table constructor copies only the table name and creates no columns; the
                ' columns arrive through the Merge call below.
                Me.Tables.Add(New _740_184DataTable(ds.Tables("740_184")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' ds holds only a schema read by ReadXmlSchema, so this merge carries columns and
            ' constraints into the typed table matched by name; MissingSchemaAction.Add is what
            ' lets the empty table gain them.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must follow Merge, since the columns InitVars looks up by name only exist once the
            ' merge has run.
            InitVars()
        Else
            InitClass()
        End If
        ' Runs in both branches, after the table is already in place.
        GetSerializationData(info, context)
    End Sub
    ''' <summary>
    ''' Re-reads the table by name and has it rebind its column fields; it is safe to call when the
    ''' table is absent.
    ''' </summary>
    Friend Sub InitVars()
        dt740_184 = CType(Me.Tables("740_184"), _740_184DataTable)
        If Not dt740_184 Is Nothing Then
            dt740_184.InitVars()
        End If
    End Sub
    ''' <summary>
    ''' EnforceConstraints is True, so the table's unique constraint is checked as rows are added or
    ''' changed.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds740_184"
        Me.EnforceConstraints = True
        dt740_184 = New _740_184DataTable()
        Me.Tables.Add(dt740_184)
    End Sub
    ''' <summary>
    ''' Returning False keeps the Tables and Relations collections from being persisted as
    ''' properties; the serialization constructor rebuilds them from the schema instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    ''' <summary>
    ''' Compares exact runtime types with Is, so a subclass of objtype does not match; the first
    ''' match is returned, or Nothing when none matches. For example, GetType(_740_184DataTable)
    ''' returns this dataset's single table.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim thisDt As DataTable
        For Each thisDt In MyBase.Tables
            If thisDt.GetType() Is objtype Then
                Return thisDt
            End If
        Next
        Return Nothing
    End Function
#End Region
#Region "Classi del DataSet ds740_184"
    ''' <summary>
    ''' Set by InitClass or InitVars; it stays Nothing when a deserialized schema had no such table.
    ''' </summary>
    Private dt740_184 As _740_184DataTable
    Public ReadOnly Property _740_184() As _740_184DataTable
        Get
            Return dt740_184
        End Get
    End Property
    ''' <summary>
    ''' The base Clone copies the schema but not the rows; InitVars then points the clone's cached
    ''' field at the table in the clone's own Tables collection.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As ds740_184 = CType(MyBase.Clone, ds740_184)
        cln.InitVars()
        Return cln
    End Function
#Region "Definizione della classe _740_184DataTable"
    ''' <summary>
    ''' Typed table: columns are cached in fields, rows are created as _740_184Row, and a composite
    ''' primary key supports FindByKey.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_184DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
    ''' <summary>
    ''' Each column field is filled either by InitClass, which creates the column, or by InitVars,
    ''' which looks up an existing one; the Column properties return Nothing until one of them has
    ''' run.
    ''' </summary>
    Private dcFLAG As DataColumn
    Private dcChiavePadre As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcChiaveMov As DataColumn
    Private dcP32DatStipSon As DataColumn
    Private dcP32SpesaSon As DataColumn
    Private dcP32IntSon As DataColumn
    Private dcP32Tot As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_ProcessId As DataColumn
    Private dcSys_UserNumber As DataColumn
        ''' <summary>
        ''' The base properties are set after the columns exist; both constructors assign the same
        ''' values.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_184")
            InitClass()
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub
        ''' <summary>
        ''' Skips InitClass, so the table starts with no columns; callers must supply the columns
        ''' and then call InitVars, as the dataset's serialization constructor does.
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
        ''' A name lookup on DataColumnCollection returns Nothing for a missing column, so a schema
        ''' lacking a column leaves that field Nothing instead of failing here.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcChiavePadre = MyBase.Columns("ChiavePadre")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcChiaveMov = MyBase.Columns("ChiaveMov")
            dcP32DatStipSon = MyBase.Columns("P32DatStipSon")
            dcP32SpesaSon = MyBase.Columns("P32SpesaSon")
            dcP32IntSon = MyBase.Columns("P32IntSon")
            dcP32Tot = MyBase.Columns("P32Tot")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
            dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
        End Sub
        ''' <summary>
        ''' MaxLength is enforced by DataTable when a value is set: for example, ChiaveCustom has a
        ''' limit of 3, so assigning "ABCD" throws, while "ABC" is accepted.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The "PK" entry only marks the column in ExtendedProperties; the actual key is the
            ' constraint added at the end of this method.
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
            dcP32DatStipSon = New DataColumn("P32DatStipSon", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcP32DatStipSon.MaxLength = 8
            MyBase.Columns.Add(dcP32DatStipSon)
            ' The Int64 columns have no default value, so their cells start as DBNull in a new
            ' row.
            dcP32SpesaSon = New DataColumn("P32SpesaSon", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP32SpesaSon)
            dcP32IntSon = New DataColumn("P32IntSon", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP32IntSon)
            dcP32Tot = New DataColumn("P32Tot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP32Tot)
            ' Sys_Identity is generated per table, starting at 1 with a step of 1: the first row
            ' added gets 1 and the next gets 2. It is not part of the unique key.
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
            ' The final True makes these five columns the table's PrimaryKey, which also makes
            ' them non-nullable. Adding a second row with the same five values throws
            ' ConstraintException. The column order here is the order FindByKey must pass its
            ' values in.
            Me.Constraints.Add(New UniqueConstraint("Uqc740_184", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcChiaveMov, dcSys_ProcessId, dcSys_UserNumber}, True))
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
    Public ReadOnly Property P32DatStipSonColumn() As DataColumn
        Get
            Return dcP32DatStipSon
        End Get
    End Property
    Public ReadOnly Property P32SpesaSonColumn() As DataColumn
        Get
            Return dcP32SpesaSon
        End Get
    End Property
    Public ReadOnly Property P32IntSonColumn() As DataColumn
        Get
            Return dcP32IntSon
        End Get
    End Property
    Public ReadOnly Property P32TotColumn() As DataColumn
        Get
            Return dcP32Tot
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
    ''' Rows.Count still includes rows marked Deleted until AcceptChanges runs.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
        Get
            Return Me.Rows.Count
        End Get
    End Property
    ''' <summary>
    ''' An index outside 0 to Count - 1 throws from the Rows collection.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal index As Integer) As _740_184Row
        Get
            Return CType(Me.Rows(index), _740_184Row)
        End Get
    End Property
    ''' <summary>
    ''' Same pattern as the dataset's Clone: the copied schema gets new column objects, so InitVars
    ''' rebinds the fields to the clone's own columns.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataTable
        Dim cln As _740_184DataTable = CType(MyBase.Clone, _740_184DataTable)
        cln.InitVars()
        Return cln
    End Function
    ''' <summary>
    ''' NewRow goes through NewRowFromBuilder, so the result is a _740_184Row; it stays detached
    ''' from the table until Add_740_184Row is called.
    ''' </summary>
    Public Function New_740_184Row() As _740_184Row
        Return CType(Me.NewRow, _740_184Row)
    End Function
    ''' <summary>
    ''' Rows.Remove takes the row out of the collection at once instead of marking it Deleted, so no
    ''' deleted state is left to track.
    ''' </summary>
    Public Sub Remove_740_184Row(ByVal row As _740_184Row)
        Me.Rows.Remove(row)
    End Sub
    ''' <summary>
    ''' The unique constraint is checked here, and the auto-increment Sys_Identity value is assigned
    ''' as the row joins the table.
    ''' </summary>
    Public Sub Add_740_184Row(ByVal row As _740_184Row)
        Me.Rows.Add(row)
    End Sub
        ''' <summary>
        ''' Enumerates untyped DataRow references; each item can be cast to _740_184Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function
        ''' <summary>
        ''' Together with GetRowType, this makes every row created by the table a _740_184Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_184Row(builder)
        End Function
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_184Row)
        End Function
    ''' <summary>
    ''' Rows.Find needs a primary key; on a table with no primary key it throws
    ''' MissingPrimaryKeyException. It returns Nothing when no row matches all five values.
    ''' </summary>
    Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _740_184Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}), _740_184Row)
        End Function
    End Class
#End Region
#Region "Definizione della classe _740_184Row"
    ''' <summary>
    ''' Typed row: each property reads or writes one column through the base-class field helpers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_184Row
        Inherits DataRowBase
    Private dt740_184 As _740_184DataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The owning table is cached once, so the column properties can reach its column
            ' fields.
            dt740_184 = CType(Me.Table, _740_184DataTable)
        End Sub
    Public Property FLAG() As String
        Get
            Dim objval As Object = Me(dt740_184.FLAGColumn)
            Dim result As String = GetFieldString(objval, dt740_184.FLAGColumn.ColumnName)
            ' Whatever objval holds after the call is written back into the column, but only
            ' when it differs from the cell, so a plain read leaves the row alone.
            If Not Object.Equals(Me(dt740_184.FLAGColumn), objval) Then Me(dt740_184.FLAGColumn) = objval
            Return result
        End Get
        Set(ByVal value As String)
            ' The current cell value and the new value both go to SetField, and whatever objval
            ' holds afterwards is stored; unlike the getter, the write is unconditional.
            Dim objval As Object = Me(dt740_184.FLAGColumn)
            SetField(objval, value, dt740_184.FLAGColumn.ColumnName)
            Me(dt740_184.FLAGColumn) = objval
        End Set
    End Property
    Public Property ChiavePadre() As String
        Get
            Dim objval As Object = Me(dt740_184.ChiavePadreColumn)
            Dim result As String = GetFieldString(objval, dt740_184.ChiavePadreColumn.ColumnName)
            If Not Object.Equals(Me(dt740_184.ChiavePadreColumn), objval) Then Me(dt740_184.ChiavePadreColumn) = objval
            Return result
        End Get
        Set(ByVal value As String)
            Dim objval As Object = Me(dt740_184.ChiavePadreColumn)
            ' ChiavePadre is part of the primary key: on a row already in the table, a change that
            ' duplicates another row's key throws ConstraintException.
            SetField(objval, value, dt740_184.ChiavePadreColumn.ColumnName)
            Me(dt740_184.ChiavePadreColumn) = objval
        End Set
    End Property
    Public Property ChiaveCustom() As String
        Get
            Dim objval As Object = Me(dt740_184.ChiaveCustomColumn)
            Dim result As String = GetFieldString(objval, dt740_184.ChiaveCustomColumn.ColumnName)
            If Not Object.Equals(Me(dt740_184.ChiaveCustomColumn), objval) Then Me(dt740_184.ChiaveCustomColumn) = objval
            Return result
        End Get
        Set(ByVal value As String)
            Dim objval As Object = Me(dt740_184.ChiaveCustomColumn)
            SetField(objval, value, dt740_184.ChiaveCustomColumn.ColumnName)
            Me(dt740_184.ChiaveCustomColumn) = objval
        End Set
    End Property
    Public Property ChiaveMov() As String
        Get
            Dim objval As Object = Me(dt740_184.ChiaveMovColumn)
            Dim result As String = GetFieldString(objval, dt740_184.ChiaveMovColumn.ColumnName)
            If Not Object.Equals(Me(dt740_184.ChiaveMovColumn), objval) Then Me(dt740_184.ChiaveMovColumn) = objval
            Return result
        End Get
        Set(ByVal value As String)
            Dim objval As Object = Me(dt740_184.ChiaveMovColumn)
            SetField(objval, value, dt740_184.ChiaveMovColumn.ColumnName)
            Me(dt740_184.ChiaveMovColumn) = objval
        End Set
    End Property
    Public Property P32DatStipSon() As String
        Get
            Dim objval As Object = Me(dt740_184.P32DatStipSonColumn)
            ' Like the other getters, the write-back runs only when the helper changed objval, so
            ' a plain read leaves the row unchanged.
            Dim result As String = GetFieldString(objval, dt740_184.P32DatStipSonColumn.ColumnName)
            If Not Object.Equals(Me(dt740_184.P32DatStipSonColumn), objval) Then Me(dt740_184.P32DatStipSonColumn) = objval
            Return result
        End Get
        Set(ByVal value As String)
            Dim objval As Object = Me(dt740_184.P32DatStipSonColumn)
            SetField(objval, value, dt740_184.P32DatStipSonColumn.ColumnName)
            Me(dt740_184.P32DatStipSonColumn) = objval
        End Set
    End Property
    Public Property P32SpesaSon() As Long
        Get
            Dim objval As Object = Me(dt740_184.P32SpesaSonColumn)
            Dim result As Long = GetFieldlong(objval, dt740_184.P32SpesaSonColumn.ColumnName)
            If Not Object.Equals(Me(dt740_184.P32SpesaSonColumn), objval) Then Me(dt740_184.P32SpesaSonColumn) = objval
            Return result
        End Get
        Set(ByVal value As Long)
            Dim objval As Object = Me(dt740_184.P32SpesaSonColumn)
            SetField(objval, value, dt740_184.P32SpesaSonColumn.ColumnName)
            Me(dt740_184.P32SpesaSonColumn) = objval
        End Set
    End Property
        ''' <summary>
        ''' Same as the plain getter except that bolNegative is passed on to GetFieldlong, which
        ''' decides what the flag changes in the result.
        ''' </summary>
        Public ReadOnly Property P32SpesaSon(ByVal bolNegative As Boolean) As Long
            Get
                Dim objval As Object = Me(dt740_184.P32SpesaSonColumn)
                Dim result As Long = GetFieldlong(objval, dt740_184.P32SpesaSonColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_184.P32SpesaSonColumn), objval) Then Me(dt740_184.P32SpesaSonColumn) = objval
                Return result
            End Get
        End Property
    Public Property P32IntSon() As Long
        Get
            Dim objval As Object = Me(dt740_184.P32IntSonColumn)
            Dim result As Long = GetFieldlong(objval, dt740_184.P32IntSonColumn.ColumnName)
            If Not Object.Equals(Me(dt740_184.P32IntSonColumn), objval) Then Me(dt740_184.P32IntSonColumn) = objval
            Return result
        End Get
        Set(ByVal value As Long)
            Dim objval As Object = Me(dt740_184.P32IntSonColumn)
            SetField(objval, value, dt740_184.P32IntSonColumn.ColumnName)
            Me(dt740_184.P32IntSonColumn) = objval
        End Set
    End Property
        ''' <summary>
        ''' bolNegative is forwarded the same way as in the P32SpesaSon overload.
        ''' </summary>
        Public ReadOnly Property P32IntSon(ByVal bolNegative As Boolean) As Long
            Get
                Dim objval As Object = Me(dt740_184.P32IntSonColumn)
                Dim result As Long = GetFieldlong(objval, dt740_184.P32IntSonColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_184.P32IntSonColumn), objval) Then Me(dt740_184.P32IntSonColumn) = objval
                Return result
            End Get
        End Property
    Public Property P32Tot() As Long
        Get
            Dim objval As Object = Me(dt740_184.P32TotColumn)
            Dim result As Long = GetFieldlong(objval, dt740_184.P32TotColumn.ColumnName)
            If Not Object.Equals(Me(dt740_184.P32TotColumn), objval) Then Me(dt740_184.P32TotColumn) = objval
            Return result
        End Get
        Set(ByVal value As Long)
            Dim objval As Object = Me(dt740_184.P32TotColumn)
            SetField(objval, value, dt740_184.P32TotColumn.ColumnName)
            Me(dt740_184.P32TotColumn) = objval
        End Set
    End Property
        ''' <summary>
        ''' bolNegative is forwarded the same way as in the P32SpesaSon overload.
        ''' </summary>
        Public ReadOnly Property P32Tot(ByVal bolNegative As Boolean) As Long
            Get
                Dim objval As Object = Me(dt740_184.P32TotColumn)
                Dim result As Long = GetFieldlong(objval, dt740_184.P32TotColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_184.P32TotColumn), objval) Then Me(dt740_184.P32TotColumn) = objval
                Return result
            End Get
        End Property
    Public Property Sys_Identity() As Integer
        Get
            Dim objval As Object = Me(dt740_184.Sys_IdentityColumn)
            Dim result As Integer = GetFieldInt(objval, dt740_184.Sys_IdentityColumn.ColumnName)
            If Not Object.Equals(Me(dt740_184.Sys_IdentityColumn), objval) Then Me(dt740_184.Sys_IdentityColumn) = objval
            Return result
        End Get
        Set(ByVal value As Integer)
            Dim objval As Object = Me(dt740_184.Sys_IdentityColumn)
            ' This assignment overwrites the value that auto-increment gave the row when it was
            ' added.
            SetField(objval, value, dt740_184.Sys_IdentityColumn.ColumnName)
            Me(dt740_184.Sys_IdentityColumn) = objval
        End Set
    End Property
    Public Property Sys_ProcessId() As Integer
        Get
            Dim objval As Object = Me(dt740_184.Sys_ProcessIdColumn)
            Dim result As Integer = GetFieldInt(objval, dt740_184.Sys_ProcessIdColumn.ColumnName)
            If Not Object.Equals(Me(dt740_184.Sys_ProcessIdColumn), objval) Then Me(dt740_184.Sys_ProcessIdColumn) = objval
            Return result
        End Get
        Set(ByVal value As Integer)
            ' Sys_ProcessId is part of the five-column key, so the same duplicate check applies as
            ' for ChiavePadre.
            Dim objval As Object = Me(dt740_184.Sys_ProcessIdColumn)
            SetField(objval, value, dt740_184.Sys_ProcessIdColumn.ColumnName)
            Me(dt740_184.Sys_ProcessIdColumn) = objval
        End Set
    End Property
    Public Property Sys_UserNumber() As Integer
        Get
            Dim objval As Object = Me(dt740_184.Sys_UserNumberColumn)
            Dim result As Integer = GetFieldInt(objval, dt740_184.Sys_UserNumberColumn.ColumnName)
            If Not Object.Equals(Me(dt740_184.Sys_UserNumberColumn), objval) Then Me(dt740_184.Sys_UserNumberColumn) = objval
            Return result
        End Get
        Set(ByVal value As Integer)
            Dim objval As Object = Me(dt740_184.Sys_UserNumberColumn)
            ' Sys_UserNumber is the last column of the key and the last argument to FindByKey.
            SetField(objval, value, dt740_184.Sys_UserNumberColumn.ColumnName)
            Me(dt740_184.Sys_UserNumberColumn) = objval
        End Set
    End Property
    End Class
#End Region
#End Region
End Class
