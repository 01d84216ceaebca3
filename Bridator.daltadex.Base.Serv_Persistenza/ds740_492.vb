' Defines a typed ADO.NET DataSet that holds one table, "740_492", with string columns capped by
' MaxLength, two required integer columns and a five-column primary key. The outer class creates
' or rebuilds the table and keeps the typed field dt740_492 pointing at it; the nested table class
' declares the columns and the row factory; the nested row class exposes each column as a
' property. Whenever the table comes from somewhere other than InitClass (deserialization,
' cloning), InitVars must run before typed accessors are used, or the cached column and table
' fields stay Nothing.
Option Explicit On
Option Strict On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System
Imports System.Xml
Imports System.Runtime.Serialization
Imports System.ComponentModel

''' <summary>
''' Derives from DataSetBase, so the base class must supply GetSerializationData and whatever else
''' the framework expects of persisted datasets.
''' </summary>
<Serializable(), DebuggerStepThrough()> Public Class ds740_492
    Inherits DataSetBase

    ''' <summary>
    ''' Typed shortcut to the table; set either by InitClass or by InitVars, and read by the
    ''' _740_492 property.
    ''' </summary>
    Private dt740_492 As _740_492DataTable

    ''' <summary>
    ''' Builds an empty dataset whose table gets its columns from InitClass.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor: when an "XmlSchema" entry is present, the table is rebuilt from
    ''' that schema; otherwise the dataset is built from scratch as in the parameterless
    ''' constructor. GetSerializationData runs in both cases, after the table exists.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim xds As String
        xds = CType(info.GetValue("XmlSchema", GetType(System.String)), System.String)
        If Not (xds Is Nothing) Then
            Dim ds As New DataSet()
            ' Loads only the schema into a scratch DataSet, so that table names, columns and
            ' constraints can be copied here.
            ds.ReadXmlSchema(New XmlTextReader(New IO.StringReader(xds)))
            ' The typed table built here has only the name; its columns arrive when Merge adds the
            ' missing schema below. If the schema has no "740_492" table, nothing is added and
            ' InitVars leaves dt740_492 as Nothing.
            If Not (ds.Tables("740_492") Is Nothing) Then Tables.Add(New _740_492DataTable(ds.Tables("740_492")))
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add copies the columns and constraints that the empty typed
            ' table lacks; preserveChanges False means incoming values win on conflict.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must run after Merge, because the column fields are looked up by name and do not
            ' exist before it.
            InitVars()
        Else
            InitClass()
        End If
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Re-binds the typed fields to whatever table and columns are in the collection now; called
    ''' after deserialization and cloning.
    ''' </summary>
    Friend Sub InitVars()
        dt740_492 = CType(Tables("740_492"), _740_492DataTable)
        ' Guarded because the lookup by name returns Nothing when the table is absent.
        If (Not (dt740_492) Is Nothing) Then dt740_492.InitVars()
    End Sub

    ''' <summary>
    ''' Fresh-construction path: sets the dataset name, turns on constraint checking, and adds a
    ''' table whose columns come from the table's own InitClass.
    ''' </summary>
    Private Sub InitClass()

        Me.DataSetName = "ds740_492"
        ' With constraints enforced, adding a row that repeats the five-column key throws at once
        ' instead of waiting for a later check.
        Me.EnforceConstraints = True

        dt740_492 = New _740_492DataTable()
        tables.Add(dt740_492)

    End Sub


    ''' <summary>
    ''' Returning False keeps designer serialization from writing the Tables collection, which the
    ''' constructors rebuild themselves.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same as for Tables: the Relations collection is not written by designer serialization.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type equals objtype exactly; subclasses do not match.
    ''' Returns Nothing when no table matches. A matched table is cast to DataTableBase, so objtype
    ''' must be that type or a type derived from it.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim tb As DataTable
        For Each tb In Me.Tables
            If Object.Equals(tb.GetType, objtype) Then
                Return CType(tb, DataTableBase)
            End If
        Next
        Return Nothing
    End Function


    Public ReadOnly Property _740_492() As _740_492DataTable
        Get
            Return Me.dt740_492
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies structure without data; InitVars then points the clone's typed field
    ''' at the clone's own table instead of leaving it unset or shared with the source.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_492
        cln = CType(MyBase.Clone, ds740_492)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Typed table: declares the columns, makes NewRow produce _740_492Row, and adds typed lookup,
    ''' add and remove helpers.
    ''' </summary>
    <DebuggerStepThrough()> Public Class _740_492DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcCodCred As DataColumn
        Private dcAnno As DataColumn
        Private dcDescrUltSovv As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Used for fresh construction; InitClass creates every column and the key constraint
        ''' before the base properties are set.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_492")
            InitClass()
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Used when rebuilding from a schema: only the name is taken from table, and no columns
        ''' are created here. The deserializing Merge supplies them, and InitVars must follow. The
        ''' property values match the other constructor.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Looks up each column by name; a column missing from the current schema leaves its field
        ''' as Nothing, and the matching row property then fails when it is used.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = Columns("FLAG")
            Me.dcDatVar = Columns("DatVar")
            Me.dcOraVar = Columns("OraVar")
            Me.dcFlagEdit = Columns("FlagEdit")
            Me.dcChiavePadreDic = Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = Columns("ChiaveCustom")
            Me.dcChiaveMov = Columns("ChiaveMov")
            Me.dcCodCred = Columns("CodCred")
            Me.dcAnno = Columns("Anno")
            Me.dcDescrUltSovv = Columns("DescrUltSovv")
            Me.dcSys_NumArc = Columns("Sys_NumArc")
            Me.dcSys_Identity = Columns("Sys_Identity")
            Me.dcSys_NumDic = Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Order of Columns.Add sets the column ordinal order. MaxLength on a string column makes
        ''' assigning a longer value throw; for example, a 7-character DatVar is rejected because
        ''' the cap is 6.
        ''' </summary>
        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            Me.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            Me.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            Me.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            Me.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property is a marker stored on the column; the real key is the
            ' constraint created at the end of this method.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiaveCustom)
            Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiaveMov)
            Me.dcCodCred = New DataColumn("CodCred", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodCred.MaxLength = 2
            Me.Columns.Add(Me.dcCodCred)
            Me.dcAnno = New DataColumn("Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnno.MaxLength = 4
            Me.Columns.Add(Me.dcAnno)
            Me.dcDescrUltSovv = New DataColumn("DescrUltSovv", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDescrUltSovv.MaxLength = 60
            Me.Columns.Add(Me.dcDescrUltSovv)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(Me.dcSys_NumArc)
            ' Auto-increment with seed 1 and step 1 numbers new rows 1, 2, 3 and so on, in the
            ' order NewRow is called within this table instance.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' No default value and nulls disallowed: a new row must have Sys_NumDic set before it
            ' is added, or Rows.Add throws NoNullAllowedException.
            Me.dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(Me.dcSys_NumDic)

            ' Unique constraint flagged as primary key over five columns. This sets PrimaryKey in
            ' the order ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc and
            ' makes those columns non-null. Sys_NumArc is part of the key although it does not
            ' carry the "PK" marker.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_492", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc}, True))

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

        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return Me.dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property CodCredColumn() As DataColumn
            Get
                Return Me.dcCodCred
            End Get
        End Property

        Public ReadOnly Property AnnoColumn() As DataColumn
            Get
                Return Me.dcAnno
            End Get
        End Property

        Public ReadOnly Property DescrUltSovvColumn() As DataColumn
            Get
                Return Me.dcDescrUltSovv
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
        ''' Counts every entry in Rows, including rows marked Deleted that have not yet been
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes by position in Rows; an index outside 0 to Count-1 throws
        ''' IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_492Row
            Get
                Return CType(Me.Rows(index), _740_492Row)
            End Get
        End Property

        ''' <summary>
        ''' As with the dataset clone, InitVars rebinds the column fields to the clone's own
        ''' columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_492DataTable
            cln = CType(MyBase.Clone(), _740_492DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The cast holds because NewRowFromBuilder below makes NewRow return _740_492Row. The row
        ''' is detached until Add_740_492Row is called.
        ''' </summary>
        Public Function New_740_492Row() As _740_492Row
            Return CType(Me.NewRow(), _740_492Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely rather than marking it Deleted,
        ''' so no deletion is left pending for an update.
        ''' </summary>
        Public Sub Remove_740_492Row(ByVal row As _740_492Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks constraints: a repeated five-column key throws ConstraintException, and a
        ''' null Sys_NumDic throws NoNullAllowedException.
        ''' </summary>
        Public Sub Add_740_492Row(ByVal row As _740_492Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates Rows as untyped objects, including rows marked Deleted; callers cast each
        ''' item to _740_492Row.
        ''' </summary>
        Public Overloads Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Called by NewRow; returning the typed row here is what lets every row in this table be
        ''' cast to _740_492Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_492Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_492Row)
        End Function

        ''' <summary>
        ''' Arguments must follow the primary-key order set by the constraint. Returns Nothing when
        ''' no row matches, and throws MissingPrimaryKeyException if the table has no primary key,
        ''' for example when it was rebuilt from a schema without one.
        ''' </summary>
        Public Overloads Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_492Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_492Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row: each property reads and writes its cell through the base helpers GetFieldString,
    ''' GetFieldInt and SetField. Each call passes the cell value and the column name.
    ''' </summary>
    <DebuggerStepThrough()> Public Class _740_492Row
        Inherits DataRowBase

        ''' <summary>
        ''' Cached at construction so that each property reaches its column objects without casting
        ''' Table again.
        ''' </summary>
        Private dt740_492 As _740_492DataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The cast succeeds only because rows are created through this table's
            ' NewRowFromBuilder.
            Me.dt740_492 = CType(Me.Table, _740_492DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt740_492.FLAGColumn), Me.dt740_492.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_492.FLAGColumn), Value, Me.dt740_492.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt740_492.DatVarColumn), Me.dt740_492.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_492.DatVarColumn), Value, Me.dt740_492.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt740_492.OraVarColumn), Me.dt740_492.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_492.OraVarColumn), Value, Me.dt740_492.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt740_492.FlagEditColumn), Me.dt740_492.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_492.FlagEditColumn), Value, Me.dt740_492.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt740_492.ChiavePadreDicColumn), Me.dt740_492.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_492.ChiavePadreDicColumn), Value, Me.dt740_492.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt740_492.ChiavePadreCustomColumn), Me.dt740_492.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_492.ChiavePadreCustomColumn), Value, Me.dt740_492.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt740_492.ChiaveCustomColumn), Me.dt740_492.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_492.ChiaveCustomColumn), Value, Me.dt740_492.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return GetFieldString(Me(dt740_492.ChiaveMovColumn), Me.dt740_492.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_492.ChiaveMovColumn), Value, Me.dt740_492.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property CodCred() As String
            Get
                Return GetFieldString(Me(dt740_492.CodCredColumn), Me.dt740_492.CodCredColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_492.CodCredColumn), Value, Me.dt740_492.CodCredColumn.ColumnName)
            End Set
        End Property

        Public Property Anno() As String
            Get
                Return GetFieldString(Me(dt740_492.AnnoColumn), Me.dt740_492.AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_492.AnnoColumn), Value, Me.dt740_492.AnnoColumn.ColumnName)
            End Set
        End Property

        Public Property DescrUltSovv() As String
            Get
                Return GetFieldString(Me(dt740_492.DescrUltSovvColumn), Me.dt740_492.DescrUltSovvColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_492.DescrUltSovvColumn), Value, Me.dt740_492.DescrUltSovvColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt740_492.Sys_NumArcColumn), Me.dt740_492.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_492.Sys_NumArcColumn), Value, Me.dt740_492.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Normally filled by the auto-increment column; setting it by hand can collide with values
        ''' the table generates later.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return GetFieldInt(Me(dt740_492.Sys_IdentityColumn), Me.dt740_492.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Me(dt740_492.Sys_IdentityColumn), Value, Me.dt740_492.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt740_492.Sys_NumDicColumn), Me.dt740_492.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt740_492.Sys_NumDicColumn), Value, Me.dt740_492.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
