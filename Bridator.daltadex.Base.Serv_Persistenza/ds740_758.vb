' Defines a typed DataSet that holds one table, with nested table and row classes that give named
' column access, a lookup by composite key, and helpers to create, add and remove rows. A new
' instance builds the table's sixteen columns and its key constraint in code. A deserialized
' instance instead rebuilds the table from a schema string stored in the serialization info, then
' loads the data. In both cases the cached references (the set's table field and the table's
' column fields) are only valid once they have been bound, either by InitClass or by InitVars
' after the underlying objects are replaced. Row properties send every read and write through
' base-class helpers, keyed by column name.
Option Strict Off
Option Explicit On

''' <summary>
''' Serializable together with the protected (info, context) constructor lets the set be rebuilt
''' from serialization info; that constructor reads an entry named "XmlSchema".
''' </summary>
<Serializable()> _
<Diagnostics.DebuggerStepThrough()> _
Public Class ds740_758
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Holds the single typed table, which the _740_758 property hands out; InitVars rebinds it by
    ''' name, so it goes stale if the Tables collection is rebuilt without calling InitVars
    ''' afterwards.
    ''' </summary>
    Private dt740_758 As _740_758DataTable

    ''' <summary>
    ''' Builds a fresh set whose table and columns are all created in code by InitClass, so every
    ''' column field is bound before any row exists.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Rebuilds the set in two phases: first the schema from the "XmlSchema" entry, then the rows
    ''' through GetSerializationData, which can only load data into tables that already exist.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()

        ' SerializationInfo.GetValue throws SerializationException when the entry is absent; a
        ' present but Nothing entry takes the Else branch and builds the schema in code instead.
        Dim strScm As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If Not (strScm Is Nothing) Then
            Dim dsTmp As DataSet = New DataSet
            ' Only the schema goes into the scratch set here, so it holds tables, columns and
            ' constraints but no rows.
            dsTmp.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strScm)))

            ' The typed table is made with the New(table) constructor, which copies only the name
            ' and the base settings, so it is empty of columns until the Merge below; if the
            ' schema has no table by that name, nothing is added and InitVars later leaves the
            ' field Nothing.
            If Not (dsTmp.Tables("740_758") Is Nothing) Then Me.Tables.Add(New _740_758DataTable(dsTmp.Tables("740_758")))

            ' Name and constraint enforcement are copied from the schema before merging, so the
            ' set keeps whatever enforcement the serialized schema carried instead of the True
            ' that InitClass would set.
            Me.DataSetName = dsTmp.DataSetName
            Me.EnforceConstraints = dsTmp.EnforceConstraints
            ' Merge with MissingSchemaAction.Add matches tables by name and copies the scratch
            ' table's columns and constraints into the empty typed table; preserveChanges is
            ' False, though the scratch set has no rows to bring over.
            MyBase.Merge(dsTmp, False, System.Data.MissingSchemaAction.Add)

            ' InitVars has to run after Merge, because the columns it binds by name exist only
            ' once the merge has added them.
            InitVars()
        Else
            ' Without a schema the set is built exactly as the public constructor builds it.
            InitClass()
        End If

        ' Loads the serialized rows into the tables that now exist; calling it before the schema
        ' steps would leave nowhere to put the data.
        MyBase.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Looks the table up by name; CType yields Nothing when no such table exists, and throws
    ''' InvalidCastException if a table with that name is not the typed class. The table's own
    ''' InitVars is then called only for a real table.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Friend Sub InitVars()
        dt740_758 = CType(Tables("740_758"), _740_758DataTable)
        If Not dt740_758 Is Nothing Then dt740_758.InitVars()
    End Sub

    ''' <summary>
    ''' Sets the set's name, turns constraint checking on and creates the one typed table, whose
    ''' parameterless constructor builds all its columns.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitClass()
        DataSetName = "ds740_758"
        ' With enforcement on, the table's unique key and non-null rules are checked as soon as
        ' each row is added or changed, not deferred.
        EnforceConstraints = True

        dt740_758 = New _740_758DataTable
        Tables.Add(dt740_758)

    End Sub

    ''' <summary>
    ''' Returning False here and in ShouldSerializeRelations keeps design-time serialization from
    ''' writing the Tables and Relations collections.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerStepThrough()> Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Walks the Tables collection in order and returns the first table whose runtime type equals
    ''' objtype exactly; a subclass of objtype does not match, since Equals compares the Type
    ''' objects themselves.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim dtTemp As System.Data.DataTable
        For Each dtTemp In Tables
            If Equals(dtTemp.GetType, objtype) Then
                ' The DataTable is returned where DataTableBase is declared; under Option Strict
                ' Off this converts implicitly and is checked only at run time.
                Return dtTemp
            End If
        Next
        ' Reached when the set holds no table of that exact type, including the case of an empty
        ' Tables collection.
        Return Nothing
    End Function

    Public ReadOnly Property _740_758() As _740_758DataTable
        Get
            Return dt740_758
        End Get
    End Property

    ''' <summary>
    ''' DataSet.Clone copies structure only, with no rows; the copy's cached field is then rebound
    ''' so it points at the table inside the clone rather than at anything from this set.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As ds740_758 = CType(MyBase.Clone, ds740_758)

        ' Without this call the clone's _740_758 property could return Nothing or a table that is
        ' not in the clone's own Tables.
        cln.InitVars()

        Return cln
    End Function


    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Diagnostics.DebuggerStepThrough()> _
    Public Class _740_758DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Each dc field caches one column of this table for the typed accessors; the fields are
        ''' set by InitClass or rebound by InitVars, and they are Nothing until one of those has
        ''' run.
        ''' </summary>
        Private dcFLAG As DataColumn

        Private dcDatVar As DataColumn

        Private dcOraVar As DataColumn

        Private dcFlagEdit As DataColumn

        Private dcChiavePadreDic As DataColumn

        Private dcChiavePadreCustom As DataColumn

        Private dcChiaveCustom As DataColumn

        Private dcChiaveMov As DataColumn

        Private dcCheckRigo As DataColumn

        Private dcDescrizione As DataColumn

        Private dcImporto As DataColumn

        Private dcProvenienza As DataColumn

        Private dcConto As DataColumn

        Private dcSys_NumArc As DataColumn

        Private dcSys_Identity As DataColumn

        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Creates the table with its columns and key constraint and then assigns the base-class
        ''' settings; the other constructor assigns the same five settings with the same values.
        ''' </summary>
        <Diagnostics.DebuggerStepThrough()> Friend Sub New()
            MyBase.New("740_758")
            InitClass()

            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"

        End Sub

        ''' <summary>
        ''' Copies only the name from the given table, not its columns; the caller must supply
        ''' columns (the set's deserialization constructor does so through Merge) and then call
        ''' InitVars before any typed accessor is used.
        ''' </summary>
        <Diagnostics.DebuggerStepThrough()> Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)

            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"

        End Sub

        ''' <summary>
        ''' Rebinds every column field by name from the current Columns collection; a name that is
        ''' not present leaves its field Nothing, and any row accessor for that column then fails.
        ''' </summary>
        <Diagnostics.DebuggerStepThrough()> Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")

            dcDatVar = MyBase.Columns("DatVar")

            dcOraVar = MyBase.Columns("OraVar")

            dcFlagEdit = MyBase.Columns("FlagEdit")

            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")

            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")

            dcChiaveCustom = MyBase.Columns("ChiaveCustom")

            dcChiaveMov = MyBase.Columns("ChiaveMov")

            dcCheckRigo = MyBase.Columns("CheckRigo")

            dcDescrizione = MyBase.Columns("Descrizione")

            dcImporto = MyBase.Columns("Importo")

            dcProvenienza = MyBase.Columns("Provenienza")

            dcConto = MyBase.Columns("Conto")

            dcSys_NumArc = MyBase.Columns("Sys_NumArc")

            dcSys_Identity = MyBase.Columns("Sys_Identity")

            dcSys_NumDic = MyBase.Columns("Sys_NumDic")

        End Sub

        <Diagnostics.DebuggerStepThrough()> Private Sub InitClass()
            ' Each string column gets a MaxLength; once a row is in the table, storing a longer
            ' value throws ArgumentException. For example, setting FLAG to "AB" (2 characters)
            ' breaks the limit of 1.
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)

            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)

            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)

            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)

            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' Four of the five columns in the unique constraint below carry the "PK" extended
            ' property; Sys_NumArc is in the constraint but has no such property.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)

            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)

            dcChiaveMov = New DataColumn("ChiaveMov", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveMov)

            dcCheckRigo = New DataColumn("CheckRigo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCheckRigo.MaxLength = 1
            MyBase.Columns.Add(dcCheckRigo)

            dcDescrizione = New DataColumn("Descrizione", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDescrizione.MaxLength = 95
            MyBase.Columns.Add(dcDescrizione)

            ' Importo is the only Decimal column and has no length limit; it is left nullable, and
            ' null handling on read is up to GetFieldDec.
            dcImporto = New DataColumn("Importo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImporto)

            dcProvenienza = New DataColumn("Provenienza", GetType(String), Nothing, System.Data.MappingType.Element)
            dcProvenienza.MaxLength = 30
            MyBase.Columns.Add(dcProvenienza)

            dcConto = New DataColumn("Conto", GetType(String), Nothing, System.Data.MappingType.Element)
            dcConto.MaxLength = 10
            MyBase.Columns.Add(dcConto)

            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)

            ' Sys_Identity is filled in automatically: new rows in this table instance get 1, 2, 3
            ' and so on. It is not part of the unique constraint, so explicitly assigned duplicate
            ' values are not rejected.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)

            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic is non-null with no default, so a row added without setting it fails with
            ' NoNullAllowedException.
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)

            ' The True argument makes this constraint the table's primary key. That makes all five
            ' columns non-null and lets Rows.Find search them in this exact order; two rows whose
            ' five key values match cause a ConstraintException.
            Constraints.Add(New UniqueConstraint("Uqc740_758", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
        End Sub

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

        Public ReadOnly Property CheckRigoColumn() As DataColumn
            Get
                Return dcCheckRigo
            End Get
        End Property

        Public ReadOnly Property DescrizioneColumn() As DataColumn
            Get
                Return dcDescrizione
            End Get
        End Property

        Public ReadOnly Property ImportoColumn() As DataColumn
            Get
                Return dcImporto
            End Get
        End Property

        Public ReadOnly Property ProvenienzaColumn() As DataColumn
            Get
                Return dcProvenienza
            End Get
        End Property

        Public ReadOnly Property ContoColumn() As DataColumn
            Get
                Return dcConto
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

        ''' <summary>
        ''' Counts every row in the collection, including rows marked Deleted that have not yet been
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes the raw row collection, so an index outside 0 to Count - 1 throws
        ''' IndexOutOfRangeException; the cast works because NewRowFromBuilder makes every row a
        ''' typed row.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_758Row
            Get
                Return CType(Rows(index), _740_758Row)
            End Get
        End Property

        ''' <summary>
        ''' DataTable.Clone copies the schema without rows; InitVars then rebinds the column fields
        ''' to the clone's own columns, so the clone's row accessors never reach into this table.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _740_758DataTable = CType(MyBase.Clone, _740_758DataTable)

            cln.InitVars()

            Return cln
        End Function

        ''' <summary>
        ''' Returns a detached typed row that follows this table's schema, with Sys_Identity already
        ''' assigned; no key or non-null check happens until Add_740_758Row.
        ''' </summary>
        <Diagnostics.DebuggerStepThrough()> Public Function New_740_758Row() As _740_758Row
            Return CType(NewRow, _740_758Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out entirely instead of marking it Deleted, so the removal
        ''' does not show up among pending changes.
        ''' </summary>
        <Diagnostics.DebuggerStepThrough()> Public Sub Remove_740_758Row(ByVal row As _740_758Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding runs the non-null and unique-key checks, so a missing Sys_NumDic or key value, or
        ''' a duplicate five-part key, throws here and the row is not added.
        ''' </summary>
        <Diagnostics.DebuggerStepThrough()> Public Sub Add_740_758Row(ByVal row As _740_758Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates plain DataRow objects; callers that want typed access cast each item to
        ''' _740_758Row.
        ''' </summary>
        <Diagnostics.DebuggerStepThrough()> Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' DataTable calls this whenever it creates a row, which is why every row in this table,
        ''' whether new or loaded, is a _740_758Row.
        ''' </summary>
        <Diagnostics.DebuggerStepThrough()> Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _740_758Row(builder)
        End Function

        <Diagnostics.DebuggerStepThrough()> Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_758Row)
        End Function

        ''' <summary>
        ''' Arguments must follow the constraint's column order; the call returns Nothing when no
        ''' row matches, and Rows.Find throws MissingPrimaryKeyException if the table has no primary
        ''' key.
        ''' </summary>
        <Diagnostics.DebuggerStepThrough()> Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_758Row
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_758Row)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Diagnostics.DebuggerStepThrough()> _
    Public Class _740_758Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Owning table captured at construction; every accessor reads its column objects from
        ''' here, so those columns must already be bound.
        ''' </summary>
        Private dt740_758 As _740_758DataTable

        ''' <summary>
        ''' Rows come only from the owning table's builder, so Me.Table is already the typed table
        ''' when this cast runs.
        ''' </summary>
        <Diagnostics.DebuggerStepThrough()> Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt740_758 = CType(Me.Table, _740_758DataTable)
        End Sub

        ''' <summary>
        ''' Each accessor reads the cell into tmp and passes it to the base helper together with the
        ''' column name. The getter then writes tmp back to the cell only if it differs, so whatever
        ''' the helper leaves in tmp becomes the stored value.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Dim dc As DataColumn = dt740_758.FLAGColumn
                Dim tmp As Object = Me.Item(dc)
                Dim ret As String = MyBase.GetFieldString(tmp, dt740_758.FLAGColumn.ColumnName)
                ' Object.Equals compares boxed values by value, so when the helper leaves tmp
                ' unchanged nothing is written, and a plain read does not raise column-change
                ' events or mark the row Modified.
                If Not Object.Equals(Me.Item(dc), tmp) Then Me.Item(dc) = tmp
                Return ret
            End Get
            Set(ByVal Value As String)
                Dim dc As DataColumn = dt740_758.FLAGColumn
                Dim tmp As Object = Me.Item(dc)
                MyBase.SetField(tmp, Value, dt740_758.FLAGColumn.ColumnName)
                ' Unlike the getter, the setter always writes back. On a row already in the table,
                ' this is where MaxLength and the unique key are checked, so an invalid value
                ' throws here.
                Me.Item(dc) = tmp
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Dim dc As DataColumn = dt740_758.DatVarColumn
                Dim tmp As Object = Me.Item(dc)
                Dim ret As String = MyBase.GetFieldString(tmp, dt740_758.DatVarColumn.ColumnName)
                If Not Object.Equals(Me.Item(dc), tmp) Then Me.Item(dc) = tmp
                Return ret
            End Get
            Set(ByVal Value As String)
                Dim dc As DataColumn = dt740_758.DatVarColumn
                Dim tmp As Object = Me.Item(dc)
                MyBase.SetField(tmp, Value, dt740_758.DatVarColumn.ColumnName)
                Me.Item(dc) = tmp
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Dim dc As DataColumn = dt740_758.OraVarColumn
                Dim tmp As Object = Me.Item(dc)
                Dim ret As String = MyBase.GetFieldString(tmp, dt740_758.OraVarColumn.ColumnName)
                If Not Object.Equals(Me.Item(dc), tmp) Then Me.Item(dc) = tmp
                Return ret
            End Get
            Set(ByVal Value As String)
                Dim dc As DataColumn = dt740_758.OraVarColumn
                Dim tmp As Object = Me.Item(dc)
                MyBase.SetField(tmp, Value, dt740_758.OraVarColumn.ColumnName)
                Me.Item(dc) = tmp
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Dim dc As DataColumn = dt740_758.FlagEditColumn
                Dim tmp As Object = Me.Item(dc)
                Dim ret As String = MyBase.GetFieldString(tmp, dt740_758.FlagEditColumn.ColumnName)
                If Not Object.Equals(Me.Item(dc), tmp) Then Me.Item(dc) = tmp
                Return ret
            End Get
            Set(ByVal Value As String)
                Dim dc As DataColumn = dt740_758.FlagEditColumn
                Dim tmp As Object = Me.Item(dc)
                MyBase.SetField(tmp, Value, dt740_758.FlagEditColumn.ColumnName)
                Me.Item(dc) = tmp
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Dim dc As DataColumn = dt740_758.ChiavePadreDicColumn
                Dim tmp As Object = Me.Item(dc)
                Dim ret As String = MyBase.GetFieldString(tmp, dt740_758.ChiavePadreDicColumn.ColumnName)
                If Not Object.Equals(Me.Item(dc), tmp) Then Me.Item(dc) = tmp
                Return ret
            End Get
            Set(ByVal Value As String)
                Dim dc As DataColumn = dt740_758.ChiavePadreDicColumn
                Dim tmp As Object = Me.Item(dc)
                ' ChiavePadreDic is part of the composite key; changing it on an attached row so
                ' that all five key values match another row's throws ConstraintException.
                MyBase.SetField(tmp, Value, dt740_758.ChiavePadreDicColumn.ColumnName)
                Me.Item(dc) = tmp
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Dim dc As DataColumn = dt740_758.ChiavePadreCustomColumn
                Dim tmp As Object = Me.Item(dc)
                Dim ret As String = MyBase.GetFieldString(tmp, dt740_758.ChiavePadreCustomColumn.ColumnName)
                If Not Object.Equals(Me.Item(dc), tmp) Then Me.Item(dc) = tmp
                Return ret
            End Get
            Set(ByVal Value As String)
                Dim dc As DataColumn = dt740_758.ChiavePadreCustomColumn
                Dim tmp As Object = Me.Item(dc)
                MyBase.SetField(tmp, Value, dt740_758.ChiavePadreCustomColumn.ColumnName)
                Me.Item(dc) = tmp
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Dim dc As DataColumn = dt740_758.ChiaveCustomColumn
                Dim tmp As Object = Me.Item(dc)
                Dim ret As String = MyBase.GetFieldString(tmp, dt740_758.ChiaveCustomColumn.ColumnName)
                If Not Object.Equals(Me.Item(dc), tmp) Then Me.Item(dc) = tmp
                Return ret
            End Get
            Set(ByVal Value As String)
                Dim dc As DataColumn = dt740_758.ChiaveCustomColumn
                Dim tmp As Object = Me.Item(dc)
                MyBase.SetField(tmp, Value, dt740_758.ChiaveCustomColumn.ColumnName)
                Me.Item(dc) = tmp
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Dim dc As DataColumn = dt740_758.ChiaveMovColumn
                Dim tmp As Object = Me.Item(dc)
                Dim ret As String = MyBase.GetFieldString(tmp, dt740_758.ChiaveMovColumn.ColumnName)
                If Not Object.Equals(Me.Item(dc), tmp) Then Me.Item(dc) = tmp
                Return ret
            End Get
            Set(ByVal Value As String)
                Dim dc As DataColumn = dt740_758.ChiaveMovColumn
                Dim tmp As Object = Me.Item(dc)
                ' ChiaveMov is the fourth key column; the same duplicate-key rule applies when it
                ' is written on an attached row.
                MyBase.SetField(tmp, Value, dt740_758.ChiaveMovColumn.ColumnName)
                Me.Item(dc) = tmp
            End Set
        End Property

        Public Property CheckRigo() As String
            Get
                Dim dc As DataColumn = dt740_758.CheckRigoColumn
                Dim tmp As Object = Me.Item(dc)
                Dim ret As String = MyBase.GetFieldString(tmp, dt740_758.CheckRigoColumn.ColumnName)
                If Not Object.Equals(Me.Item(dc), tmp) Then Me.Item(dc) = tmp
                Return ret
            End Get
            Set(ByVal Value As String)
                Dim dc As DataColumn = dt740_758.CheckRigoColumn
                Dim tmp As Object = Me.Item(dc)
                MyBase.SetField(tmp, Value, dt740_758.CheckRigoColumn.ColumnName)
                Me.Item(dc) = tmp
            End Set
        End Property

        Public Property Descrizione() As String
            Get
                Dim dc As DataColumn = dt740_758.DescrizioneColumn
                Dim tmp As Object = Me.Item(dc)
                Dim ret As String = MyBase.GetFieldString(tmp, dt740_758.DescrizioneColumn.ColumnName)
                If Not Object.Equals(Me.Item(dc), tmp) Then Me.Item(dc) = tmp
                Return ret
            End Get
            Set(ByVal Value As String)
                Dim dc As DataColumn = dt740_758.DescrizioneColumn
                Dim tmp As Object = Me.Item(dc)
                MyBase.SetField(tmp, Value, dt740_758.DescrizioneColumn.ColumnName)
                Me.Item(dc) = tmp
            End Set
        End Property

        Public Property Importo() As Decimal
            Get
                Dim dc As DataColumn = dt740_758.ImportoColumn
                Dim tmp As Object = Me.Item(dc)
                ' The parameterless Importo always passes False as the third argument; only the
                ' read-only overload lets a caller choose that flag.
                Dim ret As Decimal = MyBase.GetFieldDec(tmp, dt740_758.ImportoColumn.ColumnName, False)
                If Not Object.Equals(Me.Item(dc), tmp) Then Me.Item(dc) = tmp
                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Dim dc As DataColumn = dt740_758.ImportoColumn
                Dim tmp As Object = Me.Item(dc)
                MyBase.SetField(tmp, Value, dt740_758.ImportoColumn.ColumnName)
                Me.Item(dc) = tmp
            End Set
        End Property

        ''' <summary>
        ''' Read-only variant that passes bolNegative to GetFieldDec. It writes the cell back the
        ''' same way the other getters do, only when the value changed.
        ''' </summary>
        Public ReadOnly Property Importo(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim dc As DataColumn = dt740_758.ImportoColumn
                Dim tmp As Object = Me.Item(dc)
                Dim ret As Decimal = MyBase.GetFieldDec(tmp, dt740_758.ImportoColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(dc), tmp) Then Me.Item(dc) = tmp
                Return ret
            End Get
        End Property

        Public Property Provenienza() As String
            Get
                Dim dc As DataColumn = dt740_758.ProvenienzaColumn
                Dim tmp As Object = Me.Item(dc)
                Dim ret As String = MyBase.GetFieldString(tmp, dt740_758.ProvenienzaColumn.ColumnName)
                If Not Object.Equals(Me.Item(dc), tmp) Then Me.Item(dc) = tmp
                Return ret
            End Get
            Set(ByVal Value As String)
                Dim dc As DataColumn = dt740_758.ProvenienzaColumn
                Dim tmp As Object = Me.Item(dc)
                MyBase.SetField(tmp, Value, dt740_758.ProvenienzaColumn.ColumnName)
                Me.Item(dc) = tmp
            End Set
        End Property

        Public Property Conto() As String
            Get
                Dim dc As DataColumn = dt740_758.ContoColumn
                Dim tmp As Object = Me.Item(dc)
                Dim ret As String = MyBase.GetFieldString(tmp, dt740_758.ContoColumn.ColumnName)
                If Not Object.Equals(Me.Item(dc), tmp) Then Me.Item(dc) = tmp
                Return ret
            End Get
            Set(ByVal Value As String)
                Dim dc As DataColumn = dt740_758.ContoColumn
                Dim tmp As Object = Me.Item(dc)
                MyBase.SetField(tmp, Value, dt740_758.ContoColumn.ColumnName)
                Me.Item(dc) = tmp
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Dim dc As DataColumn = dt740_758.Sys_NumArcColumn
                Dim tmp As Object = Me.Item(dc)
                Dim ret As String = MyBase.GetFieldString(tmp, dt740_758.Sys_NumArcColumn.ColumnName)
                If Not Object.Equals(Me.Item(dc), tmp) Then Me.Item(dc) = tmp
                Return ret
            End Get
            Set(ByVal Value As String)
                Dim dc As DataColumn = dt740_758.Sys_NumArcColumn
                Dim tmp As Object = Me.Item(dc)
                ' Sys_NumArc is the fifth key column, and Find expects it last, so changing it can
                ' break uniqueness just as changing any other key column can.
                MyBase.SetField(tmp, Value, dt740_758.Sys_NumArcColumn.ColumnName)
                Me.Item(dc) = tmp
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Dim dc As DataColumn = dt740_758.Sys_IdentityColumn
                Dim tmp As Object = Me.Item(dc)
                Dim ret As Integer = MyBase.GetFieldInt(tmp, dt740_758.Sys_IdentityColumn.ColumnName)
                If Not Object.Equals(Me.Item(dc), tmp) Then Me.Item(dc) = tmp
                Return ret
            End Get
            Set(ByVal Value As Integer)
                Dim dc As DataColumn = dt740_758.Sys_IdentityColumn
                Dim tmp As Object = Me.Item(dc)
                ' An explicit value replaces the one the auto-increment assigned; nothing in this
                ' table stops two rows from ending up with the same Sys_Identity.
                MyBase.SetField(tmp, Value, dt740_758.Sys_IdentityColumn.ColumnName)
                Me.Item(dc) = tmp
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Dim dc As DataColumn = dt740_758.Sys_NumDicColumn
                Dim tmp As Object = Me.Item(dc)
                Dim ret As Integer = MyBase.GetFieldInt(tmp, dt740_758.Sys_NumDicColumn.ColumnName)
                If Not Object.Equals(Me.Item(dc), tmp) Then Me.Item(dc) = tmp
                Return ret
            End Get
            Set(ByVal Value As Integer)
                Dim dc As DataColumn = dt740_758.Sys_NumDicColumn
                Dim tmp As Object = Me.Item(dc)
                ' This setter is the only place in the row class that supplies the required
                ' Sys_NumDic, so callers must call it before adding a new row.
                MyBase.SetField(tmp, Value, dt740_758.Sys_NumDicColumn.ColumnName)
                Me.Item(dc) = tmp
            End Set
        End Property

    End Class

End Class
