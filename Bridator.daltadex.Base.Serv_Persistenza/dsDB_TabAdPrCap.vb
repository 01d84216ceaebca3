' A typed DataSet that holds one table, DB_TabAdPrCap, with a nested table class that defines ten
' columns and a nested row class that exposes each column as a typed property. The public
' constructor builds the schema in code through InitClass. The deserialization constructor
' rebuilds the schema from an XML schema string and then rebinds the cached column fields through
' InitVars. Row values are read and written through the base helpers GetFieldString, GetFieldInt
' and SetField, each given the column name. CodCatAgg is the table's primary key, and FindByKey
' depends on it.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class dsDB_TabAdPrCap
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the single table in Tables. InitClass, InitVars and Clone keep it in
    ''' step, and the _DB_TabAdPrCap property returns it.
    ''' </summary>
    Private dtDB_TabAdPrCap As _DB_TabAdPrCapDataTable

    Public Sub New()

        MyBase.New()
        ' InitClass creates the typed table with all its columns, so the column fields are set
        ' without a separate InitVars call.
        Call InitClass()

    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, _
                      ByVal context As System.Runtime.Serialization.StreamingContext)

        MyBase.New()

        ' The schema travels in the SerializationInfo under the key "XmlSchema".
        ' SerializationInfo.GetValue throws if that key is absent.
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))

        If (Not strSchema Is Nothing) Then

            Dim ds As New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            ' Only a table with this exact name is wrapped in the typed class. The typed
            ' constructor takes just the name, so the new table starts empty.
            If (Not ds.Tables("DB_TabAdPrCap") Is Nothing) Then

                Me.Tables.Add(New _DB_TabAdPrCapDataTable(ds.Tables("DB_TabAdPrCap")))

            End If

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merging the schema-only DataSet with MissingSchemaAction.Add copies the columns and
            ' constraints into the empty typed table. InitVars must come after this so that it
            ' finds the columns by name.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)

            Call InitVars()

        Else

            ' With no schema available, the default schema is built in code instead.
            Me.InitClass()

        End If

        ' Loads the serialized data into the schema that was just built.
        Me.GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Re-reads the table from Tables by name. If the table is absent, the field becomes Nothing
    ''' and no column fields are rebound.
    ''' </summary>
    Friend Sub InitVars()

        dtDB_TabAdPrCap = CType(Me.Tables("DB_TabAdPrCap"), _DB_TabAdPrCapDataTable)

        If Not dtDB_TabAdPrCap Is Nothing Then
            dtDB_TabAdPrCap.InitVars()
        End If

    End Sub

    Private Sub InitClass()
        Me.DataSetName = "dsDB_TabAdPrCap"
        ' With constraints enforced, the unique key on CodCatAgg is checked whenever rows are
        ' added or changed.
        Me.EnforceConstraints = True

        dtDB_TabAdPrCap = New _DB_TabAdPrCapDataTable()
        Me.Tables.Add(dtDB_TabAdPrCap)

    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection from being serialized as a separate property.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Compares exact runtime types, so a table whose type only derives from objtype does not
    ''' match. For example, GetType(_DB_TabAdPrCapDataTable) returns the single table, and an
    ''' unmatched type returns Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase

        For Each tb As DataTable In Me.Tables
            If Equals(tb.GetType(), objtype) Then Return CType(tb, DataTableBase)
        Next

        Return Nothing

    End Function

    Public ReadOnly Property _DB_TabAdPrCap() As _DB_TabAdPrCapDataTable
        Get
            Return dtDB_TabAdPrCap
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim cln As dsDB_TabAdPrCap = CType(MyBase.Clone, dsDB_TabAdPrCap)
        ' Rebinds the clone's cached table and column fields to the clone's own Tables collection.
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Typed table whose column fields are set either by InitClass (new table) or by InitVars
    ''' (table built from a schema). It exposes rows by index, through enumeration and by key.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _DB_TabAdPrCapDataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        Private dcFLAG As DataColumn
        Private dcCodCatAgg As DataColumn
        Private dcCodCat As DataColumn
        Private dcFlagLoc As DataColumn
        Private dcComune As DataColumn
        Private dcCap As DataColumn
        Private dcSigProv As DataColumn
        Private dcManuale As DataColumn
        Private dcDataVar As DataColumn
        Private dcSys_Identity As DataColumn

#Region " Costructors "

        ''' <summary>
        ''' Only this constructor builds the columns. The other one relies on the caller to add the
        ''' columns and then call InitVars.
        ''' </summary>
        Friend Sub New()
            MyBase.New("DB_TabAdPrCap")
            Call InitClass()

            ' Proprieta' di database
            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Schema = ""

            ' Both constructors assign the same database properties, so a change to one must be
            ' made in the other.
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        Friend Sub New(ByVal table As DataTable)
            ' Copies only the table name from the given table. Its columns arrive later, when the
            ' DataSet constructor runs Merge.
            MyBase.New(table.TableName)

            ' Proprieta' di database
            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Schema = ""

            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

#End Region

        Friend Sub InitVars()

            ' Columns are looked up by name, and a missing name yields Nothing. Any accessor that
            ' uses that column would then fail.
            dcFLAG = MyBase.Columns("FLAG")
            dcCodCatAgg = MyBase.Columns("CodCatAgg")
            dcCodCat = MyBase.Columns("CodCat")
            dcFlagLoc = MyBase.Columns("FlagLoc")
            dcComune = MyBase.Columns("Comune")
            dcCap = MyBase.Columns("Cap")
            dcSigProv = MyBase.Columns("SigProv")
            dcManuale = MyBase.Columns("Manuale")
            dcDataVar = MyBase.Columns("DataVar")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
        End Sub

        Private Sub InitClass()

            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength is checked when a value is assigned. For example, a 6-character string in
            ' Cap, which has a limit of 5, raises an ArgumentException.
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)

            dcCodCatAgg = New DataColumn("CodCatAgg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodCatAgg.MaxLength = 4
            MyBase.Columns.Add(dcCodCatAgg)

            dcCodCat = New DataColumn("CodCat", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodCat.MaxLength = 4
            MyBase.Columns.Add(dcCodCat)

            dcFlagLoc = New DataColumn("FlagLoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagLoc.MaxLength = 1
            MyBase.Columns.Add(dcFlagLoc)

            dcComune = New DataColumn("Comune", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcComune.MaxLength = 40
            MyBase.Columns.Add(dcComune)

            dcCap = New DataColumn("Cap", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCap.MaxLength = 5
            MyBase.Columns.Add(dcCap)

            dcSigProv = New DataColumn("SigProv", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSigProv.MaxLength = 2
            MyBase.Columns.Add(dcSigProv)

            dcManuale = New DataColumn("Manuale", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcManuale.MaxLength = 1
            MyBase.Columns.Add(dcManuale)

            ' DataVar is stored as text of up to 8 characters, not as a date type.
            dcDataVar = New DataColumn("DataVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDataVar.MaxLength = 8
            MyBase.Columns.Add(dcDataVar)

            ' The identity column is filled automatically when a row is created. The first new row
            ' gets 1, the next 2, and so on, which satisfies AllowDBNull False without the caller
            ' setting it.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)

            ' The last argument True makes CodCatAgg the table's PrimaryKey, which both disallows
            ' nulls in it and lets Rows.Find in FindByKey work. A duplicate code raises a
            ' ConstraintException while EnforceConstraints is True.
            Dim uc As UniqueConstraint = New UniqueConstraint("UqcDB_TabAdPrCap", New System.Data.DataColumn() {Me.dcCodCatAgg}, True)
            Me.Constraints.Add(uc)

        End Sub

#Region " Table columns "

        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        Public ReadOnly Property CodCatAggColumn() As DataColumn
            Get
                Return dcCodCatAgg
            End Get
        End Property

        Public ReadOnly Property CodCatColumn() As DataColumn
            Get
                Return dcCodCat
            End Get
        End Property

        Public ReadOnly Property FlagLocColumn() As DataColumn
            Get
                Return dcFlagLoc
            End Get
        End Property

        Public ReadOnly Property ComuneColumn() As DataColumn
            Get
                Return dcComune
            End Get
        End Property

        Public ReadOnly Property CapColumn() As DataColumn
            Get
                Return dcCap
            End Get
        End Property

        Public ReadOnly Property SigProvColumn() As DataColumn
            Get
                Return dcSigProv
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

#End Region

#Region " Indexer "

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index is zero-based, and an index outside the row range throws. The cast succeeds
        ''' because NewRowFromBuilder always builds the typed row class.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _DB_TabAdPrCapRow
            Get
                Return CType(Me.Rows(index), _DB_TabAdPrCapRow)
            End Get
        End Property
#End Region

        Public Overrides Function Clone() As DataTable
            Dim cln As _DB_TabAdPrCapDataTable = CType(MyBase.Clone, _DB_TabAdPrCapDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The new row is detached and gets its Sys_Identity value now. It joins the table only
        ''' through Add_DB_TabAdPrCapRow.
        ''' </summary>
        Public Function New_DB_TabAdPrCapRow() As _DB_TabAdPrCapRow
            Return CType(Me.NewRow(), _DB_TabAdPrCapRow)
        End Function

        Public Sub Remove_DB_TabAdPrCapRow(ByVal row As _DB_TabAdPrCapRow)
            ' Rows.Remove takes the row out entirely, unlike Delete, so no pending deletion
            ' remains to be sent to a database.
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_DB_TabAdPrCapRow(ByVal row As _DB_TabAdPrCapRow)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Every row this table creates is the typed row class, which is what the casts in Item
            ' and FindByKey rely on.
            Return New _DB_TabAdPrCapRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_DB_TabAdPrCapRow)
        End Function

        Public Function FindByKey(ByVal CodCatAgg As String) As _DB_TabAdPrCapRow
            ' Searches by the primary key set in InitClass. It returns Nothing when no row has
            ' that code.
            Return CType(Me.Rows.Find(New Object() {CodCatAgg}), _DB_TabAdPrCapRow)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _DB_TabAdPrCapRow
        Inherits DataRowBase

        ''' <summary>
        ''' Owning table cached at construction. Each property uses it to reach its column object
        ''' and that column's name.
        ''' </summary>
        Private dtDB_TabAdPrCap As _DB_TabAdPrCapDataTable

        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            dtDB_TabAdPrCap = CType(Me.Table, _DB_TabAdPrCapDataTable)
        End Sub

#Region " Columns"

        Public Property FLAG() As String
            Get
                ' The raw cell value and the column name go to the base helper, so the handling of
                ' DBNull is decided in DataRowBase.
                Return GetFieldString(Me(dtDB_TabAdPrCap.FLAGColumn), dtDB_TabAdPrCap.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtDB_TabAdPrCap.FLAGColumn), Value, dtDB_TabAdPrCap.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property CodCatAgg() As String
            Get
                Return GetFieldString(Me(dtDB_TabAdPrCap.CodCatAggColumn), dtDB_TabAdPrCap.CodCatAggColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Assigning a value already held by another row violates the unique key and is
                ' rejected while constraints are enforced.
                SetField(Me(dtDB_TabAdPrCap.CodCatAggColumn), Value, dtDB_TabAdPrCap.CodCatAggColumn.ColumnName)
            End Set
        End Property

        Public Property CodCat() As String
            Get
                Return GetFieldString(Me(dtDB_TabAdPrCap.CodCatColumn), dtDB_TabAdPrCap.CodCatColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtDB_TabAdPrCap.CodCatColumn), Value, dtDB_TabAdPrCap.CodCatColumn.ColumnName)
            End Set
        End Property

        Public Property FlagLoc() As String
            Get
                Return GetFieldString(Me(dtDB_TabAdPrCap.FlagLocColumn), dtDB_TabAdPrCap.FlagLocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtDB_TabAdPrCap.FlagLocColumn), Value, dtDB_TabAdPrCap.FlagLocColumn.ColumnName)
            End Set
        End Property

        Public Property Comune() As String
            Get
                Return GetFieldString(Me(dtDB_TabAdPrCap.ComuneColumn), dtDB_TabAdPrCap.ComuneColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtDB_TabAdPrCap.ComuneColumn), Value, dtDB_TabAdPrCap.ComuneColumn.ColumnName)
            End Set
        End Property

        Public Property Cap() As String
            Get
                Return GetFieldString(Me(dtDB_TabAdPrCap.CapColumn), dtDB_TabAdPrCap.CapColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtDB_TabAdPrCap.CapColumn), Value, dtDB_TabAdPrCap.CapColumn.ColumnName)
            End Set
        End Property

        Public Property SigProv() As String
            Get
                Return GetFieldString(Me(dtDB_TabAdPrCap.SigProvColumn), dtDB_TabAdPrCap.SigProvColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtDB_TabAdPrCap.SigProvColumn), Value, dtDB_TabAdPrCap.SigProvColumn.ColumnName)
            End Set
        End Property

        Public Property Manuale() As String
            Get
                Return GetFieldString(Me(dtDB_TabAdPrCap.ManualeColumn), dtDB_TabAdPrCap.ManualeColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtDB_TabAdPrCap.ManualeColumn), Value, dtDB_TabAdPrCap.ManualeColumn.ColumnName)
            End Set
        End Property

        Public Property DataVar() As String
            Get
                Return GetFieldString(Me(dtDB_TabAdPrCap.DataVarColumn), dtDB_TabAdPrCap.DataVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtDB_TabAdPrCap.DataVarColumn), Value, dtDB_TabAdPrCap.DataVarColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Int32
            Get
                ' Read through GetFieldInt rather than GetFieldString, matching the Int32 type
                ' given to this column in InitClass.
                Return GetFieldInt(Me(dtDB_TabAdPrCap.Sys_IdentityColumn), dtDB_TabAdPrCap.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                ' Setting Sys_Identity by hand overrides the auto-increment value for this row
                ' only. Later rows still continue from the column's own counter.
                SetField(Me(dtDB_TabAdPrCap.Sys_IdentityColumn), Value, dtDB_TabAdPrCap.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class

End Class
