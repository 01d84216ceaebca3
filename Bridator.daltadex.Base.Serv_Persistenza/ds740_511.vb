Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Data
Imports System.Runtime.Serialization

'''<summary>
''' Represents a strongly typed in-memory cache of data.
'''</summary>
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_511
  Inherits DataSetBase


#Region " Constructors "

    ''' <summary>
    ''' Building a new dataset runs InitClass, so the 740_511 table and all its columns exist before
    ''' the constructor returns.
    ''' </summary>
    Public Sub New()
        Call InitClass()
    End Sub


    'serialization constructor
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()


        ' Determino se il dataset e' stato serializzato tramite resultset o tramite xml dataset
        ' In caso di deserializzazione tramite Resultset lo schema xml non e' presente quindi salto l'inizializzazione
        Dim s As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        ' A stored schema string means the tables are rebuilt from that schema. A Nothing value
        ' falls to InitClass, which builds the default table, and the serialized data is then
        ' applied by GetSerializationData at the end.
        If Not s Is Nothing Then
            ' Qui eseguiamo le operazioni per il rehydrate dal formato XML
            Dim ds As New DataSet()
            ' The schema text is read through an XmlTextReader over a StringReader, so
            ' ReadXmlSchema parses only the string kept in the serialization info.
            Dim xr As New Xml.XmlTextReader(New IO.StringReader(s))
            ' With no XmlResolver, the reader does not fetch external resources that the schema
            ' text may reference.
            xr.XmlResolver = Nothing
            ds.ReadXmlSchema(xr)
            ' The typed table is added only when the schema names a table 740_511. Otherwise
            ' dt740_511 stays Nothing after InitVars, and the _740_511 property returns Nothing.
            If Not ds.Tables("740_511") Is Nothing Then
                ' The typed table is created through the constructor that skips InitClass, so it
                ' has no columns yet. It is added before Merge so that Merge, which matches tables
                ' by name, fills this typed instance rather than adding a plain DataTable.
                Me.Tables.Add(New _740_511DataTable(ds.Tables("740_511")))
            End If
            ' Dataset name and constraint enforcement are copied from the read schema instead of
            ' the fixed values InitClass would set.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With MissingSchemaAction.Add, the merge adds the schema's columns and constraints to
            ' the empty typed table. Passing False for preserveChanges lets incoming values
            ' replace current ones.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars must follow Merge, because only after the merge do the columns exist for
            ' the typed table to look up by name.
            Me.InitVars()
        Else
            InitClass()
        End If
        ' This runs last on both paths, after the table structure is in place.
        Me.GetSerializationData(info, context)
    End Sub


    ''' <summary>
    ''' Re-reads the table by name into dt740_511 and, when it exists, has the table rebind its
    ''' column fields. Any path that builds tables without InitClass calls this method.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt740_511 = CType(Me.Tables("740_511"), _740_511DataTable)
        If Not Me.dt740_511 Is Nothing Then
            Me.dt740_511.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Builds the default structure: one empty typed table whose own InitClass has already created
    ''' its columns and key.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds740_511"
        ' With constraints enforced, a duplicate primary key or a null in a non-nullable column
        ' raises an exception as soon as the row is added.
        Me.EnforceConstraints = True
        dt740_511 = New _740_511DataTable()
        Me.Tables.Add(dt740_511)
    End Sub

    ''' <summary>
    ''' Returning False stops the Tables and Relations properties from being persisted as
    ''' properties. The table structure is rebuilt by InitClass or from the schema instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

#End Region

    ''' <summary>
    ''' Scans the tables in collection order and returns the first whose runtime type equals objtype
    ''' exactly. A subclass or base type does not match, and Nothing comes back when no table
    ''' matches. For example, passing GetType(_740_511DataTable) returns the 740_511 table.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim objtable As DataTable
        For Each objtable In Me.Tables
            ' Object.Equals on two Type objects compares the exact types, so inheritance is not
            ' considered.
            If Object.Equals(objtable.GetType, objtype) Then
                Return CType(objtable, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        ' Reached when the collection is empty or no table has that exact type.
        Return Nothing
    End Function

#Region " Tables "


    ''' <summary>
    ''' Cached reference to the 740_511 table. InitClass and InitVars set it, and the _740_511
    ''' property returns it without any lookup.
    ''' </summary>
    Private dt740_511 As _740_511DataTable
    Public ReadOnly Property _740_511() As _740_511DataTable
        Get
            Return dt740_511
        End Get
    End Property

#End Region

    ''' <summary>
    ''' The base Clone copies the schema into a new ds740_511. InitVars then points the copy's
    ''' _740_511 property at the copy's own table, found by name.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_511 = CType(MyBase.Clone, ds740_511)
        cln.InitVars()
        Return cln
    End Function


#Region " Nested Class : _740_511DataTable "

    '''<summary>
    ''' Represents the strongly named DataTable class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_511DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' One cached DataColumn per column. InitClass creates them on a fresh table, and InitVars
        ''' looks them up by name on a table whose columns came from elsewhere. The typed accessors
        ''' and the row properties rely on these fields.
        ''' </summary>
        Private dcFLAG As System.Data.DataColumn
        Private dcDatVar As System.Data.DataColumn
        Private dcOraVar As System.Data.DataColumn
        Private dcFlagEdit As System.Data.DataColumn
        Private dcChiavePadreDic As System.Data.DataColumn
        Private dcChiavePadreCustom As System.Data.DataColumn
        Private dcChiaveCustom As System.Data.DataColumn
        Private dcChiaveMov As System.Data.DataColumn
        Private dcCodFis As System.Data.DataColumn
        Private dcImposta As System.Data.DataColumn
        Private dcProvenienza As System.Data.DataColumn
        Private dcProStato As System.Data.DataColumn
        Private dcSys_NumArc As System.Data.DataColumn
        Private dcSys_Identity As System.Data.DataColumn
        Private dcSys_NumDic As System.Data.DataColumn

        ''' <summary>
        ''' Used by the dataset's InitClass: it builds the full column set, then sets the base-class
        ''' properties (database name, year, schema, update order, program namespace) to fixed
        ''' values.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_511")
            Call InitClass()
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Takes only the name of the given table. Columns are not copied and InitClass is not
        ''' called, so the table starts empty and gets its columns from a later Merge, followed by
        ''' InitVars. The base properties are set to the same fixed values as the other constructor.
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
        ''' Rebinds every column field by name. DataColumnCollection's string indexer returns
        ''' Nothing for a name that is absent, so a column missing from the source schema leaves its
        ''' field Nothing. Any row property using that field then fails when accessed.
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
            Me.dcCodFis = MyBase.Columns("CodFis")
            Me.dcImposta = MyBase.Columns("Imposta")
            Me.dcProvenienza = MyBase.Columns("Provenienza")
            Me.dcProStato = MyBase.Columns("ProStato")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Creates the fifteen columns in a fixed order, so ordinal positions are stable for tables
        ''' built here. Each string column gets a MaxLength, and assigning a longer string raises an
        ''' exception.
        ''' </summary>
        Private Sub InitClass()
            Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength 1 limits FLAG to a single character.
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            Me.dcChiavePadreDic = New System.Data.DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' The PK extended property is a marker stored on the column only. The constraint at
            ' the end of this method sets the real primary key.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)
            Me.dcChiavePadreCustom = New System.Data.DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)
            Me.dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            Me.dcChiaveMov = New System.Data.DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveMov)
            Me.dcCodFis = New System.Data.DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CodFis accepts up to 16 characters. For example, a 17-character value is rejected
            ' when written to the cell.
            Me.dcCodFis.MaxLength = 16
            Me.dcCodFis.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcCodFis)
            Me.dcImposta = New System.Data.DataColumn("Imposta", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImposta)
            Me.dcProvenienza = New System.Data.DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcProvenienza)
            Me.dcProStato = New System.Data.DataColumn("ProStato", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcProStato)
            Me.dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            ' Sys_Identity is non-nullable and auto-incremented with seed 1 and step 1. The first
            ' new row in a fresh table gets 1, the next 2, and so on. The value is assigned when
            ' the row is created, not from the database.
            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            Me.dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic has no default and no auto-increment. A row must have it set before
            ' Add_740_511Row, or the add raises a no-null-allowed exception.
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)
            ' The True argument makes these five columns the table's primary key, which also makes
            ' them non-nullable and unique as a group. The key includes Sys_NumArc and not CodFis,
            ' unlike the PK-flagged set. FindByKey takes its values in exactly this order.
            Me.Constraints.Add(New UniqueConstraint("Uqc740_511", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc}, True))
        End Sub

        ''' <summary>
        ''' The column accessors return the cached fields. They return Nothing if InitVars found no
        ''' column of that name.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property ChiavePadreDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveMovColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property CodFisColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodFis
            End Get
        End Property

        Public ReadOnly Property ImpostaColumn() As System.Data.DataColumn
            Get
                Return Me.dcImposta
            End Get
        End Property

        Public ReadOnly Property ProvenienzaColumn() As System.Data.DataColumn
            Get
                Return Me.dcProvenienza
            End Get
        End Property

        Public ReadOnly Property ProStatoColumn() As System.Data.DataColumn
            Get
                Return Me.dcProStato
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Counts every row in the Rows collection, including rows marked Deleted but not yet
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes the Rows collection directly, so an index outside 0 to Count - 1 raises an
        ''' exception. The cast succeeds because NewRowFromBuilder creates every row as _740_511Row.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_511Row
            Get
                Return CType(Me.Rows(index), _740_511Row)
            End Get
        End Property

        ''' <summary>
        ''' The base Clone copies the structure into a new _740_511DataTable. InitVars then binds
        ''' the copy's column fields to its own columns, because fields left from construction would
        ''' not match the copied columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_511DataTable = CType(MyBase.Clone(), _740_511DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Returns a detached row built through NewRowFromBuilder, with Sys_Identity already
        ''' assigned. The row is not in the table until Add_740_511Row is called.
        ''' </summary>
        Public Function New_740_511Row() As _740_511Row
            Return CType(MyBase.NewRow(), _740_511Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the table entirely instead of marking it Deleted, so no
        ''' deletion is recorded in the row state.
        ''' </summary>
        Public Sub Remove_740_511Row(ByVal row As _740_511Row)
            MyBase.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the primary-key constraint and the non-nullable columns. A duplicate key
        ''' or a missing Sys_NumDic raises an exception here.
        ''' </summary>
        Public Sub Add_740_511Row(ByVal row As _740_511Row)
            MyBase.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Lets For Each over the table yield its rows directly. Each item is a _740_511Row typed
        ''' as Object.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' DataTable calls this whenever it makes a row, which is why every row in this table is a
        ''' _740_511Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_511Row(builder)
        End Function

        ''' <summary>
        ''' Tells the base DataTable which row type this table produces.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_511Row)
        End Function

        ''' <summary>
        ''' Rows.Find matches the values, in order, against the primary-key columns set in
        ''' InitClass. It returns Nothing when no row matches, and it raises an exception if the
        ''' table has no primary key.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal ChiaveMov As System.String, ByVal Sys_NumArc As System.String) As _740_511Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_511Row)
        End Function

    End Class

#End Region

#Region " Nested Class : _740_511Row "

    '''<summary>
    ''' Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_511Row
        Inherits DataRowBase

        ''' <summary>
        ''' Owning table, cast once in the constructor so each property can reach the cached column
        ''' objects.
        ''' </summary>
        Private dt740_511 As _740_511DataTable

        ''' <summary>
        ''' The builder ties the row to its table, so Me.Table is set before the cast. The cast
        ''' assumes the row is built by _740_511DataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_511 = CType(Me.Table, _740_511DataTable)
        End Sub

        ''' <summary>
        ''' Each getter reads the raw cell into objtmp and passes it with the column name to the
        ''' base GetField helper for the property's type. The helper's result is returned.
        ''' </summary>
        Public Property FLAG() As System.String
            Get
                Dim objtmp As Object
                Dim cm740_511FLAG As System.Data.DataColumn = Me.dt740_511.FLAGColumn
                objtmp = Me(cm740_511FLAG)
                Dim retvalue As System.String = MyBase.GetFieldString(objtmp, Me.dt740_511.FLAGColumn.ColumnName)
                ' Reading writes the cell back through the row indexer only if objtmp no longer
                ' matches it, so a plain get raises no column-change events. The same pattern
                ' holds for every property below.
                If Not Object.Equals(Me(cm740_511FLAG), objtmp) Then Me(cm740_511FLAG) = objtmp
                Return retvalue
            End Get
            Set(ByVal Value As System.String)
                ' Each setter reads the current cell into objtmp, hands it to SetField with the
                ' new value and the column name, then writes objtmp back through the indexer. That
                ' write is the step that raises column-change events and applies MaxLength and
                ' non-null checks.
                Dim cm740_511FLAG As System.Data.DataColumn = Me.dt740_511.FLAGColumn
                Dim objtmp As Object = Me(cm740_511FLAG)
                MyBase.SetField(objtmp, Value, Me.dt740_511.FLAGColumn.ColumnName)
                Me(cm740_511FLAG) = objtmp
            End Set
        End Property

        Public Property DatVar() As System.String
            Get
                Dim objtmp As Object
                Dim cm740_511DatVar As System.Data.DataColumn = Me.dt740_511.DatVarColumn
                objtmp = Me(cm740_511DatVar)
                Dim retvalue As System.String = MyBase.GetFieldString(objtmp, Me.dt740_511.DatVarColumn.ColumnName)
                If Not Object.Equals(Me(cm740_511DatVar), objtmp) Then Me(cm740_511DatVar) = objtmp
                Return retvalue
            End Get
            Set(ByVal Value As System.String)
                Dim cm740_511DatVar As System.Data.DataColumn = Me.dt740_511.DatVarColumn
                Dim objtmp As Object = Me(cm740_511DatVar)
                MyBase.SetField(objtmp, Value, Me.dt740_511.DatVarColumn.ColumnName)
                Me(cm740_511DatVar) = objtmp
            End Set
        End Property

        Public Property OraVar() As System.String
            Get
                Dim objtmp As Object
                Dim cm740_511OraVar As System.Data.DataColumn = Me.dt740_511.OraVarColumn
                objtmp = Me(cm740_511OraVar)
                Dim retvalue As System.String = MyBase.GetFieldString(objtmp, Me.dt740_511.OraVarColumn.ColumnName)
                If Not Object.Equals(Me(cm740_511OraVar), objtmp) Then Me(cm740_511OraVar) = objtmp
                Return retvalue
            End Get
            Set(ByVal Value As System.String)
                Dim cm740_511OraVar As System.Data.DataColumn = Me.dt740_511.OraVarColumn
                Dim objtmp As Object = Me(cm740_511OraVar)
                MyBase.SetField(objtmp, Value, Me.dt740_511.OraVarColumn.ColumnName)
                Me(cm740_511OraVar) = objtmp
            End Set
        End Property

        Public Property FlagEdit() As System.String
            Get
                Dim objtmp As Object
                Dim cm740_511FlagEdit As System.Data.DataColumn = Me.dt740_511.FlagEditColumn
                objtmp = Me(cm740_511FlagEdit)
                Dim retvalue As System.String = MyBase.GetFieldString(objtmp, Me.dt740_511.FlagEditColumn.ColumnName)
                If Not Object.Equals(Me(cm740_511FlagEdit), objtmp) Then Me(cm740_511FlagEdit) = objtmp
                Return retvalue
            End Get
            Set(ByVal Value As System.String)
                Dim cm740_511FlagEdit As System.Data.DataColumn = Me.dt740_511.FlagEditColumn
                Dim objtmp As Object = Me(cm740_511FlagEdit)
                MyBase.SetField(objtmp, Value, Me.dt740_511.FlagEditColumn.ColumnName)
                Me(cm740_511FlagEdit) = objtmp
            End Set
        End Property

        Public Property ChiavePadreDic() As System.String
            Get
                Dim objtmp As Object
                Dim cm740_511ChiavePadreDic As System.Data.DataColumn = Me.dt740_511.ChiavePadreDicColumn
                objtmp = Me(cm740_511ChiavePadreDic)
                Dim retvalue As System.String = MyBase.GetFieldString(objtmp, Me.dt740_511.ChiavePadreDicColumn.ColumnName)
                If Not Object.Equals(Me(cm740_511ChiavePadreDic), objtmp) Then Me(cm740_511ChiavePadreDic) = objtmp
                Return retvalue
            End Get
            Set(ByVal Value As System.String)
                Dim cm740_511ChiavePadreDic As System.Data.DataColumn = Me.dt740_511.ChiavePadreDicColumn
                Dim objtmp As Object = Me(cm740_511ChiavePadreDic)
                MyBase.SetField(objtmp, Value, Me.dt740_511.ChiavePadreDicColumn.ColumnName)
                Me(cm740_511ChiavePadreDic) = objtmp
            End Set
        End Property

        Public Property ChiavePadreCustom() As System.String
            Get
                Dim objtmp As Object
                Dim cm740_511ChiavePadreCustom As System.Data.DataColumn = Me.dt740_511.ChiavePadreCustomColumn
                objtmp = Me(cm740_511ChiavePadreCustom)
                Dim retvalue As System.String = MyBase.GetFieldString(objtmp, Me.dt740_511.ChiavePadreCustomColumn.ColumnName)
                If Not Object.Equals(Me(cm740_511ChiavePadreCustom), objtmp) Then Me(cm740_511ChiavePadreCustom) = objtmp
                Return retvalue
            End Get
            Set(ByVal Value As System.String)
                Dim cm740_511ChiavePadreCustom As System.Data.DataColumn = Me.dt740_511.ChiavePadreCustomColumn
                Dim objtmp As Object = Me(cm740_511ChiavePadreCustom)
                MyBase.SetField(objtmp, Value, Me.dt740_511.ChiavePadreCustomColumn.ColumnName)
                Me(cm740_511ChiavePadreCustom) = objtmp
            End Set
        End Property

        Public Property ChiaveCustom() As System.String
            Get
                Dim objtmp As Object
                Dim cm740_511ChiaveCustom As System.Data.DataColumn = Me.dt740_511.ChiaveCustomColumn
                objtmp = Me(cm740_511ChiaveCustom)
                Dim retvalue As System.String = MyBase.GetFieldString(objtmp, Me.dt740_511.ChiaveCustomColumn.ColumnName)
                If Not Object.Equals(Me(cm740_511ChiaveCustom), objtmp) Then Me(cm740_511ChiaveCustom) = objtmp
                Return retvalue
            End Get
            Set(ByVal Value As System.String)
                Dim cm740_511ChiaveCustom As System.Data.DataColumn = Me.dt740_511.ChiaveCustomColumn
                Dim objtmp As Object = Me(cm740_511ChiaveCustom)
                MyBase.SetField(objtmp, Value, Me.dt740_511.ChiaveCustomColumn.ColumnName)
                Me(cm740_511ChiaveCustom) = objtmp
            End Set
        End Property

        Public Property ChiaveMov() As System.String
            Get
                Dim objtmp As Object
                Dim cm740_511ChiaveMov As System.Data.DataColumn = Me.dt740_511.ChiaveMovColumn
                objtmp = Me(cm740_511ChiaveMov)
                Dim retvalue As System.String = MyBase.GetFieldString(objtmp, Me.dt740_511.ChiaveMovColumn.ColumnName)
                If Not Object.Equals(Me(cm740_511ChiaveMov), objtmp) Then Me(cm740_511ChiaveMov) = objtmp
                Return retvalue
            End Get
            Set(ByVal Value As System.String)
                Dim cm740_511ChiaveMov As System.Data.DataColumn = Me.dt740_511.ChiaveMovColumn
                Dim objtmp As Object = Me(cm740_511ChiaveMov)
                MyBase.SetField(objtmp, Value, Me.dt740_511.ChiaveMovColumn.ColumnName)
                Me(cm740_511ChiaveMov) = objtmp
            End Set
        End Property

        Public Property CodFis() As System.String
            Get
                Dim objtmp As Object
                Dim cm740_511CodFis As System.Data.DataColumn = Me.dt740_511.CodFisColumn
                objtmp = Me(cm740_511CodFis)
                Dim retvalue As System.String = MyBase.GetFieldString(objtmp, Me.dt740_511.CodFisColumn.ColumnName)
                If Not Object.Equals(Me(cm740_511CodFis), objtmp) Then Me(cm740_511CodFis) = objtmp
                Return retvalue
            End Get
            Set(ByVal Value As System.String)
                Dim cm740_511CodFis As System.Data.DataColumn = Me.dt740_511.CodFisColumn
                Dim objtmp As Object = Me(cm740_511CodFis)
                MyBase.SetField(objtmp, Value, Me.dt740_511.CodFisColumn.ColumnName)
                Me(cm740_511CodFis) = objtmp
            End Set
        End Property

        ''' <summary>
        ''' Imposta is stored as Int64 and read through GetFieldlong.
        ''' </summary>
        Public Property Imposta() As System.Int64
            Get
                Dim objtmp As Object
                Dim cm740_511Imposta As System.Data.DataColumn = Me.dt740_511.ImpostaColumn
                objtmp = Me(cm740_511Imposta)
                Dim retvalue As System.Int64 = MyBase.GetFieldlong(objtmp, Me.dt740_511.ImpostaColumn.ColumnName)
                If Not Object.Equals(Me(cm740_511Imposta), objtmp) Then Me(cm740_511Imposta) = objtmp
                Return retvalue
            End Get
            Set(ByVal Value As System.Int64)
                Dim cm740_511Imposta As System.Data.DataColumn = Me.dt740_511.ImpostaColumn
                Dim objtmp As Object = Me(cm740_511Imposta)
                MyBase.SetField(objtmp, Value, Me.dt740_511.ImpostaColumn.ColumnName)
                Me(cm740_511Imposta) = objtmp
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload that passes bolNegative on to the three-argument GetFieldlong. It
        ''' follows the same read and conditional write-back steps as the plain getter and has no
        ''' setter.
        ''' </summary>
        Public ReadOnly Property Imposta(ByVal bolNegative As Boolean) As System.Int64
            Get
                Dim objtmp As Object
                Dim cm740_511Imposta As System.Data.DataColumn = Me.dt740_511.ImpostaColumn
                objtmp = Me(cm740_511Imposta)
                Dim retvalue As System.Int64 = MyBase.GetFieldlong(objtmp, Me.dt740_511.ImpostaColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(cm740_511Imposta), objtmp) Then Me(cm740_511Imposta) = objtmp
                Return retvalue
            End Get
        End Property

        ''' <summary>
        ''' The getter reads through GetFieldShort like ProStato. The setter first checks the value
        ''' against the allowed list.
        ''' </summary>
        Public Property Provenienza() As System.Int16
            Get
                Dim objtmp As Object
                Dim cm740_511Provenienza As System.Data.DataColumn = Me.dt740_511.ProvenienzaColumn
                objtmp = Me(cm740_511Provenienza)
                Dim retvalue As System.Int16 = MyBase.GetFieldShort(objtmp, Me.dt740_511.ProvenienzaColumn.ColumnName)
                If Not Object.Equals(Me(cm740_511Provenienza), objtmp) Then Me(cm740_511Provenienza) = objtmp
                Return retvalue
            End Get
            Set(ByVal Value As System.Int16)

                '# Controllo che il valore esista all'interno del  combo associato
                If Not "0|1|2|3".Contains(Value.ToString) Then
                    ' Contains performs a substring test on "0|1|2|3". For example, 2 gives "2"
                    ' and passes, while 5 or -1 give "5" or "-1" and fail. On failure a modal
                    ' message box is shown and Exit Property leaves the cell unchanged, without
                    ' raising an exception to the caller.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Provenienza della tabella 740_511", Value.ToString))
                    Exit Property
                End If

                ' Reached only for values that passed the check, and from here on it follows the
                ' common setter steps.
                Dim cm740_511Provenienza As System.Data.DataColumn = Me.dt740_511.ProvenienzaColumn
                Dim objtmp As Object = Me(cm740_511Provenienza)
                MyBase.SetField(objtmp, Value, Me.dt740_511.ProvenienzaColumn.ColumnName)
                Me(cm740_511Provenienza) = objtmp
            End Set
        End Property

        ''' <summary>
        ''' ProStato uses the same Int16 helpers as Provenienza, but its setter writes any value
        ''' with no check against a list.
        ''' </summary>
        Public Property ProStato() As System.Int16
            Get
                Dim objtmp As Object
                Dim cm740_511ProStato As System.Data.DataColumn = Me.dt740_511.ProStatoColumn
                objtmp = Me(cm740_511ProStato)
                Dim retvalue As System.Int16 = MyBase.GetFieldShort(objtmp, Me.dt740_511.ProStatoColumn.ColumnName)
                If Not Object.Equals(Me(cm740_511ProStato), objtmp) Then Me(cm740_511ProStato) = objtmp
                Return retvalue
            End Get
            Set(ByVal Value As System.Int16)
                Dim cm740_511ProStato As System.Data.DataColumn = Me.dt740_511.ProStatoColumn
                Dim objtmp As Object = Me(cm740_511ProStato)
                MyBase.SetField(objtmp, Value, Me.dt740_511.ProStatoColumn.ColumnName)
                Me(cm740_511ProStato) = objtmp
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumArc is the fifth primary-key column, so changing it on an added row is checked
        ''' against the unique key.
        ''' </summary>
        Public Property Sys_NumArc() As System.String
            Get
                Dim objtmp As Object
                Dim cm740_511Sys_NumArc As System.Data.DataColumn = Me.dt740_511.Sys_NumArcColumn
                objtmp = Me(cm740_511Sys_NumArc)
                Dim retvalue As System.String = MyBase.GetFieldString(objtmp, Me.dt740_511.Sys_NumArcColumn.ColumnName)
                If Not Object.Equals(Me(cm740_511Sys_NumArc), objtmp) Then Me(cm740_511Sys_NumArc) = objtmp
                Return retvalue
            End Get
            Set(ByVal Value As System.String)
                Dim cm740_511Sys_NumArc As System.Data.DataColumn = Me.dt740_511.Sys_NumArcColumn
                Dim objtmp As Object = Me(cm740_511Sys_NumArc)
                MyBase.SetField(objtmp, Value, Me.dt740_511.Sys_NumArcColumn.ColumnName)
                Me(cm740_511Sys_NumArc) = objtmp
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the auto-increment value assigned at row creation.
        ''' </summary>
        Public Property Sys_Identity() As System.Int32
            Get
                Dim objtmp As Object
                Dim cm740_511Sys_Identity As System.Data.DataColumn = Me.dt740_511.Sys_IdentityColumn
                objtmp = Me(cm740_511Sys_Identity)
                Dim retvalue As System.Int32 = MyBase.GetFieldInt(objtmp, Me.dt740_511.Sys_IdentityColumn.ColumnName)
                If Not Object.Equals(Me(cm740_511Sys_Identity), objtmp) Then Me(cm740_511Sys_Identity) = objtmp
                Return retvalue
            End Get
            Set(ByVal Value As System.Int32)
                ' The setter can replace the auto-assigned value. The column is not part of any
                ' unique constraint, so no duplicate check applies.
                Dim cm740_511Sys_Identity As System.Data.DataColumn = Me.dt740_511.Sys_IdentityColumn
                Dim objtmp As Object = Me(cm740_511Sys_Identity)
                MyBase.SetField(objtmp, Value, Me.dt740_511.Sys_IdentityColumn.ColumnName)
                Me(cm740_511Sys_Identity) = objtmp
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumDic is non-nullable, so this property should be set on each new row before it is
        ''' added to the table.
        ''' </summary>
        Public Property Sys_NumDic() As System.Int32
            Get
                Dim objtmp As Object
                Dim cm740_511Sys_NumDic As System.Data.DataColumn = Me.dt740_511.Sys_NumDicColumn
                objtmp = Me(cm740_511Sys_NumDic)
                Dim retvalue As System.Int32 = MyBase.GetFieldInt(objtmp, Me.dt740_511.Sys_NumDicColumn.ColumnName)
                If Not Object.Equals(Me(cm740_511Sys_NumDic), objtmp) Then Me(cm740_511Sys_NumDic) = objtmp
                Return retvalue
            End Get
            Set(ByVal Value As System.Int32)
                Dim cm740_511Sys_NumDic As System.Data.DataColumn = Me.dt740_511.Sys_NumDicColumn
                Dim objtmp As Object = Me(cm740_511Sys_NumDic)
                MyBase.SetField(objtmp, Value, Me.dt740_511.Sys_NumDicColumn.ColumnName)
                Me(cm740_511Sys_NumDic) = objtmp
            End Set
        End Property

    End Class

#End Region

End Class
