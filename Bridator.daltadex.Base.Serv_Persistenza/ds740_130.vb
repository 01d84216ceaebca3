' Defines a typed DataSet with one table, "740_130", whose columns are built in code and exposed
' through typed column accessors and a typed row class. The outer DataSet creates or deserializes
' the table and caches it in a field. The table caches each DataColumn in fields, and each row
' caches its owning table and reaches its values through those column fields. Any path that builds
' or replaces the table or its columns, such as deserialization or Clone, must end with InitVars
' so the cached fields point at the live objects. Rows are keyed by ChiavePadre, Sys_ProcessId and
' Sys_UserNumber together, which is the key FindByKey looks up.
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
'''     Represents the strongly named DataSet class.
''' </summary>
<Serializable()>
<DebuggerStepThrough()>
Public Class ds740_130
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the typed table in Tables. InitClass or InitVars sets it and the
    ''' _740_130 property returns it, so it is Nothing until one of them has run.
    ''' </summary>
    Private dt740_130 As _740_130DataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. When the XmlSchema entry holds a string, a scratch DataSet
    ''' reads that schema, and its "740_130" table is recreated as a typed table of the same name.
    ''' Merge with MissingSchemaAction.Add then brings the scratch schema into this DataSet before
    ''' InitVars binds the cached fields. When the entry holds Nothing, the layout comes from
    ''' InitClass instead. In both cases GetSerializationData then loads the serialized data into
    ''' the tables already present.
    ''' </summary>
    Protected Sub New(info As Runtime.Serialization.SerializationInfo, context As Runtime.Serialization.StreamingContext)


        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
        If Not (strSchema Is Nothing) Then


            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table is created only when the schema contains a table of this name;
            ' otherwise InitVars leaves the cached field Nothing.
            If Not (ds.Tables("740_130") Is Nothing) Then
                Tables.Add(New _740_130DataTable(ds.Tables("740_130")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The table-copying constructor takes only the name, so this Merge is what gives the
            ' typed table its columns. With preserveChanges False, incoming values are not held
            ' back in favour of existing ones.
            MyBase.Merge(ds, False, Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else

            Me.InitClass()
        End If

        Me.GetSerializationData(info, context)
    End Sub


    ''' <summary>
    ''' Rebinds the cached table field by name, then lets the table rebind its column fields. The
    ''' CType throws an InvalidCastException if a table named "740_130" exists but is a plain
    ''' DataTable.
    ''' </summary>
    Friend Sub InitVars()
        dt740_130 = CType(Me.Tables("740_130"), _740_130DataTable)
        If Not (dt740_130 Is Nothing) Then dt740_130.InitVars()
    End Sub

    ''' <summary>
    ''' With EnforceConstraints True, the table's key constraint rejects duplicate key triples as
    ''' rows are added.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds740_130"
        Me.EnforceConstraints = True
        dt740_130 = New _740_130DataTable()
        Tables.Add(dt740_130)
    End Sub

    ''' <summary>
    ''' Returning False here and in ShouldSerializeRelations tells DataSet not to persist the Tables
    ''' and Relations collections as properties; the constructors recreate the layout instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Matches the exact runtime type, so a subclass of objtype does not match. Returns the first
    ''' match, or Nothing when none matches, including when objtype is Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        For Each dt As DataTable In Tables
            If Equals(dt.[GetType](), objtype) Then
                Return dt
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _740_130 As _740_130DataTable
        Get
            Return dt740_130
        End Get
    End Property

    ''' <summary>
    ''' InitVars re-reads the cached field from the clone's own Tables, so the clone's _740_130
    ''' property returns the clone's table rather than one left from its construction.
    ''' </summary>
    Public Overrides Function Clone() As DataSet

        Dim cln As ds740_130 = CType(MyBase.Clone(), ds740_130)
        cln.InitVars()
        Return cln
    End Function


    ''' <summary>
    ''' Typed table with column fields cached at build time, row creation routed to _740_130Row, and
    ''' a primary key over ChiavePadre, Sys_ProcessId and Sys_UserNumber.
    ''' </summary>
    <DebuggerStepThrough()>
    Public Class _740_130DataTable
        Inherits DataTableBase
        Implements IEnumerable


        ''' <summary>
        ''' Cached columns. InitClass fills them when the table builds its own schema, and InitVars
        ''' fills them when the table is bound to existing columns. The *Column properties and every
        ''' row property read through them.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcRigo As DataColumn
        Private dcKeyDic As DataColumn
        Private dcQuadroRif As DataColumn
        Private dcCodAtt As DataColumn
        Private dcDescrAtt As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_ProcessId As DataColumn
        Private dcSys_UserNumber As DataColumn

        ''' <summary>
        ''' Builds the columns and key, then sets the inherited DataTableBase properties to the same
        ''' values as the other constructor.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_130")
            InitClass()
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Only the given table's name is used; no columns are copied here. The table has no
        ''' columns until a Merge or similar adds them and InitVars binds the fields.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Looks up each column by name. A name missing from Columns leaves its field Nothing, and
        ''' the matching row property then fails when used.
        ''' </summary>
        Friend Sub InitVars()

            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadre = Columns("ChiavePadre")
            dcRigo = Columns("Rigo")
            dcKeyDic = Columns("KeyDic")
            dcQuadroRif = Columns("QuadroRif")
            dcCodAtt = Columns("CodAtt")
            dcDescrAtt = Columns("DescrAtt")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_ProcessId = Columns("Sys_ProcessId")
            dcSys_UserNumber = Columns("Sys_UserNumber")

        End Sub


        ''' <summary>
        ''' MaxLength is enforced on string columns. For example, assigning a 7-character string to
        ''' DatVar (MaxLength 6) raises an ArgumentException instead of truncating the value.
        ''' </summary>
        Private Sub InitClass()

            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)

            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)

            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)

            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)

            dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 6

            ' This extended property marks ChiavePadre for code that reads ExtendedProperties. The
            ' table's actual key is the constraint added at the end of InitClass.
            dcChiavePadre.ExtendedProperties.Add("PK", True)

            Columns.Add(dcChiavePadre)

            dcRigo = New DataColumn("Rigo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRigo.MaxLength = 195
            Columns.Add(dcRigo)

            dcKeyDic = New DataColumn("KeyDic", GetType(String), Nothing, System.Data.MappingType.Element)
            dcKeyDic.MaxLength = 4
            Columns.Add(dcKeyDic)

            dcQuadroRif = New DataColumn("QuadroRif", GetType(String), Nothing, System.Data.MappingType.Element)
            dcQuadroRif.MaxLength = 2
            Columns.Add(dcQuadroRif)

            dcCodAtt = New DataColumn("CodAtt", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodAtt.MaxLength = 6
            Columns.Add(dcCodAtt)

            dcDescrAtt = New DataColumn("DescrAtt", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDescrAtt.MaxLength = 46
            Columns.Add(dcDescrAtt)

            ' The table fills Sys_Identity itself: the first row gets 1, the next 2, and so on.
            ' AllowDBNull False means it can never be cleared to DBNull.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)

            ' Sys_ProcessId and Sys_UserNumber have no default and no auto-increment. The primary
            ' key below makes them non-null, so they must be set before a row is added.
            dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(Integer), Nothing, System.Data.MappingType.Element)

            Columns.Add(dcSys_ProcessId)

            dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(Integer), Nothing, System.Data.MappingType.Element)

            Columns.Add(dcSys_UserNumber)

            ' The True argument makes this constraint the table's PrimaryKey, which Rows.Find in
            ' FindByKey depends on. It also disallows DBNull in all three columns. While
            ' EnforceConstraints is True, adding a second row with the same triple throws a
            ' ConstraintException.
            Constraints.Add(New UniqueConstraint("Uqc740_130", New DataColumn() {dcChiavePadre, dcSys_ProcessId, dcSys_UserNumber}, True))

        End Sub


        Public ReadOnly Property FLAGColumn As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property


        Public ReadOnly Property DatVarColumn As DataColumn
            Get
                Return dcDatVar
            End Get
        End Property


        Public ReadOnly Property OraVarColumn As DataColumn
            Get
                Return dcOraVar
            End Get
        End Property


        Public ReadOnly Property FlagEditColumn As DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property


        Public ReadOnly Property ChiavePadreColumn As DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property


        Public ReadOnly Property RigoColumn As DataColumn
            Get
                Return dcRigo
            End Get
        End Property


        Public ReadOnly Property KeyDicColumn As DataColumn
            Get
                Return dcKeyDic
            End Get
        End Property


        Public ReadOnly Property QuadroRifColumn As DataColumn
            Get
                Return dcQuadroRif
            End Get
        End Property


        Public ReadOnly Property CodAttColumn As DataColumn
            Get
                Return dcCodAtt
            End Get
        End Property


        Public ReadOnly Property DescrAttColumn As DataColumn
            Get
                Return dcDescrAtt
            End Get
        End Property


        Public ReadOnly Property Sys_IdentityColumn As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property


        Public ReadOnly Property Sys_ProcessIdColumn As DataColumn
            Get
                Return dcSys_ProcessId
            End Get
        End Property


        Public ReadOnly Property Sys_UserNumberColumn As DataColumn
            Get
                Return dcSys_UserNumber
            End Get
        End Property


        Public ReadOnly Property Count As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index goes straight to Rows, so any value outside 0 to Count - 1 throws. The cast
        ''' succeeds because NewRowFromBuilder makes each row a _740_130Row.
        ''' </summary>
        Default Public ReadOnly Property Item(index As Integer) As _740_130Row
            Get
                Return CType(Rows(index), _740_130Row)
            End Get
        End Property


        ''' <summary>
        ''' Rebinds the copy's column fields by name, so its *Column properties and rows refer to
        ''' the clone's columns and not to this table's.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_130DataTable = CType(MyBase.Clone(), _740_130DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The new row is detached. It joins the table only through Add_740_130Row, which is when
        ''' the key constraint is checked.
        ''' </summary>
        Public Function New_740_130Row() As _740_130Row
            Return CType(NewRow(), _740_130Row)
        End Function

        ''' <summary>
        ''' Rows.Remove discards the row outright instead of marking it Deleted, so no pending
        ''' delete remains for change tracking.
        ''' </summary>
        Public Sub Remove_740_130Row(row As _740_130Row)
            Rows.Remove(row)
        End Sub


        Public Sub Add_740_130Row(row As _740_130Row)
            Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' NewRowFromBuilder makes every row this table creates a _740_130Row, and GetRowType
        ''' reports the same type.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(builder As DataRowBuilder) As DataRow
            Return New _740_130Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(_740_130Row)
        End Function


        ''' <summary>
        ''' The arguments must follow the key column order ChiavePadre, Sys_ProcessId,
        ''' Sys_UserNumber. Returns Nothing when no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _740_130Row
            Return CType(Rows.Find(New Object() {ChiavePadre, Sys_ProcessId, Sys_UserNumber}), _740_130Row)

        End Function


    End Class

    ''' <summary>
    ''' Typed row whose properties pass the current value, read through the owning table's cached
    ''' column fields, and the column name to the DataRowBase helpers.
    ''' </summary>
    <DebuggerStepThrough()>
    Public Class _740_130Row
        Inherits DataRowBase

        Private dt740_130 As _740_130DataTable

        Friend Sub New(rb As DataRowBuilder)
            MyBase.New(rb)
            ' The builder sets Table, so the owning typed table is cached once here. Every
            ' property depends on that table's column fields having been bound.
            dt740_130 = CType(Table, _740_130DataTable)

        End Sub


        Public Property FLAG As String
            Get
                ' All the string properties follow this pattern. Me.Item(column) supplies the
                ' current value and the column name goes to the DataRowBase helper; values stored
                ' in the column remain bound by its MaxLength.
                Return GetFieldString(Me.Item(dt740_130.FLAGColumn), dt740_130.FLAGColumn.ColumnName)

            End Get
            Set
                SetField(Me.Item(dt740_130.FLAGColumn), value, dt740_130.FLAGColumn.ColumnName)

            End Set
        End Property


        Public Property DatVar As String
            Get
                Return GetFieldString(Me.Item(dt740_130.DatVarColumn), dt740_130.DatVarColumn.ColumnName)

            End Get
            Set
                SetField(Me.Item(dt740_130.DatVarColumn), value, dt740_130.DatVarColumn.ColumnName)

            End Set
        End Property


        Public Property OraVar As String
            Get
                Return GetFieldString(Me.Item(dt740_130.OraVarColumn), dt740_130.OraVarColumn.ColumnName)

            End Get
            Set
                SetField(Me.Item(dt740_130.OraVarColumn), value, dt740_130.OraVarColumn.ColumnName)

            End Set
        End Property


        Public Property FlagEdit As String
            Get
                Return GetFieldString(Me.Item(dt740_130.FlagEditColumn), dt740_130.FlagEditColumn.ColumnName)

            End Get
            Set
                SetField(Me.Item(dt740_130.FlagEditColumn), value, dt740_130.FlagEditColumn.ColumnName)

            End Set
        End Property


        Public Property ChiavePadre As String
            Get
                ' ChiavePadre is part of the primary key, so a new value that reaches an attached
                ' row is checked against the other rows' key triples.
                Return GetFieldString(Me.Item(dt740_130.ChiavePadreColumn), dt740_130.ChiavePadreColumn.ColumnName)

            End Get
            Set
                SetField(Me.Item(dt740_130.ChiavePadreColumn), value, dt740_130.ChiavePadreColumn.ColumnName)

            End Set
        End Property


        Public Property Rigo As String
            Get
                Return GetFieldString(Me.Item(dt740_130.RigoColumn), dt740_130.RigoColumn.ColumnName)

            End Get
            Set
                SetField(Me.Item(dt740_130.RigoColumn), value, dt740_130.RigoColumn.ColumnName)

            End Set
        End Property


        Public Property KeyDic As String
            Get
                Return GetFieldString(Me.Item(dt740_130.KeyDicColumn), dt740_130.KeyDicColumn.ColumnName)

            End Get
            Set
                SetField(Me.Item(dt740_130.KeyDicColumn), value, dt740_130.KeyDicColumn.ColumnName)

            End Set
        End Property


        Public Property QuadroRif As String
            Get
                Return GetFieldString(Me.Item(dt740_130.QuadroRifColumn), dt740_130.QuadroRifColumn.ColumnName)

            End Get
            Set
                SetField(Me.Item(dt740_130.QuadroRifColumn), value, dt740_130.QuadroRifColumn.ColumnName)

            End Set
        End Property


        Public Property CodAtt As String
            Get
                Return GetFieldString(Me.Item(dt740_130.CodAttColumn), dt740_130.CodAttColumn.ColumnName)

            End Get
            Set
                SetField(Me.Item(dt740_130.CodAttColumn), value, dt740_130.CodAttColumn.ColumnName)

            End Set
        End Property


        Public Property DescrAtt As String
            Get
                Return GetFieldString(Me.Item(dt740_130.DescrAttColumn), dt740_130.DescrAttColumn.ColumnName)

            End Get
            Set
                SetField(Me.Item(dt740_130.DescrAttColumn), value, dt740_130.DescrAttColumn.ColumnName)

            End Set
        End Property


        Public Property Sys_Identity As Integer
            Get
                ' The integer properties use GetFieldInt. Sys_Identity normally receives its value
                ' from the column's auto-increment rather than from this setter.
                Return GetFieldInt(Me.Item(dt740_130.Sys_IdentityColumn), dt740_130.Sys_IdentityColumn.ColumnName)

            End Get
            Set
                SetField(Me.Item(dt740_130.Sys_IdentityColumn), value, dt740_130.Sys_IdentityColumn.ColumnName)

            End Set
        End Property


        Public Property Sys_ProcessId As Integer
            Get
                ' Sys_ProcessId is a key column, so a change that reaches an attached row is
                ' checked for uniqueness together with ChiavePadre and Sys_UserNumber.
                Return GetFieldInt(Me.Item(dt740_130.Sys_ProcessIdColumn), dt740_130.Sys_ProcessIdColumn.ColumnName)

            End Get
            Set
                SetField(Me.Item(dt740_130.Sys_ProcessIdColumn), value, dt740_130.Sys_ProcessIdColumn.ColumnName)

            End Set
        End Property


        Public Property Sys_UserNumber As Integer
            Get
                ' Sys_UserNumber completes the key triple used by FindByKey, so its value must be
                ' set before the row is added.
                Return GetFieldInt(Me.Item(dt740_130.Sys_UserNumberColumn), dt740_130.Sys_UserNumberColumn.ColumnName)

            End Get
            Set
                SetField(Me.Item(dt740_130.Sys_UserNumberColumn), value, dt740_130.Sys_UserNumberColumn.ColumnName)

            End Set
        End Property


    End Class

End Class
