' Defines a typed ADO.NET DataSet that holds one table, 740_175, together with its typed table
' class and typed row class. The set builds the table in one of two ways: from scratch through
' InitClass, or, when deserialized, from an XML schema carried in the SerializationInfo. After
' either path, InitVars rebinds the cached table and column fields. The table class creates nine
' columns and a five-column primary key, exposes each column and a key lookup, and makes every row
' it creates a _740_175Row. Each row caches its owning table and reads or writes fields through
' base-class helpers, passing the column's name.
Imports Bridator.Framework.Base.Serv_DefBase

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(), _
 Global.System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_175
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the set's table. InitVars must rebind it whenever the Tables collection
    ''' is rebuilt, as after deserialization or Clone; otherwise _740_175 returns a stale table or
    ''' Nothing.
    ''' </summary>
    Private dt740_175 As _740_175DataTable

#Region "Costruttore"
    Public Sub New()
        MyBase.New()

        Me.InitClass()
    End Sub

    ''' <summary>
    ''' When the stream carries an XmlSchema string, the schema is read into a scratch DataSet. An
    ''' empty typed table with the same name is added here before merging, so Merge puts the
    ''' schema's columns onto the typed instance rather than onto a plain DataTable. Without a
    ''' schema, the default layout from InitClass is used.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        If Not strSchema Is Nothing Then
            Dim ds As New DataSet

            ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            ' If the schema has no 740_175 table, no typed table is added, and InitVars later
            ' leaves the cached field Nothing.
            If Not ds.Tables("740_175") Is Nothing Then
                Me.Tables.Add(New _740_175DataTable(ds.Tables("740_175")))
            End If

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints

            ' preserveChanges is False, and MissingSchemaAction.Add copies columns and constraints
            ' from the scratch schema into the tables of this set, matching them by name.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)

            ' Must follow Merge so the column fields bind to the columns that Merge has just
            ' created.
            Me.InitVars()
        Else
            Me.InitClass()
        End If

        ' Reads the row data from the serialization stream into the tables built above. It runs in
        ' both branches, so the schema must already be in place.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Looks up the table by name and caches it; when the table is present, its column fields are
    ''' rebound as well. If the table is missing, the field stays Nothing.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt740_175 = CType(MyBase.Tables("740_175"), _740_175DataTable)

        If Not Me.dt740_175 Is Nothing Then
            Me.dt740_175.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Builds the default schema: it sets the set name, turns constraint enforcement on, and
    ''' creates one typed table that is both cached and added to Tables.
    ''' </summary>
    Private Sub InitClass()
        MyBase.DataSetName = "ds740_175"
        MyBase.EnforceConstraints = True
        Me.dt740_175 = New _740_175DataTable()
        Me.Tables.Add(Me.dt740_175)
    End Sub
#End Region

#Region "Proprietà"
    ''' <summary>
    ''' Returning False for both tables and relations keeps them out of designer serialization; the
    ''' constructors rebuild the schema instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Scans Tables in order and returns the first table whose runtime type is exactly objtype, so
    ''' a subclass or base type of objtype does not match. Nothing is returned when no table
    ''' matches. For example, in a set built by the default constructor, GetType(_740_175DataTable)
    ''' returns the typed table, while GetType(DataTable) returns Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim objTable As DataTable

        For Each objTable In Me.Tables
            If Object.Equals(objTable.GetType, objtype) Then
                Return CType(objTable, DataTableBase)
            End If
        Next

        Return Nothing
    End Function

    Public ReadOnly Property _740_175() As _740_175DataTable
        Get
            Return Me.dt740_175
        End Get
    End Property
#End Region

#Region "Metodi"
    ''' <summary>
    ''' The base clone builds the new instance's table collection itself, so InitVars points the
    ''' clone's cached field at the table the clone actually holds.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_175 = CType(MyBase.Clone, ds740_175)

        cln.InitVars()

        Return cln
    End Function
#End Region

#Region "Classi per le tabelle"
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_175DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' InitClass sets these column fields when the table is created, and InitVars sets them
        ''' after a clone or merge; every typed row property reaches its column through them.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcP34ParIva As DataColumn
        Private dcP34Imp As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_ProcessId As DataColumn
        Private dcSys_UserNumber As DataColumn

#Region "Costruttore"
        ''' <summary>
        ''' Builds the full column schema, then assigns fixed base-class settings. The second
        ''' constructor repeats the same five settings, so the two must be kept in step.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_175")

            Me.InitClass()
            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Creates a table with only the source table's name and no columns. Columns arrive
        ''' afterwards through the owning set's Merge, and InitVars must run before the column
        ''' properties are used.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub

        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
            Me.dcP34ParIva = MyBase.Columns("P34ParIva")
            Me.dcP34Imp = MyBase.Columns("P34Imp")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
            Me.dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
        End Sub

        Private Sub InitClass()
            ' FLAG holds at most one character; assigning a longer string is rejected by the
            ' column's MaxLength check.
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)

            Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 4
            ' The key columns carry an extended property PK set to True. Nothing in this table
            ' reads it; the key that is actually enforced is the constraint built at the end of
            ' InitClass.
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadre)

            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)

            Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveMov)

            Me.dcP34ParIva = New DataColumn("P34ParIva", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcP34ParIva.MaxLength = 11
            MyBase.Columns.Add(Me.dcP34ParIva)

            Me.dcP34Imp = New DataColumn("P34Imp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP34Imp)

            ' Sys_Identity is filled automatically for new rows, starting at 1 and rising by 1, so
            ' three rows created in a fresh table get 1, 2 and 3. It is not part of the primary
            ' key.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)

            Me.dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSys_ProcessId)

            Me.dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSys_UserNumber)

            ' Declared as the primary key over ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId
            ' and Sys_UserNumber, which also makes those columns reject nulls. Rows
            ' ("A1","B","C1",10,2) and ("A1","B","C1",11,2) can coexist, but adding a second
            ' ("A1","B","C1",10,2) fails while constraints are enforced.
            MyBase.Constraints.Add(New UniqueConstraint("Uqc740_175", New DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_ProcessId, Me.dcSys_UserNumber}, True))
        End Sub
#End Region

#Region "Proprietà"
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property

        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return Me.dcChiavePadre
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

        Public ReadOnly Property P34ParIvaColumn() As DataColumn
            Get
                Return Me.dcP34ParIva
            End Get
        End Property

        Public ReadOnly Property P34ImpColumn() As DataColumn
            Get
                Return Me.dcP34Imp
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
            Get
                Return Me.dcSys_ProcessId
            End Get
        End Property

        Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
            Get
                Return Me.dcSys_UserNumber
            End Get
        End Property

        ''' <summary>
        ''' Counts every row in the collection, including rows marked Deleted whose changes have not
        ''' yet been accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes Rows directly. The cast holds because NewRowFromBuilder makes every row a
        ''' _740_175Row; an index outside 0 to Count-1 raises an exception from Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_175Row
            Get
                Return CType(MyBase.Rows(index), _740_175Row)
            End Get
        End Property
#End Region

#Region "Metodi"
        ''' <summary>
        ''' As with the set's Clone, InitVars rebinds the column fields to the columns the clone
        ''' actually holds.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _740_175DataTable = CType(MyBase.Clone, _740_175DataTable)

            cln.InitVars()

            Return cln
        End Function

        ''' <summary>
        ''' Returns a detached row with default values and the next Sys_Identity value; the row is
        ''' not in the table until it is passed to Add_740_175Row.
        ''' </summary>
        Public Function New_740_175Row() As _740_175Row
            Return CType(MyBase.NewRow, _740_175Row)
        End Function

        ''' <summary>
        ''' Rows.Remove drops the row outright instead of marking it Deleted, so no pending deletion
        ''' is left for change tracking.
        ''' </summary>
        Public Sub Remove_740_175Row(ByVal row As _740_175Row)
            MyBase.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' The row must have been made by this table's New_740_175Row. Adding it checks the primary
        ''' key and the null rules set up in InitClass.
        ''' </summary>
        Public Sub Add_740_175Row(ByVal row As _740_175Row)
            MyBase.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates rows in collection order; the items are typed as Object but are _740_175Row
        ''' instances.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The base table calls this whenever it makes a row, which is why the casts in Item and
        ''' New_740_175Row hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _740_175Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_175Row)
        End Function

        ''' <summary>
        ''' Rows.Find searches by the primary key, so the values must be given in the constraint's
        ''' column order; it returns Nothing when no row matches. For example,
        ''' FindByKey("A1","B","C1",10,2) finds the row added with those five values, whatever its
        ''' Sys_Identity.
        ''' </summary>
        Public Function FindByKey(ChiavePadre As String, ChiaveCustom As String, ChiaveMov As String, Sys_ProcessId As Integer, Sys_UserNumber As Integer) As _740_175Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}), _740_175Row)
        End Function
#End Region


    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_175Row
        Inherits DataRowBase

        ''' <summary>
        ''' The owning table, cast once in the constructor so each property can fetch its column
        ''' object without casting Table again.
        ''' </summary>
        Private dt740_175 As _740_175DataTable

        ''' <summary>
        ''' The typed table is cached once, so every property reads its column objects from the
        ''' table that built the row.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)

            Me.dt740_175 = CType(MyBase.Table, _740_175DataTable)
        End Sub

#Region "Proprietà"
        ''' <summary>
        ''' Each property takes its column object from the cached table and passes the current value
        ''' and the column name to the base helpers, which carry out the read or write.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Dim col As DataColumn = Me.dt740_175.FLAGColumn
                Return MyBase.GetFieldString(MyBase.Item(col), Me.dt740_175.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim col As DataColumn = Me.dt740_175.FLAGColumn
                MyBase.SetField(MyBase.Item(col), value, Me.dt740_175.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                Dim col As DataColumn = Me.dt740_175.ChiavePadreColumn
                Return MyBase.GetFieldString(MyBase.Item(col), Me.dt740_175.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim col As DataColumn = Me.dt740_175.ChiavePadreColumn
                MyBase.SetField(MyBase.Item(col), value, Me.dt740_175.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Dim col As DataColumn = Me.dt740_175.ChiaveCustomColumn
                Return MyBase.GetFieldString(MyBase.Item(col), Me.dt740_175.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim col As DataColumn = Me.dt740_175.ChiaveCustomColumn
                MyBase.SetField(MyBase.Item(col), value, Me.dt740_175.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Dim col As DataColumn = Me.dt740_175.ChiaveMovColumn
                Return MyBase.GetFieldString(MyBase.Item(col), Me.dt740_175.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim col As DataColumn = Me.dt740_175.ChiaveMovColumn
                MyBase.SetField(MyBase.Item(col), value, Me.dt740_175.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property P34ParIva() As String
            Get
                Dim col As DataColumn = Me.dt740_175.P34ParIvaColumn
                Return MyBase.GetFieldString(MyBase.Item(col), Me.dt740_175.P34ParIvaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim col As DataColumn = Me.dt740_175.P34ParIvaColumn
                MyBase.SetField(MyBase.Item(col), value, Me.dt740_175.P34ParIvaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The plain getter always passes False as the last argument of GetFieldlong; the overload
        ''' below lets the caller choose that argument.
        ''' </summary>
        Public Property P34Imp() As Int64
            Get
                Dim col As DataColumn = Me.dt740_175.P34ImpColumn
                Return MyBase.GetFieldlong(MyBase.Item(col), Me.dt740_175.P34ImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Dim col As DataColumn = Me.dt740_175.P34ImpColumn
                MyBase.SetField(MyBase.Item(col), value, Me.dt740_175.P34ImpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload that forwards bolNegative to GetFieldlong unchanged.
        ''' </summary>
        Public ReadOnly Property P34Imp(ByVal bolNegative As Boolean) As Int64
            Get
                Dim col As DataColumn = Me.dt740_175.P34ImpColumn
                Return MyBase.GetFieldlong(MyBase.Item(col), Me.dt740_175.P34ImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Although the table fills Sys_Identity automatically, the setter can overwrite the
        ''' generated value for this row.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Dim col As DataColumn = Me.dt740_175.Sys_IdentityColumn
                Return MyBase.GetFieldInt(MyBase.Item(col), Me.dt740_175.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                Dim col As DataColumn = Me.dt740_175.Sys_IdentityColumn
                MyBase.SetField(MyBase.Item(col), value, Me.dt740_175.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_ProcessId and Sys_UserNumber belong to the primary key, so changing either on a row
        ''' already in the table is checked against the uniqueness constraint.
        ''' </summary>
        Public Property Sys_ProcessId() As Integer
            Get
                Dim col As DataColumn = Me.dt740_175.Sys_ProcessIdColumn
                Return MyBase.GetFieldInt(MyBase.Item(col), Me.dt740_175.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                Dim col As DataColumn = Me.dt740_175.Sys_ProcessIdColumn
                MyBase.SetField(MyBase.Item(col), value, Me.dt740_175.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_UserNumber() As Integer
            Get
                Dim col As DataColumn = Me.dt740_175.Sys_UserNumberColumn
                Return MyBase.GetFieldInt(MyBase.Item(col), Me.dt740_175.Sys_UserNumberColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                Dim col As DataColumn = Me.dt740_175.Sys_UserNumberColumn
                MyBase.SetField(MyBase.Item(col), value, Me.dt740_175.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property
#End Region

    End Class
#End Region

End Class
