' Defines a typed DataSet that holds one table named 740_451, along with the typed table and typed
' row classes for that table. The DataSet creates its table in InitClass. When it is deserialized,
' it rebuilds the table from an embedded XML schema and then binds its cached table field through
' InitVars. The table in turn caches its DataColumn objects, so each row property reads and writes
' its field through a column object instead of a name lookup. Rows are created through
' NewRowFromBuilder, a six-column primary key drives FindByKey, and both Clone overrides rebind
' the cached fields after the base copy.
Option Strict Off
Option Explicit On

Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_451
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the single table. InitClass sets it on construction, InitVars sets it
    ''' after deserialization or cloning, and the _740_451 property returns it.
    ''' </summary>
    Private dt740_451 As _740_451DataTable

    ''' <summary>
    ''' Builds an empty DataSet: InitClass names it, turns constraint checking on and adds a freshly
    ''' built table with all of its columns.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. When the stream carries an XmlSchema entry, the table is
    ''' rebuilt from that schema; otherwise the DataSet is built from scratch, exactly as the public
    ''' constructor does.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)

        If (Not (strSchema Is Nothing)) Then
            Dim ds As DataSet = New DataSet()
            ' The schema is loaded into a throwaway DataSet, so its table definition, name and
            ' constraint setting can be copied over before merging.
            ds.ReadXmlSchema(New XmlTextReader(New IO.StringReader(strSchema)))
            If (Not (ds.Tables("740_451")) Is Nothing) Then
                ' This constructor takes only the table name and creates no columns; the columns
                ' arrive through the Merge call below.
                Me.Tables.Add(New _740_451DataTable(ds.Tables("740_451")))
            End If

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets the merge create the columns and constraints that the
            ' schema defines but the new typed table lacks.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' This must run after Merge. Before the merge the table has no columns, so InitVars
            ' would cache Nothing in every column field.
            InitVars()
        Else
            InitClass()
        End If
        ' DataSet.GetSerializationData loads the serialized content into the tables built above,
        ' which is why it comes after both branches.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached table field by name. If no table named 740_451 exists, the field becomes
    ''' Nothing and no column fields are bound.
    ''' </summary>
    Friend Sub InitVars()
        dt740_451 = CType(Me.Tables("740_451"), _740_451DataTable)

        If (Not (dt740_451) Is Nothing) Then
            dt740_451.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Used by the public constructor and when deserializing without a schema. The table's own
    ''' InitClass defines its columns and primary key, so the table is complete before it is added.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "ds740_451"
        EnforceConstraints = True

        dt740_451 = New _740_451DataTable()
        Tables.Add(dt740_451)
    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection out of property-based serialization; the table
    ''' is recreated by InitClass or from the schema in the constructors instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Matches on the exact runtime type, so a table whose class derives from objtype is not
    ''' returned. The first match wins, and Nothing comes back when no table matches; for example,
    ''' passing GetType(_740_451DataTable) returns this DataSet's one table.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In tables
            If Object.Equals(dt.GetType(), objtype) Then
                Return CType(dt, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _740_451() As _740_451DataTable
        Get
            Return dt740_451
        End Get
    End Property

    ''' <summary>
    ''' The base clone copies the schema into a new ds740_451, and InitVars then points the copy's
    ''' cached field at the table that the copy actually holds.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim res As ds740_451 = CType(MyBase.Clone, ds740_451)
        res.InitVars()
        Return res
    End Function


    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_451DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column objects, filled by InitClass for a new table or by InitVars after a merge
        ''' or clone; the row properties read and write through them.
        ''' </summary>
        Private dcFLAG As System.Data.DataColumn
        Private dcDatVar As System.Data.DataColumn
        Private dcOraVar As System.Data.DataColumn
        Private dcFlagEdit As System.Data.DataColumn
        Private dcChiavePadreDic As System.Data.DataColumn
        Private dcChiavePadreCustom As System.Data.DataColumn
        Private dcChiavePadreMov As System.Data.DataColumn
        Private dcChiaveCustom As System.Data.DataColumn
        Private dcChiaveMov As System.Data.DataColumn
        Private dcRigo As System.Data.DataColumn
        Private dcCodCIN As System.Data.DataColumn
        Private dcSys_NumArc As System.Data.DataColumn
        Private dcSys_Identity As System.Data.DataColumn
        Private dcSys_NumDic As System.Data.DataColumn

        ''' <summary>
        ''' Creates the table named 740_451 with all of its columns and the primary key, then sets
        ''' the database, schema, update-order and namespace values that the base table class
        ''' carries.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_451")
            InitClass()

            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Takes only the name of the given table, not its columns or rows. The columns must be
        ''' added afterwards, as the DataSet's Merge does, and InitVars must then be called.
        ''' </summary>
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)

            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Looks up each column by name. A column that is missing leaves its field as Nothing.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            dcChiavePadreMov = Me.Columns("ChiavePadreMov")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            dcChiaveMov = Me.Columns("ChiaveMov")
            dcRigo = Me.Columns("Rigo")
            dcCodCIN = Me.Columns("CodCIN")
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' String lengths are enforced through MaxLength: for example, assigning "AB" to FLAG,
        ''' whose MaxLength is 1, throws an ArgumentException.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New System.Data.DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)
            dcDatVar = New System.Data.DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)
            dcOraVar = New System.Data.DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)
            dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New System.Data.DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' Each of the five Chiave columns carries a PK extended property. Sys_NumArc is part
            ' of the key constraint below but is not tagged this way.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New System.Data.DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreCustom)
            dcChiavePadreMov = New System.Data.DataColumn("ChiavePadreMov", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreMov.MaxLength = 4
            dcChiavePadreMov.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreMov)
            dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)
            dcChiaveMov = New System.Data.DataColumn("ChiaveMov", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveMov)
            ' Rigo is a 16-bit integer column, so values outside -32768 to 32767 cannot be stored.
            dcRigo = New System.Data.DataColumn("Rigo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRigo)
            dcCodCIN = New System.Data.DataColumn("CodCIN", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodCIN.MaxLength = 18
            Me.Columns.Add(dcCodCIN)
            dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)
            ' The table numbers Sys_Identity itself: with seed 1 and step 1, the first new row
            ' gets 1, the next gets 2, and so on.
            dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)
            ' Sys_NumDic has no default and does not allow null, so it must be set before the row
            ' is added.
            dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(dcSys_NumDic)
            ' The final True makes this the table's primary key over six columns in this order.
            ' The key makes those columns non-nullable, rejects a second row with the same six
            ' values, and is what Rows.Find in FindByKey searches.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_451", New System.Data.DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiavePadreMov, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
        End Sub

        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                Return dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property ChiavePadreDicColumn() As System.Data.DataColumn
            Get
                Return dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As System.Data.DataColumn
            Get
                Return dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiavePadreMovColumn() As System.Data.DataColumn
            Get
                Return dcChiavePadreMov
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveMovColumn() As System.Data.DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property RigoColumn() As System.Data.DataColumn
            Get
                Return dcRigo
            End Get
        End Property

        Public ReadOnly Property CodCINColumn() As System.Data.DataColumn
            Get
                Return dcCodCIN
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As System.Data.DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Counts the rows directly from the Rows collection.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast succeeds because NewRowFromBuilder makes each row a _740_451Row. An index
        ''' outside 0 to Count - 1 throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_451Row
            Get
                Return CType(Me.Rows(index), _740_451Row)
            End Get
        End Property

        ''' <summary>
        ''' Same reason as the DataSet Clone: the copy's cached column fields are rebound by name to
        ''' the copied columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_451DataTable = CType(MyBase.Clone, _740_451DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the cast holds. The new row receives its
        ''' Sys_Identity value but stays detached until Add_740_451Row.
        ''' </summary>
        Public Function New_740_451Row() As _740_451Row
            Return CType(Me.NewRow, _740_451Row)
        End Function

        ''' <summary>
        ''' DataRowCollection.Remove takes the row out of the table outright, rather than marking it
        ''' as deleted.
        ''' </summary>
        Public Sub Remove_740_451Row(ByVal row As _740_451Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks MaxLength, non-null columns and the primary key, so a duplicate key or an
        ''' unset Sys_NumDic fails here.
        ''' </summary>
        Public Sub Add_740_451Row(ByVal row As _740_451Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the Rows collection, so For Each yields the typed rows as Object.
        ''' </summary>
        Public Overloads Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Together with GetRowType, this makes the table create and report _740_451Row instances
        ''' instead of plain DataRow objects.
        ''' </summary>
        Protected Overloads Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _740_451Row(builder)
        End Function

        Protected Overloads Overrides Function GetRowType() As System.Type
            Return GetType(_740_451Row)
        End Function

        ''' <summary>
        ''' Arguments must follow the key order ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov,
        ''' ChiaveCustom, ChiaveMov, Sys_NumArc. Returns Nothing when no row holds all six values.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiavePadreMov As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_451Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_451Row)
        End Function

    End Class
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_451Row
        Inherits DataRowBase

        ''' <summary>
        ''' Owning table, cached at construction so each property reaches its column without a name
        ''' lookup.
        ''' </summary>
        Private dt740_451 As _740_451DataTable

        ''' <summary>
        ''' The table creates rows through NewRowFromBuilder, so Me.Table is a _740_451DataTable and
        ''' the cast holds.
        ''' </summary>
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_451 = CType(Me.Table, _740_451DataTable)
        End Sub

        ''' <summary>
        ''' Each property reads through a typed base getter and writes through SetField using the
        ''' cached column, so the table's MaxLength and null rules apply when a value is set.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(dt740_451.FLAGColumn)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(dt740_451.FLAGColumn, value)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(dt740_451.DatVarColumn)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(dt740_451.DatVarColumn, value)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(dt740_451.OraVarColumn)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(dt740_451.OraVarColumn, value)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(dt740_451.FlagEditColumn)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(dt740_451.FlagEditColumn, value)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(dt740_451.ChiavePadreDicColumn)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(dt740_451.ChiavePadreDicColumn, value)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(dt740_451.ChiavePadreCustomColumn)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(dt740_451.ChiavePadreCustomColumn, value)
            End Set
        End Property

        Public Property ChiavePadreMov() As String
            Get
                Return MyBase.GetFieldString(dt740_451.ChiavePadreMovColumn)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(dt740_451.ChiavePadreMovColumn, value)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(dt740_451.ChiaveCustomColumn)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(dt740_451.ChiaveCustomColumn, value)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return MyBase.GetFieldString(dt740_451.ChiaveMovColumn)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(dt740_451.ChiaveMovColumn, value)
            End Set
        End Property

        ''' <summary>
        ''' Uses the Short getter to match the Int16 column.
        ''' </summary>
        Public Property Rigo() As Int16
            Get
                Return MyBase.GetFieldShort(dt740_451.RigoColumn)
            End Get
            Set(ByVal value As Int16)
                MyBase.SetField(dt740_451.RigoColumn, value)
            End Set
        End Property

        Public Property CodCIN() As String
            Get
                Return MyBase.GetFieldString(dt740_451.CodCINColumn)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(dt740_451.CodCINColumn, value)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(dt740_451.Sys_NumArcColumn)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(dt740_451.Sys_NumArcColumn, value)
            End Set
        End Property

        ''' <summary>
        ''' Assigning a value here replaces the automatic number that the column gave this row.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(dt740_451.Sys_IdentityColumn)
            End Get
            Set(ByVal value As Integer)
                MyBase.SetField(dt740_451.Sys_IdentityColumn, value)
            End Set
        End Property

        ''' <summary>
        ''' Must be set before Add_740_451Row, because its column rejects null.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return MyBase.GetFieldInt(dt740_451.Sys_NumDicColumn)
            End Get
            Set(ByVal value As Integer)
                MyBase.SetField(dt740_451.Sys_NumDicColumn, value)
            End Set
        End Property

    End Class

End Class
