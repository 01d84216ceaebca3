' Defines a typed DataSet with one table, "740_362", a typed table class that builds thirteen
' columns and a five-column primary key, and a typed row class that exposes each column as a
' property. A new instance builds the schema through InitClass. A deserialized instance rebuilds
' the schema from the "XmlSchema" entry, then binds the cached column fields by name through
' InitVars, which must run after the columns exist. Rows are made through the table's
' NewRowFromBuilder override, so rows created by the table are _740_362Row objects. Row properties
' read and write cells under a lock on the row and convert values through base-class helpers.
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), DebuggerStepThrough()> _
Public Class ds740_362
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the typed table. InitClass or InitVars sets it, and the _740_362
    ''' property returns it. It goes stale if Tables is changed without calling InitVars again.
    ''' </summary>
    Private dt740_362 As _740_362DataTable

#Region "Costructors"
    ''' <summary>
    ''' InitVars is not needed here, because InitClass assigns the field directly to the table it
    ''' adds.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Rebuilds the schema from the XML schema string stored under "XmlSchema" instead of calling
    ''' InitClass, so the column set comes from the serialized data.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        ' GetValue throws if the entry is absent, so this branch only separates a stored schema
        ' string from a stored null, which falls back to building the schema from scratch.
        If Not strSchema Is Nothing Then
            Dim ds As New DataSet
            Dim xmlSR As System.IO.TextReader = New System.IO.StringReader(strSchema)
            Dim xmlTR As New System.Xml.XmlTextReader(xmlSR)
            ' Makes schema reading fail on any DTD in the string instead of processing it.
            xmlTR.DtdProcessing = System.Xml.DtdProcessing.Prohibit
            ds.ReadXmlSchema(xmlTR)

            ' Only the table name is taken from the read table, because the typed constructor used
            ' here does not run InitClass. The columns and the constraint arrive with the Merge
            ' below, since MissingSchemaAction.Add copies missing schema items into this data set.
            If Not ds.Tables("740_362") Is Nothing Then Tables.Add(New _740_362DataTable(ds.Tables("740_362")))

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Passing preserveChanges as False lets the incoming rows and schema overwrite
            ' matching ones already present.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must follow Merge: before it the typed table has no columns, and every cached column
            ' field would stay Nothing.
            Me.InitVars()
        Else
            InitClass()
        End If

        ' Runs on both branches, after the schema exists, so the serialized data has columns to
        ' land in.
        GetSerializationData(info, context)

    End Sub
#End Region

#Region "Public Property"
    ''' <summary>
    ''' Tables("740_362") gives Nothing when no table has that name, which leaves the field Nothing
    ''' and skips the table rebinding. A table with that name that is not the typed class makes the
    ''' CType throw InvalidCastException.
    ''' </summary>
    Friend Sub InitVars()
        dt740_362 = CType(Tables("740_362"), _740_362DataTable)
        If Not dt740_362 Is Nothing Then dt740_362.InitVars()
    End Sub

    Private Sub InitClass()
        DataSetName = "ds740_362"
        ' With constraints enforced, the unique key on the table is checked on every Add and on
        ' every change to a key column.
        EnforceConstraints = True

        dt740_362 = New _740_362DataTable
        Tables.Add(dt740_362)
    End Sub

    ''' <summary>
    ''' Returning False stops the Tables collection from being persisted as a property, so
    ''' serialization rests on the schema string read back by the protected constructor.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Matches the exact runtime type through Object.Equals, so a subclass of objtype is not found.
    ''' Returns the first match in collection order, or Nothing. A matching table that does not
    ''' derive from DataTableBase makes the cast throw.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        For Each table As DataTable In Tables
            If Object.Equals(table.GetType, objtype) Then
                Return CType(table, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field, not a lookup. It is Nothing after deserialization when the stored
    ''' schema had no "740_362" table.
    ''' </summary>
    Public ReadOnly Property _740_362() As _740_362DataTable
        Get
            Return dt740_362
        End Get
    End Property
#End Region

#Region "Clone | Copy"
    ''' <summary>
    ''' The base Clone copies the schema into a new instance. InitVars then rebinds the field and
    ''' the table's column fields to the clone's own objects, so they do not point at objects set up
    ''' during construction.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_362 = CType(MyBase.Clone, ds740_362)
        cln.InitVars()
        Return cln
    End Function
#End Region

    ''' <summary>
    ''' Typed table whose cached DataColumn fields are shared with the rows. Each row reads its
    ''' cells through these fields, so they must be bound before any row property is used.
    ''' </summary>
    <DebuggerStepThrough()>
    Public Class _740_362DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Set by InitClass on the normal path and by InitVars after a merge or clone; read by the
        ''' *Column properties.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_T As DataColumn
        Private dcT22c1 As DataColumn
        Private dcT22c2 As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ' *********************
        Friend Sub New()
            ' The name passed here must equal the one the data set looks up in InitVars and in its
            ' deserialization constructor.
            MyBase.New("740_362")
            InitClass()
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0

            ProgramNs = "daltadex"
        End Sub

        ' *********************
        Friend Sub New(ByVal table As DataTable)
            ' Takes only the name from the given table and adds no columns. The caller must merge
            ' in the schema and then call InitVars before any column property or row accessor is
            ' used.
            MyBase.New(table.TableName)

            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0

            ProgramNs = "daltadex"
        End Sub

        ' *********************
        Friend Sub InitVars()
            ' Looks each column up by name. A column missing from the merged schema leaves its
            ' field Nothing, and the row property for that column then fails with a null
            ' reference.
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcCalc_T = MyBase.Columns("Calc_T")
            dcT22c1 = MyBase.Columns("T22c1")
            dcT22c2 = MyBase.Columns("T22c2")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ' *********************
        Private Sub InitClass()
            ' MaxLength makes the table reject longer strings with an ArgumentException. For
            ' example, DatVar takes at most 6 characters, so a 7-character value is refused.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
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
            ' The "PK" extended property is only a marker for code that reads ExtendedProperties.
            ' The unique constraint at the end of this method is what the table itself enforces.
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

            dcCalc_T = New DataColumn("Calc_T", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_T)

            dcT22c1 = New DataColumn("T22c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcT22c1)

            dcT22c2 = New DataColumn("T22c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcT22c2)

            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)

            ' Values 1, 2, 3 and so on are assigned as NewRow creates rows, including rows that
            ' are later discarded without being added.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)

            ' Not nullable and has no default, so Rows.Add throws NoNullAllowedException unless
            ' Sys_NumDic has been set first.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)

            ' The True argument makes this the table's PrimaryKey, which disallows nulls in all
            ' five columns and is the key Rows.Find uses. Sys_Identity is auto-incremented, so
            ' duplicates arise only when identity values are set by hand or merged in.
            Constraints.Add(New UniqueConstraint("Uqc740_362", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
        End Sub

        ' *********************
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

        Public ReadOnly Property Calc_TColumn() As DataColumn
            Get
                Return dcCalc_T
            End Get
        End Property

        Public ReadOnly Property T22c1Column() As DataColumn
            Get
                Return dcT22c1
            End Get
        End Property

        Public ReadOnly Property T22c2Column() As DataColumn
            Get
                Return dcT22c2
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

        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at a zero-based index. An index outside 0 to Count - 1 throws
        ''' IndexOutOfRangeException.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_362Row
            Get
                Return CType(Rows(index), _740_362Row)
            End Get
        End Property

        ''' <summary>
        ''' Rebinds the column fields, because the clone's columns are new objects.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_362DataTable = CType(MyBase.Clone, _740_362DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the cast holds. The row is detached until
        ''' Add_740_362Row is called, but its Sys_Identity is already assigned.
        ''' </summary>
        Public Function New_740_362Row() As _740_362Row
            Return CType(NewRow, _740_362Row)
        End Function

        ''' <summary>
        ''' Removes the row from the collection at once. Unlike DataRow.Delete, it leaves no Deleted
        ''' row for a later update to process.
        ''' </summary>
        Public Sub Remove_740_362Row(ByVal row As _740_362Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' The add is checked against the primary key and the non-null columns. A duplicate
        ''' five-part key throws ConstraintException, and a row from another table throws
        ''' ArgumentException.
        ''' </summary>
        Public Sub Add_740_362Row(ByVal row As _740_362Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Yields rows typed as Object, so callers cast each to _740_362Row. Adding or removing
        ''' rows during enumeration invalidates the enumerator.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Every row the table creates, including rows created during Merge or Clone, goes through
        ''' this override and becomes a _740_362Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_362Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_362Row)
        End Function

        ''' <summary>
        ''' Values must follow the constraint's column order: ChiavePadreDic, ChiavePadreCustom,
        ''' ChiaveCustom, Sys_NumArc, Sys_Identity. For example, FindByKey("A", "B", "C", "D", 5)
        ''' matches only a row holding all five values. Returns Nothing when no row matches, and
        ''' string comparison follows the table's CaseSensitive setting.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_362Row
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_362Row)
        End Function
    End Class

    ''' <summary>
    ''' Typed row; each property pairs a cell access on this row with a conversion helper from
    ''' DataRowBase.
    ''' </summary>
    <DebuggerStepThrough()>
    Public Class _740_362Row
        Inherits DataRowBase

        ''' <summary>
        ''' Cached at construction so the property accessors reach the column fields without casting
        ''' Table each time.
        ''' </summary>
        Private dt740_362 As _740_362DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Table is already set by the builder here, so the cast sees the owning typed table.
            dt740_362 = CType(Table, _740_362DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Dim obj As Object
                ' Only the raw cell read is locked, on this row alone; the conversion below runs
                ' outside the lock. Other rows and the table itself are not locked.
                SyncLock Me
                    obj = Me(dt740_362.FLAGColumn)
                End SyncLock
                Return GetFieldString(obj, dt740_362.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The lock covers both reading the current cell value and the SetField call, so
                ' two setters on the same row cannot interleave.
                SyncLock Me
                    SetField(Me(dt740_362.FLAGColumn), Value, dt740_362.FLAGColumn.ColumnName)
                End SyncLock
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Dim obj As Object
                SyncLock Me
                    obj = Me(dt740_362.DatVarColumn)
                End SyncLock
                Return GetFieldString(obj, dt740_362.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SyncLock Me
                    SetField(Me(dt740_362.DatVarColumn), Value, dt740_362.DatVarColumn.ColumnName)
                End SyncLock
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Dim obj As Object
                SyncLock Me
                    obj = Me(dt740_362.OraVarColumn)
                End SyncLock
                Return GetFieldString(obj, dt740_362.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SyncLock Me
                    SetField(Me(dt740_362.OraVarColumn), Value, dt740_362.OraVarColumn.ColumnName)
                End SyncLock
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Dim obj As Object
                SyncLock Me
                    obj = Me(dt740_362.FlagEditColumn)
                End SyncLock
                Return GetFieldString(obj, dt740_362.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SyncLock Me
                    SetField(Me(dt740_362.FlagEditColumn), Value, dt740_362.FlagEditColumn.ColumnName)
                End SyncLock
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Dim obj As Object
                SyncLock Me
                    obj = Me(dt740_362.ChiavePadreDicColumn)
                End SyncLock
                Return GetFieldString(obj, dt740_362.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SyncLock Me
                    SetField(Me(dt740_362.ChiavePadreDicColumn), Value, dt740_362.ChiavePadreDicColumn.ColumnName)
                End SyncLock
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Dim obj As Object
                SyncLock Me
                    obj = Me(dt740_362.ChiavePadreCustomColumn)
                End SyncLock
                Return GetFieldString(obj, dt740_362.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SyncLock Me
                    SetField(Me(dt740_362.ChiavePadreCustomColumn), Value, dt740_362.ChiavePadreCustomColumn.ColumnName)
                End SyncLock
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Dim obj As Object
                SyncLock Me
                    obj = Me(dt740_362.ChiaveCustomColumn)
                End SyncLock
                Return GetFieldString(obj, dt740_362.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SyncLock Me
                    SetField(Me(dt740_362.ChiaveCustomColumn), Value, dt740_362.ChiaveCustomColumn.ColumnName)
                End SyncLock
            End Set
        End Property

        Public Property Calc_T() As Short
            Get
                Dim obj As Object
                SyncLock Me
                    obj = Me(dt740_362.Calc_TColumn)
                End SyncLock
                ' GetFieldShort converts the raw object, which may be DBNull, into a Short.
                Return GetFieldShort(obj, dt740_362.Calc_TColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SyncLock Me
                    SetField(Me(dt740_362.Calc_TColumn), Value, dt740_362.Calc_TColumn.ColumnName)
                End SyncLock
            End Set
        End Property

        Public Property T22c1() As Long
            Get
                Dim obj As Object
                SyncLock Me
                    obj = Me(dt740_362.T22c1Column)
                End SyncLock
                Return GetFieldlong(obj, dt740_362.T22c1Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SyncLock Me
                    SetField(Me(dt740_362.T22c1Column), Value, dt740_362.T22c1Column.ColumnName)
                End SyncLock
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload that forwards bolNegative to GetFieldlong; both overloads read the
        ''' same cell and differ only in that flag.
        ''' </summary>
        Public ReadOnly Property T22c1(ByVal bolNegative As Boolean) As Long
            Get
                Dim obj As Object
                SyncLock Me
                    obj = Me(dt740_362.T22c1Column)
                End SyncLock
                Return GetFieldlong(obj, dt740_362.T22c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T22c2() As Long
            Get
                Dim obj As Object
                SyncLock Me
                    obj = Me(dt740_362.T22c2Column)
                End SyncLock
                Return GetFieldlong(obj, dt740_362.T22c2Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SyncLock Me
                    SetField(Me(dt740_362.T22c2Column), Value, dt740_362.T22c2Column.ColumnName)
                End SyncLock
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as the T22c1 overload, applied to the T22c2 column.
        ''' </summary>
        Public ReadOnly Property T22c2(ByVal bolNegative As Boolean) As Long
            Get
                Dim obj As Object
                SyncLock Me
                    obj = Me(dt740_362.T22c2Column)
                End SyncLock
                Return GetFieldlong(obj, dt740_362.T22c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As String
            Get
                Dim obj As Object
                SyncLock Me
                    obj = Me(dt740_362.Sys_NumArcColumn)
                End SyncLock
                Return GetFieldString(obj, dt740_362.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SyncLock Me
                    SetField(Me(dt740_362.Sys_NumArcColumn), Value, dt740_362.Sys_NumArcColumn.ColumnName)
                End SyncLock
            End Set
        End Property

        ''' <summary>
        ''' Part of the primary key, so writing a value that repeats another row's five-part key is
        ''' rejected by the constraint.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Dim obj As Object
                SyncLock Me
                    obj = Me(dt740_362.Sys_IdentityColumn)
                End SyncLock
                Return GetFieldInt(obj, dt740_362.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SyncLock Me
                    SetField(Me(dt740_362.Sys_IdentityColumn), Value, dt740_362.Sys_IdentityColumn.ColumnName)
                End SyncLock
            End Set
        End Property

        ''' <summary>
        ''' Must hold a value before the row is added, because the column is non-nullable and has no
        ''' default.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Dim obj As Object
                SyncLock Me
                    obj = Me(dt740_362.Sys_NumDicColumn)
                End SyncLock
                Return GetFieldInt(obj, dt740_362.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SyncLock Me
                    SetField(Me(dt740_362.Sys_NumDicColumn), Value, dt740_362.Sys_NumDicColumn.ColumnName)
                End SyncLock
            End Set
        End Property

    End Class
End Class
