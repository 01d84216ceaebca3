' Defines a typed ADO.NET data set holding one table, "740_684", with a row class that exposes
' each column as a typed property. The table can build its own columns and a five-column primary
' key in its InitClass. When rebuilt from serialized data, it instead receives its columns through
' a schema merge, and InitVars then binds its cached column fields. Rows reach those cached
' columns through a reference to their owning table, so every path that creates or copies tables
' (construction, deserialization, Clone) must end with the fields bound before row properties are
' used. Reads and writes of row fields are routed through helper methods of the base row class.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.IO
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Serializable with a custom deserialization constructor; DebuggerStepThrough makes the debugger
''' step over this class's code.
''' </summary>
<Serializable(), _
DebuggerStepThrough()> _
Public Class ds740_684
    Inherits DataSetBase

    ''' <summary>
    ''' Cached typed reference to the single table; set by InitClass or InitVars and returned by the
    ''' _740_684 property, so it is Nothing until one of them runs.
    ''' </summary>
    Private dt740_684 As _740_684DataTable


    ''' <summary>
    ''' Builds the empty data set with its table and columns through InitClass.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Rebuilds the data set during deserialization from the "XmlSchema" entry of the serialization
    ''' info. When that entry is present, the table's shape comes from the serialized schema rather
    ''' than from InitClass.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))

        ' With no schema entry, the data set falls back to the same layout a new instance gets.
        If strSchema IsNot Nothing Then
            Dim ds As New DataSet()

            ' Only the schema is read here, so the temporary data set has tables and columns but
            ' no rows.
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))

            ' The typed table is added before the merge so that Merge finds a table of the same
            ' name and fills the typed instance instead of adding a plain DataTable. The table
            ' constructor used here copies only the name, so the table starts with no columns.
            If ds.Tables("740_684") IsNot Nothing Then
                MyBase.Tables.Add(New _740_684DataTable(ds.Tables("740_684")))
            End If

            ' Name and constraint setting are copied from the schema so they match what was
            ' serialized.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add brings the schema's columns and constraints into the typed
            ' table, which has none of its own yet; preserveChanges is False.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must follow the merge: the column fields are looked up by name and would be Nothing
            ' if bound before the columns existed.
            Me.InitVars()
        Else

            Me.InitClass()
        End If

        ' Runs in both branches and after the tables exist, so the table data that
        ' DataSet.GetSerializationData reads has a table to go into.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached table field, and through it the table's column fields, after the table
    ''' set has been replaced, as after deserialization or Clone. If no table named "740_684"
    ''' exists, the field stays Nothing and the table's InitVars is skipped; a table of that name
    ''' that is not the typed class makes the cast throw.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt740_684 = CType(Me.Tables("740_684"), _740_684DataTable)
        If Me.dt740_684 IsNot Nothing Then
            Me.dt740_684.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Layout for a fresh instance; EnforceConstraints True makes the table's primary-key
    ''' constraint apply as rows are added.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds740_684"
        Me.EnforceConstraints = True

        ' The parameterless table constructor builds all columns and the key constraint, so this
        ' path needs no InitVars call.
        Me.dt740_684 = New _740_684DataTable()
        MyBase.Tables.Add(Me.dt740_684)

    End Sub

    
    ''' <summary>
    ''' Together with ShouldSerializeRelations below, returning False keeps design-time code
    ''' serialization from writing the Tables and Relations collections, since this class's own code
    ''' recreates them.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    ''' <summary>
    ''' Returns the first table whose run-time type equals objtype exactly; a subclass of objtype
    ''' does not match. With no match, including an empty table collection, it returns Nothing. For
    ''' example, passing GetType(_740_684DataTable) returns the typed table when it is present.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim dt As DataTable

        For Each dt In Me.Tables
            If Object.Equals(dt.GetType(), objtype) Then
                Return CType(dt, DataTableBase)
                End If
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' Typed access to the table; Nothing if neither InitClass nor InitVars has bound it.
    ''' </summary>
    Public ReadOnly Property _740_684() As _740_684DataTable
        Get
            Return Me.dt740_684
        End Get
    End Property

    ''' <summary>
    ''' DataSet.Clone produces a new instance of this class with the schema copied; InitVars then
    ''' rebinds the clone's cached fields to the tables the clone actually holds.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet

        Dim Cln As ds740_684 = CType(MyBase.Clone, ds740_684)

        Cln.InitVars()

        Return Cln

    End Function

    ''' <summary>
    ''' Typed table for "740_684": it holds one cached DataColumn per column, and both constructors
    ''' set fixed metadata values on base-class properties. Columns are either created in InitClass
    ''' or, when built from another table, supplied later by a merge and bound by InitVars.
    ''' </summary>
    <DebuggerStepThrough()> Public Class _740_684DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Column fields read by the public ...Column properties and, through them, by every row
        ''' property; each is Nothing until InitClass or InitVars assigns it.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_M As DataColumn
        Private dcM31c1 As DataColumn
        Private dcM31c2 As DataColumn
        Private dcM31c3 As DataColumn
        Private dcM31c4 As DataColumn
        Private dcM31c5 As DataColumn
        Private dcM31c6 As DataColumn
        Private dcM31c7 As DataColumn
        Private dcM31c8 As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Full construction: creates the columns, then sets the base-class metadata properties to
        ''' the same fixed values the other constructor uses.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_684")
            Me.InitClass()
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Takes only the source table's name; columns, constraints and rows are not copied, so the
        ''' caller must add columns (as the data set does through Merge) and then call InitVars.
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
        ''' Looks up each column by name; a name absent from Columns leaves its field Nothing, and
        ''' row properties that use that field then throw. Must be called again after any change
        ''' that replaces the column objects.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcCalc_M = MyBase.Columns("Calc_M")
            Me.dcM31c1 = MyBase.Columns("M31c1")
            Me.dcM31c2 = MyBase.Columns("M31c2")
            Me.dcM31c3 = MyBase.Columns("M31c3")
            Me.dcM31c4 = MyBase.Columns("M31c4")
            Me.dcM31c5 = MyBase.Columns("M31c5")
            Me.dcM31c6 = MyBase.Columns("M31c6")
            Me.dcM31c7 = MyBase.Columns("M31c7")
            Me.dcM31c8 = MyBase.Columns("M31c8")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Creates the columns in schema order. String columns get a MaxLength, so ADO.NET rejects
        ''' longer values with an ArgumentException; for example "ABCDEFG" (7 characters) cannot go
        ''' into DatVar (6). Numeric columns carry no length limit.
        ''' </summary>
        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property marks ChiavePadreDic, ChiavePadreCustom and ChiaveCustom;
            ' it is metadata only and creates no constraint by itself. The actual key below also
            ' covers Sys_NumArc and Sys_Identity.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            ' Calc_M is Int16, matching the Short row property; M31c3, M31c5 and M31c8 are Int64
            ' and M31c4 is Decimal.
            Me.dcCalc_M = New DataColumn("Calc_M", GetType(System.Int16), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcCalc_M)
            Me.dcM31c1 = New DataColumn("M31c1", GetType(System.String), Nothing, MappingType.Element)
            Me.dcM31c1.MaxLength = 1
            MyBase.Columns.Add(Me.dcM31c1)
            Me.dcM31c2 = New DataColumn("M31c2", GetType(System.String), Nothing, MappingType.Element)
            Me.dcM31c2.MaxLength = 3
            MyBase.Columns.Add(Me.dcM31c2)
            Me.dcM31c3 = New DataColumn("M31c3", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcM31c3)
            Me.dcM31c4 = New DataColumn("M31c4", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcM31c4)
            Me.dcM31c5 = New DataColumn("M31c5", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcM31c5)
            Me.dcM31c6 = New DataColumn("M31c6", GetType(System.String), Nothing, MappingType.Element)
            Me.dcM31c6.MaxLength = 1
            MyBase.Columns.Add(Me.dcM31c6)
            Me.dcM31c7 = New DataColumn("M31c7", GetType(System.String), Nothing, MappingType.Element)
            Me.dcM31c7.MaxLength = 1
            MyBase.Columns.Add(Me.dcM31c7)
            Me.dcM31c8 = New DataColumn("M31c8", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcM31c8)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            ' Sys_Identity is generated locally. It is non-null and counts from 1 in steps of 1,
            ' so successive new rows in one table receive 1, 2, 3 and so on unless a value is set
            ' explicitly.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False

            Me.dcSys_Identity.AutoIncrement = True

            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1

            MyBase.Columns.Add(Me.dcSys_Identity)
            ' Sys_NumDic is non-null with no default, so a row must have it set before it is added
            ' to the table.
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False

            MyBase.Columns.Add(Me.dcSys_NumDic)


            ' True makes this the table's primary key, in the order ChiavePadreDic,
            ' ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity. FindByKey depends on that
            ' order. Adding a row that repeats all five values raises a ConstraintException while
            ' constraints are enforced; since Sys_Identity is auto-incremented, that happens only
            ' when its value is assigned by hand.
            Me.Constraints.Add(New UniqueConstraint("Uqc740_684", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))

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

        Public ReadOnly Property M31c1Column() As DataColumn
            Get
                Return Me.dcM31c1
            End Get
        End Property

        Public ReadOnly Property M31c2Column() As DataColumn
            Get
                Return Me.dcM31c2
            End Get
        End Property

        Public ReadOnly Property M31c3Column() As DataColumn
            Get
                Return Me.dcM31c3
            End Get
        End Property

        Public ReadOnly Property M31c4Column() As DataColumn
            Get
                Return Me.dcM31c4
            End Get
        End Property

        Public ReadOnly Property M31c5Column() As DataColumn
            Get
                Return Me.dcM31c5
            End Get
        End Property

        Public ReadOnly Property M31c6Column() As DataColumn
            Get
                Return Me.dcM31c6
            End Get
        End Property

        Public ReadOnly Property M31c7Column() As DataColumn
            Get
                Return Me.dcM31c7
            End Get
        End Property

        Public ReadOnly Property M31c8Column() As DataColumn
            Get
                Return Me.dcM31c8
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
        ''' Row count of the table, including rows marked deleted but not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Positional access in Rows order; an index outside 0 to Count - 1 throws from
        ''' DataRowCollection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_684Row
            Get
                Return CType(MyBase.Rows(index), _740_684Row)
            End Get
        End Property

        ''' <summary>
        ''' Same rebinding as the data set's Clone: DataTable.Clone creates a new instance of this
        ''' class and copies the schema, and InitVars then points the clone's column fields at its
        ''' own columns.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable

            Dim Cln As _740_684DataTable = CType(MyBase.Clone, _740_684DataTable)

            Cln.InitVars()

            Return Cln

        End Function
        ''' <summary>
        ''' NewRow builds the row through NewRowFromBuilder, so the cast succeeds; the row stays
        ''' detached until it is passed to Add_740_684Row.
        ''' </summary>
        Public Function New_740_684Row() As _740_684Row
            Return CType(Me.NewRow, _740_684Row)
        End Function

        ''' <summary>
        ''' Removes the row from the collection at once, rather than marking it deleted as
        ''' DataRow.Delete would.
        ''' </summary>
        Public Sub Remove_740_684Row(ByVal row As _740_684Row)
            MyBase.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the column lengths, the non-null columns and the primary key; a failure
        ''' throws and leaves the row detached.
        ''' </summary>
        Public Sub Add_740_684Row(ByVal row As _740_684Row)
            MyBase.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Lets For Each run over the table; items come back as DataRow objects that are instances
        ''' of _740_684Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' ADO.NET calls this factory for every new row, including rows created while loading or
        ''' merging, so all rows in this table are of the typed class.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _740_684Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_684Row)
        End Function

        ''' <summary>
        ''' Looks up a row by the full five-part primary key, with the values in the constraint's
        ''' column order, and returns Nothing when no row matches. For example, FindByKey(a, b, c,
        ''' d, 1) returns the row whose Sys_Identity is 1 and whose other four key columns equal a,
        ''' b, c and d.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Int32) As _740_684Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_684Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row: each property reads or writes one column through helper methods of the base row
    ''' class, passing the column's current value and its name.
    ''' </summary>
    <DebuggerStepThrough()> Public Class _740_684Row
        Inherits DataRowBase
        ''' <summary>
        ''' Owning table, cached so the properties can reach its column objects; set once when
        ''' ADO.NET builds the row.
        ''' </summary>
        Private dt740_684 As _740_684DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_684 = CType(MyBase.Table, _740_684DataTable)
        End Sub


        Public Property FLAG() As String
            Get

                ' The getter hands the raw column value and the column name to GetFieldString,
                ' which produces the String result; the other getters follow the same pattern with
                ' the helper for their type.
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_684.FLAGColumn), Me.dt740_684.FLAGColumn.ColumnName)

            End Get
            Set(ByVal Value As String)

                ' Setters pass the raw current value, the new value and the column name to
                ' SetField; only M31c1 checks the value first.
                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_684.FLAGColumn), Value, Me.dt740_684.FLAGColumn.ColumnName)

            End Set
        End Property

        Public Property DatVar() As String
            Get

                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_684.DatVarColumn), Me.dt740_684.DatVarColumn.ColumnName)

            End Get
            Set(ByVal Value As String)

                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_684.DatVarColumn), Value, Me.dt740_684.DatVarColumn.ColumnName)

            End Set
        End Property

        Public Property OraVar() As String
            Get

                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_684.OraVarColumn), Me.dt740_684.OraVarColumn.ColumnName)

            End Get
            Set(ByVal Value As String)

                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_684.OraVarColumn), Value, Me.dt740_684.OraVarColumn.ColumnName)

            End Set
        End Property

        Public Property FlagEdit() As String
            Get

                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_684.FlagEditColumn), Me.dt740_684.FlagEditColumn.ColumnName)

            End Get
            Set(ByVal Value As String)

                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_684.FlagEditColumn), Value, Me.dt740_684.FlagEditColumn.ColumnName)

            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get

                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_684.ChiavePadreDicColumn), Me.dt740_684.ChiavePadreDicColumn.ColumnName)

            End Get
            Set(ByVal Value As String)

                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_684.ChiavePadreDicColumn), Value, Me.dt740_684.ChiavePadreDicColumn.ColumnName)

            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get

                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_684.ChiavePadreCustomColumn), Me.dt740_684.ChiavePadreCustomColumn.ColumnName)

            End Get
            Set(ByVal Value As String)

                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_684.ChiavePadreCustomColumn), Value, Me.dt740_684.ChiavePadreCustomColumn.ColumnName)

            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get

                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_684.ChiaveCustomColumn), Me.dt740_684.ChiaveCustomColumn.ColumnName)

            End Get
            Set(ByVal Value As String)

                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_684.ChiaveCustomColumn), Value, Me.dt740_684.ChiaveCustomColumn.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' Short property over the Int16 column, read through GetFieldShort.
        ''' </summary>
        Public Property Calc_M() As Short
            Get

                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_684.Calc_MColumn), Me.dt740_684.Calc_MColumn.ColumnName)

            End Get
            Set(ByVal Value As Short)

                MyBase.SetField(Of Short)(MyBase.Item(Me.dt740_684.Calc_MColumn), Value, Me.dt740_684.Calc_MColumn.ColumnName)

            End Set
        End Property

        Public Property M31c1() As String
            Get

                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_684.M31c1Column), Me.dt740_684.M31c1Column.ColumnName)

            End Get
            Set(ByVal Value As String)
                ' Accepts only an empty value or a whole entry of the pipe-separated list, whose
                ' first entry is a single space. A rejected value shows a message box and leaves
                ' the field unchanged, so no exception reaches the caller.
                If Value <> "" AndAlso Array.IndexOf(" |A|B|C|D|E|F|G|H|I|J".Split("|"c), Value) < 0 Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna M31c1 della tabella 740_684", Value.ToString))
                Else
                    MyBase.SetField(Of String)(MyBase.Item(Me.dt740_684.M31c1Column), Value, Me.dt740_684.M31c1Column.ColumnName)
                End If

            End Set
        End Property

        Public Property M31c2() As String
            Get

                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_684.M31c2Column), Me.dt740_684.M31c2Column.ColumnName)

            End Get
            Set(ByVal Value As String)

                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_684.M31c2Column), Value, Me.dt740_684.M31c2Column.ColumnName)

            End Set
        End Property

        Public Property M31c3() As Int64
            Get

                ' The parameterless getter passes False as the last argument, while the
                ' M31c3(bolNegative) overload below passes the caller's flag instead.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_684.M31c3Column), Me.dt740_684.M31c3Column.ColumnName, False)

            End Get
            Set(ByVal Value As Int64)

                MyBase.SetField(Of Int64)(MyBase.Item(Me.dt740_684.M31c3Column), Value, Me.dt740_684.M31c3Column.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' Read-only overload of M31c3 that forwards bolNegative to GetFieldlong; M31c4, M31c5 and
        ''' M31c8 have the same pairing.
        ''' </summary>
        Public ReadOnly Property M31c3(ByVal bolNegative As Boolean) As Int64
            Get

                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_684.M31c3Column), Me.dt740_684.M31c3Column.ColumnName, bolNegative)

            End Get
        End Property


        Public Property M31c4() As Decimal
            Get

                ' Decimal column read through GetFieldDec, with the same False default as the
                ' Int64 getters.
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_684.M31c4Column), Me.dt740_684.M31c4Column.ColumnName, False)

            End Get
            Set(ByVal Value As Decimal)

                MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_684.M31c4Column), Value, Me.dt740_684.M31c4Column.ColumnName)

            End Set
        End Property

        Public ReadOnly Property M31c4(ByVal bolNegative As Boolean) As Decimal
            Get

                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_684.M31c4Column), Me.dt740_684.M31c4Column.ColumnName, bolNegative)

            End Get
        End Property

        Public Property M31c5() As Int64
            Get

                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_684.M31c5Column), Me.dt740_684.M31c5Column.ColumnName, False)

            End Get
            Set(ByVal Value As Int64)

                MyBase.SetField(Of Int64)(MyBase.Item(Me.dt740_684.M31c5Column), Value, Me.dt740_684.M31c5Column.ColumnName)

            End Set
        End Property

        Public ReadOnly Property M31c5(ByVal bolNegative As Boolean) As Int64
            Get

                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_684.M31c5Column), Me.dt740_684.M31c5Column.ColumnName, bolNegative)

            End Get
        End Property


        Public Property M31c6() As String
            Get

                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_684.M31c6Column), Me.dt740_684.M31c6Column.ColumnName)

            End Get
            Set(ByVal Value As String)

                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_684.M31c6Column), Value, Me.dt740_684.M31c6Column.ColumnName)

            End Set
        End Property

        Public Property M31c7() As String
            Get

                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_684.M31c7Column), Me.dt740_684.M31c7Column.ColumnName)

            End Get
            Set(ByVal Value As String)

                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_684.M31c7Column), Value, Me.dt740_684.M31c7Column.ColumnName)

            End Set
        End Property

        Public Property M31c8() As Int64
            Get

                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_684.M31c8Column), Me.dt740_684.M31c8Column.ColumnName, False)

            End Get
            Set(ByVal Value As Int64)

                MyBase.SetField(Of Int64)(MyBase.Item(Me.dt740_684.M31c8Column), Value, Me.dt740_684.M31c8Column.ColumnName)

            End Set
        End Property

        Public ReadOnly Property M31c8(ByVal bolNegative As Boolean) As Int64
            Get

                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_684.M31c8Column), Me.dt740_684.M31c8Column.ColumnName, bolNegative)

            End Get
        End Property


        Public Property Sys_NumArc() As String
            Get

                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_684.Sys_NumArcColumn), Me.dt740_684.Sys_NumArcColumn.ColumnName)

            End Get
            Set(ByVal Value As String)

                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_684.Sys_NumArcColumn), Value, Me.dt740_684.Sys_NumArcColumn.ColumnName)

            End Set
        End Property

        Public Property Sys_Identity() As Int32
            Get

                Return MyBase.GetFieldInt(MyBase.Item(Me.dt740_684.Sys_IdentityColumn), Me.dt740_684.Sys_IdentityColumn.ColumnName)

            End Get
            Set(ByVal Value As Int32)

                MyBase.SetField(Of Int32)(MyBase.Item(Me.dt740_684.Sys_IdentityColumn), Value, Me.dt740_684.Sys_IdentityColumn.ColumnName)

            End Set
        End Property

        Public Property Sys_NumDic() As Int32
            Get

                Return MyBase.GetFieldInt(MyBase.Item(Me.dt740_684.Sys_NumDicColumn), Me.dt740_684.Sys_NumDicColumn.ColumnName)

            End Get
            Set(ByVal Value As Int32)

                MyBase.SetField(Of Int32)(MyBase.Item(Me.dt740_684.Sys_NumDicColumn), Value, Me.dt740_684.Sys_NumDicColumn.ColumnName)

            End Set
        End Property


    End Class

End Class
