' Defines a typed ADO.NET DataSet holding one table named 740_372, with a nested typed table class
' and typed row class built on the framework's DataSetBase, DataTableBase and DataRowBase. The
' dataset either builds the table schema itself through InitClass or, when deserialized, rebuilds
' it from a serialized XML schema and then rebinds its cached references through InitVars. The
' table keeps one DataColumn field per column, and each row reaches its values through those
' fields on its owning table, so the fields must be bound before any row property is used. Rows
' are looked up by a five-column key that the table enforces as its primary key.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Serializable lets the dataset travel through the serialization constructor below;
''' DebuggerStepThrough makes the debugger step over this code rather than into it.
''' </summary>
<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()> Public Class ds740_372
    Inherits DataSetBase
    ''' <summary>
    ''' Fresh instance: the schema is built from code, not read from anywhere.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization path. No base constructor is named, so the parameterless base constructor
    ''' runs first and the dataset starts with no tables.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' GetValue throws if the payload has no XmlSchema entry at all; the Nothing test only
        ' covers an entry stored as null.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If Not strSchema Is Nothing Then
            ' A scratch DataSet is filled from the schema text only, so the typed table can be
            ' created under the same name and the rest of the schema merged in.
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table is added only when the schema really contains a table with this
            ' name; otherwise the field bound in InitVars stays Nothing.
            If Not ds.Tables("740_372") Is Nothing Then
                ' This constructor copies just the table name, not its columns; the columns arrive
                ' through the Merge below.
                Me.Tables.Add(New _740_372DataTable(ds.Tables("740_372")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add copies into this dataset every column and table
            ' from the scratch schema that is not already present, which is what fills the empty
            ' typed table. Any extra table in the schema is added as a plain DataTable.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must run after Merge: before it the column objects do not exist, so the cached
            ' fields would stay Nothing and every typed row property would fail.
            InitVars()
        Else
            InitClass()
        End If
        ' DataSet.GetSerializationData reads the serialized row data back into the tables that now
        ' exist, so the schema must be fully in place first.
        MyBase.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the dataset's table field and the table's column fields after the schema has been
    ''' built by something other than InitClass (deserialization or Clone). If the table is missing
    ''' the field becomes Nothing and the table step is skipped.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt740_372 = CType(Me.Tables("740_372"), _740_372DataTable)
        If Not Me.dt740_372 Is Nothing Then Me.dt740_372.InitVars()
    End Sub

    ''' <summary>
    ''' Builds the schema from code; EnforceConstraints True makes the unique key below apply as
    ''' soon as rows are added.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds740_372"
        Me.EnforceConstraints = True
        Me.dt740_372 = New _740_372DataTable()
        Me.Tables.Add(Me.dt740_372)
    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection out of designer-driven serialization; the schema
    ''' travels as the XmlSchema entry read in the constructor.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same reason as ShouldSerializeTables, for the Relations collection.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Finds a table by exact runtime type, so a table of a derived type does not match. Returns
    ''' Nothing when no table matches; the cast throws if the matching table does not derive from
    ''' DataTableBase.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim tb As DataTable
        For Each tb In Me.Tables
            If Object.Equals(tb.GetType(), objtype) Then
                Return CType(tb, DataTableBase)
            End If
        Next
        Return Nothing
    End Function


    ''' <summary>
    ''' Cached reference to the typed table; set by InitClass or InitVars and returned by the
    ''' property below.
    ''' </summary>
    Private dt740_372 As _740_372DataTable
    Public ReadOnly Property _740_372() As _740_372DataTable
        Get
            Return Me.dt740_372
        End Get
    End Property

    ''' <summary>
    ''' DataSet.Clone copies the schema into a new instance of this type; InitVars then re-reads the
    ''' table from the copy's own Tables collection so the typed property of the copy points at the
    ''' copy's table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_372 = CType(MyBase.Clone, ds740_372)
        cln.InitVars()
        Return cln
    End Function
    ''' <summary>
    ''' Typed table: one cached DataColumn per column, typed lookup by key, and a row factory that
    ''' makes every row a _740_372Row.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _740_372DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcI_CodTrib As DataColumn
        Private dcI_Comp As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Used by the dataset's InitClass: the columns are created here, then the framework
        ''' settings are filled in.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_372")
            Me.InitClass()
            ' Both constructors assign the same base settings, so a table gets them whether it was
            ' built from code or from a schema.
            MyBase.NomeDatabase = "TELROTRO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs="daltadex"
        End Sub

        ''' <summary>
        ''' Used on deserialization: only the name is taken from the given table; columns and column
        ''' fields stay empty until Merge and InitVars run.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            MyBase.NomeDatabase = "TELROTRO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs="daltadex"
        End Sub

        ''' <summary>
        ''' Looks columns up by name; any name missing from the current schema leaves its field
        ''' Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcI_CodTrib = MyBase.Columns("I_CodTrib")
            Me.dcI_Comp = MyBase.Columns("I_Comp")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            ' Each string column gets a MaxLength, so assigning a longer string to a column raises
            ' an error instead of storing it.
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
            ' The PK extended property marks the three key columns in the column metadata; the
            ' unique constraint at the end of InitClass is what enforces the key.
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
            Me.dcI_CodTrib = New DataColumn("I_CodTrib", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcI_CodTrib.MaxLength = 4
            MyBase.Columns.Add(Me.dcI_CodTrib)
            Me.dcI_Comp = New DataColumn("I_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcI_Comp)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            ' Sys_Identity is numbered by the table itself: with seed 1 and step 1 the first new
            ' row gets 1, the next 2, and so on.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic has no default and refuses nulls, so a row added without a value here
            ' fails on Add.
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)
            ' The final True makes these five columns the table's primary key; ADO.NET then also
            ' forbids nulls in all five, and Rows.Find in FindByKey depends on that key.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_372", New System.Data.DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
        End Sub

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

        Public ReadOnly Property I_CodTribColumn() As DataColumn
            Get
                Return Me.dcI_CodTrib
            End Get
        End Property

        Public ReadOnly Property I_CompColumn() As DataColumn
            Get
                Return Me.dcI_Comp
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
        ''' Row count of the table, the same as Rows.Count.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast holds because NewRowFromBuilder makes every row of this table a _740_372Row.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_372Row
            Get
                Return CType(Me.Rows(index), _740_372Row)
            End Get
        End Property
        'aggiunto per Clone
        Public Overrides Function Clone() As DataTable
            ' As in the dataset's Clone, InitVars binds the copy's column fields to the copy's own
            ' columns.
            Dim cln As _740_372DataTable = CType(MyBase.Clone, _740_372DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the result is already typed; it is detached
        ''' until Add_740_372Row is called.
        ''' </summary>
        Public Function New_740_372Row() As _740_372Row
            Return CType(Me.NewRow, _740_372Row)
        End Function

        Public Sub Remove_740_372Row(ByVal row As _740_372Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the primary key and the non-null Sys_NumDic, so a duplicate key or missing
        ''' value throws here.
        ''' </summary>
        Public Sub Add_740_372Row(ByVal row As _740_372Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' DataTable calls this for every new row, which is how typed rows come into existence.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_372Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_372Row)
        End Function

        ''' <summary>
        ''' Values must be given in the primary-key order of the constraint: ChiavePadreDic,
        ''' ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity. Returns Nothing when no row
        ''' matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal Sys_NumArc As System.String, ByVal Sys_Identity As System.Int32) As _740_372Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_372Row)
        End Function
    End Class
    ''' <summary>
    ''' Typed row: each property passes the current value of its column and the column name to the
    ''' base class's field helpers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _740_372Row
        Inherits DataRowBase
        Private dt740_372 As _740_372DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The owning table is cached once so each property can reach its column field; those
            ' fields must already be bound, or the properties fail.
            Me.dt740_372 = CType(Me.Table, _740_372DataTable)
        End Sub

        Public Property FLAG() As System.String
            Get
                Return Me.GetFieldString(Me(Me.dt740_372.FLAGColumn), Me.dt740_372.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_372.FLAGColumn), Value, Me.dt740_372.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As System.String
            Get
                Return Me.GetFieldString(Me(Me.dt740_372.DatVarColumn), Me.dt740_372.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_372.DatVarColumn), Value, Me.dt740_372.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As System.String
            Get
                Return Me.GetFieldString(Me(Me.dt740_372.OraVarColumn), Me.dt740_372.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_372.OraVarColumn), Value, Me.dt740_372.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As System.String
            Get
                Return Me.GetFieldString(Me(Me.dt740_372.FlagEditColumn), Me.dt740_372.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_372.FlagEditColumn), Value, Me.dt740_372.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As System.String
            Get
                Return Me.GetFieldString(Me(Me.dt740_372.ChiavePadreDicColumn), Me.dt740_372.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_372.ChiavePadreDicColumn), Value, Me.dt740_372.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As System.String
            Get
                Return Me.GetFieldString(Me(Me.dt740_372.ChiavePadreCustomColumn), Me.dt740_372.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_372.ChiavePadreCustomColumn), Value, Me.dt740_372.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As System.String
            Get
                Return Me.GetFieldString(Me(Me.dt740_372.ChiaveCustomColumn), Me.dt740_372.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_372.ChiaveCustomColumn), Value, Me.dt740_372.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property I_CodTrib() As System.String
            Get
                Return Me.GetFieldString(Me(Me.dt740_372.I_CodTribColumn), Me.dt740_372.I_CodTribColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_372.I_CodTribColumn), Value, Me.dt740_372.I_CodTribColumn.ColumnName)
            End Set
        End Property

        Public Property I_Comp() As System.Int64
            Get
                ' The plain getter always passes False as the third argument; the overload below
                ' lets the caller choose that flag.
                Return Me.GetFieldlong(Me(Me.dt740_372.I_CompColumn), Me.dt740_372.I_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me(Me.dt740_372.I_CompColumn), Value, Me.dt740_372.I_CompColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only variant of I_Comp that forwards the caller's flag to GetFieldlong unchanged.
        ''' </summary>
        Public ReadOnly Property I_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_372.I_CompColumn), Me.dt740_372.I_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Sys_NumArc() As System.String
            Get
                Return Me.GetFieldString(Me(Me.dt740_372.Sys_NumArcColumn), Me.dt740_372.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_372.Sys_NumArcColumn), Value, Me.dt740_372.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Normally left to the table's auto-increment; setting it by hand can clash with another
        ''' row's key on Add.
        ''' </summary>
        Public Property Sys_Identity() As System.Int32
            Get
                Return Me.GetFieldInt(Me(Me.dt740_372.Sys_IdentityColumn), Me.dt740_372.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                Me.SetField(Me(Me.dt740_372.Sys_IdentityColumn), Value, Me.dt740_372.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As System.Int32
            Get
                Return Me.GetFieldInt(Me(Me.dt740_372.Sys_NumDicColumn), Me.dt740_372.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                Me.SetField(Me(Me.dt740_372.Sys_NumDicColumn), Value, Me.dt740_372.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
