' Defines a serializable typed DataSet that holds one table, 740_481, whose nested table and row
' classes expose twenty-two columns through strongly typed properties. A new instance builds the
' table and its columns in InitClass. A deserialized instance rebuilds the schema from the
' serialized XmlSchema string and merges it in, and only then does InitVars rebind the cached
' table and column fields by name. The table's NewRowFromBuilder override makes every row a
' _740_481Row, which reads and writes its values through the owning table's column fields and the
' GetFieldString, GetFieldDec, GetFieldInt and SetField helpers of the base row. FindByKey looks
' rows up by the six-column primary key that InitClass sets.
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' With DebuggerStepThrough, Step Into in the debugger passes over this class's code, and over the
''' nested classes that carry the same attribute.
''' </summary>
<System.Serializable(), _
    System.Diagnostics.DebuggerStepThrough() _
    > _
Public Class ds740_481
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    'Tabelle incluse in questo dataset
    Private dt740_481 As _740_481DataTable

#Region " Costruttori "

    ''' <summary>
    ''' Public constructor for a fresh, empty dataset; all schema building is delegated to
    ''' InitClass.
    ''' </summary>
    Public Sub New()
        ' Creates the single typed table with all its columns and its key constraint, so the table
        ' and column properties are usable right away.
        InitClass()
    End Sub

#Region " Serializzazione "

    ''' <summary>
    ''' Deserialization constructor: rebuilds the dataset from the SerializationInfo produced when
    ''' it was serialized, instead of running InitClass unconditionally.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, _
                        ByVal context As System.Runtime.Serialization.StreamingContext)
        ' The schema travels as an XML string under the XmlSchema entry, and it decides which of
        ' the two rebuild paths below runs.
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If Not (strSchema Is Nothing) Then
            'DATASET
            Dim ds As DataSet = New DataSet
            ' Parses the schema into a temporary plain DataSet; only its structure is used here,
            ' and the row data is read later by GetSerializationData.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' Adding the typed table under the same name before the Merge makes Merge fill this
            ' typed instance rather than add a plain DataTable. The rows created in it are then
            ' _740_481Row objects.
            If Not (ds.Tables("740_481") Is Nothing) Then
                ' This constructor only copies the table name; the columns arrive from the Merge
                ' below.
                Me.Tables.Add(New _740_481DataTable(ds.Tables("740_481")))
            End If
            Me.DataSetName = ds.DataSetName
            ' Copied before the Merge so that constraint checking during the rest of the rebuild
            ' follows the setting of the serialized dataset.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add adds every column, and any other table, that the temporary
            ' dataset has but this one lacks. False means existing changes are not preserved over
            ' incoming ones.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must follow the Merge. Before it the typed table has no columns, and the cached
            ' column fields would stay Nothing.
            Me.InitVars()
        Else
            ' With no schema string, the dataset falls back to the same fresh build as the public
            ' constructor.
            Me.InitClass()
        End If
        ' Reads the serialized row data into the tables set up above, so the schema has to exist
        ' before this call.
        Me.GetSerializationData(info, context)
    End Sub

#End Region

    ''' <summary>
    ''' Rebinds the cached table field and, through it, every column field after the tables were
    ''' built by something other than InitClass, such as deserialization or Clone. If no table named
    ''' 740_481 exists, the field stays Nothing and the column fields are left untouched.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt740_481 = CType(Me.Tables("740_481"), _740_481DataTable)
        If Not (Me.dt740_481 Is Nothing) Then Me.dt740_481.InitVars()
    End Sub

    ''' <summary>
    ''' Builds the dataset from scratch: it names the dataset, turns on constraint checking and adds
    ''' the one typed table.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds740_481"
        ' With EnforceConstraints on, the six-column unique constraint of the table is checked
        ' whenever rows are added or key values change, and a duplicate raises an exception.
        Me.EnforceConstraints = True
        dt740_481 = New _740_481DataTable
        Me.Tables.Add(dt740_481)
    End Sub

#End Region

    ''' <summary>
    ''' Returning False here and in ShouldSerializeRelations tells serializers that consult these
    ''' methods not to write the Tables and Relations collections. The tables are rebuilt from the
    ''' schema and data instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Scans the tables in collection order and returns the first whose runtime type equals objtype
    ''' exactly, so a base or derived type does not match. Passing GetType(_740_481DataTable)
    ''' returns the single table here; any other type returns Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        For Each tb As DataTable In Me.Tables
            If Object.Equals(tb.GetType, objtype) Then
                Return CType(tb, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

#Region " Tabelle "

    ''' <summary>
    ''' Returns the cached table field, which InitClass or InitVars sets. After deserializing a
    ''' schema without that table it is Nothing.
    ''' </summary>
    Public ReadOnly Property _740_481() As _740_481DataTable
        Get
            Return dt740_481
        End Get
    End Property

#End Region

    ''' <summary>
    ''' The base Clone copies the schema into a new ds740_481. InitVars then points the copy's
    ''' cached fields at the copy's own table and columns, because otherwise the fields would not be
    ''' bound to them.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As ds740_481 = CType(MyBase.Clone, ds740_481)
        cln.InitVars()
        Return cln
    End Function

#Region " Tabella 740_481 "

    ''' <summary>
    ''' Typed table for 740_481. It holds one field per column, a six-column primary key and helpers
    ''' that return _740_481Row instead of DataRow. Database-related base properties are set
    ''' identically in both constructors.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_481DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        'Colonne della tabella
        Private dcFLAG As DataColumn
        ''' <summary>
        ''' Each column field, like dcFLAG above, is either created in InitClass or looked up by
        ''' name in InitVars. The Column properties and every row accessor read these fields, so
        ''' each must be bound before rows are used.
        ''' </summary>
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcCodice As DataColumn
        Private dcDescrizione As DataColumn
        Private dcAutodichiarazione As DataColumn
        Private dcImportoCredito As DataColumn
        Private dcRigoRS As DataColumn
        Private dcRigoRU As DataColumn
        Private dcILIN_Dest As DataColumn
        Private dcIP_Dest As DataColumn
        Private dcRigo_Dest As DataColumn
        Private dcImportoAmount As DataColumn
        Private dcImportoRecAmount As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Used by the dataset's InitClass: it names the table, builds every column and constraint,
        ''' and then sets the fixed base properties.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_481")
            InitClass()
            ' These five base settings are repeated verbatim in the other constructor, and the two
            ' lists have to be kept in step.
            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Used when rebuilding from a schema: only the name of the given table is taken, and no
        ''' columns are created. Columns come from the later Merge and are bound by InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Looks up each column by its name. A name absent from the table leaves its field Nothing,
        ''' and the matching row property then fails when it dereferences that field.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            dcChiaveMov = Me.Columns("ChiaveMov")
            dcCodice = Me.Columns("Codice")
            dcDescrizione = Me.Columns("Descrizione")
            dcAutodichiarazione = Me.Columns("Autodichiarazione")
            dcImportoCredito = Me.Columns("ImportoCredito")
            dcRigoRS = Me.Columns("RigoRS")
            dcRigoRU = Me.Columns("RigoRU")
            dcILIN_Dest = Me.Columns("ILIN_Dest")
            dcIP_Dest = Me.Columns("IP_Dest")
            dcRigo_Dest = Me.Columns("Rigo_Dest")
            dcImportoAmount = Me.Columns("ImportoAmount")
            dcImportoRecAmount = Me.Columns("ImportoRecAmount")
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Creates the twenty-two columns in a fixed order and then the primary key. String columns
        ''' get a MaxLength, so assigning a longer value throws. For example, setting DatVar to a
        ''' seven-character string fails because its limit is 6.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The four Chiave columns carry a PK extended property, while Sys_NumArc and
            ' Sys_Identity, although part of the unique key below, do not.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)
            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveMov)
            dcCodice = New DataColumn("Codice", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodice.MaxLength = 8
            Columns.Add(dcCodice)
            dcDescrizione = New DataColumn("Descrizione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDescrizione.MaxLength = 51
            Columns.Add(dcDescrizione)
            dcAutodichiarazione = New DataColumn("Autodichiarazione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAutodichiarazione.MaxLength = 1
            Columns.Add(dcAutodichiarazione)
            ' Decimal columns, like the two Importo columns further down, have no MaxLength and
            ' accept DBNull.
            dcImportoCredito = New DataColumn("ImportoCredito", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcImportoCredito)
            dcRigoRS = New DataColumn("RigoRS", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRigoRS.MaxLength = 14
            Columns.Add(dcRigoRS)
            dcRigoRU = New DataColumn("RigoRU", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRigoRU.MaxLength = 14
            Columns.Add(dcRigoRU)
            dcILIN_Dest = New DataColumn("ILIN_Dest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcILIN_Dest.MaxLength = 3
            Columns.Add(dcILIN_Dest)
            dcIP_Dest = New DataColumn("IP_Dest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcIP_Dest.MaxLength = 3
            Columns.Add(dcIP_Dest)
            dcRigo_Dest = New DataColumn("Rigo_Dest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRigo_Dest.MaxLength = 14
            Columns.Add(dcRigo_Dest)
            dcImportoAmount = New DataColumn("ImportoAmount", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcImportoAmount)
            dcImportoRecAmount = New DataColumn("ImportoRecAmount", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcImportoRecAmount)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)
            ' Sys_Identity auto-increments from seed 1 by step 1, so rows created in order get 1,
            ' 2, 3 and so on. That keeps the key unique even when the other five key columns
            ' repeat.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic allows no DBNull and has no default, so a row must have it set before it
            ' is added to the table, or Rows.Add throws.
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)

            ' The final True makes this unique constraint the table's primary key. Its column
            ' order, ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc and
            ' Sys_Identity, is the order FindByKey must pass values in.
            Constraints.Add(New UniqueConstraint("Uqc740_481", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcSys_NumArc, dcSys_Identity}, True))
        End Sub

#Region "Campi della tabella remota"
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
        Public ReadOnly Property CodiceColumn() As DataColumn
            Get
                Return dcCodice
            End Get
        End Property
        Public ReadOnly Property DescrizioneColumn() As DataColumn
            Get
                Return dcDescrizione
            End Get
        End Property
        Public ReadOnly Property AutodichiarazioneColumn() As DataColumn
            Get
                Return dcAutodichiarazione
            End Get
        End Property
        Public ReadOnly Property ImportoCreditoColumn() As DataColumn
            Get
                Return dcImportoCredito
            End Get
        End Property
        Public ReadOnly Property RigoRSColumn() As DataColumn
            Get
                Return dcRigoRS
            End Get
        End Property
        Public ReadOnly Property RigoRUColumn() As DataColumn
            Get
                Return dcRigoRU
            End Get
        End Property
        Public ReadOnly Property ILIN_DestColumn() As DataColumn
            Get
                Return dcILIN_Dest
            End Get
        End Property
        Public ReadOnly Property IP_DestColumn() As DataColumn
            Get
                Return dcIP_Dest
            End Get
        End Property
        Public ReadOnly Property Rigo_DestColumn() As DataColumn
            Get
                Return dcRigo_Dest
            End Get
        End Property
        Public ReadOnly Property ImportoAmountColumn() As DataColumn
            Get
                Return dcImportoAmount
            End Get
        End Property
        Public ReadOnly Property ImportoRecAmountColumn() As DataColumn
            Get
                Return dcImportoRecAmount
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
#End Region

        ''' <summary>
        ''' Number of rows in the table, including rows marked deleted but not yet accepted, since
        ''' it reads Rows.Count directly.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Default indexer: table(i) returns the row at position i, already cast to _740_481Row. An
        ''' index outside 0 to Count - 1 throws from the Rows collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_481Row
            Get
                Return CType(Rows(index), _740_481Row)
            End Get
        End Property

        ''' <summary>
        ''' Cloning copies only the structure, so InitVars has to rebind the clone's column fields
        ''' to the clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_481DataTable = CType(MyBase.Clone, _740_481DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Creates a detached row with the table's schema and the next Sys_Identity value. It is
        ''' not in the table until Add_740_481Row is called.
        ''' </summary>
        Public Function New_740_481Row() As _740_481Row
            Return CType(NewRow, _740_481Row)
        End Function

        Public Sub Remove_740_481Row(ByVal row As _740_481Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks MaxLength, the non-null Sys_NumDic and Sys_Identity columns and the
        ''' primary key, and throws if any is violated.
        ''' </summary>
        Public Sub Add_740_481Row(ByVal row As _740_481Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the Rows collection, so For Each over the table yields _740_481Row objects
        ''' typed as Object and needing a cast.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The DataTable calls this whenever it creates a row, which is why the casts in
        ''' New_740_481Row, Item and FindByKey succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_481Row(builder)
        End Function

        ''' <summary>
        ''' Tells the DataTable which row type to use for the row arrays it builds itself, for
        ''' example the arrays returned by Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_481Row)
        End Function

        ''' <summary>
        ''' Rows.Find searches the primary key index with the six values in constraint order. It
        ''' returns Nothing when no row matches, and it throws if a value cannot be converted to its
        ''' column type.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_481Row
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc, Sys_Identity}), _740_481Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row of 740_481. Each column gets a property that passes the current cell value and the
    ''' column name to a helper of the base row. The decimal columns also have a read-only overload
    ''' that takes a flag for that helper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_481Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Owning table, cached once at construction. Every property reaches its column through it
        ''' rather than by looking up names.
        ''' </summary>
        Private dt740_481 As _740_481DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is already set by the row builder here, so the cast always finds the
            ' _740_481DataTable that created this row.
            Me.dt740_481 = CType(Me.Table, _740_481DataTable)
        End Sub

#Region "Campi della tabella remota"
        ''' <summary>
        ''' String getters pass the raw cell, which may be DBNull, and the column name to
        ''' GetFieldString, and the base class decides what comes back. Setters hand the old cell
        ''' value, the new value and the name to SetField.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(Me.dt740_481.FLAGColumn), Me.dt740_481.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_481.FLAGColumn), value, Me.dt740_481.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(Me.dt740_481.DatVarColumn), Me.dt740_481.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_481.DatVarColumn), value, Me.dt740_481.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(Me.dt740_481.OraVarColumn), Me.dt740_481.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_481.OraVarColumn), value, Me.dt740_481.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(Me.dt740_481.FlagEditColumn), Me.dt740_481.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_481.FlagEditColumn), value, Me.dt740_481.FlagEditColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Changing any of the six key columns through these setters changes the row's primary key.
        ''' With EnforceConstraints on, a value equal to another row's key throws.
        ''' </summary>
        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(Me.dt740_481.ChiavePadreDicColumn), Me.dt740_481.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_481.ChiavePadreDicColumn), value, Me.dt740_481.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(Me.dt740_481.ChiavePadreCustomColumn), Me.dt740_481.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_481.ChiavePadreCustomColumn), value, Me.dt740_481.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(Me.dt740_481.ChiaveCustomColumn), Me.dt740_481.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_481.ChiaveCustomColumn), value, Me.dt740_481.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveMov() As String
            Get
                Return GetFieldString(Me(Me.dt740_481.ChiaveMovColumn), Me.dt740_481.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_481.ChiaveMovColumn), value, Me.dt740_481.ChiaveMovColumn.ColumnName)
            End Set
        End Property
        Public Property Codice() As String
            Get
                Return GetFieldString(Me(Me.dt740_481.CodiceColumn), Me.dt740_481.CodiceColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_481.CodiceColumn), value, Me.dt740_481.CodiceColumn.ColumnName)
            End Set
        End Property
        Public Property Descrizione() As String
            Get
                Return GetFieldString(Me(Me.dt740_481.DescrizioneColumn), Me.dt740_481.DescrizioneColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_481.DescrizioneColumn), value, Me.dt740_481.DescrizioneColumn.ColumnName)
            End Set
        End Property
        Public Property Autodichiarazione() As String
            Get
                Return GetFieldString(Me(Me.dt740_481.AutodichiarazioneColumn), Me.dt740_481.AutodichiarazioneColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_481.AutodichiarazioneColumn), value, Me.dt740_481.AutodichiarazioneColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The plain getter always passes False as the last argument of GetFieldDec. The
        ''' ImportoCredito(bolNegative) overload below lets the caller choose that argument.
        ''' </summary>
        Public Property ImportoCredito() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_481.ImportoCreditoColumn), Me.dt740_481.ImportoCreditoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_481.ImportoCreditoColumn), value, Me.dt740_481.ImportoCreditoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload that forwards bolNegative unchanged to GetFieldDec; writing is only
        ''' possible through the parameterless property.
        ''' </summary>
        Public ReadOnly Property ImportoCredito(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_481.ImportoCreditoColumn), Me.dt740_481.ImportoCreditoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property RigoRS() As String
            Get
                Return GetFieldString(Me(Me.dt740_481.RigoRSColumn), Me.dt740_481.RigoRSColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_481.RigoRSColumn), value, Me.dt740_481.RigoRSColumn.ColumnName)
            End Set
        End Property
        Public Property RigoRU() As String
            Get
                Return GetFieldString(Me(Me.dt740_481.RigoRUColumn), Me.dt740_481.RigoRUColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_481.RigoRUColumn), value, Me.dt740_481.RigoRUColumn.ColumnName)
            End Set
        End Property
        Public Property ILIN_Dest() As String
            Get
                Return GetFieldString(Me(Me.dt740_481.ILIN_DestColumn), Me.dt740_481.ILIN_DestColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_481.ILIN_DestColumn), value, Me.dt740_481.ILIN_DestColumn.ColumnName)
            End Set
        End Property
        Public Property IP_Dest() As String
            Get
                Return GetFieldString(Me(Me.dt740_481.IP_DestColumn), Me.dt740_481.IP_DestColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_481.IP_DestColumn), value, Me.dt740_481.IP_DestColumn.ColumnName)
            End Set
        End Property
        Public Property Rigo_Dest() As String
            Get
                Return GetFieldString(Me(Me.dt740_481.Rigo_DestColumn), Me.dt740_481.Rigo_DestColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_481.Rigo_DestColumn), value, Me.dt740_481.Rigo_DestColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' ImportoAmount and ImportoRecAmount follow the same pattern as ImportoCredito: a
        ''' read-write property that passes False, plus a read-only overload that forwards the
        ''' caller's flag.
        ''' </summary>
        Public Property ImportoAmount() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_481.ImportoAmountColumn), Me.dt740_481.ImportoAmountColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_481.ImportoAmountColumn), value, Me.dt740_481.ImportoAmountColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImportoAmount(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_481.ImportoAmountColumn), Me.dt740_481.ImportoAmountColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImportoRecAmount() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_481.ImportoRecAmountColumn), Me.dt740_481.ImportoRecAmountColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_481.ImportoRecAmountColumn), value, Me.dt740_481.ImportoRecAmountColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImportoRecAmount(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_481.ImportoRecAmountColumn), Me.dt740_481.ImportoRecAmountColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(Me.dt740_481.Sys_NumArcColumn), Me.dt740_481.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_481.Sys_NumArcColumn), value, Me.dt740_481.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The value is normally assigned by auto-increment when the row is created. Overwriting it
        ''' changes the primary key and can collide with another row.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(Me.dt740_481.Sys_IdentityColumn), Me.dt740_481.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                SetField(Me(Me.dt740_481.Sys_IdentityColumn), value, Me.dt740_481.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Sys_NumDic is read through GetFieldInt like Sys_Identity. It must hold a value before
        ''' the row is added, because its column rejects DBNull.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(Me.dt740_481.Sys_NumDicColumn), Me.dt740_481.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                SetField(Me(Me.dt740_481.Sys_NumDicColumn), value, Me.dt740_481.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
#End Region

    End Class

#End Region

End Class
