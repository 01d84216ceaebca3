' Defines a typed ADO.NET DataSet holding one table named "740_230", together with its typed table
' and typed row, built on the base classes DataSetBase, DataTableBase and DataRowBase. The dataset
' gets its table in one of two ways. InitClass builds it from code, while deserialization builds
' it from an embedded XML schema merged into an empty typed table. In both cases the table is
' cached in a field that InitVars must refresh whenever the table objects change, as after Clone.
' The table creates 37 columns, makes ChiavePadre the primary key through a unique constraint, and
' produces _740_230Row instances through NewRowFromBuilder. Each row property reaches its column
' through the owning table's cached column fields, so those fields must be bound before any row
' property is used.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Serializable plus the deserialization constructor below let the dataset be serialized and
''' rebuilt. DebuggerStepThrough makes the debugger step over this class's members rather than into
''' them.
''' </summary>
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> Public Class ds740_230
    Inherits DataSetBase ' DataSet

    ''' <summary>
    ''' Cached reference to the single table, set only by InitClass or InitVars. The _740_230
    ''' property returns it, so it no longer matches the Tables collection if that collection is
    ''' rebuilt without a following call to InitVars.
    ''' </summary>
    Private dt740_230 As _740_230DataTable

    ''' <summary>
    ''' Builds the dataset from code. The base constructor runs first, then InitClass creates and
    ''' registers the table, so the table exists before the new instance is returned.
    ''' </summary>
    Public Sub New()
        MyBase.new()
        InitClass()
    End Sub


    ''' <summary>
    ''' Rebuilds the dataset from serialized data. The stored schema text, when present, decides the
    ''' shape: it is read into a scratch DataSet and only structure is taken from it. Rows arrive
    ''' afterwards through GetSerializationData. Without a schema the dataset is shaped exactly as
    ''' the parameterless constructor shapes it.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String

        ' Fetches the schema text stored under the "XmlSchema" key.
        strSchema = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        ' A missing schema value selects the fallback branch, which builds the default table
        ' instead of reading a schema.
        If Not (strSchema Is Nothing) Then
            Dim ds As New DataSet
            ' The XmlTextReader over a StringReader lets ReadXmlSchema parse the in-memory text.
            ' Only structure is loaded, so the scratch dataset holds no rows.
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table is created with the schema table's name but without columns, because
            ' its table-based constructor skips InitClass; its columns come from the Merge below.
            ' If the schema has no "740_230" table nothing is added, and the cached table field
            ' later stays Nothing.
            If (ds.Tables("740_230") IsNot Nothing) Then Me.Tables.Add(New _740_230DataTable(ds.Tables("740_230")))

            ' Name and constraint enforcement are copied from the schema, so the rebuilt dataset
            ' keeps the serialized settings rather than the InitClass defaults ("ds740_230" and
            ' True).
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merging with MissingSchemaAction.Add copies into the typed table, matched by name,
            ' every column and constraint the schema defines and the table lacks. With
            ' preserveChanges False and no rows in the scratch dataset, only schema moves.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must follow the Merge: only now do the columns exist, so InitVars can bind the
            ' cached table and column fields by name.
            InitVars()
        Else
            InitClass()
        End If
        ' Loads the serialized row data into the tables prepared above. It runs last in both
        ' branches because the data needs the table and its columns to be in place first.
        MyBase.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds cached references after the table collection was built by something other than
    ''' InitClass, such as deserialization or Clone. The table is looked up by name. A missing table
    ''' gives Nothing, and then the table's own InitVars is skipped rather than called on Nothing.
    ''' </summary>
    Friend Sub InitVars()
        ' The cast yields Nothing, not an exception, when no table of that name exists.
        dt740_230 = CType(Tables("740_230"), _740_230DataTable)
        If Not (dt740_230 Is Nothing) Then dt740_230.InitVars()
    End Sub

    ''' <summary>
    ''' Builds the default shape. It names the dataset and turns constraint checking on, so
    ''' ChiavePadre uniqueness is enforced on every add or edit. It then creates the typed table and
    ''' registers it.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds740_230"
        Me.EnforceConstraints = True

        ' The typed table's constructor already creates all its columns and the key constraint, so
        ' registering it is all that remains.
        dt740_230 = New _740_230DataTable
        Me.Tables.Add(dt740_230)
    End Sub

    ''' <summary>
    ''' Returning False keeps designer serialization from persisting the Tables collection. The
    ''' table is recreated instead by InitClass or from the serialized schema.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' No relations are defined, and returning False keeps the Relations collection out of designer
    ''' persistence as well.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Linear scan that returns the first table whose runtime type is exactly objtype. For example,
    ''' GetType(_740_230DataTable) returns the one table, and any other type returns Nothing.
    ''' Shadows hides the base member of this name, so the version that runs depends on the declared
    ''' type of the reference used.
    ''' </summary>
    Public Shadows Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        For Each dt As DataTable In Tables
            ' Object.Equals on two Type objects is true only for the identical type, so a table of
            ' a derived type does not match.
            If (Object.Equals(dt.GetType, objtype)) Then Return dt
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Typed access to the single table through the cached field. It is Nothing when a deserialized
    ''' schema lacked the "740_230" table.
    ''' </summary>
    Public ReadOnly Property _740_230() As _740_230DataTable
        Get
            Return dt740_230
        End Get
    End Property

    ''' <summary>
    ''' Copies structure only, without rows. InitVars then re-reads the table from the clone's own
    ''' Tables by name and binds that table's column fields, so the clone's accessors point at the
    ''' clone's objects and never at this dataset's.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim ds740_230 As ds740_230

        ' The cast holds because the base clone creates an instance of the same runtime type as
        ' Me.
        ds740_230 = CType(MyBase.Clone(), ds740_230)
        ds740_230.InitVars()

        Return ds740_230
    End Function

    ''' <summary>
    ''' Typed table for "740_230". Its 37 columns are created in a fixed order, so ordinals run from
    ''' FLAG at 0 to Sys_Identity at 36, and any code that indexes columns by position depends on
    ''' that order. Implementing IEnumerable lets For Each walk its rows directly.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _740_230DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column objects, one per column. InitClass assigns them when it creates the
        ''' columns, and InitVars assigns them when the columns already exist. The Column properties
        ''' return them, and every row property reads through them.
        ''' </summary>
        Private dcFLAG As Data.DataColumn
        Private dcDatVar As Data.DataColumn
        Private dcOraVar As Data.DataColumn
        Private dcFlagEdit As Data.DataColumn
        Private dcChiavePadre As Data.DataColumn
        ''' <summary>
        ''' R1, R2 and R3 each have Ini, Fin and plain decimal columns in the same order. Only R1
        ''' has the extra Lim and tempoDet columns declared after R3.
        ''' </summary>
        Private dcR1_DetraIni As Data.DataColumn
        Private dcR1_DetraFin As Data.DataColumn
        Private dcR1_Detra As Data.DataColumn
        Private dcR2_DetraIni As Data.DataColumn
        Private dcR2_DetraFin As Data.DataColumn
        Private dcR2_Detra As Data.DataColumn
        Private dcR3_DetraIni As Data.DataColumn
        Private dcR3_DetraFin As Data.DataColumn
        Private dcR3_Detra As Data.DataColumn
        Private dcR1_DetraLim As Data.DataColumn
        Private dcR1_DetratempoDet As Data.DataColumn
        ''' <summary>
        ''' Ten decimal columns, Filler01 to Filler10, handled like every other decimal column.
        ''' </summary>
        Private dcFiller01 As Data.DataColumn
        Private dcFiller02 As Data.DataColumn
        Private dcFiller03 As Data.DataColumn
        Private dcFiller04 As Data.DataColumn
        Private dcFiller05 As Data.DataColumn
        Private dcFiller06 As Data.DataColumn
        Private dcFiller07 As Data.DataColumn
        Private dcFiller08 As Data.DataColumn
        Private dcFiller09 As Data.DataColumn
        Private dcFiller10 As Data.DataColumn
        ''' <summary>
        ''' A second set with the suffix Infe mirrors the R1 to R3 columns and R1_DetraLim.
        ''' R1_DetratempoDet has no Infe counterpart.
        ''' </summary>
        Private dcR1_DetraIniInfe As Data.DataColumn
        Private dcR1_DetraFinInfe As Data.DataColumn
        Private dcR1_DetraInfe As Data.DataColumn
        Private dcR2_DetraIniInfe As Data.DataColumn
        Private dcR2_DetraFinInfe As Data.DataColumn
        Private dcR2_DetraInfe As Data.DataColumn
        Private dcR3_DetraIniInfe As Data.DataColumn
        Private dcR3_DetraFinInfe As Data.DataColumn
        Private dcR3_DetraInfe As Data.DataColumn
        Private dcR1_DetraLimInfe As Data.DataColumn
        ''' <summary>
        ''' Integer auto-increment column, the only one created with AllowDBNull False.
        ''' </summary>
        Private dcSys_Identity As Data.DataColumn

        ''' <summary>
        ''' Normal construction. The base receives the table name "740_230", InitClass creates the
        ''' columns, and then the five base properties are set. The same five assignments appear in
        ''' the other constructor, so a change to one must be repeated in the other.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_230")
            InitClass()

            ' Values passed straight to DataTableBase properties, identical in both constructors.
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub
        ''' <summary>
        ''' Takes only the name of an existing table and creates no columns. The caller must add
        ''' columns afterwards, as the dataset's deserialization constructor does through Merge. It
        ''' must then call InitVars before any column field or row property is used.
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
        ''' Binds each cached column field by name. The DataColumnCollection string indexer returns
        ''' Nothing for an unknown name, so a column absent from the table leaves its field Nothing.
        ''' The matching Column and row properties would then fail with a null reference.
        ''' </summary>
        Friend Sub InitVars()
            ' The names here must match those given in InitClass, or the binding silently yields
            ' Nothing.
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadre = MyBase.Columns("ChiavePadre")
            dcR1_DetraIni = MyBase.Columns("R1_DetraIni")
            dcR1_DetraFin = MyBase.Columns("R1_DetraFin")
            dcR1_Detra = MyBase.Columns("R1_Detra")
            dcR2_DetraIni = MyBase.Columns("R2_DetraIni")
            dcR2_DetraFin = MyBase.Columns("R2_DetraFin")
            dcR2_Detra = MyBase.Columns("R2_Detra")
            dcR3_DetraIni = MyBase.Columns("R3_DetraIni")
            dcR3_DetraFin = MyBase.Columns("R3_DetraFin")
            dcR3_Detra = MyBase.Columns("R3_Detra")
            dcR1_DetraLim = MyBase.Columns("R1_DetraLim")
            dcR1_DetratempoDet = MyBase.Columns("R1_DetratempoDet")
            dcFiller01 = MyBase.Columns("Filler01")
            dcFiller02 = MyBase.Columns("Filler02")
            dcFiller03 = MyBase.Columns("Filler03")
            dcFiller04 = MyBase.Columns("Filler04")
            dcFiller05 = MyBase.Columns("Filler05")
            dcFiller06 = MyBase.Columns("Filler06")
            dcFiller07 = MyBase.Columns("Filler07")
            dcFiller08 = MyBase.Columns("Filler08")
            dcFiller09 = MyBase.Columns("Filler09")
            dcFiller10 = MyBase.Columns("Filler10")
            dcR1_DetraIniInfe = MyBase.Columns("R1_DetraIniInfe")
            dcR1_DetraFinInfe = MyBase.Columns("R1_DetraFinInfe")
            dcR1_DetraInfe = MyBase.Columns("R1_DetraInfe")
            dcR2_DetraIniInfe = MyBase.Columns("R2_DetraIniInfe")
            dcR2_DetraFinInfe = MyBase.Columns("R2_DetraFinInfe")
            dcR2_DetraInfe = MyBase.Columns("R2_DetraInfe")
            dcR3_DetraIniInfe = MyBase.Columns("R3_DetraIniInfe")
            dcR3_DetraFinInfe = MyBase.Columns("R3_DetraFinInfe")
            dcR3_DetraInfe = MyBase.Columns("R3_DetraInfe")
            dcR1_DetraLimInfe = MyBase.Columns("R1_DetraLimInfe")
            ' Sys_Identity binds last, matching its position as the final column.
            dcSys_Identity = MyBase.Columns("Sys_Identity")
        End Sub

        ''' <summary>
        ''' Creates and adds the columns in ordinal order, and only then adds the key constraint.
        ''' The constraint must come last because it refers to dcChiavePadre, which has to be in
        ''' this table's Columns when the constraint is added.
        ''' </summary>
        Private Sub InitClass()
            ' String columns get a MaxLength, and assigning a longer string throws
            ' ArgumentException. For example, "AB" cannot be stored in FLAG, whose limit is 1.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            ' DatVar accepts at most 6 characters and OraVar at most 4. Longer values are rejected
            ' on assignment, not padded or truncated.
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 3
            ' The "PK" extended property is only a marker kept with the column and enforces
            ' nothing by itself. Uniqueness and non-null come from the UniqueConstraint added at
            ' the end of this method. ChiavePadre holds at most 3 characters.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadre)
            ' Decimal columns have no length limit, allow DBNull and default to DBNull. A freshly
            ' created row therefore holds DBNull in each of them until a value is set.
            dcR1_DetraIni = New DataColumn("R1_DetraIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR1_DetraIni)
            dcR1_DetraFin = New DataColumn("R1_DetraFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR1_DetraFin)
            dcR1_Detra = New DataColumn("R1_Detra", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR1_Detra)
            dcR2_DetraIni = New DataColumn("R2_DetraIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR2_DetraIni)
            dcR2_DetraFin = New DataColumn("R2_DetraFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR2_DetraFin)
            dcR2_Detra = New DataColumn("R2_Detra", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR2_Detra)
            dcR3_DetraIni = New DataColumn("R3_DetraIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR3_DetraIni)
            dcR3_DetraFin = New DataColumn("R3_DetraFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR3_DetraFin)
            dcR3_Detra = New DataColumn("R3_Detra", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR3_Detra)
            ' R1_DetraLim and R1_DetratempoDet follow the R3 group, at ordinals 14 and 15, and the
            ' fillers then occupy 16 to 25.
            dcR1_DetraLim = New DataColumn("R1_DetraLim", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR1_DetraLim)
            dcR1_DetratempoDet = New DataColumn("R1_DetratempoDet", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR1_DetratempoDet)
            dcFiller01 = New DataColumn("Filler01", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller01)
            dcFiller02 = New DataColumn("Filler02", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller02)
            dcFiller03 = New DataColumn("Filler03", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller03)
            dcFiller04 = New DataColumn("Filler04", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller04)
            dcFiller05 = New DataColumn("Filler05", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller05)
            dcFiller06 = New DataColumn("Filler06", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller06)
            dcFiller07 = New DataColumn("Filler07", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller07)
            dcFiller08 = New DataColumn("Filler08", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller08)
            dcFiller09 = New DataColumn("Filler09", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller09)
            dcFiller10 = New DataColumn("Filler10", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller10)
            ' The Infe columns start at ordinal 26 and end with R1_DetraLimInfe at 35.
            dcR1_DetraIniInfe = New DataColumn("R1_DetraIniInfe", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR1_DetraIniInfe)
            dcR1_DetraFinInfe = New DataColumn("R1_DetraFinInfe", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR1_DetraFinInfe)
            dcR1_DetraInfe = New DataColumn("R1_DetraInfe", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR1_DetraInfe)
            dcR2_DetraIniInfe = New DataColumn("R2_DetraIniInfe", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR2_DetraIniInfe)
            dcR2_DetraFinInfe = New DataColumn("R2_DetraFinInfe", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR2_DetraFinInfe)
            dcR2_DetraInfe = New DataColumn("R2_DetraInfe", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR2_DetraInfe)
            dcR3_DetraIniInfe = New DataColumn("R3_DetraIniInfe", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR3_DetraIniInfe)
            dcR3_DetraFinInfe = New DataColumn("R3_DetraFinInfe", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR3_DetraFinInfe)
            dcR3_DetraInfe = New DataColumn("R3_DetraInfe", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR3_DetraInfe)
            dcR1_DetraLimInfe = New DataColumn("R1_DetraLimInfe", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR1_DetraLimInfe)
            ' Sys_Identity rejects DBNull and fills itself. With seed 1 and step 1 the generated
            ' values are 1, 2, 3 and so on, so callers never need to set it.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)

            ' Passing True as isPrimaryKey makes ChiavePadre the table's primary key, which also
            ' makes the column non-null and unique; FindByKey depends on this. With
            ' EnforceConstraints on, adding a second row with ChiavePadre "A01" when one exists
            ' throws ConstraintException. Adding a row whose ChiavePadre was never set throws
            ' NoNullAllowedException.
            MyBase.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_230", New DataColumn() {dcChiavePadre}, True))
        End Sub

        ''' <summary>
        ''' Each Column property returns its cached field as bound by InitClass or InitVars. The row
        ''' class goes through these on every get and set.
        ''' </summary>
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
        ''' <summary>
        ''' The primary key column, the one Rows.Find searches in FindByKey.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property
        ''' <summary>
        ''' Accessors from here through R1_DetraLimInfeColumn expose decimal columns with no length
        ''' limit.
        ''' </summary>
        Public ReadOnly Property R1_DetraIniColumn() As DataColumn
            Get
                Return dcR1_DetraIni
            End Get
        End Property
        Public ReadOnly Property R1_DetraFinColumn() As DataColumn
            Get
                Return dcR1_DetraFin
            End Get
        End Property
        Public ReadOnly Property R1_DetraColumn() As DataColumn
            Get
                Return dcR1_Detra
            End Get
        End Property
        Public ReadOnly Property R2_DetraIniColumn() As DataColumn
            Get
                Return dcR2_DetraIni
            End Get
        End Property
        Public ReadOnly Property R2_DetraFinColumn() As DataColumn
            Get
                Return dcR2_DetraFin
            End Get
        End Property
        Public ReadOnly Property R2_DetraColumn() As DataColumn
            Get
                Return dcR2_Detra
            End Get
        End Property
        Public ReadOnly Property R3_DetraIniColumn() As DataColumn
            Get
                Return dcR3_DetraIni
            End Get
        End Property
        Public ReadOnly Property R3_DetraFinColumn() As DataColumn
            Get
                Return dcR3_DetraFin
            End Get
        End Property
        Public ReadOnly Property R3_DetraColumn() As DataColumn
            Get
                Return dcR3_Detra
            End Get
        End Property
        Public ReadOnly Property R1_DetraLimColumn() As DataColumn
            Get
                Return dcR1_DetraLim
            End Get
        End Property
        Public ReadOnly Property R1_DetratempoDetColumn() As DataColumn
            Get
                Return dcR1_DetratempoDet
            End Get
        End Property
        Public ReadOnly Property Filler01Column() As DataColumn
            Get
                Return dcFiller01
            End Get
        End Property
        Public ReadOnly Property Filler02Column() As DataColumn
            Get
                Return dcFiller02
            End Get
        End Property
        Public ReadOnly Property Filler03Column() As DataColumn
            Get
                Return dcFiller03
            End Get
        End Property
        Public ReadOnly Property Filler04Column() As DataColumn
            Get
                Return dcFiller04
            End Get
        End Property
        Public ReadOnly Property Filler05Column() As DataColumn
            Get
                Return dcFiller05
            End Get
        End Property
        Public ReadOnly Property Filler06Column() As DataColumn
            Get
                Return dcFiller06
            End Get
        End Property
        Public ReadOnly Property Filler07Column() As DataColumn
            Get
                Return dcFiller07
            End Get
        End Property
        Public ReadOnly Property Filler08Column() As DataColumn
            Get
                Return dcFiller08
            End Get
        End Property
        Public ReadOnly Property Filler09Column() As DataColumn
            Get
                Return dcFiller09
            End Get
        End Property
        Public ReadOnly Property Filler10Column() As DataColumn
            Get
                Return dcFiller10
            End Get
        End Property
        Public ReadOnly Property R1_DetraIniInfeColumn() As DataColumn
            Get
                Return dcR1_DetraIniInfe
            End Get
        End Property
        Public ReadOnly Property R1_DetraFinInfeColumn() As DataColumn
            Get
                Return dcR1_DetraFinInfe
            End Get
        End Property
        Public ReadOnly Property R1_DetraInfeColumn() As DataColumn
            Get
                Return dcR1_DetraInfe
            End Get
        End Property
        Public ReadOnly Property R2_DetraIniInfeColumn() As DataColumn
            Get
                Return dcR2_DetraIniInfe
            End Get
        End Property
        Public ReadOnly Property R2_DetraFinInfeColumn() As DataColumn
            Get
                Return dcR2_DetraFinInfe
            End Get
        End Property
        Public ReadOnly Property R2_DetraInfeColumn() As DataColumn
            Get
                Return dcR2_DetraInfe
            End Get
        End Property
        Public ReadOnly Property R3_DetraIniInfeColumn() As DataColumn
            Get
                Return dcR3_DetraIniInfe
            End Get
        End Property
        Public ReadOnly Property R3_DetraFinInfeColumn() As DataColumn
            Get
                Return dcR3_DetraFinInfe
            End Get
        End Property
        Public ReadOnly Property R3_DetraInfeColumn() As DataColumn
            Get
                Return dcR3_DetraInfe
            End Get
        End Property
        Public ReadOnly Property R1_DetraLimInfeColumn() As DataColumn
            Get
                Return dcR1_DetraLimInfe
            End Get
        End Property
        ''' <summary>
        ''' The auto-increment column, whose values the table assigns as rows are created.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property
        ''' <summary>
        ''' Counts every entry in Rows. That includes rows marked Deleted but not yet accepted,
        ''' because those stay in the collection until AcceptChanges.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Typed access by position. The cast succeeds for every row because NewRowFromBuilder
        ''' creates only _740_230Row instances. An index outside 0 to Count - 1 throws
        ''' IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_230Row
            Get
                Return CType(MyBase.Rows(index), _740_230Row)
            End Get
        End Property

        ''' <summary>
        ''' Copies structure without rows. The base clone returns a table of this runtime type whose
        ''' columns are distinct objects, so InitVars must rebind the column fields by name to the
        ''' clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim _740_230DataTable As _740_230DataTable

            _740_230DataTable = CType(MyBase.Clone(), _740_230DataTable)
            _740_230DataTable.InitVars()

            Return _740_230DataTable
        End Function

        ''' <summary>
        ''' Creates a detached row with this table's schema, with Sys_Identity generated and
        ''' decimals at DBNull. The row is not in Rows until passed to Add_740_230Row. Returning the
        ''' DataRow as _740_230Row relies on Option Strict Off for the implicit narrowing, and holds
        ''' because NewRowFromBuilder builds every row as that type.
        ''' </summary>
        Public Function New_740_230Row() As _740_230Row
            Return Me.NewRow
        End Function

        ''' <summary>
        ''' Takes the row out of the collection outright instead of marking it Deleted. No pending
        ''' deletion is left behind for a later update of changes to see.
        ''' </summary>
        Public Sub Remove_740_230Row(ByVal row As _740_230Row)
            MyBase.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding runs the constraints, so a duplicate or missing ChiavePadre makes the add throw
        ''' and leaves the row detached. A row that already belongs to a table cannot be added
        ''' again.
        ''' </summary>
        Public Sub Add_740_230Row(ByVal row As _740_230Row)
            MyBase.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Walks Rows, so For Each over the table yields DataRow items that cast to _740_230Row.
        ''' Adding or removing rows during the loop invalidates the enumerator.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' DataTable calls this factory for every row it creates, whether through NewRow, loading
        ''' or merging. This is why every row can be cast to _740_230Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_230Row(builder)
        End Function

        ''' <summary>
        ''' Reports the row type to the base table, so the row arrays it creates are typed as
        ''' _740_230Row.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_230Row)
        End Function

        ''' <summary>
        ''' Looks a row up by its primary key value and returns Nothing when no row has that
        ''' ChiavePadre. Rows.Find throws MissingPrimaryKeyException if the table has no primary
        ''' key.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String) As _740_230Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadre}), _740_230Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row in which each column becomes a property. Reads go through GetFieldString,
    ''' GetFieldDec or GetFieldInt, and writes go through SetField, each receiving the current cell
    ''' value and the column name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _740_230Row
        Inherits DataRowBase

        ''' <summary>
        ''' Owning table, captured once at construction so every property reaches the typed column
        ''' fields without casting Table each time.
        ''' </summary>
        Private dt740_230 As _740_230DataTable

        ''' <summary>
        ''' Rows are built only by the table's NewRowFromBuilder, so Me.Table is always a
        ''' _740_230DataTable here and the cast succeeds.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.new(rb)
            dt740_230 = CType(Me.Table, _740_230DataTable)
        End Sub

        ''' <summary>
        ''' The getter reads the cell through the DataRow indexer before the helper runs. Reading a
        ''' row in the Deleted state therefore throws DeletedRowInaccessibleException before
        ''' GetFieldString is reached.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt740_230.FLAGColumn), dt740_230.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' SetField receives the current cell value, the new value and the column name, and
                ' what reaches the cell is decided by that helper. The column's MaxLength of 1
                ' still applies to any string stored.
                SetField(Of String)(Me(dt740_230.FLAGColumn), Value, dt740_230.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt740_230.DatVarColumn), dt740_230.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dt740_230.DatVarColumn), Value, dt740_230.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt740_230.OraVarColumn), dt740_230.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dt740_230.OraVarColumn), Value, dt740_230.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt740_230.FlagEditColumn), dt740_230.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dt740_230.FlagEditColumn), Value, dt740_230.FlagEditColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The primary key value. Changing it on a row already in the table is checked against the
        ''' unique constraint, so setting another row's key throws ConstraintException.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me(dt740_230.ChiavePadreColumn), dt740_230.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dt740_230.ChiavePadreColumn), Value, dt740_230.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Decimal properties come in pairs, and the parameterless getter equals the overload
        ''' called with False. For example, row.R1_DetraIni returns the same as
        ''' row.R1_DetraIni(False).
        ''' </summary>
        Public Property R1_DetraIni() As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.R1_DetraIniColumn), dt740_230.R1_DetraIniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The setter takes only a Decimal, and Nothing converts to 0D before the call, so
                ' this property never passes DBNull to SetField.
                SetField(Of Decimal)(Me(dt740_230.R1_DetraIniColumn), Value, dt740_230.R1_DetraIniColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload distinguished by its parameter list. It forwards bolNegative unchanged to
        ''' GetFieldDec, so its effect is defined entirely by that helper.
        ''' </summary>
        Public ReadOnly Property [R1_DetraIni](ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.R1_DetraIniColumn), dt740_230.R1_DetraIniColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R1_DetraFin() As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.R1_DetraFinColumn), dt740_230.R1_DetraFinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Of Decimal)(Me(dt740_230.R1_DetraFinColumn), Value, dt740_230.R1_DetraFinColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same pairing as above: read-only, with bolNegative passed through and no setter of its
        ''' own.
        ''' </summary>
        Public ReadOnly Property [R1_DetraFin](ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.R1_DetraFinColumn), dt740_230.R1_DetraFinColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R1_Detra() As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.R1_DetraColumn), dt740_230.R1_DetraColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Of Decimal)(Me(dt740_230.R1_DetraColumn), Value, dt740_230.R1_DetraColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [R1_Detra](ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.R1_DetraColumn), dt740_230.R1_DetraColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R2_DetraIni() As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.R2_DetraIniColumn), dt740_230.R2_DetraIniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Of Decimal)(Me(dt740_230.R2_DetraIniColumn), Value, dt740_230.R2_DetraIniColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [R2_DetraIni](ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.R2_DetraIniColumn), dt740_230.R2_DetraIniColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R2_DetraFin() As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.R2_DetraFinColumn), dt740_230.R2_DetraFinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Of Decimal)(Me(dt740_230.R2_DetraFinColumn), Value, dt740_230.R2_DetraFinColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [R2_DetraFin](ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.R2_DetraFinColumn), dt740_230.R2_DetraFinColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R2_Detra() As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.R2_DetraColumn), dt740_230.R2_DetraColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Of Decimal)(Me(dt740_230.R2_DetraColumn), Value, dt740_230.R2_DetraColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [R2_Detra](ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.R2_DetraColumn), dt740_230.R2_DetraColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R3_DetraIni() As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.R3_DetraIniColumn), dt740_230.R3_DetraIniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Of Decimal)(Me(dt740_230.R3_DetraIniColumn), Value, dt740_230.R3_DetraIniColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [R3_DetraIni](ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.R3_DetraIniColumn), dt740_230.R3_DetraIniColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R3_DetraFin() As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.R3_DetraFinColumn), dt740_230.R3_DetraFinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Of Decimal)(Me(dt740_230.R3_DetraFinColumn), Value, dt740_230.R3_DetraFinColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [R3_DetraFin](ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.R3_DetraFinColumn), dt740_230.R3_DetraFinColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R3_Detra() As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.R3_DetraColumn), dt740_230.R3_DetraColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Of Decimal)(Me(dt740_230.R3_DetraColumn), Value, dt740_230.R3_DetraColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [R3_Detra](ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.R3_DetraColumn), dt740_230.R3_DetraColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R1_DetraLim() As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.R1_DetraLimColumn), dt740_230.R1_DetraLimColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Of Decimal)(Me(dt740_230.R1_DetraLimColumn), Value, dt740_230.R1_DetraLimColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [R1_DetraLim](ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.R1_DetraLimColumn), dt740_230.R1_DetraLimColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' R1_DetratempoDet has no Infe counterpart among the properties below, matching the
        ''' columns.
        ''' </summary>
        Public Property R1_DetratempoDet() As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.R1_DetratempoDetColumn), dt740_230.R1_DetratempoDetColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Of Decimal)(Me(dt740_230.R1_DetratempoDetColumn), Value, dt740_230.R1_DetratempoDetColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [R1_DetratempoDet](ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.R1_DetratempoDetColumn), dt740_230.R1_DetratempoDetColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Filler properties repeat the get/set pair and False-default overload of the other
        ''' decimal properties, each bound to its own column.
        ''' </summary>
        Public Property Filler01() As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.Filler01Column), dt740_230.Filler01Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Of Decimal)(Me(dt740_230.Filler01Column), Value, dt740_230.Filler01Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [Filler01](ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.Filler01Column), dt740_230.Filler01Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Filler02() As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.Filler02Column), dt740_230.Filler02Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Of Decimal)(Me(dt740_230.Filler02Column), Value, dt740_230.Filler02Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [Filler02](ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.Filler02Column), dt740_230.Filler02Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Filler03() As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.Filler03Column), dt740_230.Filler03Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Of Decimal)(Me(dt740_230.Filler03Column), Value, dt740_230.Filler03Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [Filler03](ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.Filler03Column), dt740_230.Filler03Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Filler04() As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.Filler04Column), dt740_230.Filler04Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Of Decimal)(Me(dt740_230.Filler04Column), Value, dt740_230.Filler04Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [Filler04](ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.Filler04Column), dt740_230.Filler04Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Filler05() As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.Filler05Column), dt740_230.Filler05Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Of Decimal)(Me(dt740_230.Filler05Column), Value, dt740_230.Filler05Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [Filler05](ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.Filler05Column), dt740_230.Filler05Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Filler06() As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.Filler06Column), dt740_230.Filler06Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Of Decimal)(Me(dt740_230.Filler06Column), Value, dt740_230.Filler06Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [Filler06](ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.Filler06Column), dt740_230.Filler06Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Filler07() As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.Filler07Column), dt740_230.Filler07Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Of Decimal)(Me(dt740_230.Filler07Column), Value, dt740_230.Filler07Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [Filler07](ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.Filler07Column), dt740_230.Filler07Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Filler08() As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.Filler08Column), dt740_230.Filler08Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Of Decimal)(Me(dt740_230.Filler08Column), Value, dt740_230.Filler08Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [Filler08](ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.Filler08Column), dt740_230.Filler08Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Filler09() As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.Filler09Column), dt740_230.Filler09Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Of Decimal)(Me(dt740_230.Filler09Column), Value, dt740_230.Filler09Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [Filler09](ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.Filler09Column), dt740_230.Filler09Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Filler10() As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.Filler10Column), dt740_230.Filler10Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Of Decimal)(Me(dt740_230.Filler10Column), Value, dt740_230.Filler10Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [Filler10](ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.Filler10Column), dt740_230.Filler10Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The Infe properties mirror the R properties one for one, each reading and writing its
        ''' own Infe column.
        ''' </summary>
        Public Property R1_DetraIniInfe() As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.R1_DetraIniInfeColumn), dt740_230.R1_DetraIniInfeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Of Decimal)(Me(dt740_230.R1_DetraIniInfeColumn), Value, dt740_230.R1_DetraIniInfeColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [R1_DetraIniInfe](ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.R1_DetraIniInfeColumn), dt740_230.R1_DetraIniInfeColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R1_DetraFinInfe() As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.R1_DetraFinInfeColumn), dt740_230.R1_DetraFinInfeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Of Decimal)(Me(dt740_230.R1_DetraFinInfeColumn), Value, dt740_230.R1_DetraFinInfeColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [R1_DetraFinInfe](ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.R1_DetraFinInfeColumn), dt740_230.R1_DetraFinInfeColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R1_DetraInfe() As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.R1_DetraInfeColumn), dt740_230.R1_DetraInfeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Of Decimal)(Me(dt740_230.R1_DetraInfeColumn), Value, dt740_230.R1_DetraInfeColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [R1_DetraInfe](ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.R1_DetraInfeColumn), dt740_230.R1_DetraInfeColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R2_DetraIniInfe() As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.R2_DetraIniInfeColumn), dt740_230.R2_DetraIniInfeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Of Decimal)(Me(dt740_230.R2_DetraIniInfeColumn), Value, dt740_230.R2_DetraIniInfeColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [R2_DetraIniInfe](ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.R2_DetraIniInfeColumn), dt740_230.R2_DetraIniInfeColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R2_DetraFinInfe() As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.R2_DetraFinInfeColumn), dt740_230.R2_DetraFinInfeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Of Decimal)(Me(dt740_230.R2_DetraFinInfeColumn), Value, dt740_230.R2_DetraFinInfeColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [R2_DetraFinInfe](ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.R2_DetraFinInfeColumn), dt740_230.R2_DetraFinInfeColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R2_DetraInfe() As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.R2_DetraInfeColumn), dt740_230.R2_DetraInfeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Of Decimal)(Me(dt740_230.R2_DetraInfeColumn), Value, dt740_230.R2_DetraInfeColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [R2_DetraInfe](ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.R2_DetraInfeColumn), dt740_230.R2_DetraInfeColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R3_DetraIniInfe() As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.R3_DetraIniInfeColumn), dt740_230.R3_DetraIniInfeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Of Decimal)(Me(dt740_230.R3_DetraIniInfeColumn), Value, dt740_230.R3_DetraIniInfeColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [R3_DetraIniInfe](ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.R3_DetraIniInfeColumn), dt740_230.R3_DetraIniInfeColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R3_DetraFinInfe() As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.R3_DetraFinInfeColumn), dt740_230.R3_DetraFinInfeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Of Decimal)(Me(dt740_230.R3_DetraFinInfeColumn), Value, dt740_230.R3_DetraFinInfeColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [R3_DetraFinInfe](ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.R3_DetraFinInfeColumn), dt740_230.R3_DetraFinInfeColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R3_DetraInfe() As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.R3_DetraInfeColumn), dt740_230.R3_DetraInfeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Of Decimal)(Me(dt740_230.R3_DetraInfeColumn), Value, dt740_230.R3_DetraInfeColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [R3_DetraInfe](ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.R3_DetraInfeColumn), dt740_230.R3_DetraInfeColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R1_DetraLimInfe() As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.R1_DetraLimInfeColumn), dt740_230.R1_DetraLimInfeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Of Decimal)(Me(dt740_230.R1_DetraLimInfeColumn), Value, dt740_230.R1_DetraLimInfeColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Last decimal overload; like the others, it differs from the plain getter only in the
        ''' bolNegative value it forwards.
        ''' </summary>
        Public ReadOnly Property [R1_DetraLimInfe](ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_230.R1_DetraLimInfeColumn), dt740_230.R1_DetraLimInfeColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Integer property over the auto-increment column. GetFieldInt receives the raw cell,
        ''' which a new row already holds because the column fills itself.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt740_230.Sys_IdentityColumn), dt740_230.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' Setting a value replaces the generated number for this row. The primary key is
                ' ChiavePadre, so no constraint defined here rejects duplicate Sys_Identity
                ' values.
                SetField(Of Integer)(Me(dt740_230.Sys_IdentityColumn), Value, dt740_230.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
