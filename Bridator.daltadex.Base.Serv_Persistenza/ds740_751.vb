' Defines a typed ADO.NET dataset that holds one table named "740_751", plus a typed table class
' that builds its sixteen columns and a typed row class that reads and writes each column through
' the base row's field helpers. The dataset either builds the table itself through InitClass or,
' during deserialization, rebuilds it from a stored XML schema and merges the data in. The table
' keeps one DataColumn field per column, and every row property reads its column through those
' fields. So whenever columns come from anywhere but the table's own InitClass (after a clone or
' deserialization), InitVars must rebind the fields by name before any row is used.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System


''' <summary>
''' Marked serializable so the custom constructor taking SerializationInfo is used to rebuild the
''' dataset when it is deserialized.
''' </summary>
<Serializable()>
<System.Diagnostics.DebuggerStepThrough()>
Public Class ds740_751

    Inherits DataSetBase

    ''' <summary>
    ''' Typed handle to the single table, held so the _740_751 property needs no lookup. It must
    ''' always refer to the table in this instance's own Tables collection, which is why both Clone
    ''' and the deserialization path call InitVars.
    ''' </summary>
    Private dt740_751 As _740_751DataTable

    ''' <summary>
    ''' Normal construction path: InitClass creates the table with its full column set and
    ''' constraint.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.InitClass()

    End Sub
    ''' <summary>
    ''' Deserialization constructor. When a schema string is stored, the table is rebuilt from it
    ''' and the data is merged in. Otherwise the dataset is built fresh as in the parameterless
    ''' constructor.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' The value stored under "XmlSchema" is read back as a string. A Nothing result selects
        ' the InitClass branch below.
        Dim schema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If Not schema Is Nothing Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ' The schema is parsed into a scratch DataSet, so its table definitions can be
            ' inspected before anything is added to this instance.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(schema)))
            ' The typed table is created only when the schema actually contains a table named
            ' "740_751". Otherwise this dataset gets only whatever the merge below adds.
            If Not ds.Tables("740_751") Is Nothing Then
                ' The table(DataTable) constructor copies only the name and does not run
                ' InitClass, so this typed table starts with no columns. Its columns arrive from
                ' the merge below.
                Me.Tables.Add(New _740_751DataTable(ds.Tables("740_751")))
            End If
            ' Name and constraint setting are taken from the schema rather than from the InitClass
            ' defaults.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets the merge create the columns the empty typed table
            ' lacks, so the stored schema decides the column set on this path.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars must come after the merge. Before it, the columns do not exist yet and
            ' every column field would bind to Nothing.
            Me.InitVars()
        Else
            Me.InitClass()
        End If

        ' Runs in both branches, after the table is in place.
        MyBase.GetSerializationData(info, context)

    End Sub


    ''' <summary>
    ''' Re-reads the typed table field by name from Tables and then rebinds that table's column
    ''' fields. If no "740_751" table exists, the field stays Nothing and the table step is skipped.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt740_751 = CType(Me.Tables("740_751"), _740_751DataTable)
        If Not dt740_751 Is Nothing Then dt740_751.InitVars()

    End Sub

    ''' <summary>
    ''' Builds the fresh dataset. A dataset made here has EnforceConstraints on, so the table's
    ''' unique key is checked on every change.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds740_751"
        Me.EnforceConstraints = True

        'Create DataTables. 
        dt740_751 = New _740_751DataTable()
        Me.Tables.Add(dt740_751)

    End Sub
    ''' <summary>
    ''' Returning False keeps the Tables collection out of property-based serialization. Tables are
    ''' instead rebuilt either by InitClass or from the schema in the serialization constructor.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False

    End Function
    ''' <summary>
    ''' Same reasoning as ShouldSerializeTables, applied to relations. This dataset defines none of
    ''' its own.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False

    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type is exactly objtype, cast to DataTableBase.
    ''' Type.Equals does not match subclasses. Nothing is returned when no table matches or the
    ''' dataset has no tables.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim ds As DataTable

        For Each ds In Me.Tables
            If ds.GetType.Equals(objtype) Then Return CType(ds, DataTableBase)
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Typed access to the table. It returns the field set by InitClass or InitVars, so it can be
    ''' Nothing after deserializing a schema that lacked the table.
    ''' </summary>
    Public ReadOnly Property _740_751() As _740_751DataTable
        Get
            Return Me.dt740_751
        End Get

    End Property

    ''' <summary>
    ''' The base Clone copies structure but not rows, into a new instance of this class.
    ''' </summary>
    Public Overrides Function Clone() As DataSet

        Dim dsTemp As ds740_751 = CType(MyBase.Clone, ds740_751)
        ' Rebinds the copy's field to the table in the copy's own Tables, so _740_751 on the clone
        ' does not return a stale reference.
        dsTemp.InitVars()
        Return dsTemp
    End Function


    ''' <summary>
    ''' Typed table: it defines the columns, their lengths and the unique key, creates typed rows,
    ''' and offers key lookup plus add, remove and enumeration helpers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Public Class _740_751DataTable

        Inherits DataTableBase

        Implements System.Collections.IEnumerable


        ''' <summary>
        ''' Each dc field caches one DataColumn for the row properties. They are set by InitClass
        ''' when the table is built here, or looked up by name in InitVars otherwise.
        ''' </summary>
        Private dcFLAG As DataColumn

        Private dcDatVar As DataColumn

        Private dcOraVar As DataColumn

        Private dcFlagEdit As DataColumn

        Private dcChiavePadreDic As DataColumn

        Private dcChiavePadreCustom As DataColumn

        Private dcChiaveCustom As DataColumn

        Private dcChiaveMov As DataColumn

        Private dcCheckRigo As DataColumn

        Private dcDescrizione As DataColumn

        Private dcImporto As DataColumn

        Private dcProvenienza As DataColumn

        Private dcConto As DataColumn

        Private dcSys_NumArc As DataColumn

        Private dcSys_Identity As DataColumn

        Private dcSys_NumDic As DataColumn



        ''' <summary>
        ''' Builds a complete table: InitClass adds every column and the unique key, and then the
        ''' base-class settings are assigned.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_751")
            Call Me.InitClass()
            ' Both constructors assign the same values to these base properties, so a table built
            ' from a schema carries the same settings as a freshly built one.
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"

        End Sub

        ''' <summary>
        ''' Takes only the name of the given table. No columns or constraints are copied, so callers
        ''' must add the columns and then call InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"

        End Sub

        ''' <summary>
        ''' Binds each column field by name. A name missing from Columns leaves that field Nothing,
        ''' and the matching row property would then fail when used.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
            Me.dcCheckRigo = MyBase.Columns("CheckRigo")
            Me.dcDescrizione = MyBase.Columns("Descrizione")
            Me.dcImporto = MyBase.Columns("Importo")
            Me.dcProvenienza = MyBase.Columns("Provenienza")
            Me.dcConto = MyBase.Columns("Conto")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")

        End Sub

        ''' <summary>
        ''' Creates the sixteen columns in a fixed order. String columns get a MaxLength, so
        ''' assigning a longer value (for example 96 characters to Descrizione, which allows 95)
        ''' makes the row assignment throw.
        ''' </summary>
        Private Sub InitClass()

            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)

            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)

            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)

            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)

            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property marks the four Chiave columns. Sys_NumArc is part of the
            ' unique key below but carries no such property.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreDic)

            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)

            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)

            Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveMov)

            Me.dcCheckRigo = New DataColumn("CheckRigo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCheckRigo.MaxLength = 1
            MyBase.Columns.Add(Me.dcCheckRigo)

            Me.dcDescrizione = New DataColumn("Descrizione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDescrizione.MaxLength = 95
            MyBase.Columns.Add(Me.dcDescrizione)

            ' Importo is the only Decimal column and has no MaxLength, since the limit applies
            ' only to strings.
            Me.dcImporto = New DataColumn("Importo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImporto)

            Me.dcProvenienza = New DataColumn("Provenienza", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcProvenienza.MaxLength = 30
            MyBase.Columns.Add(Me.dcProvenienza)

            Me.dcConto = New DataColumn("Conto", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcConto.MaxLength = 10
            MyBase.Columns.Add(Me.dcConto)

            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)

            ' Sys_Identity cannot be null and numbers itself: with seed 1 and step 1, the first
            ' generated value is 1, the next 2, then 3, and so on.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1

            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)

            ' Sys_NumDic cannot be null and has no default or auto-increment, so it must be
            ' assigned before the row is added to the table, or the add throws.
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)

            ' The True argument makes this five-column unique constraint the table's primary key.
            ' This is what FindByKey relies on. A second row with the same five values is rejected
            ' while constraints are enforced.
            Me.Constraints.Add(New UniqueConstraint("Uqc740_751", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc}, True))

        End Sub


        ''' <summary>
        ''' Each Column property exposes the cached field used by the row class. It returns Nothing
        ''' if InitVars found no column of that name.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn

            Get
                Return Me.dcFLAG

            End Get

        End Property

        Public ReadOnly Property DatVarColumn() As DataColumn

            Get
                Return Me.dcDatVar

            End Get

        End Property

        Public ReadOnly Property OraVarColumn() As DataColumn

            Get
                Return Me.dcOraVar

            End Get

        End Property

        Public ReadOnly Property FlagEditColumn() As DataColumn

            Get
                Return Me.dcFlagEdit

            End Get

        End Property

        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn

            Get
                Return Me.dcChiavePadreDic

            End Get

        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn

            Get
                Return Me.dcChiavePadreCustom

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

        Public ReadOnly Property CheckRigoColumn() As DataColumn

            Get
                Return Me.dcCheckRigo

            End Get

        End Property

        Public ReadOnly Property DescrizioneColumn() As DataColumn

            Get
                Return Me.dcDescrizione

            End Get

        End Property

        Public ReadOnly Property ImportoColumn() As DataColumn

            Get
                Return Me.dcImporto

            End Get

        End Property

        Public ReadOnly Property ProvenienzaColumn() As DataColumn

            Get
                Return Me.dcProvenienza

            End Get

        End Property

        Public ReadOnly Property ContoColumn() As DataColumn

            Get
                Return Me.dcConto

            End Get

        End Property

        Public ReadOnly Property Sys_NumArcColumn() As DataColumn

            Get
                Return Me.dcSys_NumArc

            End Get

        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn

            Get
                Return Me.dcSys_Identity

            End Get

        End Property

        Public ReadOnly Property Sys_NumDicColumn() As DataColumn

            Get
                Return Me.dcSys_NumDic

            End Get

        End Property


        ''' <summary>
        ''' This equals Rows.Count, which still includes rows marked deleted until their changes are
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count

            End Get

        End Property


        ''' <summary>
        ''' The cast holds because NewRowFromBuilder creates only _740_751Row instances. An index
        ''' outside 0 to Count-1 throws from Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_751Row

            Get
                Return CType(Me.Rows(index), _740_751Row)

            End Get

        End Property

        ''' <summary>
        ''' The base Clone copies the column structure into a new instance. InitVars then rebinds
        ''' the clone's column fields to its own columns, not this table's.
        ''' </summary>
        Public Overrides Function Clone() As DataTable

            Dim dtTemp As _740_751DataTable = CType(MyBase.Clone, _740_751DataTable)
            dtTemp.InitVars()
            Return dtTemp

        End Function

        '*** NewRow
        Public Function New_740_751Row() As _740_751Row

            ' NewRow goes through NewRowFromBuilder, so the result is a typed row that is detached
            ' until it is passed to Add_740_751Row. Its Sys_Identity value is generated here.
            Return CType(Me.NewRow, _740_751Row)

        End Function


        '*** RemoveRow
        Public Sub Remove_740_751Row(ByVal row As _740_751Row)
            ' Rows.Remove takes the row out of the collection entirely instead of marking it
            ' deleted, so no pending delete is left for later change processing.
            Me.Rows.Remove(row)

        End Sub



        '*** AddRow
        Public Sub Add_740_751Row(ByVal row As _740_751Row)
            ' Adding checks AllowDBNull, MaxLength and the unique key. For example, a row whose
            ' Sys_NumDic was never set is rejected here.
            Me.Rows.Add(row)

        End Sub


        '*** Enumerator
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator

            ' Enumerates the underlying rows, which are _740_751Row objects, including any still
            ' marked deleted.
            Return Me.Rows.GetEnumerator
        End Function

        '*** Create row
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow

            ' Called by the DataTable machinery whenever it creates a row, which is why every row
            ' in this table can be cast to _740_751Row.
            Return New _740_751Row(builder)

        End Function


        '*** GetRowType
        Protected Overrides Function GetRowType() As System.Type

            ' Tells the DataTable which row type to use when it creates typed row arrays.
            Return GetType(_740_751Row)

        End Function

        '*** FindByKey
        Public Function FindByKey(ChiavePadreDic As String, ChiavePadreCustom As String, ChiaveCustom As String, ChiaveMov As String, Sys_NumArc As String) As _740_751Row
            ' The five values must be given in the order of the primary key: ChiavePadreDic,
            ' ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc. Nothing is returned when no
            ' row matches. Rows.Find needs the primary key set by the unique constraint in
            ' InitClass.
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_751Row)

        End Function

    End Class


    ''' <summary>
    ''' Typed row: one property per column, each routed through the base row's GetField and SetField
    ''' helpers using the parent table's cached columns.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Public Class _740_751Row

        Inherits DataRowBase

        ''' <summary>
        ''' Parent table, cached once at construction so every property can reach its column fields
        ''' without casting Table each time.
        ''' </summary>
        Private dt740_751 As _740_751DataTable


        ''' <summary>
        ''' Rows are built only by the table through NewRowFromBuilder, so Me.Table is already the
        ''' typed table when this cast runs.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_751 = CType(Me.Table, _740_751DataTable)

        End Sub


        Public Property FLAG() As String
            Get
                Dim objCol As DataColumn = dt740_751.FLAGColumn
                Dim objValue As Object = MyBase.Item(objCol)
                Dim strValue As String = MyBase.GetFieldString(objValue, dt740_751.FLAGColumn.ColumnName)
                ' Every getter writes objValue back to the column only when reading changed it. A
                ' read that leaves the stored value as it is makes no assignment and raises no
                ' column-change events.
                If Not System.Object.Equals(objValue, MyBase.Item(objCol)) Then MyBase.Item(objCol) = objValue
                Return strValue

            End Get

            Set(ByVal Value As String)
                Dim objCol As DataColumn = dt740_751.FLAGColumn
                Dim objValue As Object = MyBase.Item(objCol)
                ' SetField receives the current stored value together with the new Value. The
                ' resulting objValue is then written back unconditionally, so the row's length,
                ' null and key rules are applied on every set.
                MyBase.SetField(Of String)(objValue, Value, dt740_751.FLAGColumn.ColumnName)
                MyBase.Item(objCol) = objValue

            End Set

        End Property


        Public Property DatVar() As String
            Get
                Dim objCol As DataColumn = dt740_751.DatVarColumn
                Dim objValue As Object = MyBase.Item(objCol)
                Dim strValue As String = MyBase.GetFieldString(objValue, dt740_751.DatVarColumn.ColumnName)
                If Not System.Object.Equals(objValue, MyBase.Item(objCol)) Then MyBase.Item(objCol) = objValue
                Return strValue

            End Get

            Set(ByVal Value As String)
                Dim objCol As DataColumn = dt740_751.DatVarColumn
                Dim objValue As Object = MyBase.Item(objCol)
                MyBase.SetField(Of String)(objValue, Value, dt740_751.DatVarColumn.ColumnName)
                MyBase.Item(objCol) = objValue

            End Set

        End Property


        Public Property OraVar() As String
            Get
                Dim objCol As DataColumn = dt740_751.OraVarColumn
                Dim objValue As Object = MyBase.Item(objCol)
                Dim strValue As String = MyBase.GetFieldString(objValue, dt740_751.OraVarColumn.ColumnName)
                If Not System.Object.Equals(objValue, MyBase.Item(objCol)) Then MyBase.Item(objCol) = objValue
                Return strValue

            End Get

            Set(ByVal Value As String)
                Dim objCol As DataColumn = dt740_751.OraVarColumn
                Dim objValue As Object = MyBase.Item(objCol)
                MyBase.SetField(Of String)(objValue, Value, dt740_751.OraVarColumn.ColumnName)
                MyBase.Item(objCol) = objValue

            End Set

        End Property


        Public Property FlagEdit() As String
            Get
                Dim objCol As DataColumn = dt740_751.FlagEditColumn
                Dim objValue As Object = MyBase.Item(objCol)
                Dim strValue As String = MyBase.GetFieldString(objValue, dt740_751.FlagEditColumn.ColumnName)
                If Not System.Object.Equals(objValue, MyBase.Item(objCol)) Then MyBase.Item(objCol) = objValue
                Return strValue

            End Get

            Set(ByVal Value As String)
                Dim objCol As DataColumn = dt740_751.FlagEditColumn
                Dim objValue As Object = MyBase.Item(objCol)
                MyBase.SetField(Of String)(objValue, Value, dt740_751.FlagEditColumn.ColumnName)
                MyBase.Item(objCol) = objValue

            End Set

        End Property


        Public Property ChiavePadreDic() As String
            Get
                Dim objCol As DataColumn = dt740_751.ChiavePadreDicColumn
                Dim objValue As Object = MyBase.Item(objCol)
                Dim strValue As String = MyBase.GetFieldString(objValue, dt740_751.ChiavePadreDicColumn.ColumnName)
                If Not System.Object.Equals(objValue, MyBase.Item(objCol)) Then MyBase.Item(objCol) = objValue
                Return strValue

            End Get

            Set(ByVal Value As String)
                Dim objCol As DataColumn = dt740_751.ChiavePadreDicColumn
                Dim objValue As Object = MyBase.Item(objCol)
                MyBase.SetField(Of String)(objValue, Value, dt740_751.ChiavePadreDicColumn.ColumnName)
                MyBase.Item(objCol) = objValue

            End Set

        End Property


        Public Property ChiavePadreCustom() As String
            Get
                Dim objCol As DataColumn = dt740_751.ChiavePadreCustomColumn
                Dim objValue As Object = MyBase.Item(objCol)
                Dim strValue As String = MyBase.GetFieldString(objValue, dt740_751.ChiavePadreCustomColumn.ColumnName)
                If Not System.Object.Equals(objValue, MyBase.Item(objCol)) Then MyBase.Item(objCol) = objValue
                Return strValue

            End Get

            Set(ByVal Value As String)
                Dim objCol As DataColumn = dt740_751.ChiavePadreCustomColumn
                Dim objValue As Object = MyBase.Item(objCol)
                MyBase.SetField(Of String)(objValue, Value, dt740_751.ChiavePadreCustomColumn.ColumnName)
                MyBase.Item(objCol) = objValue

            End Set

        End Property


        Public Property ChiaveCustom() As String
            Get
                Dim objCol As DataColumn = dt740_751.ChiaveCustomColumn
                Dim objValue As Object = MyBase.Item(objCol)
                Dim strValue As String = MyBase.GetFieldString(objValue, dt740_751.ChiaveCustomColumn.ColumnName)
                If Not System.Object.Equals(objValue, MyBase.Item(objCol)) Then MyBase.Item(objCol) = objValue
                Return strValue

            End Get

            Set(ByVal Value As String)
                Dim objCol As DataColumn = dt740_751.ChiaveCustomColumn
                Dim objValue As Object = MyBase.Item(objCol)
                MyBase.SetField(Of String)(objValue, Value, dt740_751.ChiaveCustomColumn.ColumnName)
                MyBase.Item(objCol) = objValue

            End Set

        End Property


        Public Property ChiaveMov() As String
            Get
                Dim objCol As DataColumn = dt740_751.ChiaveMovColumn
                Dim objValue As Object = MyBase.Item(objCol)
                Dim strValue As String = MyBase.GetFieldString(objValue, dt740_751.ChiaveMovColumn.ColumnName)
                If Not System.Object.Equals(objValue, MyBase.Item(objCol)) Then MyBase.Item(objCol) = objValue
                Return strValue

            End Get

            Set(ByVal Value As String)
                Dim objCol As DataColumn = dt740_751.ChiaveMovColumn
                Dim objValue As Object = MyBase.Item(objCol)
                MyBase.SetField(Of String)(objValue, Value, dt740_751.ChiaveMovColumn.ColumnName)
                MyBase.Item(objCol) = objValue

            End Set

        End Property


        Public Property CheckRigo() As String
            Get
                Dim objCol As DataColumn = dt740_751.CheckRigoColumn
                Dim objValue As Object = MyBase.Item(objCol)
                Dim strValue As String = MyBase.GetFieldString(objValue, dt740_751.CheckRigoColumn.ColumnName)
                If Not System.Object.Equals(objValue, MyBase.Item(objCol)) Then MyBase.Item(objCol) = objValue
                Return strValue

            End Get

            Set(ByVal Value As String)
                Dim objCol As DataColumn = dt740_751.CheckRigoColumn
                Dim objValue As Object = MyBase.Item(objCol)
                MyBase.SetField(Of String)(objValue, Value, dt740_751.CheckRigoColumn.ColumnName)
                MyBase.Item(objCol) = objValue

            End Set

        End Property


        Public Property Descrizione() As String
            Get
                Dim objCol As DataColumn = dt740_751.DescrizioneColumn
                Dim objValue As Object = MyBase.Item(objCol)
                Dim strValue As String = MyBase.GetFieldString(objValue, dt740_751.DescrizioneColumn.ColumnName)
                If Not System.Object.Equals(objValue, MyBase.Item(objCol)) Then MyBase.Item(objCol) = objValue
                Return strValue

            End Get

            Set(ByVal Value As String)
                Dim objCol As DataColumn = dt740_751.DescrizioneColumn
                Dim objValue As Object = MyBase.Item(objCol)
                MyBase.SetField(Of String)(objValue, Value, dt740_751.DescrizioneColumn.ColumnName)
                MyBase.Item(objCol) = objValue

            End Set

        End Property


        ''' <summary>
        ''' Same read, write-back and set pattern as the string properties, using the decimal
        ''' helpers on the Importo column.
        ''' </summary>
        Public Property Importo() As Decimal
            Get
                Dim objCol As DataColumn = dt740_751.ImportoColumn
                Dim objValue As Object = MyBase.Item(objCol)
                Dim decValue As Decimal = MyBase.GetFieldDec(objValue, dt740_751.ImportoColumn.ColumnName)
                If Not System.Object.Equals(objValue, MyBase.Item(objCol)) Then MyBase.Item(objCol) = objValue
                Return decValue

            End Get

            Set(ByVal Value As Decimal)
                Dim objCol As DataColumn = dt740_751.ImportoColumn
                Dim objValue As Object = MyBase.Item(objCol)
                MyBase.SetField(Of Decimal)(objValue, Value, dt740_751.ImportoColumn.ColumnName)
                MyBase.Item(objCol) = objValue

            End Set

        End Property
        ''' <summary>
        ''' Read-only variant of Importo that forwards bolNegative to the GetFieldDec overload. It
        ''' applies the same write-back rule as the other getters and has no setter.
        ''' </summary>
        Public ReadOnly Property Importo(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objCol As DataColumn = dt740_751.ImportoColumn
                Dim objValue As Object = MyBase.Item(objCol)
                Dim decValue As Decimal = MyBase.GetFieldDec(objValue, dt740_751.ImportoColumn.ColumnName, bolNegative)
                If Not System.Object.Equals(objValue, MyBase.Item(objCol)) Then MyBase.Item(objCol) = objValue
                Return decValue

            End Get

        End Property


        Public Property Provenienza() As String
            Get
                Dim objCol As DataColumn = dt740_751.ProvenienzaColumn
                Dim objValue As Object = MyBase.Item(objCol)
                Dim strValue As String = MyBase.GetFieldString(objValue, dt740_751.ProvenienzaColumn.ColumnName)
                If Not System.Object.Equals(objValue, MyBase.Item(objCol)) Then MyBase.Item(objCol) = objValue
                Return strValue

            End Get

            Set(ByVal Value As String)
                Dim objCol As DataColumn = dt740_751.ProvenienzaColumn
                Dim objValue As Object = MyBase.Item(objCol)
                MyBase.SetField(Of String)(objValue, Value, dt740_751.ProvenienzaColumn.ColumnName)
                MyBase.Item(objCol) = objValue

            End Set

        End Property


        Public Property Conto() As String
            Get
                Dim objCol As DataColumn = dt740_751.ContoColumn
                Dim objValue As Object = MyBase.Item(objCol)
                Dim strValue As String = MyBase.GetFieldString(objValue, dt740_751.ContoColumn.ColumnName)
                If Not System.Object.Equals(objValue, MyBase.Item(objCol)) Then MyBase.Item(objCol) = objValue
                Return strValue

            End Get

            Set(ByVal Value As String)
                Dim objCol As DataColumn = dt740_751.ContoColumn
                Dim objValue As Object = MyBase.Item(objCol)
                MyBase.SetField(Of String)(objValue, Value, dt740_751.ContoColumn.ColumnName)
                MyBase.Item(objCol) = objValue

            End Set

        End Property


        Public Property Sys_NumArc() As String
            Get
                Dim objCol As DataColumn = dt740_751.Sys_NumArcColumn
                Dim objValue As Object = MyBase.Item(objCol)
                Dim strValue As String = MyBase.GetFieldString(objValue, dt740_751.Sys_NumArcColumn.ColumnName)
                If Not System.Object.Equals(objValue, MyBase.Item(objCol)) Then MyBase.Item(objCol) = objValue
                Return strValue

            End Get

            Set(ByVal Value As String)
                Dim objCol As DataColumn = dt740_751.Sys_NumArcColumn
                Dim objValue As Object = MyBase.Item(objCol)
                MyBase.SetField(Of String)(objValue, Value, dt740_751.Sys_NumArcColumn.ColumnName)
                MyBase.Item(objCol) = objValue

            End Set

        End Property


        ''' <summary>
        ''' Sys_Identity is auto-incremented at row creation, but the setter can still overwrite it.
        ''' Any value written must keep the column non-null.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Dim objCol As DataColumn = dt740_751.Sys_IdentityColumn
                Dim objValue As Object = MyBase.Item(objCol)
                Dim intValue As Integer = MyBase.GetFieldInt(objValue, dt740_751.Sys_IdentityColumn.ColumnName)
                If Not System.Object.Equals(objValue, MyBase.Item(objCol)) Then MyBase.Item(objCol) = objValue
                Return intValue

            End Get

            Set(ByVal Value As Integer)
                Dim objCol As DataColumn = dt740_751.Sys_IdentityColumn
                Dim objValue As Object = MyBase.Item(objCol)
                MyBase.SetField(Of Int32)(objValue, Value, dt740_751.Sys_IdentityColumn.ColumnName)
                MyBase.Item(objCol) = objValue

            End Set

        End Property


        Public Property Sys_NumDic() As Integer
            Get
                Dim objCol As DataColumn = dt740_751.Sys_NumDicColumn
                Dim objValue As Object = MyBase.Item(objCol)
                Dim intValue As Integer = MyBase.GetFieldInt(objValue, dt740_751.Sys_NumDicColumn.ColumnName)
                If Not System.Object.Equals(objValue, MyBase.Item(objCol)) Then MyBase.Item(objCol) = objValue
                Return intValue

            End Get

            Set(ByVal Value As Integer)
                Dim objCol As DataColumn = dt740_751.Sys_NumDicColumn
                Dim objValue As Object = MyBase.Item(objCol)
                ' The write goes through the row indexer, so a null produced by SetField would be
                ' rejected, because Sys_NumDic does not allow DBNull.
                MyBase.SetField(Of Int32)(objValue, Value, dt740_751.Sys_NumDicColumn.ColumnName)
                MyBase.Item(objCol) = objValue

            End Set

        End Property


    End Class


End Class
