' Defines a typed DataSet holding one table, DB_TabCodAttSoggISA, with twelve columns keyed by the
' ChiavePadre text column. It also defines a typed row class whose properties read and write each
' cell through the conversion helpers of DataRowBase. The outer set creates or rebuilds its table,
' the nested table class declares the columns and the key, and each row reaches its columns
' through the table it belongs to. The fields that cache the table and its columns must be rebound
' by InitVars whenever the table comes from a schema or a clone rather than from InitClass;
' otherwise the column properties return Nothing. FindByKey depends on the primary key created by
' the unique constraint in the table's InitClass.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Serializable through the deserialization constructor below, and DebuggerStepThrough makes the
''' debugger step over its members.
''' </summary>
<System.Serializable()> <System.Diagnostics.DebuggerStepThrough()> Public Class dsDB_TabCodAttSoggISA
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the set's only table, assigned by InitClass for a new set or by InitVars
    ''' after a rebuild.
    ''' </summary>
    Private dtDB_TabCodAttSoggISA As _DB_TabCodAttSoggISADataTable

    ''' <summary>
    ''' Builds the schema from scratch, so a set made here always holds the typed table with all its
    ''' columns and the key.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor: it rebuilds the schema from the stored XML schema string when
    ''' one is present, and otherwise falls back to the same layout as the public constructor.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        ' The schema text is read from the "XmlSchema" entry; when that entry is Nothing the Else
        ' branch builds the default layout instead.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet
            ' The schema is parsed into a scratch DataSet first, so its tables can be copied into
            ' this typed set by name.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' A typed table is added only when the schema contains a table with this exact name.
            ' If none is found, the cached field stays Nothing after InitVars.
            If (Not (ds.Tables("DB_TabCodAttSoggISA")) Is Nothing) Then
                ' The table constructor used here copies only the table name and creates no
                ' columns, so the columns arrive with the Merge below.
                MyBase.Tables.Add(New _DB_TabCodAttSoggISADataTable(ds.Tables("DB_TabCodAttSoggISA")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add copies into the typed table, matched by name, the
            ' columns and constraints it lacks, along with the scratch set's content; False means
            ' incoming values are not kept back in favour of existing changes.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must follow the Merge, because the columns InitVars looks up exist only once the
            ' Merge has added them.
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        ' Reads the serialized row data into the tables that now exist, so the schema must be in
        ' place before this call.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached table and, through it, the cached columns by name; when the table is
    ''' absent nothing else is touched.
    ''' </summary>
    Friend Sub InitVars()
        Me.dtDB_TabCodAttSoggISA = CType(MyBase.Tables("DB_TabCodAttSoggISA"), _DB_TabCodAttSoggISADataTable)
        If (Not (Me.dtDB_TabCodAttSoggISA) Is Nothing) Then
            Me.dtDB_TabCodAttSoggISA.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "dsDB_TabCodAttSoggISA"
        ' With constraints enforced, the unique key on ChiavePadre is checked at every add or
        ' change of a row rather than only later.
        Me.EnforceConstraints = True
        Me.dtDB_TabCodAttSoggISA = New _DB_TabCodAttSoggISADataTable
        MyBase.Tables.Add(Me.dtDB_TabCodAttSoggISA)
    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection from being written out as a property; the table
    ''' is rebuilt instead by InitClass or from the stored schema.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Matches on exact runtime type, not on inheritance. Passing GetType(DataTableBase) therefore
    ''' returns Nothing, while passing the typed table's own type returns the one table; no match
    ''' also gives Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase

        Dim Table As DataTable
        For Each Table In MyBase.Tables
            If (Object.Equals(Table.GetType, objtype)) Then
                Return CType(Table, DataTableBase)
            End If
        Next Table
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached table, which is Nothing after deserialization if the stored schema had no
    ''' table with this name.
    ''' </summary>
    Public ReadOnly Property _DB_TabCodAttSoggISA() As _DB_TabCodAttSoggISADataTable
        Get
            Return Me.dtDB_TabCodAttSoggISA
        End Get
    End Property

    ''' <summary>
    ''' The base clone yields a new instance of this class. InitVars then points its cached field at
    ''' the table held by the clone, not at this set's table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As dsDB_TabCodAttSoggISA = CType(MyBase.Clone, dsDB_TabCodAttSoggISA)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Typed table with one cached field per column; the row properties reach cells through these
    ''' fields, so they must be bound before any row is read.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _DB_TabCodAttSoggISADataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column fields are created by InitClass for a new table, or looked up by name in InitVars
        ''' when the columns come from elsewhere.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcCodIsaImp As DataColumn
        Private dcCodIsaAut As DataColumn
        Private dcDescrAtt As DataColumn
        Private dcBarIsaImp As DataColumn
        Private dcBarIsaAut As DataColumn
        Private dcManuale As DataColumn
        Private dcDataVar As DataColumn
        Private dcTipoISA As DataColumn
        Private dcBarAttEscl As DataColumn
        Private dcSys_Identity As DataColumn

        ''' <summary>
        ''' Columns are built first, then the DataTableBase properties are set; the second
        ''' constructor sets the same values, so the two must be kept in step.
        ''' </summary>
        Friend Sub New()
            MyBase.New("DB_TabCodAttSoggISA")
            Me.InitClass()
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Used when rebuilding from a schema: it takes only the name and adds no columns, so the
        ''' column fields stay unset until InitVars runs after the columns arrive.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' The by-name lookup yields Nothing for a column that does not exist, so a schema missing
        ''' a column leaves that field Nothing rather than failing here.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcChiavePadre = MyBase.Columns("ChiavePadre")
            dcCodIsaImp = MyBase.Columns("CodIsaImp")
            dcCodIsaAut = MyBase.Columns("CodIsaAut")
            dcDescrAtt = MyBase.Columns("DescrAtt")
            dcBarIsaImp = MyBase.Columns("BarIsaImp")
            dcBarIsaAut = MyBase.Columns("BarIsaAut")
            dcManuale = MyBase.Columns("Manuale")
            dcDataVar = MyBase.Columns("DataVar")
            dcTipoISA = MyBase.Columns("TipoISA")
            dcBarAttEscl = MyBase.Columns("BarAttEscl")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
        End Sub

        ''' <summary>
        ''' Columns are added in this order, which fixes their ordinals: FLAG is 0, ChiavePadre is
        ''' 1, and Sys_Identity is 11.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' A MaxLength of 1 makes the column reject any string longer than one character when
            ' it is written, for example "AB".
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ChiavePadre accepts at most six characters, so a seven-character key is rejected
            ' before any uniqueness check.
            dcChiavePadre.MaxLength = 6
            MyBase.Columns.Add(dcChiavePadre)
            dcCodIsaImp = New DataColumn("CodIsaImp", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodIsaImp.MaxLength = 5
            MyBase.Columns.Add(dcCodIsaImp)
            dcCodIsaAut = New DataColumn("CodIsaAut", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodIsaAut.MaxLength = 5
            MyBase.Columns.Add(dcCodIsaAut)
            dcDescrAtt = New DataColumn("DescrAtt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DescrAtt allows up to 60 characters, the widest text column in the table.
            dcDescrAtt.MaxLength = 60
            MyBase.Columns.Add(dcDescrAtt)
            dcBarIsaImp = New DataColumn("BarIsaImp", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcBarIsaImp.MaxLength = 1
            MyBase.Columns.Add(dcBarIsaImp)
            dcBarIsaAut = New DataColumn("BarIsaAut", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcBarIsaAut.MaxLength = 1
            MyBase.Columns.Add(dcBarIsaAut)
            dcManuale = New DataColumn("Manuale", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcManuale.MaxLength = 1
            MyBase.Columns.Add(dcManuale)
            dcDataVar = New DataColumn("DataVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DataVar is stored as text of up to eight characters, not as a date type, so no date
            ' validation happens here.
            dcDataVar.MaxLength = 8
            MyBase.Columns.Add(dcDataVar)
            ' TipoISA is an Int16 with no length limit, so it holds values from -32768 to 32767.
            dcTipoISA = New DataColumn("TipoISA", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTipoISA)
            dcBarAttEscl = New DataColumn("BarAttEscl", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcBarAttEscl.MaxLength = 1
            MyBase.Columns.Add(dcBarAttEscl)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Null is not allowed, but AutoIncrement fills the value as soon as a row is created,
            ' so new rows always carry a number.
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            ' With seed 1 and step 1, the first new row gets 1, the next 2, and so on.
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)

            ' The True argument makes this the primary key, so ChiavePadre becomes the table's
            ' PrimaryKey and may not be null. Adding a second row with the same ChiavePadre raises
            ' a ConstraintException, and FindByKey relies on this key.
            Constraints.Add(New UniqueConstraint("UqcDB_TabCodAttSoggISA", New DataColumn() {dcChiavePadre}, True))
        End Sub

        ''' <summary>
        ''' Column accessors return the cached fields; the row properties use them to address cells,
        ''' and they are Nothing until InitClass or InitVars has run.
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

        Public ReadOnly Property CodIsaImpColumn() As DataColumn
            Get
                Return dcCodIsaImp
            End Get
        End Property

        Public ReadOnly Property CodIsaAutColumn() As DataColumn
            Get
                Return dcCodIsaAut
            End Get
        End Property

        Public ReadOnly Property DescrAttColumn() As DataColumn
            Get
                Return dcDescrAtt
            End Get
        End Property

        Public ReadOnly Property BarIsaImpColumn() As DataColumn
            Get
                Return dcBarIsaImp
            End Get
        End Property

        Public ReadOnly Property BarIsaAutColumn() As DataColumn
            Get
                Return dcBarIsaAut
            End Get
        End Property

        Public ReadOnly Property ManualeColumn() As DataColumn
            Get
                Return dcManuale
            End Get
        End Property

        Public ReadOnly Property DataVarColumn() As DataColumn
            Get
                Return dcDataVar
            End Get
        End Property

        Public ReadOnly Property TipoISAColumn() As DataColumn
            Get
                Return dcTipoISA
            End Get
        End Property

        Public ReadOnly Property BarAttEsclColumn() As DataColumn
            Get
                Return dcBarAttEscl
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        ''' <summary>
        ''' Mirrors Rows.Count, so it counts every row in the collection, including rows marked
        ''' Deleted.
        ''' </summary>
        Public ReadOnly Property Count() As Int32
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Positional access: an index outside 0 to Count-1 raises IndexOutOfRangeException, and
        ''' the cast holds because NewRowFromBuilder creates only typed rows.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Int32) As _DB_TabCodAttSoggISARow
            Get
                Return CType(Rows(index), _DB_TabCodAttSoggISARow)
            End Get
        End Property

        ''' <summary>
        ''' Same rebinding as the set's Clone: without InitVars, the clone's column fields would be
        ''' unset and its row properties would fail.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _DB_TabCodAttSoggISADataTable = CType(MyBase.Clone, _DB_TabCodAttSoggISADataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The new row is detached and already has its Sys_Identity number; it joins Rows only when
        ''' passed to the Add method.
        ''' </summary>
        Public Function New_DB_TabCodAttSoggISARow() As _DB_TabCodAttSoggISARow
            Return CType(MyBase.NewRow, _DB_TabCodAttSoggISARow)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely instead of marking it Deleted,
        ''' so no pending deletion remains afterwards.
        ''' </summary>
        Public Sub Remove_DB_TabCodAttSoggISARow(ByVal row As _DB_TabCodAttSoggISARow)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the MaxLength and unique-key constraints; a duplicate ChiavePadre makes
        ''' this call throw and leaves the row detached.
        ''' </summary>
        Public Sub Add_DB_TabCodAttSoggISARow(ByVal row As _DB_TabCodAttSoggISARow)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates Rows as plain objects, so a For Each loop over the table must cast each item
        ''' to the typed row.
        ''' </summary>
        Public Overloads Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Overriding this makes NewRow, and every other path that creates rows for this table,
        ''' produce the typed row class.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As DataRow
            Return New _DB_TabCodAttSoggISARow(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class to DataTable, so the arrays it builds for this table use
        ''' that type.
        ''' </summary>
        Protected Overrides Function GetRowType() As Type
            Return GetType(_DB_TabCodAttSoggISARow)
        End Function

        ''' <summary>
        ''' Rows.Find searches the primary key set up in InitClass. When no row matches it returns
        ''' Nothing, and the cast passes that Nothing through.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As System.String) As _DB_TabCodAttSoggISARow
            Return CType(Rows.Find(New Object() {ChiavePadre}), _DB_TabCodAttSoggISARow)
        End Function

    End Class

    ''' <summary>
    ''' Typed row class: each property converts between a cell and a typed value through the
    ''' DataRowBase helpers, using the owning table's column fields.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _DB_TabCodAttSoggISARow
        Inherits DataRowBase

        ''' <summary>
        ''' Cached owning table, cast once here so each property reaches its column without a fresh
        ''' cast.
        ''' </summary>
        Private dtDB_TabCodAttSoggISA As _DB_TabCodAttSoggISADataTable

        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The builder has already attached the row to its table, so Table is set here, and the
            ' cast holds because only the typed table creates these rows.
            Me.dtDB_TabCodAttSoggISA = CType(MyBase.Table, _DB_TabCodAttSoggISADataTable)
        End Sub

        Public Property FLAG() As String
            Get
                ' A read writes the cell back only when the value no longer matches it, so a plain
                ' read raises no ColumnChanging or ColumnChanged events on the table.
                Dim column As DataColumn = dtDB_TabCodAttSoggISA.FLAGColumn
                Dim objReturnValue As Object = Me.Item(column)
                Dim returnValue As System.String = MyBase.GetFieldString(objReturnValue, dtDB_TabCodAttSoggISA.FLAGColumn.ColumnName)
                If Not Object.Equals(Me.Item(column), objReturnValue) Then Me.Item(column) = objReturnValue
                Return returnValue
            End Get
            Set(ByVal Value As String)
                ' SetField receives the current cell value and the new value, and whatever
                ' currentValue holds afterwards is written back to the cell; that write is what
                ' triggers the column's length check.
                Dim column As DataColumn = dtDB_TabCodAttSoggISA.FLAGColumn
                Dim currentValue As Object = Me.Item(column)
                MyBase.SetField(currentValue, Value, dtDB_TabCodAttSoggISA.FLAGColumn.ColumnName)
                Me.Item(column) = currentValue
            End Set
        End Property

        ''' <summary>
        ''' Key property: reading follows the same pattern as FLAG. Writing to a row already in the
        ''' table is checked against the unique key and the six-character limit.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Dim column As DataColumn = dtDB_TabCodAttSoggISA.ChiavePadreColumn
                Dim objReturnValue As Object = Me.Item(column)
                Dim returnValue As System.String = MyBase.GetFieldString(objReturnValue, dtDB_TabCodAttSoggISA.ChiavePadreColumn.ColumnName)
                If Not Object.Equals(Me.Item(column), objReturnValue) Then Me.Item(column) = objReturnValue
                Return returnValue
            End Get
            Set(ByVal Value As String)
                Dim column As DataColumn = dtDB_TabCodAttSoggISA.ChiavePadreColumn
                Dim currentValue As Object = Me.Item(column)
                MyBase.SetField(currentValue, Value, dtDB_TabCodAttSoggISA.ChiavePadreColumn.ColumnName)
                Me.Item(column) = currentValue
            End Set
        End Property

        ''' <summary>
        ''' Same read and write pattern as FLAG, within the five-character limit set on the column.
        ''' </summary>
        Public Property CodIsaImp() As String
            Get
                Dim column As DataColumn = dtDB_TabCodAttSoggISA.CodIsaImpColumn
                Dim objReturnValue As Object = Me.Item(column)
                Dim returnValue As System.String = MyBase.GetFieldString(objReturnValue, dtDB_TabCodAttSoggISA.CodIsaImpColumn.ColumnName)
                If Not Object.Equals(Me.Item(column), objReturnValue) Then Me.Item(column) = objReturnValue
                Return returnValue
            End Get
            Set(ByVal Value As String)
                Dim column As DataColumn = dtDB_TabCodAttSoggISA.CodIsaImpColumn
                Dim currentValue As Object = Me.Item(column)
                MyBase.SetField(currentValue, Value, dtDB_TabCodAttSoggISA.CodIsaImpColumn.ColumnName)
                Me.Item(column) = currentValue
            End Set
        End Property

        Public Property CodIsaAut() As String
            Get
                Dim column As DataColumn = dtDB_TabCodAttSoggISA.CodIsaAutColumn
                Dim objReturnValue As Object = Me.Item(column)
                Dim returnValue As System.String = MyBase.GetFieldString(objReturnValue, dtDB_TabCodAttSoggISA.CodIsaAutColumn.ColumnName)
                If Not Object.Equals(Me.Item(column), objReturnValue) Then Me.Item(column) = objReturnValue
                Return returnValue
            End Get
            Set(ByVal Value As String)
                Dim column As DataColumn = dtDB_TabCodAttSoggISA.CodIsaAutColumn
                Dim currentValue As Object = Me.Item(column)
                MyBase.SetField(currentValue, Value, dtDB_TabCodAttSoggISA.CodIsaAutColumn.ColumnName)
                Me.Item(column) = currentValue
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as FLAG; the column accepts descriptions of up to 60 characters.
        ''' </summary>
        Public Property DescrAtt() As String
            Get
                Dim column As DataColumn = dtDB_TabCodAttSoggISA.DescrAttColumn
                Dim objReturnValue As Object = Me.Item(column)
                Dim returnValue As System.String = MyBase.GetFieldString(objReturnValue, dtDB_TabCodAttSoggISA.DescrAttColumn.ColumnName)
                If Not Object.Equals(Me.Item(column), objReturnValue) Then Me.Item(column) = objReturnValue
                Return returnValue
            End Get
            Set(ByVal Value As String)
                Dim column As DataColumn = dtDB_TabCodAttSoggISA.DescrAttColumn
                Dim currentValue As Object = Me.Item(column)
                MyBase.SetField(currentValue, Value, dtDB_TabCodAttSoggISA.DescrAttColumn.ColumnName)
                Me.Item(column) = currentValue
            End Set
        End Property

        Public Property BarIsaImp() As String
            Get
                Dim column As DataColumn = dtDB_TabCodAttSoggISA.BarIsaImpColumn
                Dim objReturnValue As Object = Me.Item(column)
                Dim returnValue As System.String = MyBase.GetFieldString(objReturnValue, dtDB_TabCodAttSoggISA.BarIsaImpColumn.ColumnName)
                If Not Object.Equals(Me.Item(column), objReturnValue) Then Me.Item(column) = objReturnValue
                Return returnValue
            End Get
            Set(ByVal Value As String)
                Dim column As DataColumn = dtDB_TabCodAttSoggISA.BarIsaImpColumn
                Dim currentValue As Object = Me.Item(column)
                MyBase.SetField(currentValue, Value, dtDB_TabCodAttSoggISA.BarIsaImpColumn.ColumnName)
                Me.Item(column) = currentValue
            End Set
        End Property

        Public Property BarIsaAut() As String
            Get
                Dim column As DataColumn = dtDB_TabCodAttSoggISA.BarIsaAutColumn
                Dim objReturnValue As Object = Me.Item(column)
                Dim returnValue As System.String = MyBase.GetFieldString(objReturnValue, dtDB_TabCodAttSoggISA.BarIsaAutColumn.ColumnName)
                If Not Object.Equals(Me.Item(column), objReturnValue) Then Me.Item(column) = objReturnValue
                Return returnValue
            End Get
            Set(ByVal Value As String)
                Dim column As DataColumn = dtDB_TabCodAttSoggISA.BarIsaAutColumn
                Dim currentValue As Object = Me.Item(column)
                MyBase.SetField(currentValue, Value, dtDB_TabCodAttSoggISA.BarIsaAutColumn.ColumnName)
                Me.Item(column) = currentValue
            End Set
        End Property

        Public Property Manuale() As String
            Get
                Dim column As DataColumn = dtDB_TabCodAttSoggISA.ManualeColumn
                Dim objReturnValue As Object = Me.Item(column)
                Dim returnValue As System.String = MyBase.GetFieldString(objReturnValue, dtDB_TabCodAttSoggISA.ManualeColumn.ColumnName)
                If Not Object.Equals(Me.Item(column), objReturnValue) Then Me.Item(column) = objReturnValue
                Return returnValue
            End Get
            Set(ByVal Value As String)
                Dim column As DataColumn = dtDB_TabCodAttSoggISA.ManualeColumn
                Dim currentValue As Object = Me.Item(column)
                MyBase.SetField(currentValue, Value, dtDB_TabCodAttSoggISA.ManualeColumn.ColumnName)
                Me.Item(column) = currentValue
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored text as converted by GetFieldString; no date parsing happens here or
        ''' in the setter.
        ''' </summary>
        Public Property DataVar() As String
            Get
                Dim column As DataColumn = dtDB_TabCodAttSoggISA.DataVarColumn
                Dim objReturnValue As Object = Me.Item(column)
                Dim returnValue As System.String = MyBase.GetFieldString(objReturnValue, dtDB_TabCodAttSoggISA.DataVarColumn.ColumnName)
                If Not Object.Equals(Me.Item(column), objReturnValue) Then Me.Item(column) = objReturnValue
                Return returnValue
            End Get
            Set(ByVal Value As String)
                Dim column As DataColumn = dtDB_TabCodAttSoggISA.DataVarColumn
                Dim currentValue As Object = Me.Item(column)
                MyBase.SetField(currentValue, Value, dtDB_TabCodAttSoggISA.DataVarColumn.ColumnName)
                Me.Item(column) = currentValue
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as the text properties, but GetFieldShort does the conversion and the value
        ''' is an Int16.
        ''' </summary>
        Public Property TipoISA() As System.Int16
            Get
                Dim column As DataColumn = dtDB_TabCodAttSoggISA.TipoISAColumn
                Dim objReturnValue As Object = Me.Item(column)
                Dim returnValue As System.Int16 = MyBase.GetFieldShort(objReturnValue, dtDB_TabCodAttSoggISA.TipoISAColumn.ColumnName)
                If Not Object.Equals(Me.Item(column), objReturnValue) Then Me.Item(column) = objReturnValue
                Return returnValue
            End Get
            Set(ByVal Value As System.Int16)
                Dim column As DataColumn = dtDB_TabCodAttSoggISA.TipoISAColumn
                Dim currentValue As Object = Me.Item(column)
                MyBase.SetField(currentValue, Value, dtDB_TabCodAttSoggISA.TipoISAColumn.ColumnName)
                Me.Item(column) = currentValue
            End Set
        End Property

        Public Property BarAttEscl() As String
            Get
                Dim column As DataColumn = dtDB_TabCodAttSoggISA.BarAttEsclColumn
                Dim objReturnValue As Object = Me.Item(column)
                Dim returnValue As System.String = MyBase.GetFieldString(objReturnValue, dtDB_TabCodAttSoggISA.BarAttEsclColumn.ColumnName)
                If Not Object.Equals(Me.Item(column), objReturnValue) Then Me.Item(column) = objReturnValue
                Return returnValue
            End Get
            Set(ByVal Value As String)
                Dim column As DataColumn = dtDB_TabCodAttSoggISA.BarAttEsclColumn
                Dim currentValue As Object = Me.Item(column)
                MyBase.SetField(currentValue, Value, dtDB_TabCodAttSoggISA.BarAttEsclColumn.ColumnName)
                Me.Item(column) = currentValue
            End Set
        End Property

        ''' <summary>
        ''' Reads the auto-number through GetFieldInt. Setting it replaces the number AutoIncrement
        ''' assigned, and later new rows keep counting from the table's own sequence.
        ''' </summary>
        Public Property Sys_Identity() As System.Int32
            Get
                Dim column As DataColumn = dtDB_TabCodAttSoggISA.Sys_IdentityColumn
                Dim objReturnValue As Object = Me.Item(column)
                Dim returnValue As System.Int32 = MyBase.GetFieldInt(objReturnValue, dtDB_TabCodAttSoggISA.Sys_IdentityColumn.ColumnName)
                If Not Object.Equals(Me.Item(column), objReturnValue) Then Me.Item(column) = objReturnValue
                Return returnValue
            End Get
            Set(ByVal Value As System.Int32)
                Dim column As DataColumn = dtDB_TabCodAttSoggISA.Sys_IdentityColumn
                Dim currentValue As Object = Me.Item(column)
                MyBase.SetField(currentValue, Value, dtDB_TabCodAttSoggISA.Sys_IdentityColumn.ColumnName)
                Me.Item(column) = currentValue
            End Set
        End Property

    End Class

End Class
