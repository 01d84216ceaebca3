' Defines a typed DataSet that holds one table, 740_098, with typed access to its string and
' integer columns. The outer set creates or rebuilds that table. The nested table class defines
' the columns, a four-column primary key and the row factory. The nested row class reads and
' writes each field through base-class helpers, using the column references the table caches.
' Those cached DataTable and DataColumn fields are shared state: any path that yields a table
' without running InitClass, such as deserialization or Clone, must call InitVars afterwards, or
' the accessors return Nothing.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), _
   DebuggerStepThrough()> _
Public Class ds740_098
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the set's only table, returned by the _740_098 property; it is assigned
    ''' by InitClass for a new set and by InitVars after deserialization or cloning.
    ''' </summary>
    Private dt740_098 As _740_098DataTable

#Region " Constructors "
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor; rebuilds the table from the XML schema string stored under
    ''' "XmlSchema", or falls back to a fresh build when that entry holds no string.
    ''' </summary>
    Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
        MyBase.New()
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not strSchema Is Nothing Then
            Dim ds As New DataSet
            ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The table constructed here from the schema table adds no columns of its own; the
            ' Merge below supplies them.
            If Not ds.Tables("740_098") Is Nothing Then Tables.Add(New _740_098DataTable(ds.Tables("740_098")))
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add copies into this set any columns and tables present in the
            ' schema copy but missing here, which is how the empty table gets its columns.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must follow the Merge, because the table's columns exist only from that point and
            ' InitVars looks them up by name.
            InitVars()
        Else
            InitClass()
        End If
        ' Runs in both branches, after the tables are in place.
        MyBase.GetSerializationData(info, context)
    End Sub
    ''' <summary>
    ''' Re-reads the table by name from Tables; if no "740_098" table exists, the field stays
    ''' Nothing and the table-level rebinding is skipped.
    ''' </summary>
    Friend Sub InitVars()
        dt740_098 = CType(Tables("740_098"), _740_098DataTable)
        If Not dt740_098 Is Nothing Then dt740_098.InitVars()
    End Sub

    ''' <summary>
    ''' Builds a new set: the table's own constructor creates all columns and the key, and
    ''' constraints are enforced from the start.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "ds740_098"
        Me.EnforceConstraints = True
        dt740_098 = New _740_098DataTable
        Tables.Add(dt740_098)
    End Sub
    ''' <summary>
    ''' Returning False reports that the Tables collection need not be persisted as a separate
    ''' property value.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    ''' <summary>
    ''' Compares each table's exact runtime type with Is, so a subclass of objtype does not match;
    ''' returns the first match, or Nothing when none matches. Passing GetType(_740_098DataTable)
    ''' returns the table built by InitClass.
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

#Region " Exposed Tables "
    Public ReadOnly Property _740_098() As _740_098DataTable
        Get
            Return dt740_098
        End Get
    End Property
#End Region

#Region " Clone "
    ''' <summary>
    ''' The base Clone yields a new ds740_098 whose cached field must be re-read from the clone's
    ''' own Tables, which InitVars does.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_098 = CType(MyBase.Clone, ds740_098)
        cln.InitVars()
        Return cln
    End Function
#End Region

#Region " DataTable 740_098 "
    ''' <summary>
    ''' Table class that defines the 740_098 columns, hands out typed rows and finds rows by their
    ''' four-part key.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _740_098DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column references used by the typed accessors and by the row class; InitClass creates
        ''' them for a new table and InitVars re-reads them by name otherwise.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcTitoloQuadro As DataColumn
        Private dcMsgCod As DataColumn
        Private dcMsgQuadro As DataColumn
        Private dcMsgTesto As DataColumn
        Private dcRecIdx As DataColumn
        Private dcFormPadre As DataColumn
        Private dcTipoErrore As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Builds the columns itself through InitClass, then sets the base-class settings.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_098")
            InitClass()
            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub
        ''' <summary>
        ''' Takes only the table name from the given table and creates no columns; callers must add
        ''' columns and then call InitVars, as the deserialization constructor does.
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
        ''' The Columns indexer returns Nothing for a name that is absent, so a missing column
        ''' leaves its field Nothing and only its accessor is affected.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadre = Columns("ChiavePadre")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcChiaveMov = Columns("ChiaveMov")
            dcTitoloQuadro = Columns("TitoloQuadro")
            dcMsgCod = Columns("MsgCod")
            dcMsgQuadro = Columns("MsgQuadro")
            dcMsgTesto = Columns("MsgTesto")
            dcRecIdx = Columns("RecIdx")
            dcFormPadre = Columns("FormPadre")
            dcTipoErrore = Columns("TipoErrore")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")
        End Sub
        ''' <summary>
        ''' Each string column gets a MaxLength, and DataTable rejects longer values with an
        ''' ArgumentException: DatVar accepts at most 6 characters and MsgTesto at most 100.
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

            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The "PK" extended property is stored as column metadata only; Rows.Find relies on
            ' the primary key set by the constraint at the end of this method.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadre)

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)

            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveMov)

            dcTitoloQuadro = New DataColumn("TitoloQuadro", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTitoloQuadro.MaxLength = 1
            dcTitoloQuadro.ExtendedProperties.Add("PK", True)
            Columns.Add(dcTitoloQuadro)

            dcMsgCod = New DataColumn("MsgCod", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcMsgCod.MaxLength = 2
            Columns.Add(dcMsgCod)

            dcMsgQuadro = New DataColumn("MsgQuadro", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcMsgQuadro.MaxLength = 4
            Columns.Add(dcMsgQuadro)

            dcMsgTesto = New DataColumn("MsgTesto", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcMsgTesto.MaxLength = 100
            Columns.Add(dcMsgTesto)

            dcRecIdx = New DataColumn("RecIdx", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRecIdx.MaxLength = 4
            Columns.Add(dcRecIdx)

            dcFormPadre = New DataColumn("FormPadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFormPadre.MaxLength = 8
            Columns.Add(dcFormPadre)

            dcTipoErrore = New DataColumn("TipoErrore", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTipoErrore.MaxLength = 1
            Columns.Add(dcTipoErrore)

            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)

            ' Auto-increment numbers new rows 1, 2, 3 and so on within this table, so callers need
            ' not set Sys_Identity.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)

            ' Has no default value and does not allow nulls, so a row added without Sys_NumDic set
            ' fails with a NoNullAllowedException.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)


            ' The final True makes ChiavePadre, ChiaveCustom, ChiaveMov and Sys_NumArc the table's
            ' PrimaryKey, in that order. Two rows with the same four values are rejected, and
            ' FindByKey must pass its values in this same order.
            Constraints.Add(New UniqueConstraint("Uqc740_098", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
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

        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return dcChiavePadre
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

        Public ReadOnly Property TitoloQuadroColumn() As DataColumn
            Get
                Return dcTitoloQuadro
            End Get
        End Property

        Public ReadOnly Property MsgCodColumn() As DataColumn
            Get
                Return dcMsgCod
            End Get
        End Property

        Public ReadOnly Property MsgQuadroColumn() As DataColumn
            Get
                Return dcMsgQuadro
            End Get
        End Property

        Public ReadOnly Property MsgTestoColumn() As DataColumn
            Get
                Return dcMsgTesto
            End Get
        End Property

        Public ReadOnly Property RecIdxColumn() As DataColumn
            Get
                Return dcRecIdx
            End Get
        End Property

        Public ReadOnly Property FormPadreColumn() As DataColumn
            Get
                Return dcFormPadre
            End Get
        End Property

        Public ReadOnly Property TipoErroreColumn() As DataColumn
            Get
                Return dcTipoErrore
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
        ''' Counts every row in the collection, including rows marked Deleted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the given position; an index outside 0 to Count - 1 throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_098Row
            Get
                Return CType(Rows(index), _740_098Row)
            End Get
        End Property

        ''' <summary>
        ''' As with the set, the cloned table must re-read its column fields from its own Columns
        ''' collection.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_098DataTable = CType(MyBase.Clone, _740_098DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the cast always holds; the row stays detached
        ''' until Add_740_098Row is called.
        ''' </summary>
        Public Function New_740_098Row() As _740_098Row
            Return CType(NewRow, _740_098Row)
        End Function

        ''' <summary>
        ''' Rows.Remove discards the row outright instead of marking it Deleted, so no pending
        ''' delete remains for an update to pick up.
        ''' </summary>
        Public Sub Remove_740_098Row(ByVal row As _740_098Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the primary key and the non-null columns; a duplicate four-part key raises
        ''' a ConstraintException.
        ''' </summary>
        Public Sub Add_740_098Row(ByVal row As _740_098Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Yields the rows as plain objects; each one is a _740_098Row because every row is made by
        ''' NewRowFromBuilder.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' DataTable calls this for every new row, including rows created by NewRow, loads and
        ''' merges, which is why casts to _740_098Row succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_098Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_098Row)
        End Function

        ''' <summary>
        ''' Rows.Find matches the values against the primary key in order; for example,
        ''' FindByKey("A1", "B2", "C3", "001") returns the row holding those four values, or Nothing
        ''' when no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_098Row
            Return CType(Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_098Row)
        End Function
    End Class
#End Region

#Region " ROW "
    ''' <summary>
    ''' Typed row whose properties read and write one column each through the base-class field
    ''' helpers.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _740_098Row
        Inherits DataRowBase

        ''' <summary>
        ''' The owning table, cached once at construction so each accessor can reach its column
        ''' reference without casting Table again.
        ''' </summary>
        Private dt740_098 As _740_098DataTable

        ''' <summary>
        ''' The builder attaches the row to its table before this line runs, so Table is already the
        ''' owning _740_098DataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt740_098 = CType(Table, _740_098DataTable)
        End Sub

        ''' <summary>
        ''' Each string property passes the column's current value and the column name to
        ''' GetFieldString for reading and to SetField for writing; the value limits come from the
        ''' column's MaxLength.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Dim col As DataColumn = dt740_098.FLAGColumn
                Return MyBase.GetFieldString(Item(col), col.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_098.FLAGColumn
                MyBase.SetField(Item(col), Value, col.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Dim col As DataColumn = dt740_098.DatVarColumn
                Return MyBase.GetFieldString(Item(col), col.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_098.DatVarColumn
                MyBase.SetField(Item(col), Value, col.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Dim col As DataColumn = dt740_098.OraVarColumn
                Return MyBase.GetFieldString(Item(col), col.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_098.OraVarColumn
                MyBase.SetField(Item(col), Value, col.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Dim col As DataColumn = dt740_098.FlagEditColumn
                Return MyBase.GetFieldString(Item(col), col.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_098.FlagEditColumn
                MyBase.SetField(Item(col), Value, col.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChiavePadre is part of the primary key, so a change that duplicates another row's
        ''' four-part key is rejected by the unique constraint.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Dim col As DataColumn = dt740_098.ChiavePadreColumn
                Return MyBase.GetFieldString(Item(col), col.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_098.ChiavePadreColumn
                MyBase.SetField(Item(col), Value, col.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Dim col As DataColumn = dt740_098.ChiaveCustomColumn
                Return MyBase.GetFieldString(Item(col), col.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_098.ChiaveCustomColumn
                MyBase.SetField(Item(col), Value, col.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Dim col As DataColumn = dt740_098.ChiaveMovColumn
                Return MyBase.GetFieldString(Item(col), col.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_098.ChiaveMovColumn
                MyBase.SetField(Item(col), Value, col.ColumnName)
            End Set
        End Property

        Public Property TitoloQuadro() As String
            Get
                Dim col As DataColumn = dt740_098.TitoloQuadroColumn
                Return MyBase.GetFieldString(Item(col), col.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_098.TitoloQuadroColumn
                MyBase.SetField(Item(col), Value, col.ColumnName)
            End Set
        End Property

        Public Property MsgCod() As String
            Get
                Dim col As DataColumn = dt740_098.MsgCodColumn
                Return MyBase.GetFieldString(Item(col), col.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_098.MsgCodColumn
                MyBase.SetField(Item(col), Value, col.ColumnName)
            End Set
        End Property

        Public Property MsgQuadro() As String
            Get
                Dim col As DataColumn = dt740_098.MsgQuadroColumn
                Return MyBase.GetFieldString(Item(col), col.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_098.MsgQuadroColumn
                MyBase.SetField(Item(col), Value, col.ColumnName)
            End Set
        End Property

        Public Property MsgTesto() As String
            Get
                Dim col As DataColumn = dt740_098.MsgTestoColumn
                Return MyBase.GetFieldString(Item(col), col.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_098.MsgTestoColumn
                MyBase.SetField(Item(col), Value, col.ColumnName)
            End Set
        End Property

        Public Property RecIdx() As String
            Get
                Dim col As DataColumn = dt740_098.RecIdxColumn
                Return MyBase.GetFieldString(Item(col), col.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_098.RecIdxColumn
                MyBase.SetField(Item(col), Value, col.ColumnName)
            End Set
        End Property

        Public Property FormPadre() As String
            Get
                Dim col As DataColumn = dt740_098.FormPadreColumn
                Return MyBase.GetFieldString(Item(col), col.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_098.FormPadreColumn
                MyBase.SetField(Item(col), Value, col.ColumnName)
            End Set
        End Property

        Public Property TipoErrore() As String
            Get
                Dim col As DataColumn = dt740_098.TipoErroreColumn
                Return MyBase.GetFieldString(Item(col), col.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_098.TipoErroreColumn
                MyBase.SetField(Item(col), Value, col.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumArc is the fourth key column, so it must be set before FindByKey can locate the
        ''' row.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Dim col As DataColumn = dt740_098.Sys_NumArcColumn
                Return MyBase.GetFieldString(Item(col), col.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_098.Sys_NumArcColumn
                MyBase.SetField(Item(col), Value, col.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Integer columns read through GetFieldInt instead of GetFieldString; normally the
        ''' auto-increment assigns this value.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Dim col As DataColumn = dt740_098.Sys_IdentityColumn
                Return MyBase.GetFieldInt(Item(col), col.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Dim col As DataColumn = dt740_098.Sys_IdentityColumn
                MyBase.SetField(Item(col), Value, col.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Must hold a value before the row is added, because the column allows no nulls and has no
        ''' default.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Dim col As DataColumn = dt740_098.Sys_NumDicColumn
                Return MyBase.GetFieldInt(Item(col), col.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Dim col As DataColumn = dt740_098.Sys_NumDicColumn
                MyBase.SetField(Item(col), Value, col.ColumnName)
            End Set
        End Property

    End Class
#End Region

End Class
