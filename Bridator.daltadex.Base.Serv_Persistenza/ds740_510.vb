' Defines a serializable DataSet with one table, "740_510", which has a fixed set of typed
' columns, a five-column primary key and typed row accessors. A fresh instance builds the table
' and its columns in InitClass. A deserialized instance instead rebuilds them from an XmlSchema
' string and then calls InitVars. In both cases the cached table and column fields must point at
' the objects actually held in the collections, because every typed property reads through those
' fields. Rows are _740_510Row objects created through NewRowFromBuilder; each row caches its
' owning table and reads or writes values through the DataRowBase helpers, passing the column's
' name.
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Collections
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), _
System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_510
    Inherits DataSetBase


    ''' <summary>
    ''' Cached typed reference to the table, returned by the _740_510 property; InitClass or
    ''' InitVars must set it, otherwise the property returns Nothing.
    ''' </summary>
    Private dt740_510 As _740_510DataTable

    ''' <summary>
    ''' Fresh construction path: the table and all of its columns are created here, so no InitVars
    ''' call is needed.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Call InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor: when the stream carries an "XmlSchema" string, the table is
    ''' rebuilt from that schema rather than from InitClass, and the row data is loaded afterwards
    ''' by GetSerializationData.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table is added empty, with no columns; the Merge below supplies its
            ' columns from the schema, matching on the table name.
            If Not (ds.Tables("740_510") Is Nothing) Then
                Tables.Add(New _740_510DataTable(ds.Tables("740_510")))
            End If
            ' Name and constraint setting are copied before the merge so the rebuilt dataset
            ' behaves like the serialized one.
            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets the merge create every column the schema defines on the
            ' typed table that was added empty above.
            Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Column fields are still Nothing after the merge, because the DataTable constructor
            ' used above skips InitClass; this call binds them by name.
            InitVars()
        Else
            ' No schema in the stream, so the layout is built from scratch, exactly as the public
            ' constructor does.
            Call InitClass()
        End If
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds dt740_510 to whatever table named "740_510" is currently in Tables. If there is
    ''' none, the field becomes Nothing and the column rebinding is skipped.
    ''' </summary>
    Friend Sub InitVars()
        dt740_510 = CType(Tables("740_510"), _740_510DataTable)
        If Not (dt740_510 Is Nothing) Then
            dt740_510.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Builds the only table with constraints enforced, so adding a row that duplicates the primary
    ''' key raises an exception immediately.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "ds740_510"
        EnforceConstraints = True
        dt740_510 = New _740_510DataTable
        Tables.Add(dt740_510)
    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection from being serialized as a property of its own;
    ''' the table layout travels in the XmlSchema instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Linear scan that returns the first table whose runtime type is exactly objtype. Subclasses
    ''' do not match, and the result is Nothing when no table matches.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim ext As DataTable
        For Each ext In Tables
            If Object.Equals(ext.GetType(), objtype) Then
                ' If objtype names a DataTable type that does not derive from DataTableBase, this
                ' cast throws instead of returning Nothing.
                Return CType(ext, DataTableBase)
            End If
        Next
        Return Nothing
    End Function


    Public ReadOnly Property _740_510() As _740_510DataTable
        Get
            Return dt740_510
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the schema into a new ds740_510, but its cached table field may not
    ''' point at the clone's table; InitVars rebinds it before the clone is returned.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_510 = CType(MyBase.Clone, ds740_510)
        cln.InitVars()
        Return cln
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_510DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Cached column references, one for each column, read by the *Column properties and by
        ''' every row accessor.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcCodFis As DataColumn
        Private dcImposta As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn


        ''' <summary>
        ''' Creates the columns itself, then sets the DataTableBase settings; the other constructor
        ''' sets the same values so that a table rebuilt from a schema carries them too.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_510")
            Call InitClass()
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Used only when rebuilding from a schema: it takes just the name of the given table, adds
        ''' no columns, and relies on a later merge and an InitVars call.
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
        ''' Looks up each column by name. A name that is absent leaves its field Nothing, and the
        ''' matching row property then fails when it is used.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcChiaveMov = MyBase.Columns("ChiaveMov")
            dcCodFis = MyBase.Columns("CodFis")
            dcImposta = MyBase.Columns("Imposta")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Column order and names here define the table layout; InitVars and FindByKey depend on
        ''' these exact names and on the key order below.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength caps string values, so assigning "AB" to a column with MaxLength 1 raises
            ' an exception at assignment time.
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property is only metadata stored on the column; the actual key is
            ' the constraint added at the end of this method.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveMov)
            dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodFis.MaxLength = 16
            dcCodFis.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcCodFis)
            ' The only 64-bit numeric column; its row property reads it through GetFieldlong with
            ' a sign flag.
            dcImposta = New DataColumn("Imposta", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImposta)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            ' Filled automatically when rows are created: the first row gets 1, the next 2, and so
            ' on, because the seed is 1 and the step is 1.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' No default and no auto-increment, so a caller must set Sys_NumDic before the row is
            ' added, or the add fails on the null.
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)
            ' The final True makes these five columns the primary key, which Rows.Find in
            ' FindByKey needs. A second row with the same five values raises a ConstraintException
            ' while constraints are enforced.
            MyBase.Constraints.Add(New UniqueConstraint("Uqc740_510", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
        End Sub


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


        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property


        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return dcCodFis
            End Get
        End Property


        Public ReadOnly Property ImpostaColumn() As DataColumn
            Get
                Return dcImposta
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
        ''' Row count, including rows marked deleted that are still in the collection.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer; an index outside 0 to Count-1 makes Rows(index) throw.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_510Row
            Get
                Return CType(Rows(index), _740_510Row)
            End Get
        End Property

        ''' <summary>
        ''' After the base clone copies the columns, the new table's cached column fields must be
        ''' rebound to its own columns, which InitVars does.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim table As _740_510DataTable = CType(MyBase.Clone, _740_510DataTable)
            table.InitVars()
            Return table
        End Function


        ''' <summary>
        ''' Returns a detached typed row built through NewRowFromBuilder; it becomes part of the
        ''' table only after Add_740_510Row.
        ''' </summary>
        Public Function New_740_510Row() As _740_510Row
            Return CType(NewRow, _740_510Row)
        End Function

        Public Sub Remove_740_510Row(ByVal row As _740_510Row)
            Rows.Remove(row)
        End Sub

        Public Sub Add_740_510Row(ByVal row As _740_510Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the underlying DataRow objects, so a For Each loop can declare its variable
        ''' as _740_510Row and cast each item.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements IEnumerable.GetEnumerator
            Return Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' The base DataTable calls this for every new or loaded row, which is why every row in
        ''' this table is a _740_510Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_510Row(builder)
        End Function

        ''' <summary>
        ''' Tells the base DataTable which row type to create when it builds arrays of rows.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_510Row)
        End Function


        ''' <summary>
        ''' Arguments must follow the constraint's column order: ChiavePadreDic, ChiavePadreCustom,
        ''' ChiaveCustom, ChiaveMov, Sys_NumArc. CodFis is not part of the key, and Nothing is
        ''' returned when no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_510Row
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_510Row)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_510Row
        Inherits DataRowBase

        Private dt740_510 As _740_510DataTable

        ''' <summary>
        ''' Caches the owning table once, so each property reaches its column without casting Table
        ''' again.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt740_510 = CType(Table, _740_510DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Dim x As DataColumn = dt740_510.FLAGColumn
                ' The raw column value and the column name are handed to the DataRowBase helper,
                ' which turns the value into the returned string.
                Return GetFieldString(MyBase.Item(x), dt740_510.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim x As DataColumn = dt740_510.FLAGColumn
                ' The setter passes the current value, the new value and the column name to
                ' DataRowBase.SetField; every setter below follows this pattern.
                Me.SetField(MyBase.Item(x), Value, dt740_510.FLAGColumn.ColumnName)
            End Set
        End Property


        Public Property DatVar() As String
            Get
                Dim x As DataColumn = dt740_510.DatVarColumn
                Return GetFieldString(MyBase.Item(x), dt740_510.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim x As DataColumn = dt740_510.DatVarColumn
                Me.SetField(MyBase.Item(x), Value, dt740_510.DatVarColumn.ColumnName)
            End Set
        End Property


        Public Property OraVar() As String
            Get
                Dim x As DataColumn = dt740_510.OraVarColumn
                Return GetFieldString(MyBase.Item(x), dt740_510.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim x As DataColumn = dt740_510.OraVarColumn
                Me.SetField(MyBase.Item(x), Value, dt740_510.OraVarColumn.ColumnName)
            End Set
        End Property


        Public Property FlagEdit() As String
            Get
                Dim x As DataColumn = dt740_510.FlagEditColumn
                Return GetFieldString(MyBase.Item(x), dt740_510.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim x As DataColumn = dt740_510.FlagEditColumn
                Me.SetField(MyBase.Item(x), Value, dt740_510.FlagEditColumn.ColumnName)
            End Set
        End Property


        Public Property ChiavePadreDic() As String
            Get
                Dim x As DataColumn = dt740_510.ChiavePadreDicColumn
                Return GetFieldString(MyBase.Item(x), dt740_510.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim x As DataColumn = dt740_510.ChiavePadreDicColumn
                Me.SetField(MyBase.Item(x), Value, dt740_510.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property


        Public Property ChiavePadreCustom() As String
            Get
                Dim x As DataColumn = dt740_510.ChiavePadreCustomColumn
                Return GetFieldString(MyBase.Item(x), dt740_510.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim x As DataColumn = dt740_510.ChiavePadreCustomColumn
                Me.SetField(MyBase.Item(x), Value, dt740_510.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property


        Public Property ChiaveCustom() As String
            Get
                Dim x As DataColumn = dt740_510.ChiaveCustomColumn
                Return GetFieldString(MyBase.Item(x), dt740_510.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim x As DataColumn = dt740_510.ChiaveCustomColumn
                Me.SetField(MyBase.Item(x), Value, dt740_510.ChiaveCustomColumn.ColumnName)
            End Set
        End Property


        Public Property ChiaveMov() As String
            Get
                Dim x As DataColumn = dt740_510.ChiaveMovColumn
                Return GetFieldString(MyBase.Item(x), dt740_510.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim x As DataColumn = dt740_510.ChiaveMovColumn
                Me.SetField(MyBase.Item(x), Value, dt740_510.ChiaveMovColumn.ColumnName)
            End Set
        End Property


        Public Property CodFis() As String
            Get
                Dim x As DataColumn = dt740_510.CodFisColumn
                Return GetFieldString(MyBase.Item(x), dt740_510.CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim x As DataColumn = dt740_510.CodFisColumn
                Me.SetField(MyBase.Item(x), Value, dt740_510.CodFisColumn.ColumnName)
            End Set
        End Property


        Public Property Imposta() As Long
            Get
                Dim x As DataColumn = dt740_510.ImpostaColumn
                ' The parameterless form always passes False for the sign flag; use the overload
                ' below to pass True.
                Return GetFieldlong(MyBase.Item(x), dt740_510.ImpostaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim x As DataColumn = dt740_510.ImpostaColumn
                Me.SetField(MyBase.Item(x), Value, dt740_510.ImpostaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload that forwards bolNegative unchanged to GetFieldlong, for callers that
        ''' need the other sign handling.
        ''' </summary>
        Public ReadOnly Property Imposta(ByVal bolNegative As Boolean) As Long
            Get
                Dim x As DataColumn = dt740_510.ImpostaColumn
                Return GetFieldlong(MyBase.Item(x), dt740_510.ImpostaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As String
            Get
                Dim x As DataColumn = dt740_510.Sys_NumArcColumn
                Return GetFieldString(MyBase.Item(x), dt740_510.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim x As DataColumn = dt740_510.Sys_NumArcColumn
                Me.SetField(MyBase.Item(x), Value, dt740_510.Sys_NumArcColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Normally left unset, since the column auto-increments; an explicit value bypasses the
        ''' generated sequence.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Dim x As DataColumn = dt740_510.Sys_IdentityColumn
                Return GetFieldInt(MyBase.Item(x), dt740_510.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Dim x As DataColumn = dt740_510.Sys_IdentityColumn
                Me.SetField(MyBase.Item(x), Value, dt740_510.Sys_IdentityColumn.ColumnName)
            End Set
        End Property


        Public Property Sys_NumDic() As Integer
            Get
                Dim x As DataColumn = dt740_510.Sys_NumDicColumn
                Return GetFieldInt(MyBase.Item(x), dt740_510.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Dim x As DataColumn = dt740_510.Sys_NumDicColumn
                Me.SetField(MyBase.Item(x), Value, dt740_510.Sys_NumDicColumn.ColumnName)
            End Set
        End Property


    End Class

End Class
