' Defines a typed ADO.NET DataSet that holds one table, DB_TabCodInvEst, with eight fixed-width
' string columns plus an auto-numbered integer column, and CodInv as the unique primary key. The
' outer DataSet creates or rebuilds the table, and the nested table class defines its columns and
' hands out typed rows. Each row reaches its values through the column properties of its owning
' table. Column fields are cached references, so after any deserialization or clone InitVars must
' run again to re-point them by name at the columns that now exist.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization


<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class dsDB_TabCodInvEst
    Inherits DataSetBase

#Region " DataTables "

    ''' <summary>
    ''' Cached typed reference to the single table; it is set by InitClass on normal construction
    ''' and by InitVars after deserialization or Clone.
    ''' </summary>
    Private dtDB_TabCodInvEst As _DB_TabCodInvEstDataTable

#End Region

#Region " Construction "

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Rebuilds the DataSet from the "XmlSchema" entry in the serialization data instead of letting
    ''' the base class deserialize it, because MyBase.New() is the parameterless constructor.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()

        'Read Xml schema from the serialization data.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), System.String)

        ' When the stored schema is null, the DataSet falls back to the same layout as the public
        ' constructor.
        If (Not (strSchema Is Nothing)) Then
            'Create a new dataset to hold the schema.
            Dim ds As DataSet = New DataSet

            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            If Not (ds.Tables("DB_TabCodInvEst") Is Nothing) Then
                ' The typed table is added before Merge, so Merge fills this existing table,
                ' matched by name, instead of creating a plain DataTable. The table's constructor
                ' copies only the name; the columns arrive through the Merge below.
                Tables.Add(New _DB_TabCodInvEstDataTable(ds.Tables("DB_TabCodInvEst")))
            End If

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add brings in the columns and constraints from the schema-only
            ' DataSet, so the typed table gets its column set here.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars must follow Merge, because the columns it looks up by name exist only after
            ' the merge.
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        ' Loads the remaining serialized state through the DataSet base implementation once the
        ' schema is in place.
        MyBase.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Re-binds the cached table field and, through the table's own InitVars, its column fields. If
    ''' no table with that name exists, the field stays Nothing and the column step is skipped.
    ''' </summary>
    Friend Sub InitVars()
        Me.dtDB_TabCodInvEst = CType(Me.Tables("DB_TabCodInvEst"), _DB_TabCodInvEstDataTable)
        If (Not (Me.dtDB_TabCodInvEst) Is Nothing) Then
            Me.dtDB_TabCodInvEst.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Builds the layout from scratch. EnforceConstraints = True makes the unique CodInv key reject
    ''' duplicates when rows are added.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "dsDB_TabCodInvEst"
        Me.EnforceConstraints = True
        Me.dtDB_TabCodInvEst = New _DB_TabCodInvEstDataTable()
        Tables.Add(dtDB_TabCodInvEst)
    End Sub

    ''' <summary>
    ''' Returning False here and in ShouldSerializeRelations tells designer serialization not to
    ''' persist the Tables and Relations collections as properties; the layout is rebuilt by
    ''' InitClass or from the schema instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type is exactly objtype, or Nothing when there is
    ''' none. Equals does not match subclasses, so passing a base type such as DataTableBase finds
    ''' nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        For Each d As System.Data.DataTable In Me.Tables
            If d.GetType.Equals(objtype) Then
                Return d
            End If
        Next
        Return Nothing
    End Function

#End Region

#Region " Properties "

    Public ReadOnly Property _DB_TabCodInvEst() As _DB_TabCodInvEstDataTable
        Get
            Return Me.dtDB_TabCodInvEst
        End Get
    End Property

#End Region

    Public Overrides Function Clone() As System.Data.DataSet
        ' The base Clone copies schema but not rows. InitVars then re-points the fields at the
        ' copy's own table and columns, so the copy does not share column references with this
        ' instance.
        Dim dsClone As dsDB_TabCodInvEst = CType(MyBase.Clone(), dsDB_TabCodInvEst)

        dsClone.InitVars()

        Return dsClone
    End Function

#Region " DataTables "

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _DB_TabCodInvEstDataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcCodInv As DataColumn
        Private dcDescrizione As DataColumn
        Private dcManuale As DataColumn
        Private dcDataVar As DataColumn
        Private dcSys_Identity As DataColumn

        ''' <summary>
        ''' Used by InitClass. It calls InitClass, which creates the columns and the key, and then
        ''' sets the base-class settings that the other constructor sets as well.
        ''' </summary>
        Friend Sub New()
            MyBase.New("DB_TabCodInvEst")
            InitClass()
            Me.NomeDatabase = "TELROTRO-2025" ' assicuriamoci che sia il nome giusto
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0   ' e sia popolato il nome del DB e l'ordine di Agg.
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Used during deserialization. Only the table name is taken from the given table, and
        ''' there is no InitClass call, so the table has no columns until the DataSet merges the
        ''' schema and calls InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0   ' e sia popolato il nome del DB e l'ordine di Agg.
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Looks up the column fields by name. A missing column leaves its field Nothing, and the
        ''' typed row properties that use that field will then fail.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcCodInv = MyBase.Columns("CodInv")
            Me.dcDescrizione = MyBase.Columns("Descrizione")
            Me.dcManuale = MyBase.Columns("Manuale")
            Me.dcDataVar = MyBase.Columns("DataVar")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
        End Sub

        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength makes ADO.NET reject longer strings when they are assigned. For example, a
            ' three-character CodInv such as "ABC" fails against the limit of 2 set below.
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
            Me.dcCodInv = New DataColumn("CodInv", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodInv.MaxLength = 2
            MyBase.Columns.Add(Me.dcCodInv)
            Me.dcDescrizione = New DataColumn("Descrizione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDescrizione.MaxLength = 60
            MyBase.Columns.Add(Me.dcDescrizione)
            Me.dcManuale = New DataColumn("Manuale", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcManuale.MaxLength = 1
            MyBase.Columns.Add(Me.dcManuale)
            Me.dcDataVar = New DataColumn("DataVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDataVar.MaxLength = 8
            MyBase.Columns.Add(Me.dcDataVar)
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Auto-increment with seed 1 and step 1 numbers generated rows 1, 2, 3 and so on.
            ' AllowDBNull = False means a row can never carry a null identity.
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            ' The final True makes CodInv the table's primary key. FindByKey depends on this,
            ' because Rows.Find needs a primary key, and with EnforceConstraints on, adding a
            ' second row with the same CodInv raises a ConstraintException.
            MyBase.Constraints.Add(New UniqueConstraint("UqcDB_TabCodInvEst", New DataColumn() {Me.dcCodInv}, True))
        End Sub

#Region " Properties "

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

        Public ReadOnly Property CodInvColumn() As DataColumn
            Get
                Return Me.dcCodInv
            End Get
        End Property

        Public ReadOnly Property DescrizioneColumn() As DataColumn
            Get
                Return Me.dcDescrizione
            End Get
        End Property

        Public ReadOnly Property ManualeColumn() As DataColumn
            Get
                Return Me.dcManuale
            End Get
        End Property

        Public ReadOnly Property DataVarColumn() As DataColumn
            Get
                Return Me.dcDataVar
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        ''' <summary>
        ''' Number of rows in the Rows collection, including rows marked Deleted but not yet
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As System.Int32
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the given position to the typed row. An index outside 0 to Count - 1
        ''' raises an exception from the Rows collection.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As System.Int32) As _DB_TabCodInvEstRow
            Get
                Return CType(Me.Rows(index), _DB_TabCodInvEstRow)
            End Get
        End Property

#End Region

        Public Overrides Function Clone() As DataTable
            Dim dtClone As _DB_TabCodInvEstDataTable = CType(MyBase.Clone(), _DB_TabCodInvEstDataTable)

            dtClone.InitVars()

            Return dtClone
        End Function

#Region " Methods "

        ''' <summary>
        ''' Returns a detached typed row, built through NewRowFromBuilder, that carries the table's
        ''' columns. The row does not count toward Count, and the CodInv key is not checked, until
        ''' it is passed to Add_DB_TabCodInvEstRow.
        ''' </summary>
        Public Function New_DB_TabCodInvEstRow() As _DB_TabCodInvEstRow
            Return CType(Me.NewRow(), _DB_TabCodInvEstRow)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once rather than marking it Deleted,
        ''' so no pending delete remains to send back to a database.
        ''' </summary>
        Public Sub Remove_DB_TabCodInvEstRow(ByVal row As _DB_TabCodInvEstRow)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_DB_TabCodInvEstRow(ByVal row As _DB_TabCodInvEstRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the items of Rows as DataRow objects; the caller casts each one to
        ''' _DB_TabCodInvEstRow when it needs the typed properties.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' NewRow calls this hook, so every row created through the table is a _DB_TabCodInvEstRow.
        ''' The casts in Item and New_DB_TabCodInvEstRow rely on that.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _DB_TabCodInvEstRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_DB_TabCodInvEstRow)
        End Function

        ''' <summary>
        ''' Looks up the row by primary key through Rows.Find and returns Nothing when no row has
        ''' that CodInv; for example, FindByKey("AB") returns the row whose CodInv is "AB".
        ''' </summary>
        Public Function FindByKey(ByVal CodInv As System.String) As _DB_TabCodInvEstRow
            Return CType(Me.Rows.Find(New Object() {CodInv}), _DB_TabCodInvEstRow)
        End Function

#End Region

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _DB_TabCodInvEstRow
        Inherits DataRowBase

        ''' <summary>
        ''' The owning table, cached once so that every property can reach its column objects
        ''' without casting Table again.
        ''' </summary>
        Private dtDB_TabCodInvEst As _DB_TabCodInvEstDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Table is already set by the DataRowBuilder at this point, so the cast succeeds for
            ' rows built through NewRowFromBuilder.
            Me.dtDB_TabCodInvEst = CType(Table, _DB_TabCodInvEstDataTable)
        End Sub

#Region " Properties "

        Public Property FLAG() As System.String
            Get
                ' Each getter hands the current cell value and the column name to the base-class
                ' helper, which produces the returned String. The setters follow the same pattern
                ' through SetField.
                Return GetFieldString(Me(Me.dtDB_TabCodInvEst.FLAGColumn), Me.dtDB_TabCodInvEst.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(Me.dtDB_TabCodInvEst.FLAGColumn), Value, Me.dtDB_TabCodInvEst.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As System.String
            Get
                Return GetFieldString(Me(Me.dtDB_TabCodInvEst.DatVarColumn), Me.dtDB_TabCodInvEst.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(Me.dtDB_TabCodInvEst.DatVarColumn), Value, Me.dtDB_TabCodInvEst.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As System.String
            Get
                Return GetFieldString(Me(Me.dtDB_TabCodInvEst.OraVarColumn), Me.dtDB_TabCodInvEst.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(Me.dtDB_TabCodInvEst.OraVarColumn), Value, Me.dtDB_TabCodInvEst.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As System.String
            Get
                Return GetFieldString(Me(Me.dtDB_TabCodInvEst.FlagEditColumn), Me.dtDB_TabCodInvEst.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(Me.dtDB_TabCodInvEst.FlagEditColumn), Value, Me.dtDB_TabCodInvEst.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property CodInv() As System.String
            Get
                Return GetFieldString(Me(Me.dtDB_TabCodInvEst.CodInvColumn), Me.dtDB_TabCodInvEst.CodInvColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(Me.dtDB_TabCodInvEst.CodInvColumn), Value, Me.dtDB_TabCodInvEst.CodInvColumn.ColumnName)
            End Set
        End Property

        Public Property Descrizione() As System.String
            Get
                Return GetFieldString(Me(Me.dtDB_TabCodInvEst.DescrizioneColumn), Me.dtDB_TabCodInvEst.DescrizioneColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(Me.dtDB_TabCodInvEst.DescrizioneColumn), Value, Me.dtDB_TabCodInvEst.DescrizioneColumn.ColumnName)
            End Set
        End Property

        Public Property Manuale() As System.String
            Get
                Return GetFieldString(Me(Me.dtDB_TabCodInvEst.ManualeColumn), Me.dtDB_TabCodInvEst.ManualeColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(Me.dtDB_TabCodInvEst.ManualeColumn), Value, Me.dtDB_TabCodInvEst.ManualeColumn.ColumnName)
            End Set
        End Property

        Public Property DataVar() As System.String
            Get
                Return GetFieldString(Me(Me.dtDB_TabCodInvEst.DataVarColumn), Me.dtDB_TabCodInvEst.DataVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(Me.dtDB_TabCodInvEst.DataVarColumn), Value, Me.dtDB_TabCodInvEst.DataVarColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As System.Int32
            Get
                ' The only integer property. It reads through GetFieldInt rather than
                ' GetFieldString, and its value comes from the auto-increment unless it is set
                ' explicitly.
                Return GetFieldInt(Me(Me.dtDB_TabCodInvEst.Sys_IdentityColumn), Me.dtDB_TabCodInvEst.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                SetField(Me(Me.dtDB_TabCodInvEst.Sys_IdentityColumn), Value, Me.dtDB_TabCodInvEst.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class

#End Region

End Class
