' Defines a typed DataSet holding a single table named "740_250", with twenty columns and a
' five-column primary key built in code, and a typed row class that exposes each column as a
' property. The dataset owns the table, the table caches a DataColumn handle per column in its
' fields, and each row reads and writes through those handles on its own table, so the handles
' must be bound before any row accessor runs. A new instance builds its columns directly in
' InitClass. Deserialization and Clone get their columns elsewhere and then call InitVars to
' rebind the handles by name. Typed rows come from NewRow, which the overridden NewRowFromBuilder
' turns into _740_250Row instances.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.IO

#Region "Definizione DataSet"

''' <summary>
''' Typed container for the 740_250 table. It caches the table in a field so the _740_250 property
''' does not look it up by name on each call.
''' </summary>
<Serializable(), DebuggerStepThrough()> Public Class ds740_250
    Inherits DataSetBase

    'TABELLE
    Private dt740_250 As _740_250DataTable


    'COSTRUTTORE
    Sub New()
        ' Builds the schema from scratch: dataset name, constraint enforcement, and the typed
        ' table with all its columns and its primary key.
        InitClass()
    End Sub

#Region "Serializzazione"

    ''' <summary>
    ''' Deserialization constructor. The stored XML schema, when present, decides which tables
    ''' exist. GetSerializationData then loads the row data into them.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()

        ' GetValue throws a SerializationException if the "XmlSchema" entry is absent. A Nothing
        ' value instead falls through to the fresh InitClass path.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not strSchema Is Nothing Then
            ' A throwaway DataSet parses the schema so that its table list, name and constraint
            ' setting can be read before anything is added to this instance.
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))

            If Not ds.Tables("740_250") Is Nothing Then
                ' The typed table is added empty, taking only the name from the parsed table. Its
                ' columns and constraints arrive in the Merge below. Adding it first makes the
                ' merge fill this typed instance instead of creating a plain DataTable.
                Tables.Add(New _740_250DataTable(ds.Tables("740_250")))
            End If

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' preserveChanges False together with MissingSchemaAction.Add copies the parsed
            ' columns and constraints into the matching tables already present here.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars has to run after Merge, because only then do the columns exist for the
            ' handles to bind to.
            InitVars()
        Else
            InitClass()
        End If

        ' Runs once the tables are in place, so the serialized rows are loaded into the typed
        ' table and become _740_250Row instances.
        GetSerializationData(info, context)

    End Sub

#End Region

    'ROUTINE DI SERVIZIO

    Friend Sub InitVars()
        ' CType yields Nothing when no table is called "740_250", and the guard below then skips
        ' the column binding. A table under that name that is not a _740_250DataTable makes this
        ' cast throw InvalidCastException.
        dt740_250 = CType(Tables("740_250"), _740_250DataTable)
        If Not dt740_250 Is Nothing Then dt740_250.InitVars()
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Inizializza le Classi all'interno del DataSet
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    Private Sub InitClass()
        DataSetName = "ds740_250"
        ' With enforcement on, unique-key, non-null and MaxLength checks are applied as each row
        ' is added or changed, not deferred.
        EnforceConstraints = True

        'TABELLA 740_250
        dt740_250 = New _740_250DataTable()
        ' The table's parameterless constructor has already created its columns and key by this
        ' point, so the dataset receives a complete schema.
        Tables.Add(dt740_250)


    End Sub

    ''' <summary>
    ''' Questo è l'unico modo per fare funzionare il DataAdapter!
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps the Tables collection out of property serialization. The tables
        ' are instead recreated by the constructors above.
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Same as ShouldSerializeTables, applied to the Relations collection. This dataset defines
        ' no relations in code.
        Return False
    End Function

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Data la tipologia della sottotabella, mi ritorna l’istanza della tabella
    ''' </summary>
    ''' <param name="objtype">Tipo della Tabella</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' -----------------------------------------------------------------------------
    Function GetTabellaByType(objtype As Type) As DataTableBase
        ' Scans the tables in collection order and returns the first whose runtime type equals
        ' objtype exactly. A derived type does not match, and Nothing for objtype matches no
        ' table.
        Dim dataTable As DataTable
        For Each dataTable In Tables
            If Equals(dataTable.GetType, objtype) Then
                ' Option Strict Off permits the implicit conversion of the matched DataTable to
                ' DataTableBase at runtime.
                Return dataTable
            End If
        Next
        Return Nothing
    End Function

    'TABELLE 
    Public ReadOnly Property _740_250() As _740_250DataTable
        Get
            ' Returns the cached table, which is Nothing after deserializing a schema that had no
            ' "740_250" table.
            Return dt740_250
        End Get
    End Property

#Region "Definizione DataTable"


    ''' <summary>
    ''' Typed table. It defines the columns and the primary key, caches one DataColumn handle per
    ''' column, and produces _740_250Row rows.
    ''' </summary>
    <DebuggerStepThrough()> Public Class _740_250DataTable
        Inherits DataTableBase
        Implements IEnumerable

        'COLONNE 
        Private dcFLAG As DataColumn
        ''' <summary>
        ''' Handles are assigned by InitClass when the table is built in code, or looked up by name
        ''' in InitVars after a merge or clone. The row accessors depend on them being current.
        ''' </summary>
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcCodIdEst As DataColumn
        Private dcDenom As DataColumn
        Private dcSedeLeg As DataColumn
        Private dcCodEst As DataColumn
        Private dcPartInd As DataColumn
        Private dcUtili As DataColumn
        Private dcTipo As DataColumn
        Private dcAliquota As DataColumn
        Private dcImpSost As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

#Region "Costruttore"

        Friend Sub New()
            ' The table name must stay "740_250", because the dataset's InitVars and the
            ' deserialization path both find the table by this name.
            MyBase.New("740_250")
            InitClass()

            'Valorizzazione delle proprietà
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"

            'Valorizzazione delle proprietà enumerate
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        Friend Sub New(ByVal table As DataTable)
            ' Copies only the name and base properties from the given table. No columns or
            ' constraints are created here; they come from the dataset's Merge, after which
            ' InitVars binds the handles.
            MyBase.New(table.TableName)

            'Valorizzazione delle proprietà
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"

            'Valorizzazione delle proprietà enumerate
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"

        End Sub

#End Region

        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' Inizializza on Variabili per ogni Tabella del DataSet
        ''' </summary>
        ''' <remarks></remarks>
        ''' -----------------------------------------------------------------------------
        Friend Sub InitVars()
            ' Each lookup is by column name and yields Nothing for a missing column. Any row
            ' accessor using that handle then fails.
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            dcChiaveMov = Me.Columns("ChiaveMov")
            dcCodIdEst = Me.Columns("CodIdEst")
            dcDenom = Me.Columns("Denom")
            dcSedeLeg = Me.Columns("SedeLeg")
            dcCodEst = Me.Columns("CodEst")
            dcPartInd = Me.Columns("PartInd")
            dcUtili = Me.Columns("Utili")
            dcTipo = Me.Columns("Tipo")
            dcAliquota = Me.Columns("Aliquota")
            dcImpSost = Me.Columns("ImpSost")
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")

        End Sub

        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' Inizializza Le Colonne per ogni Tabella del DataSet
        ''' </summary>
        ''' <remarks></remarks>
        ''' -----------------------------------------------------------------------------
        Private Sub InitClass()

            'Tabella 740_250
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength applies only to string columns. The DataColumn rejects a stored string
            ' longer than this; for DatVar at 6, a 7-character value is refused.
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
            ' The "PK" extended property stays with the column, for example through Clone or a
            ' written schema. Nothing in this class reads it; the actual primary key comes from
            ' the constraint at the end of InitClass.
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

            dcCodIdEst = New DataColumn("CodIdEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodIdEst.MaxLength = 20
            Columns.Add(dcCodIdEst)

            dcDenom = New DataColumn("Denom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDenom.MaxLength = 60
            Columns.Add(dcDenom)

            dcSedeLeg = New DataColumn("SedeLeg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSedeLeg.MaxLength = 80
            Columns.Add(dcSedeLeg)

            dcCodEst = New DataColumn("CodEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodEst.MaxLength = 3
            Columns.Add(dcCodEst)

            dcPartInd = New DataColumn("PartInd", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPartInd.MaxLength = 1
            Columns.Add(dcPartInd)

            ' Int64 column with no length limit and no default, so it holds DBNull until a value
            ' is set.
            dcUtili = New DataColumn("Utili", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcUtili)

            dcTipo = New DataColumn("Tipo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTipo.MaxLength = 1
            Columns.Add(dcTipo)

            ' The column itself accepts any Int16. The restriction to 0, 30 and 27 exists only in
            ' the row's Aliquota setter, so writing through the untyped DataRow indexer bypasses
            ' it.
            dcAliquota = New DataColumn("Aliquota", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAliquota)

            dcImpSost = New DataColumn("ImpSost", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcImpSost)

            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)

            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            ' Auto-increment numbering starts at 1 and steps by 1 per new row in this table
            ' instance: the first NewRow gets 1, the second 2, even if the first is never added.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)

            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Non-null with no default, so Sys_NumDic must be set before Add_740_250Row, or the
            ' add raises NoNullAllowedException.
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)


            ' Passing True makes this constraint the primary key, which also makes the five
            ' columns non-nullable. Two rows may share the first four keys if their Sys_NumArc
            ' differs, while a full duplicate raises ConstraintException on add.
            Constraints.Add(New UniqueConstraint("Uqc740_250", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
        End Sub

        'COLONNE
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

        Public ReadOnly Property CodIdEstColumn() As DataColumn
            Get
                Return dcCodIdEst
            End Get
        End Property

        Public ReadOnly Property DenomColumn() As DataColumn
            Get
                Return dcDenom
            End Get
        End Property

        Public ReadOnly Property SedeLegColumn() As DataColumn
            Get
                Return dcSedeLeg
            End Get
        End Property

        Public ReadOnly Property CodEstColumn() As DataColumn
            Get
                Return dcCodEst
            End Get
        End Property

        Public ReadOnly Property PartIndColumn() As DataColumn
            Get
                Return dcPartInd
            End Get
        End Property

        Public ReadOnly Property UtiliColumn() As DataColumn
            Get
                Return dcUtili
            End Get
        End Property

        Public ReadOnly Property TipoColumn() As DataColumn
            Get
                Return dcTipo
            End Get
        End Property

        Public ReadOnly Property AliquotaColumn() As DataColumn
            Get
                Return dcAliquota
            End Get
        End Property

        Public ReadOnly Property ImpSostColumn() As DataColumn
            Get
                Return dcImpSost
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
                ' Counts every row in the collection, including those marked Deleted and not yet
                ' accepted.
                Return Rows.Count
            End Get
        End Property

        'PROPRIETA' INDICIZZATE
        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_250Row
            Get
                ' The index is positional in Rows. An index outside 0 to Count-1 throws
                ' IndexOutOfRangeException.
                Return CType(Rows(index), _740_250Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            ' The base clone copies the schema into a new table whose columns are not the ones the
            ' copied fields point to. InitVars rebinds the handles by name so the clone's typed
            ' accessors read its own columns.
            Dim dtClone As _740_250DataTable = CType(MyBase.Clone(), _740_250DataTable)
            dtClone.InitVars()
            Return dtClone
        End Function

        Public Function New_740_250Row() As _740_250Row
            ' NewRow goes through NewRowFromBuilder, so the cast always succeeds. The row is
            ' detached until Add_740_250Row is called.
            Return CType(NewRow(), _740_250Row)
        End Function

        Public Sub Remove_740_250Row(ByVal row As _740_250Row)
            ' Rows.Remove drops the row outright, equivalent to Delete followed by AcceptChanges,
            ' so no pending delete is left for a later update to send.
            Rows.Remove(row)
        End Sub

        Public Sub Add_740_250Row(ByVal row As _740_250Row)
            ' Adding runs the constraint checks: a duplicate five-part key raises
            ' ConstraintException and a null key or Sys_NumDic raises NoNullAllowedException.
            Rows.Add(row)
        End Sub

        'METODI ITERATORI
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            ' Enumerates the underlying DataRowCollection. Deleted rows are included, and reading
            ' their fields throws DeletedRowInaccessibleException.
            Return Rows.GetEnumerator()
        End Function

        'METODI MANCANTI

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' DataTable calls this for each row it creates, whether through NewRow, loading or
            ' merging, which is what makes every row in this table a _740_250Row.
            Return New _740_250Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            ' Tells DataTable which row class to use when it builds row arrays, keeping them
            ' consistent with NewRowFromBuilder.
            Return GetType(_740_250Row)
        End Function


        'METODI RICERCA
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_250Row
            ' Rows.Find matches against the primary key columns in constraint order, so the
            ' arguments must follow that order. It returns Nothing when no row matches and throws
            ' MissingPrimaryKeyException if the table has no key.
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_250Row)
        End Function
    End Class

#End Region

#Region "Definizione Riga"

    ''' <summary>
    ''' Typed row. Each property reads or writes its column through the handles cached on the owning
    ''' table, passing the column name along with the value.
    ''' </summary>
    <DebuggerStepThrough()> Public Class _740_250Row
        Inherits DataRowBase

        'DataTable 
        Private dt740_250 As _740_250DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is the table whose NewRowFromBuilder created this row, so the cast matches,
            ' and caching it avoids a cast in every accessor.
            dt740_250 = CType(Me.Table, _740_250DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                ' Reads the current version of the field through the table's handle. A handle that
                ' InitVars left as Nothing makes this lookup fail.
                Return GetFieldString(Me.Item(dt740_250.FLAGColumn), dt740_250.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt740_250.FLAGColumn), Value, dt740_250.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me.Item(dt740_250.DatVarColumn), dt740_250.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt740_250.DatVarColumn), Value, dt740_250.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me.Item(dt740_250.OraVarColumn), dt740_250.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt740_250.OraVarColumn), Value, dt740_250.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me.Item(dt740_250.FlagEditColumn), dt740_250.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt740_250.FlagEditColumn), Value, dt740_250.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me.Item(dt740_250.ChiavePadreDicColumn), dt740_250.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt740_250.ChiavePadreDicColumn), Value, dt740_250.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me.Item(dt740_250.ChiavePadreCustomColumn), dt740_250.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt740_250.ChiavePadreCustomColumn), Value, dt740_250.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me.Item(dt740_250.ChiaveCustomColumn), dt740_250.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt740_250.ChiaveCustomColumn), Value, dt740_250.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return GetFieldString(Me.Item(dt740_250.ChiaveMovColumn), dt740_250.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt740_250.ChiaveMovColumn), Value, dt740_250.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property CodIdEst() As String
            Get
                Return GetFieldString(Me.Item(dt740_250.CodIdEstColumn), dt740_250.CodIdEstColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt740_250.CodIdEstColumn), Value, dt740_250.CodIdEstColumn.ColumnName)
            End Set
        End Property

        Public Property Denom() As String
            Get
                Return GetFieldString(Me.Item(dt740_250.DenomColumn), dt740_250.DenomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt740_250.DenomColumn), Value, dt740_250.DenomColumn.ColumnName)
            End Set
        End Property

        Public Property SedeLeg() As String
            Get
                Return GetFieldString(Me.Item(dt740_250.SedeLegColumn), dt740_250.SedeLegColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt740_250.SedeLegColumn), Value, dt740_250.SedeLegColumn.ColumnName)
            End Set
        End Property

        Public Property CodEst() As String
            Get
                Return GetFieldString(Me.Item(dt740_250.CodEstColumn), dt740_250.CodEstColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt740_250.CodEstColumn), Value, dt740_250.CodEstColumn.ColumnName)
            End Set
        End Property

        Public Property PartInd() As String
            Get
                Return GetFieldString(Me.Item(dt740_250.PartIndColumn), dt740_250.PartIndColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt740_250.PartIndColumn), Value, dt740_250.PartIndColumn.ColumnName)
            End Set
        End Property

        Public Property Utili() As Long
            Get
                ' The parameterless getter always passes False as the last argument to
                ' GetFieldlong. The overload below lets the caller choose that flag.
                Return GetFieldlong(Me.Item(dt740_250.UtiliColumn), dt740_250.UtiliColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt740_250.UtiliColumn), Value, dt740_250.UtiliColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overload by parameter: reads the same Utili column, forwarding bolNegative to
        ''' GetFieldlong unchanged.
        ''' </summary>
        Public ReadOnly Property Utili(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_250.UtiliColumn), dt740_250.UtiliColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tipo() As String
            Get
                Return GetFieldString(Me.Item(dt740_250.TipoColumn), dt740_250.TipoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt740_250.TipoColumn), Value, dt740_250.TipoColumn.ColumnName)
            End Set
        End Property

        Public Property Aliquota() As Short
            Get
                Return GetFieldShort(Me.Item(dt740_250.AliquotaColumn), dt740_250.AliquotaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The value is compared as text against the split list "0", "30", "27". For
                ' example, 30 gives "30" at index 1 and is stored, while 20 gives index -1 and
                ' falls to the message branch.
                If Array.IndexOf("0|30|27".Split("|"c), Value.ToString()) >= 0 Then
                    SetField(Me.Item(dt740_250.AliquotaColumn), Value, dt740_250.AliquotaColumn.ColumnName)
                Else
                    ' A rejected value only shows a message box. The field keeps its previous
                    ' value and the caller receives no exception.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Aliquota della tabella 740_250", Value.ToString))
                End If
            End Set
        End Property

        Public Property ImpSost() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_250.ImpSostColumn), dt740_250.ImpSostColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt740_250.ImpSostColumn), Value, dt740_250.ImpSostColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as Utili(bolNegative), forwarding the flag for the ImpSost column.
        ''' </summary>
        Public ReadOnly Property ImpSost(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_250.ImpSostColumn), dt740_250.ImpSostColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me.Item(dt740_250.Sys_NumArcColumn), dt740_250.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt740_250.Sys_NumArcColumn), Value, dt740_250.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                ' Reads the auto-incremented number assigned when the row was created by NewRow.
                Return GetFieldInt(Me.Item(dt740_250.Sys_IdentityColumn), dt740_250.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' Writing an explicit value is allowed by the column. Uniqueness is not enforced
                ' on this column, since it is not part of the primary key.
                SetField(Me.Item(dt740_250.Sys_IdentityColumn), Value, dt740_250.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                ' The column is non-nullable without a default, so reading a new row before this
                ' is set finds no stored value.
                Return GetFieldInt(Me.Item(dt740_250.Sys_NumDicColumn), dt740_250.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me.Item(dt740_250.Sys_NumDicColumn), Value, dt740_250.Sys_NumDicColumn.ColumnName)
            End Set
        End Property


    End Class

#End Region

    Public Overrides Function Clone() As System.Data.DataSet

        ' DataSet.Clone builds a new ds740_250 and replaces its tables with cloned ones, so the
        ' cached dt740_250 field must be rebound to the clone's own table.
        Dim dsClone As ds740_250 = CType(MyBase.Clone(), ds740_250)
        ' Without this call the _740_250 property of the clone would not return the table that the
        ' clone actually contains.
        dsClone.InitVars()
        Return dsClone
    End Function

End Class
#End Region
