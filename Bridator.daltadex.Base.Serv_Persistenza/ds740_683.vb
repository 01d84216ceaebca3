' Defines a typed ADO.NET DataSet that holds a single table, "740_683", together with a typed
' table class and a typed row class. The table class creates fourteen columns, a five-column
' primary key and a few database settings on its base class. The row class reads and writes each
' column through helper methods of DataRowBase. The table keeps DataColumn references in fields,
' so every path that builds columns other than InitClass (deserialization, Clone) must call
' InitVars afterwards to point those fields at the live columns.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_683
    Inherits DataSetBase
    ''' <summary>
    ''' Cached typed table. It is set by InitClass on normal construction and by InitVars after
    ''' deserialization or cloning, and returned by the _740_683 property.
    ''' </summary>
    Private dt740_683 As _740_683DataTable

    ''' <summary>
    ''' The parameterless constructor builds the schema from code. The deserialization constructor
    ''' below rebuilds it from the stored XML schema instead.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub
    ''' <summary>
    ''' Rebuilds the DataSet from serialized state. The schema comes from the "XmlSchema" entry, and
    ''' the base class then reads the row data.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        ' With no stored schema, the DataSet falls back to the code-built schema so the typed
        ' table still exists.
        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' Only a table named "740_683" is wrapped in the typed class. Any other table in the
            ' schema arrives as a plain DataTable through the Merge below.
            If (Not (ds.Tables("740_683")) Is Nothing) Then
                ' The typed table is added empty because its DataTable constructor creates no
                ' columns. Its columns come from the Merge that follows.
                MyBase.Tables.Add(New _740_683DataTable(ds.Tables("740_683")))
            End If
            MyBase.DataSetName = ds.DataSetName
            ' EnforceConstraints is copied before merging so the merge runs under the same
            ' constraint setting as the stored schema.
            MyBase.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add creates the missing columns and constraints on
            ' the typed table. InitVars must come after it, since before the merge the columns it
            ' looks up do not exist.
            MyBase.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If
        ' Lets the base DataSet read the serialized table data into the schema just built.
        MyBase.GetSerializationData(info, context)
    End Sub
    ''' <summary>
    ''' Binds the dt740_683 field to whatever table is now named "740_683", then lets that table
    ''' rebind its own column fields. If no such table exists, the field becomes Nothing and nothing
    ''' else is touched.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt740_683 = CType(MyBase.Tables("740_683"), _740_683DataTable)
        If Not (Me.dt740_683 Is Nothing) Then
            Me.dt740_683.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Builds the schema from code. The DataSet name is fixed here, and constraints are enforced,
    ''' so the table's unique key is checked on every row change.
    ''' </summary>
    Private Sub InitClass()
        MyBase.DataSetName = "ds740_683"
        MyBase.EnforceConstraints = True
        Me.dt740_683 = New _740_683DataTable()
        MyBase.Tables.Add(Me.dt740_683)
    End Sub
    ''' <summary>
    ''' Tells DataSet serialization not to persist the Tables property separately. The table is
    ''' recreated by the constructors instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    ''' <summary>
    ''' The Relations property is likewise not persisted separately. InitClass adds no relations.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    ''' <summary>
    ''' Scans the tables in order and returns the first whose runtime type equals objtype exactly.
    ''' Subclasses do not match. Returns Nothing when no table matches.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim Tb As DataTable
        For Each Tb In MyBase.Tables
            If Equals(Tb.GetType, objtype) Then
                Return CType(Tb, DataTableBase)
            End If
        Next
        Return Nothing
    End Function
    Public ReadOnly Property _740_683() As _740_683DataTable
        Get
            Return Me.dt740_683
        End Get
    End Property
    ''' <summary>
    ''' The base Clone yields a new ds740_683 whose cached table field is not bound to its own table
    ''' yet. InitVars rebinds it so the clone does not refer to the original's table.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As ds740_683 = CType(MyBase.Clone, ds740_683)
        cln.InitVars()
        Return cln
    End Function
    ''' <summary>
    ''' Typed table. Its columns are created in InitClass, or supplied later by a Merge, and its
    ''' column fields must match them through InitVars.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_683DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_M As DataColumn
        Private dcM7c1 As DataColumn
        Private dcM7c2 As DataColumn
        Private dcM7c3 As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Code-built table. Columns are created first, then the base-class settings are applied.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_683")
            InitClass()
            ' Base-class settings are assigned as literal values. This constructor and the
            ' DataTable one below repeat the same five assignments, so both must be changed
            ' together.
            MyBase.NomeDatabase = "TELROTRO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Used during deserialization. Only the name is taken from the source table, and columns
        ''' are added later by the DataSet's Merge. Until InitVars runs, every column field is
        ''' Nothing.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            MyBase.NomeDatabase = "TELROTRO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Looks each column up by name. A name not present leaves its field Nothing, and the
        ''' matching row property then fails when used.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = Me.Columns("FLAG")
            Me.dcDatVar = Me.Columns("DatVar")
            Me.dcOraVar = Me.Columns("OraVar")
            Me.dcFlagEdit = Me.Columns("FlagEdit")
            Me.dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = Me.Columns("ChiaveCustom")
            Me.dcCalc_M = Me.Columns("Calc_M")
            Me.dcM7c1 = Me.Columns("M7c1")
            Me.dcM7c2 = Me.Columns("M7c2")
            Me.dcM7c3 = Me.Columns("M7c3")
            Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
            Me.dcSys_Identity = Me.Columns("Sys_Identity")
            Me.dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            ' String columns get a MaxLength. Assigning a longer value raises an
            ' ArgumentException, for example a two-character FLAG or a seven-character DatVar.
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
            ' The "PK" extended property is set on these three key columns only. Sys_NumArc and
            ' Sys_Identity join the unique key below without this marker.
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
            ' Numeric columns have no default value, so a new row holds DBNull in them until it is
            ' set.
            Me.dcCalc_M = New DataColumn("Calc_M", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalc_M)
            Me.dcM7c1 = New DataColumn("M7c1", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM7c1)
            Me.dcM7c2 = New DataColumn("M7c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM7c2)
            Me.dcM7c3 = New DataColumn("M7c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM7c3)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            ' Sys_Identity numbers rows 1, 2, 3 and so on within this table instance, and it takes
            ' part in the primary key.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic rejects DBNull, so it must be given a value before the row is added or a
            ' NoNullAllowedException is raised.
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)
            ' The True argument makes this five-column unique constraint the table's primary key.
            ' FindByKey depends on it, and its column order fixes the order of FindByKey's
            ' arguments.
            Me.Constraints.Add(New UniqueConstraint("Uqc740_683", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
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
        Public ReadOnly Property Calc_MColumn() As DataColumn
            Get
                Return Me.dcCalc_M
            End Get
        End Property
        Public ReadOnly Property M7c1Column() As DataColumn
            Get
                Return Me.dcM7c1
            End Get
        End Property
        Public ReadOnly Property M7c2Column() As DataColumn
            Get
                Return Me.dcM7c2
            End Get
        End Property
        Public ReadOnly Property M7c3Column() As DataColumn
            Get
                Return Me.dcM7c3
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
        ''' Counts every row in the collection, including rows marked Deleted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Casts the row at position index. An index outside 0 to Count-1 raises an
        ''' IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_683Row
            Get
                Return CType(MyBase.Rows(index), _740_683Row)
            End Get
        End Property
        ''' <summary>
        ''' As with the DataSet, the base Clone copies the columns but not this class's fields, so
        ''' InitVars rebinds them to the clone's columns.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _740_683DataTable = CType(MyBase.Clone, _740_683DataTable)
            cln.InitVars()
            Return cln
        End Function
        ''' <summary>
        ''' Returns a detached row built through NewRowFromBuilder. It joins the table only when
        ''' passed to Add_740_683Row.
        ''' </summary>
        Public Function New_740_683Row() As _740_683Row
            Return CType(MyBase.NewRow(), _740_683Row)
        End Function
        ''' <summary>
        ''' Rows.Remove takes the row out entirely instead of marking it Deleted, so no deletion
        ''' remains in the table's pending changes.
        ''' </summary>
        Public Sub Remove_740_683Row(ByVal row As _740_683Row)
            MyBase.Rows.Remove(row)
        End Sub
        ''' <summary>
        ''' Adding checks the primary key and non-null columns. A duplicate key or a null Sys_NumDic
        ''' raises an exception and the row stays detached.
        ''' </summary>
        Public Sub Add_740_683Row(ByVal row As _740_683Row)
            MyBase.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Enumerates the DataRow objects in Rows. Adding or removing rows while enumerating
        ''' invalidates the enumerator.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function
        ''' <summary>
        ''' Makes every row created by this table a _740_683Row, so the casts in Item,
        ''' New_740_683Row and FindByKey hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _740_683Row(builder)
        End Function
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_683Row)
        End Function
        ''' <summary>
        ''' Looks a row up by its primary key, with values in the same order as the constraint's
        ''' columns. Returns Nothing when no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String _
                                  , ByVal ChiavePadreCustom As String _
                                  , ByVal ChiaveCustom As String _
                                  , ByVal Sys_NumArc As String _
                                  , ByVal Sys_Identity As Integer _
                                  ) As _740_683Row
            Dim Keys() As Object = {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}
            Return CType(MyBase.Rows.Find(Keys), _740_683Row)
        End Function

    End Class
    ''' <summary>
    ''' Typed row. Each property hands the current cell value and the column name to a DataRowBase
    ''' helper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_683Row
        Inherits DataRowBase
        Private dt740_683 As _740_683DataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning typed table once, so the properties can reach its column fields.
            ' The cast holds because rows are created only through NewRowFromBuilder.
            Me.dt740_683 = CType(MyBase.Table, _740_683DataTable)
        End Sub
        ''' <summary>
        ''' Each getter and setter passes the column name alongside the value, so the DataRowBase
        ''' helpers know which column they are handling.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Dim col As DataColumn = Me.dt740_683.FLAGColumn
                Return MyBase.GetFieldString(MyBase.Item(col), Me.dt740_683.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = Me.dt740_683.FLAGColumn
                MyBase.SetField(MyBase.Item(col), Value, Me.dt740_683.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Dim col As DataColumn = Me.dt740_683.DatVarColumn
                Return MyBase.GetFieldString(MyBase.Item(col), Me.dt740_683.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = Me.dt740_683.DatVarColumn
                MyBase.SetField(MyBase.Item(col), Value, Me.dt740_683.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Dim col As DataColumn = Me.dt740_683.OraVarColumn
                Return MyBase.GetFieldString(MyBase.Item(col), Me.dt740_683.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = Me.dt740_683.OraVarColumn
                MyBase.SetField(MyBase.Item(col), Value, Me.dt740_683.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Dim col As DataColumn = Me.dt740_683.FlagEditColumn
                Return MyBase.GetFieldString(MyBase.Item(col), Me.dt740_683.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = Me.dt740_683.FlagEditColumn
                MyBase.SetField(MyBase.Item(col), Value, Me.dt740_683.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreDic() As String
            Get
                Dim col As DataColumn = Me.dt740_683.ChiavePadreDicColumn
                Return MyBase.GetFieldString(MyBase.Item(col), Me.dt740_683.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = Me.dt740_683.ChiavePadreDicColumn
                MyBase.SetField(MyBase.Item(col), Value, Me.dt740_683.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreCustom() As String
            Get
                Dim col As DataColumn = Me.dt740_683.ChiavePadreCustomColumn
                Return MyBase.GetFieldString(MyBase.Item(col), Me.dt740_683.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = Me.dt740_683.ChiavePadreCustomColumn
                MyBase.SetField(MyBase.Item(col), Value, Me.dt740_683.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Dim col As DataColumn = Me.dt740_683.ChiaveCustomColumn
                Return MyBase.GetFieldString(MyBase.Item(col), Me.dt740_683.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = Me.dt740_683.ChiaveCustomColumn
                MyBase.SetField(MyBase.Item(col), Value, Me.dt740_683.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Calc_M and M7c1 are Int16 columns read through GetFieldShort. A value outside -32768 to
        ''' 32767 cannot be stored in them.
        ''' </summary>
        Public Property Calc_M() As Short
            Get
                Dim col As DataColumn = Me.dt740_683.Calc_MColumn
                Return Me.GetFieldShort(MyBase.Item(col), Me.dt740_683.Calc_MColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Dim col As DataColumn = Me.dt740_683.Calc_MColumn
                MyBase.SetField(MyBase.Item(col), Value, Me.dt740_683.Calc_MColumn.ColumnName)
            End Set
        End Property
        Public Property M7c1() As Short
            Get
                Dim col As DataColumn = Me.dt740_683.M7c1Column
                Return Me.GetFieldShort(MyBase.Item(col), Me.dt740_683.M7c1Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Dim col As DataColumn = Me.dt740_683.M7c1Column
                MyBase.SetField(MyBase.Item(col), Value, Me.dt740_683.M7c1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The parameterless M7c2 getter passes False as the third argument to GetFieldlong.
        ''' </summary>
        Public Property M7c2() As Long
            Get
                Dim col As DataColumn = Me.dt740_683.M7c2Column
                Return MyBase.GetFieldlong(MyBase.Item((col)), Me.dt740_683.M7c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = Me.dt740_683.M7c2Column
                MyBase.SetField(MyBase.Item((col)), Value, Me.dt740_683.M7c2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload that passes the caller's bolNegative to GetFieldlong instead of the fixed False
        ''' used by the M7c2 property above.
        ''' </summary>
        Public ReadOnly Property M7c2(ByVal bolNegative As Boolean) As Long
            Get

                Dim col As DataColumn = Me.dt740_683.M7c2Column
                Return MyBase.GetFieldlong(MyBase.Item((col)), Me.dt740_683.M7c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern as M7c2: the plain getter passes False, and the overload below forwards
        ''' bolNegative.
        ''' </summary>
        Public Property M7c3() As Long
            Get
                Dim col As DataColumn = Me.dt740_683.M7c3Column
                Return MyBase.GetFieldlong(MyBase.Item((col)), Me.dt740_683.M7c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = Me.dt740_683.M7c3Column
                MyBase.SetField(MyBase.Item((col)), Value, Me.dt740_683.M7c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property M7c3(ByVal bolNegative As Boolean) As Long
            Get

                Dim col As DataColumn = Me.dt740_683.M7c3Column
                Return MyBase.GetFieldlong(MyBase.Item((col)), Me.dt740_683.M7c3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Sys_NumArc() As String
            Get
                Dim col As DataColumn = Me.dt740_683.Sys_NumArcColumn
                Return MyBase.GetFieldString(MyBase.Item(col), Me.dt740_683.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = Me.dt740_683.Sys_NumArcColumn
                MyBase.SetField(MyBase.Item(col), Value, Me.dt740_683.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Because Sys_Identity auto-increments, assigning it by hand can collide with a later
        ''' generated value and break the primary key.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Dim col As DataColumn = Me.dt740_683.Sys_IdentityColumn
                Return MyBase.GetFieldInt(MyBase.Item(col), Me.dt740_683.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Dim col As DataColumn = Me.dt740_683.Sys_IdentityColumn
                MyBase.SetField(MyBase.Item(col), Value, Me.dt740_683.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Sys_NumDic is an Int32 column that does not allow DBNull, and it is read through
        ''' GetFieldInt like Sys_Identity.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Dim col As DataColumn = Me.dt740_683.Sys_NumDicColumn
                Return MyBase.GetFieldInt(MyBase.Item(col), Me.dt740_683.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Dim col As DataColumn = Me.dt740_683.Sys_NumDicColumn
                MyBase.SetField(MyBase.Item(col), Value, Me.dt740_683.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
