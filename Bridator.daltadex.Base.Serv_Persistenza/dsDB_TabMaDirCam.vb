' Defines a typed, serializable DataSet holding one table, DB_TabMaDirCam, plus a typed table
' class and a typed row class built on the framework base types. The DataSet builds the table
' directly or rebuilds it from a serialized XML schema, and InitVars then caches the table and its
' column objects in fields. Row properties read and write through those cached columns, so every
' path that creates a table (constructor, deserialization, Clone) must end with the fields bound.
' Rows are keyed by ChiavePadre, which a primary-key unique constraint keeps distinct and
' FindByKey searches.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class dsDB_TabMaDirCam
    Inherits DataSetBase

    ''' <summary>
    ''' Cached typed table behind the _DB_TabMaDirCam property; set by InitClass or InitVars and
    ''' Nothing until one of them runs.
    ''' </summary>
    Private dtDB_TabMaDirCam As _DB_TabMaDirCamDataTable

    Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor: when the stream carries an "XmlSchema" entry the table is
    ''' rebuilt from that schema, otherwise the default table is created as in the public
    ''' constructor.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()

        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If Not (ds.Tables("DB_TabMaDirCam") Is Nothing) Then
                ' The typed table is added empty (its table-copy constructor defines no columns)
                ' so that the Merge below matches it by name and adds the schema's columns to this
                ' typed instance instead of a plain DataTable.
                Tables.Add(New _DB_TabMaDirCamDataTable(ds.Tables("DB_TabMaDirCam")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add copies into this DataSet any columns and tables from the
            ' schema that are not yet present.
            MyBase.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must follow the Merge, because the column objects InitVars looks up by name exist
            ' only after it.
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        ' Loads the serialized data after the schema is in place.
        MyBase.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached table and its column fields by name; a column absent from the table
    ''' leaves its field Nothing.
    ''' </summary>
    Friend Sub InitVars()
        dtDB_TabMaDirCam = CType(MyBase.Tables("DB_TabMaDirCam"), _DB_TabMaDirCamDataTable)
        If Not (dtDB_TabMaDirCam Is Nothing) Then
            dtDB_TabMaDirCam.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Default schema: one table with enforced constraints, so a duplicate ChiavePadre fails on
    ''' add.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "dsDB_TabMaDirCam"
        Me.EnforceConstraints = True
        dtDB_TabMaDirCam = New _DB_TabMaDirCamDataTable()
        Tables.Add(dtDB_TabMaDirCam)
    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    ''' <summary>
    ''' Matches the exact runtime type of each table, not subclasses, and returns Nothing when none
    ''' matches; the type passed must derive from DataTableBase or the DirectCast throws.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim objTab As DataTable
        For Each objTab In Tables
            If Object.Equals(objTab.GetType, objtype) Then
                Return DirectCast(objTab, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _DB_TabMaDirCam() As _DB_TabMaDirCamDataTable
        Get
            Return dtDB_TabMaDirCam
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        ' The clone holds its own table object, so InitVars points the clone's cached field at
        ' that table instead of leaving it unset.
        Dim cln As dsDB_TabMaDirCam = CType(MyBase.Clone, dsDB_TabMaDirCam)
        cln.InitVars()
        Return cln
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _DB_TabMaDirCamDataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        Private dcFLAG As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcProvincia As DataColumn
        Private dcMaggOrd As DataColumn
        Private dcMaggSpe As DataColumn
        Private dcManuale As DataColumn
        Private dcDataVar As DataColumn
        Private dcSys_Identity As DataColumn

        ''' <summary>
        ''' Builds the columns itself; both constructors give the base properties the same fixed
        ''' values, so a table made either way carries identical settings.
        ''' </summary>
        Friend Sub New()
            MyBase.New("DB_TabMaDirCam")
            InitClass()
            Me.NomeDatabase = "BNSTUDIO-2025" : Me.YearForDbUnico = "2025" : Me.Schema = "" : Me.OrdineAggiornamento = 0 : Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Copies only the name of the given table; columns arrive later through the DataSet Merge
        ''' in deserialization.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2025" : Me.YearForDbUnico = "2025" : Me.Schema = "" : Me.OrdineAggiornamento = 0 : Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Called after columns are added by something other than InitClass (merge, clone) so the
        ''' row properties find them.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcChiavePadre = MyBase.Columns("ChiavePadre")
            dcProvincia = MyBase.Columns("Provincia")
            dcMaggOrd = MyBase.Columns("MaggOrd")
            dcMaggSpe = MyBase.Columns("MaggSpe")
            dcManuale = MyBase.Columns("Manuale")
            dcDataVar = MyBase.Columns("DataVar")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
        End Sub

        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Strings longer than MaxLength are rejected by the column on assignment, e.g. "AB"
            ' here fails because the limit is 1.
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 2
            MyBase.Columns.Add(dcChiavePadre)
            dcProvincia = New DataColumn("Provincia", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcProvincia.MaxLength = 40
            MyBase.Columns.Add(dcProvincia)
            dcMaggOrd = New DataColumn("MaggOrd", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMaggOrd)
            dcMaggSpe = New DataColumn("MaggSpe", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMaggSpe)
            dcManuale = New DataColumn("Manuale", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcManuale.MaxLength = 1
            MyBase.Columns.Add(dcManuale)
            dcDataVar = New DataColumn("DataVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDataVar.MaxLength = 8
            MyBase.Columns.Add(dcDataVar)

            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            ' Each added row gets the next value without the caller setting it: the first row gets
            ' 1, the next 2, and so on.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)

            ' The True argument makes ChiavePadre the table's primary key, which FindByKey depends
            ' on and which also forbids nulls there; adding a second row with the same ChiavePadre
            ' throws while constraints are enforced.
            Constraints.Add(New UniqueConstraint("UqcDB_TabMaDirCam", New DataColumn() {dcChiavePadre}, True))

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

        Public ReadOnly Property ProvinciaColumn() As DataColumn
            Get
                Return dcProvincia
            End Get
        End Property

        Public ReadOnly Property MaggOrdColumn() As DataColumn
            Get
                Return dcMaggOrd
            End Get
        End Property

        Public ReadOnly Property MaggSpeColumn() As DataColumn
            Get
                Return dcMaggSpe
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

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        ''' <summary>
        ''' Mirrors Rows.Count.
        ''' </summary>
        Public ReadOnly Property Count() As Int32
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Int32) As _DB_TabMaDirCamRow
            Get
                ' An index outside 0 to Count - 1 throws from the Rows collection.
                Return CType(MyBase.Rows(index), _DB_TabMaDirCamRow)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim cln As _DB_TabMaDirCamDataTable = CType(MyBase.Clone, _DB_TabMaDirCamDataTable)
            ' Rebinds the column fields to the clone's own columns so typed rows of the clone read
            ' the right data.
            cln.InitVars()
            Return cln
        End Function

        Public Function New_DB_TabMaDirCamRow() As _DB_TabMaDirCamRow
            ' Returns a detached row built by NewRowFromBuilder; it joins the table only through
            ' Add_DB_TabMaDirCamRow.
            Return CType(MyBase.NewRow, _DB_TabMaDirCamRow)
        End Function

        Public Sub Remove_DB_TabMaDirCamRow(ByVal row As _DB_TabMaDirCamRow)
            MyBase.Rows.Remove(row)
        End Sub

        Public Sub Add_DB_TabMaDirCamRow(ByVal row As _DB_TabMaDirCamRow)
            ' Fails when ChiavePadre duplicates an existing row or exceeds a MaxLength, since the
            ' constraints are checked on add.
            MyBase.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Makes every row this table creates a _DB_TabMaDirCamRow, which lets Item and
            ' New_DB_TabMaDirCamRow cast safely.
            Return New _DB_TabMaDirCamRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_DB_TabMaDirCamRow)
        End Function

        Public Function FindByKey(ByVal ChiavePadre As String) As _DB_TabMaDirCamRow
            Return CType(Rows.Find(New Object() {ChiavePadre}), _DB_TabMaDirCamRow)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _DB_TabMaDirCamRow
            Inherits DataRowBase

        ''' <summary>
        ''' Typed table cached at construction so each property reaches its column object without a
        ''' name lookup.
        ''' </summary>
        Private dtDB_TabMaDirCam As _DB_TabMaDirCamDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dtDB_TabMaDirCam = CType(Me.Table, _DB_TabMaDirCamDataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Dim col As DataColumn = dtDB_TabMaDirCam.FLAGColumn
                Dim vTmp As Object = Me(col)
                ' The raw value goes to the base helper, and vTmp is then written back to the
                ' column, so whatever the helper leaves in vTmp is also stored in the row.
                FLAG = MyBase.GetFieldString(vTmp, dtDB_TabMaDirCam.FLAGColumn.ColumnName) : Me(col) = vTmp
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dtDB_TabMaDirCam.FLAGColumn : Dim vTmp As Object = Me(col)
                ' SetField receives the current value, the new value and the column name; the
                ' resulting vTmp is then written to the column.
                MyBase.SetField(vTmp, Value, dtDB_TabMaDirCam.FLAGColumn.ColumnName) : Me(col) = vTmp
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                Dim col As DataColumn = dtDB_TabMaDirCam.ChiavePadreColumn
                Dim vTmp As Object = Me(col)
                ' Same read-and-write-back pattern as FLAG.
                ChiavePadre = MyBase.GetFieldString(vTmp, dtDB_TabMaDirCam.ChiavePadreColumn.ColumnName) : Me(col) = vTmp
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dtDB_TabMaDirCam.ChiavePadreColumn : Dim vTmp As Object = Me(col)
                MyBase.SetField(vTmp, Value, dtDB_TabMaDirCam.ChiavePadreColumn.ColumnName) : Me(col) = vTmp
            End Set
        End Property

        Public Property Provincia() As String
            Get
                Dim col As DataColumn = dtDB_TabMaDirCam.ProvinciaColumn
                Dim vTmp As Object = Me(col)
                Provincia = MyBase.GetFieldString(vTmp, dtDB_TabMaDirCam.ProvinciaColumn.ColumnName) : Me(col) = vTmp
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dtDB_TabMaDirCam.ProvinciaColumn : Dim vTmp As Object = Me(col)
                MyBase.SetField(vTmp, Value, dtDB_TabMaDirCam.ProvinciaColumn.ColumnName) : Me(col) = vTmp
            End Set
        End Property

        Public Property MaggOrd() As Decimal
            Get
                ' The parameterless getter is the overload below with bolNegative set to False.
                Return MaggOrd(False)
            End Get
            Set(ByVal Value As Decimal)
                Dim col As DataColumn = dtDB_TabMaDirCam.MaggOrdColumn : Dim vTmp As Object = Me(col)
                MyBase.SetField(vTmp, Value, dtDB_TabMaDirCam.MaggOrdColumn.ColumnName) : Me(col) = vTmp
            End Set
        End Property

        Public ReadOnly Property MaggOrd(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim col As DataColumn = dtDB_TabMaDirCam.MaggOrdColumn
                Dim vTmp As Object = Me(col)
                ' bolNegative is passed to GetFieldDec unchanged; the result and the write-back
                ' follow the same pattern as the string properties.
                MaggOrd = MyBase.GetFieldDec(vTmp, dtDB_TabMaDirCam.MaggOrdColumn.ColumnName, bolNegative) : Me(col) = vTmp
            End Get
        End Property

        Public Property MaggSpe() As Decimal
            Get
                ' Delegates to the overload below with bolNegative set to False.
                Return MaggSpe(False)
            End Get
            Set(ByVal Value As Decimal)
                Dim col As DataColumn = dtDB_TabMaDirCam.MaggSpeColumn : Dim vTmp As Object = Me(col)
                MyBase.SetField(vTmp, Value, dtDB_TabMaDirCam.MaggSpeColumn.ColumnName) : Me(col) = vTmp
            End Set
        End Property

        Public ReadOnly Property MaggSpe(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim col As DataColumn = dtDB_TabMaDirCam.MaggSpeColumn
                Dim vTmp As Object = Me(col)
                ' Same pattern as MaggOrd with the MaggSpe column.
                MaggSpe = MyBase.GetFieldDec(vTmp, dtDB_TabMaDirCam.MaggSpeColumn.ColumnName, bolNegative) : Me(col) = vTmp
            End Get
        End Property

        Public Property Manuale() As String
            Get
                Dim col As DataColumn = dtDB_TabMaDirCam.ManualeColumn
                Dim vTmp As Object = Me(col)
                Manuale = MyBase.GetFieldString(vTmp, dtDB_TabMaDirCam.ManualeColumn.ColumnName) : Me(col) = vTmp
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dtDB_TabMaDirCam.ManualeColumn : Dim vTmp As Object = Me(col)
                MyBase.SetField(vTmp, Value, dtDB_TabMaDirCam.ManualeColumn.ColumnName) : Me(col) = vTmp
            End Set
        End Property

        Public Property DataVar() As String
            Get
                Dim col As DataColumn = dtDB_TabMaDirCam.DataVarColumn
                Dim vTmp As Object = Me(col)
                DataVar = MyBase.GetFieldString(vTmp, dtDB_TabMaDirCam.DataVarColumn.ColumnName) : Me(col) = vTmp
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dtDB_TabMaDirCam.DataVarColumn : Dim vTmp As Object = Me(col)
                MyBase.SetField(vTmp, Value, dtDB_TabMaDirCam.DataVarColumn.ColumnName) : Me(col) = vTmp
            End Set
        End Property

        Public Property Sys_Identity() As Int32
            Get
                Dim col As DataColumn = dtDB_TabMaDirCam.Sys_IdentityColumn
                Dim vTmp As Object = Me(col)
                ' Reads the auto-increment key through GetFieldInt; the column allows no nulls, so
                ' rows added to the table always hold a value here.
                Sys_Identity = MyBase.GetFieldInt(vTmp, dtDB_TabMaDirCam.Sys_IdentityColumn.ColumnName) : Me(col) = vTmp
            End Get
            Set(ByVal Value As Int32)
                Dim col As DataColumn = dtDB_TabMaDirCam.Sys_IdentityColumn : Dim vTmp As Object = Me(col)
                ' Writing this overrides the value the auto-increment would assign.
                MyBase.SetField(vTmp, Value, dtDB_TabMaDirCam.Sys_IdentityColumn.ColumnName) : Me(col) = vTmp
            End Set
        End Property

    End Class

End Class
