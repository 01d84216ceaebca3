' Defines a typed DataSet that holds one table named "740_349", together with that table's typed
' row class, whose properties read and write cells through base-class helpers. A fresh instance
' builds the table and its fourteen columns in code. A deserialized instance rebuilds them from a
' stored XML schema and then reloads the data. The dataset caches its table in a field, and the
' table caches each column in a field. InitClass fills these fields on a fresh build, and InitVars
' fills them after deserialization or Clone. Rows reach their cells only through the table's
' column fields, so those fields must be set before any typed row property is used.
Imports System.IO
Imports System.Xml

Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable()> _
<Global.System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_349
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the single typed table. It is set by InitClass or InitVars, and it stays
    ''' Nothing when a deserialized schema had no "740_349" table.
    ''' </summary>
    Private dt740_349 As _740_349DataTable

#Region "Class Constructor"
    ''' <summary>
    ''' Parameterless construction builds the schema in code through InitClass, so the new dataset
    ''' starts with an empty table that already has all its columns and its key.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor: it rebuilds the schema from the serialized "XmlSchema" string
    ''' when one is present, and otherwise builds the schema in code. Either way, it then loads the
    ''' serialized data.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)

        'costruzione standard
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If Not (strSchema Is Nothing) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
            ' The typed table is added only when the stored schema contains a table named
            ' "740_349", so its columns come from the merge below rather than from InitClass.
            If Not (ds.Tables("740_349") Is Nothing) Then
                Tables.Add(New _740_349DataTable(ds.Tables("740_349")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merges with preserveChanges False and MissingSchemaAction.Add, so columns and tables
            ' found only in the stored schema are created here. This is how the empty typed table
            ' added above gets its columns.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars has to run after the merge: before it, Columns("FLAG") and the other
            ' lookups would find no columns, and every column field would be left as Nothing.
            Me.InitVars()
        Else
            InitClass()
        End If
        ' Loads the serialized rows into the schema built above, which is why this call comes last
        ' in both branches.
        Me.GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Re-points the cached table field at whatever table named "740_349" is in Tables, then lets
    ''' that table re-read its own column fields. It is used after deserialization and Clone, where
    ''' InitClass does not run.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt740_349 = CType(Me.Tables("740_349"), _740_349DataTable)
        If Not (Me.dt740_349 Is Nothing) Then
            Me.dt740_349.InitVars()
        End If
    End Sub


    ''' <summary>
    ''' Schema built in code: it names the dataset, turns on constraint checking so the table's
    ''' primary key is enforced, and adds the one typed table.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "ds740_349"
        EnforceConstraints = True

        Me.dt740_349 = New _740_349DataTable
        Tables.Add(Me.dt740_349)
    End Sub

    ''' <summary>
    ''' Returning False stops the Tables collection from being serialized as a property of this
    ''' dataset.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returning False likewise stops the Relations collection from being serialized as a property
    ''' of this dataset.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function


#End Region

#Region "Funzioni Specifiche ds740_349"

    ''' <summary>
    ''' Returns the first table whose runtime type is exactly objtype, or Nothing when none matches.
    ''' Subclasses do not match. For example, GetType(_740_349DataTable) finds the typed table,
    ''' while GetType(DataTableBase) returns Nothing. A match that is not a DataTableBase would make
    ''' the cast throw.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase

        Dim dt As DataTable

        For Each dt In Me.Tables
            If dt.GetType Is objtype Then
                Return CType(dt, DataTableBase)
            End If
        Next

        Return Nothing
    End Function


#End Region

#Region "Properties & Methods"


    Public ReadOnly Property _740_349() As _740_349DataTable
        Get
            Return Me.dt740_349
        End Get
    End Property

    ''' <summary>
    ''' After the base Clone copies the schema, InitVars re-reads the table field from the copy's
    ''' own Tables, so the copy's _740_349 property refers to its own table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim ds As ds740_349 = CType(MyBase.Clone, ds740_349)
        ds.InitVars()
        Return ds
    End Function


#End Region

#Region "ds740_349DataTable"

    ''' <summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_349DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column fields are filled either by InitClass (fresh build) or by InitVars (from columns
        ''' already present, matched by name). Row properties read them on every access.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcSimulazione As DataColumn
        Private dcKeyDic As DataColumn
        Private dcKeyRagSoc As DataColumn
        Private dcKeyCodFis As DataColumn
        Private dcCodAnag As DataColumn
        Private dcPronSta As DataColumn
        Private dcTipoDich As DataColumn
        Private dcPrgTipoDichRed As DataColumn
        Private dcCompRedditi As DataColumn
        Private dcNoPresDich As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_ProcessId As DataColumn
        Private dcSys_UserNumber As DataColumn

#Region "Costruttori"
        ''' <summary>
        ''' Builds the columns first and then sets the base-class properties that DataTableBase
        ''' defines.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_349")
            InitClass()
            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' This constructor takes only the source table's name and creates no columns. The columns
        ''' arrive later through the dataset's Merge, and the fields are bound afterwards by
        ''' InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Looks each column up by name. A column missing from the current schema leaves its field
        ''' as Nothing, and the matching row property then fails on access.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = Me.Columns("FLAG")
            Me.dcSimulazione = Me.Columns("Simulazione")
            Me.dcKeyDic = Me.Columns("KeyDic")
            Me.dcKeyRagSoc = Me.Columns("KeyRagSoc")
            Me.dcKeyCodFis = Me.Columns("KeyCodFis")
            Me.dcCodAnag = Me.Columns("CodAnag")
            Me.dcPronSta = Me.Columns("PronSta")
            Me.dcTipoDich = Me.Columns("TipoDich")
            Me.dcPrgTipoDichRed = Me.Columns("PrgTipoDichRed")
            Me.dcCompRedditi = Me.Columns("CompRedditi")
            Me.dcNoPresDich = Me.Columns("NoPresDich")
            Me.dcSys_Identity = Me.Columns("Sys_Identity")
            Me.dcSys_ProcessId = Me.Columns("Sys_ProcessId")
            Me.dcSys_UserNumber = Me.Columns("Sys_UserNumber")
        End Sub

        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength limits each string cell. Assigning a longer value is rejected with an
            ' exception, so a two-character FLAG fails.
            Me.dcFLAG.MaxLength = 1
            Columns.Add(Me.dcFLAG)

            Me.dcSimulazione = New DataColumn("Simulazione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSimulazione.MaxLength = 1
            Columns.Add(Me.dcSimulazione)

            Me.dcKeyDic = New DataColumn("KeyDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcKeyDic.MaxLength = 4
            ' KeyDic, KeyRagSoc, KeyCodFis and CodAnag carry a "PK" extended property, which
            ' differs from the columns of the primary key declared at the end of InitClass.
            Me.dcKeyDic.ExtendedProperties.Add("PK", True)
            Columns.Add(Me.dcKeyDic)

            Me.dcKeyRagSoc = New DataColumn("KeyRagSoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcKeyRagSoc.MaxLength = 40
            Me.dcKeyRagSoc.ExtendedProperties.Add("PK", True)
            Columns.Add(Me.dcKeyRagSoc)

            Me.dcKeyCodFis = New DataColumn("KeyCodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Seventeen characters is the limit here; for example, an eighteen-character value is
            ' rejected.
            Me.dcKeyCodFis.MaxLength = 17
            Me.dcKeyCodFis.ExtendedProperties.Add("PK", True)
            Columns.Add(Me.dcKeyCodFis)

            Me.dcCodAnag = New DataColumn("CodAnag", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodAnag.MaxLength = 12
            Me.dcCodAnag.ExtendedProperties.Add("PK", True)
            Columns.Add(Me.dcCodAnag)

            Me.dcPronSta = New DataColumn("PronSta", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcPronSta.MaxLength = 1
            Columns.Add(Me.dcPronSta)

            ' TipoDich and PrgTipoDichRed are Int16 columns, so their cells hold values from
            ' -32768 to 32767.
            Me.dcTipoDich = New DataColumn("TipoDich", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcTipoDich)

            Me.dcPrgTipoDichRed = New DataColumn("PrgTipoDichRed", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcPrgTipoDichRed)

            Me.dcCompRedditi = New DataColumn("CompRedditi", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompRedditi.MaxLength = 1
            Columns.Add(Me.dcCompRedditi)

            Me.dcNoPresDich = New DataColumn("NoPresDich", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNoPresDich.MaxLength = 1
            Columns.Add(Me.dcNoPresDich)

            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' The identity column cannot be null and is filled automatically: the first generated
            ' row gets 1, the next 2, and so on, because the seed and step are both 1.
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(Me.dcSys_Identity)

            Me.dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcSys_ProcessId)

            Me.dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcSys_UserNumber)

            ' The primary key is declared here. The last argument True makes KeyDic, Sys_ProcessId
            ' and Sys_UserNumber the table's primary key, so the three columns together must be
            ' unique and non-null, and they are the key that FindByKey searches.
            Me.Constraints.Add(New UniqueConstraint("Uqc740_349", New DataColumn() {Me.dcKeyDic, Me.dcSys_ProcessId, Me.dcSys_UserNumber}, True))

        End Sub
#End Region

#Region "Property"
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property

        Public ReadOnly Property SimulazioneColumn() As DataColumn
            Get
                Return Me.dcSimulazione
            End Get
        End Property

        Public ReadOnly Property KeyDicColumn() As DataColumn
            Get
                Return Me.dcKeyDic
            End Get
        End Property

        Public ReadOnly Property KeyRagSocColumn() As DataColumn
            Get
                Return Me.dcKeyRagSoc
            End Get
        End Property

        Public ReadOnly Property KeyCodFisColumn() As DataColumn
            Get
                Return Me.dcKeyCodFis
            End Get
        End Property

        Public ReadOnly Property CodAnagColumn() As DataColumn
            Get
                Return Me.dcCodAnag
            End Get
        End Property

        Public ReadOnly Property PronStaColumn() As DataColumn
            Get
                Return Me.dcPronSta
            End Get
        End Property

        Public ReadOnly Property TipoDichColumn() As DataColumn
            Get
                Return Me.dcTipoDich
            End Get
        End Property

        Public ReadOnly Property PrgTipoDichRedColumn() As DataColumn
            Get
                Return Me.dcPrgTipoDichRed
            End Get
        End Property

        Public ReadOnly Property CompRedditiColumn() As DataColumn
            Get
                Return Me.dcCompRedditi
            End Get
        End Property

        Public ReadOnly Property NoPresDichColumn() As DataColumn
            Get
                Return Me.dcNoPresDich
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
            Get
                Return Me.dcSys_ProcessId
            End Get
        End Property

        Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
            Get
                Return Me.dcSys_UserNumber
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
        ''' Indexes Rows directly, so an index outside 0 to Count - 1 throws instead of returning
        ''' Nothing.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_349Row
            Get
                Return CType(Me.Rows(index), _740_349Row)
            End Get
        End Property

        ''' <summary>
        ''' As with the dataset, the clone re-reads its column fields by name so they point at its
        ''' own columns, not at the source table's.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim dt As _740_349DataTable = CType(MyBase.Clone, _740_349DataTable)
            dt.InitVars()
            Return dt
        End Function
#End Region

#Region "New, Add, Remove"
        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the cast always succeeds. The row is detached
        ''' until it is passed to Add_740_349Row.
        ''' </summary>
        Public Function New_740_349Row() As _740_349Row
            Return CType(Me.NewRow, _740_349Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely instead of marking it Deleted.
        ''' </summary>
        Public Sub Remove_740_349Row(ByVal row As _740_349Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding runs the table's constraints, so a row that repeats an existing KeyDic,
        ''' Sys_ProcessId and Sys_UserNumber combination throws.
        ''' </summary>
        Public Sub Add_740_349Row(ByVal row As _740_349Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the underlying DataRow objects, so For Each over the table yields rows typed
        ''' as Object.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' Makes every row the table creates a _740_349Row, which is what lets the casts in Item
        ''' and New_740_349Row succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_349Row(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class as the table's row type, so it matches the rows
        ''' NewRowFromBuilder creates.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_349Row)
        End Function

#End Region

#Region "Find"
        ''' <summary>
        ''' Rows.Find needs the primary key set in InitClass, and the values must follow its column
        ''' order. FindByKey("A1", 5, 2) returns the row whose KeyDic is "A1", Sys_ProcessId is 5
        ''' and Sys_UserNumber is 2, or Nothing if no such row exists.
        ''' </summary>
        Public Function FindByKey(ByVal KeyDic As System.String, ByVal Sys_ProcessId As System.Int32, ByVal Sys_UserNumber As System.Int32) As _740_349Row
            Return CType(Me.Rows.Find(New Object() {KeyDic, Sys_ProcessId, Sys_UserNumber}), _740_349Row)
        End Function

#End Region

    End Class

    ''' <summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_349Row
        Inherits DataRowBase

        ''' <summary>
        ''' The owning table, cast once at construction so each property can reach its column fields
        ''' without casting again.
        ''' </summary>
        Private dt740_349 As _740_349DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_349 = CType(Me.Table, _740_349DataTable)
        End Sub


        ''' <summary>
        ''' Each property follows the same pattern. The getter hands the raw cell to a base-class
        ''' Get helper chosen by column type. The setter passes the current cell and the new value
        ''' to SetField and then stores whatever objVal holds afterwards.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Dim objVal As Object
                Dim colValue As DataColumn = dt740_349.FLAGColumn
                objVal = Me(colValue)
                ' Every getter here writes the value back only when it no longer matches the cell.
                ' A plain read is therefore not an assignment and raises no column-change events.
                FLAG = GetFieldString(objVal, dt740_349.FLAGColumn.ColumnName)
                If Not Object.Equals(Me(colValue), objVal) Then Me(colValue) = objVal
            End Get
            Set(ByVal Value As String)
                Dim objVal As Object
                Dim colValue As DataColumn = dt740_349.FLAGColumn
                objVal = Me(colValue)
                SetField(objVal, Value, dt740_349.FLAGColumn.ColumnName)
                ' The assignment goes through the row indexer, so MaxLength and the table's
                ' constraints are checked at this point.
                Me(colValue) = objVal
            End Set
        End Property

        Public Property Simulazione() As String
            Get
                Dim objVal As Object
                Dim colValue As DataColumn = dt740_349.SimulazioneColumn
                objVal = Me(colValue)
                Simulazione = GetFieldString(objVal, dt740_349.SimulazioneColumn.ColumnName)
                If Not Object.Equals(Me(colValue), objVal) Then Me(colValue) = objVal
            End Get
            Set(ByVal Value As String)
                Dim objVal As Object
                Dim colValue As DataColumn = dt740_349.SimulazioneColumn
                objVal = Me(colValue)
                SetField(objVal, Value, dt740_349.SimulazioneColumn.ColumnName)
                Me(colValue) = objVal
            End Set
        End Property

        ''' <summary>
        ''' KeyDic is part of the primary key. Setting it on a row that is already in the table to a
        ''' combination another row uses throws a constraint exception.
        ''' </summary>
        Public Property KeyDic() As System.String
            Get
                Dim objVal As Object
                Dim colValue As DataColumn = dt740_349.KeyDicColumn
                objVal = Me(colValue)
                KeyDic = GetFieldString(objVal, dt740_349.KeyDicColumn.ColumnName)
                If Not Object.Equals(Me(colValue), objVal) Then Me(colValue) = objVal
            End Get
            Set(ByVal Value As System.String)
                Dim objVal As Object
                Dim colValue As DataColumn = dt740_349.KeyDicColumn
                objVal = Me(colValue)
                SetField(objVal, Value, dt740_349.KeyDicColumn.ColumnName)
                Me(colValue) = objVal
            End Set
        End Property

        Public Property KeyRagSoc() As System.String
            Get
                Dim objVal As Object
                Dim colValue As DataColumn = dt740_349.KeyRagSocColumn
                objVal = Me(colValue)
                KeyRagSoc = GetFieldString(objVal, dt740_349.KeyRagSocColumn.ColumnName)
                If Not Object.Equals(Me(colValue), objVal) Then Me(colValue) = objVal
            End Get
            Set(ByVal Value As System.String)
                Dim objVal As Object
                Dim colValue As DataColumn = dt740_349.KeyRagSocColumn
                objVal = Me(colValue)
                SetField(objVal, Value, dt740_349.KeyRagSocColumn.ColumnName)
                Me(colValue) = objVal
            End Set
        End Property

        Public Property KeyCodFis() As System.String
            Get
                Dim objVal As Object
                Dim colValue As DataColumn = dt740_349.KeyCodFisColumn
                objVal = Me(colValue)
                KeyCodFis = GetFieldString(objVal, dt740_349.KeyCodFisColumn.ColumnName)
                If Not Object.Equals(Me(colValue), objVal) Then Me(colValue) = objVal
            End Get
            Set(ByVal Value As System.String)
                Dim objVal As Object
                Dim colValue As DataColumn = dt740_349.KeyCodFisColumn
                objVal = Me(colValue)
                SetField(objVal, Value, dt740_349.KeyCodFisColumn.ColumnName)
                Me(colValue) = objVal
            End Set
        End Property

        Public Property CodAnag() As System.String
            Get
                Dim objVal As Object
                Dim colValue As DataColumn = dt740_349.CodAnagColumn
                objVal = Me(colValue)
                CodAnag = GetFieldString(objVal, dt740_349.CodAnagColumn.ColumnName)
                If Not Object.Equals(Me(colValue), objVal) Then Me(colValue) = objVal
            End Get
            Set(ByVal Value As System.String)
                Dim objVal As Object
                Dim colValue As DataColumn = dt740_349.CodAnagColumn
                objVal = Me(colValue)
                SetField(objVal, Value, dt740_349.CodAnagColumn.ColumnName)
                Me(colValue) = objVal
            End Set
        End Property

        Public Property PronSta() As String
            Get
                Dim objVal As Object
                Dim colValue As DataColumn = dt740_349.PronStaColumn
                objVal = Me(colValue)
                PronSta = GetFieldString(objVal, dt740_349.PronStaColumn.ColumnName)
                If Not Object.Equals(Me(colValue), objVal) Then Me(colValue) = objVal
            End Get
            Set(ByVal Value As String)
                Dim objVal As Object
                Dim colValue As DataColumn = dt740_349.PronStaColumn
                objVal = Me(colValue)
                SetField(objVal, Value, dt740_349.PronStaColumn.ColumnName)
                Me(colValue) = objVal
            End Set
        End Property

        ''' <summary>
        ''' The Int16 properties use GetFieldShort in the getter, while their setters share the same
        ''' SetField call as the string properties.
        ''' </summary>
        Public Property TipoDich() As System.Int16
            Get
                Dim objVal As Object
                Dim colValue As DataColumn = dt740_349.TipoDichColumn
                objVal = Me(colValue)
                TipoDich = GetFieldShort(objVal, dt740_349.TipoDichColumn.ColumnName)
                If Not Object.Equals(Me(colValue), objVal) Then Me(colValue) = objVal
            End Get
            Set(ByVal Value As System.Int16)
                Dim objVal As Object
                Dim colValue As DataColumn = dt740_349.TipoDichColumn
                objVal = Me(colValue)
                SetField(objVal, Value, dt740_349.TipoDichColumn.ColumnName)
                Me(colValue) = objVal
            End Set
        End Property

        Public Property PrgTipoDichRed() As System.Int16
            Get
                Dim objVal As Object
                Dim colValue As DataColumn = dt740_349.PrgTipoDichRedColumn
                objVal = Me(colValue)
                PrgTipoDichRed = GetFieldShort(objVal, dt740_349.PrgTipoDichRedColumn.ColumnName)
                If Not Object.Equals(Me(colValue), objVal) Then Me(colValue) = objVal
            End Get
            Set(ByVal Value As System.Int16)
                Dim objVal As Object
                Dim colValue As DataColumn = dt740_349.PrgTipoDichRedColumn
                objVal = Me(colValue)
                SetField(objVal, Value, dt740_349.PrgTipoDichRedColumn.ColumnName)
                Me(colValue) = objVal
            End Set
        End Property

        Public Property CompRedditi() As String
            Get
                Dim objVal As Object
                Dim colValue As DataColumn = dt740_349.CompRedditiColumn
                objVal = Me(colValue)
                CompRedditi = GetFieldString(objVal, dt740_349.CompRedditiColumn.ColumnName)
                If Not Object.Equals(Me(colValue), objVal) Then Me(colValue) = objVal
            End Get
            Set(ByVal Value As String)
                Dim objVal As Object
                Dim colValue As DataColumn = dt740_349.CompRedditiColumn
                objVal = Me(colValue)
                SetField(objVal, Value, dt740_349.CompRedditiColumn.ColumnName)
                Me(colValue) = objVal
            End Set
        End Property

        Public Property NoPresDich() As String
            Get
                Dim objVal As Object
                Dim colValue As DataColumn = dt740_349.NoPresDichColumn
                objVal = Me(colValue)
                NoPresDich = GetFieldString(objVal, dt740_349.NoPresDichColumn.ColumnName)
                If Not Object.Equals(Me(colValue), objVal) Then Me(colValue) = objVal
            End Get
            Set(ByVal Value As String)
                Dim objVal As Object
                Dim colValue As DataColumn = dt740_349.NoPresDichColumn
                objVal = Me(colValue)
                SetField(objVal, Value, dt740_349.NoPresDichColumn.ColumnName)
                Me(colValue) = objVal
            End Set
        End Property

        ''' <summary>
        ''' Sys_Identity is normally generated by the auto-increment column. Assigning it by hand
        ''' stores whatever SetField leaves in objVal, and later generated values keep counting from
        ''' the table's own sequence.
        ''' </summary>
        Public Property Sys_Identity() As System.Int32
            Get
                Dim objVal As Object
                Dim colValue As DataColumn = dt740_349.Sys_IdentityColumn
                objVal = Me(colValue)
                Sys_Identity = GetFieldInt(objVal, dt740_349.Sys_IdentityColumn.ColumnName)
                If Not Object.Equals(Me(colValue), objVal) Then Me(colValue) = objVal
            End Get
            Set(ByVal Value As System.Int32)
                Dim objVal As Object
                Dim colValue As DataColumn = dt740_349.Sys_IdentityColumn
                objVal = Me(colValue)
                SetField(objVal, Value, dt740_349.Sys_IdentityColumn.ColumnName)
                Me(colValue) = objVal
            End Set
        End Property

        ''' <summary>
        ''' Sys_ProcessId is the second primary key column. Changing it on a row in the table has to
        ''' keep the KeyDic, Sys_ProcessId and Sys_UserNumber combination unique.
        ''' </summary>
        Public Property Sys_ProcessId() As System.Int32
            Get
                Dim objVal As Object
                Dim colValue As DataColumn = dt740_349.Sys_ProcessIdColumn
                objVal = Me(colValue)
                Sys_ProcessId = GetFieldInt(objVal, dt740_349.Sys_ProcessIdColumn.ColumnName)
                If Not Object.Equals(Me(colValue), objVal) Then Me(colValue) = objVal
            End Get
            Set(ByVal Value As System.Int32)
                Dim objVal As Object
                Dim colValue As DataColumn = dt740_349.Sys_ProcessIdColumn
                objVal = Me(colValue)
                SetField(objVal, Value, dt740_349.Sys_ProcessIdColumn.ColumnName)
                Me(colValue) = objVal
            End Set
        End Property

        ''' <summary>
        ''' Sys_UserNumber is the last primary key column and the third value FindByKey expects.
        ''' </summary>
        Public Property Sys_UserNumber() As System.Int32
            Get
                Dim objVal As Object
                Dim colValue As DataColumn = dt740_349.Sys_UserNumberColumn
                objVal = Me(colValue)
                Sys_UserNumber = GetFieldInt(objVal, dt740_349.Sys_UserNumberColumn.ColumnName)
                If Not Object.Equals(Me(colValue), objVal) Then Me(colValue) = objVal
            End Get
            Set(ByVal Value As System.Int32)
                ' As in every setter, the old cell value is read first and passed to SetField
                ' along with the new value, and only then is the cell written.
                Dim objVal As Object
                Dim colValue As DataColumn = dt740_349.Sys_UserNumberColumn
                objVal = Me(colValue)
                SetField(objVal, Value, dt740_349.Sys_UserNumberColumn.ColumnName)
                Me(colValue) = objVal
            End Set
        End Property

    End Class

#End Region

End Class
