Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Typed dataset holding the single table 740_180. The Serializable attribute and the protected
''' constructor below let it cross runtime serialization. DebuggerStepThrough makes Step Into
''' skip its members.
''' </summary>
<Serializable(),
 System.Diagnostics.DebuggerStepThrough()>
Public Class ds740_180
    Inherits DataSetBase

    'Rigenerare il codice se viene fatta una modifica allo schema!!!!!!
    Dim dt740_180 As _740_180DataTable


    ''' <summary>
    ''' Builds the dataset with its fixed layout when it is created in code.
    ''' </summary>
    Sub New()
        ' InitClass names the dataset and creates the one typed table with all its columns and its
        ' unique key. A dataset built this way can take rows as soon as New returns, and its
        ' _740_180 property never returns Nothing.
        InitClass()
    End Sub

    ''' <summary>
    ''' Restores the dataset from the runtime serialization payload. The schema is rebuilt
    ''' before any data is read, because the payload's rows can only be loaded into a table
    ''' whose columns already exist.
    ''' </summary>
    Protected Sub New(info As Runtime.Serialization.SerializationInfo, context As Runtime.Serialization.StreamingContext)

        ' SerializationInfo.GetValue throws a SerializationException when the payload has no entry
        ' named XmlSchema. The Nothing test below therefore only separates an entry stored as
        ' Nothing from one that holds schema text.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If strSchema IsNot Nothing Then
            ' The schema is read into a scratch dataset, which carries structure only and no
            ' rows.
            Dim dtstemp As New DataSet()
            ' ReadXmlSchema builds tables, columns and constraints from the XSD text, read from
            ' memory through a StringReader. Malformed schema text makes it throw, and
            ' construction then fails before any table is added to this dataset.
            dtstemp.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' If the schema has no table named 740_180, no typed table is added and the
            ' _740_180 property later returns Nothing.
            If dtstemp.Tables("740_180") IsNot Nothing Then
                ' The typed table is created empty, under the schema table's name only. Its
                ' columns come from the Merge below, not from this constructor.
                Me.Tables.Add(New _740_180DataTable(dtstemp.Tables("740_180")))
            End If
            ' This replaces the name that InitClass would have given, so a deserialized dataset
            ' carries whatever name its schema stored.
            Me.DataSetName = dtstemp.DataSetName
            ' A deserialized dataset keeps the EnforceConstraints value stored in the schema,
            ' not the True that InitClass sets.
            Me.EnforceConstraints = dtstemp.EnforceConstraints
            ' With MissingSchemaAction.Add, Merge copies the scratch table's columns into the
            ' empty typed table of the same name. Any other table in the schema is added as a
            ' plain DataTable.
            Me.Merge(dtstemp, False, Data.MissingSchemaAction.Add)
            ' Column fields can only be bound once Merge has created the columns. Called
            ' earlier, every field would stay Nothing.
            InitVars()
        Else
            ' Without a schema entry, the dataset falls back to the fixed layout built in
            ' code.
            InitClass()
        End If
        ' Loads the serialized content into the tables built above, so it has to stay after
        ' them.
        Me.GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Rebinds the table field after the tables have been built elsewhere, by deserialization
    ''' or by Clone.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Friend Sub InitVars()
        ' CType throws InvalidCastException if a table named 740_180 exists but is not a
        ' _740_180DataTable. On the deserialization path the typed table is added before Merge, so
        ' Merge fills that instance rather than adding a plain table of the same name. When no
        ' table has the name, the collection returns Nothing and so does the field.
        Me.dt740_180 = CType(Me.Tables("740_180"), _740_180DataTable)
        ' Covers the case where the table is absent, which the deserialization constructor
        ' allows.
        If Me.dt740_180 IsNot Nothing Then
            ' Only the table's own InitVars binds the column fields. A column that is renamed or
            ' absent leaves its field Nothing with no error raised at this point.
            Me.dt740_180.InitVars()
        End If
    End Sub


    ''' <summary>
    ''' This runs from the public constructor and from the fallback branch of the deserialization
    ''' constructor. On a dataset that already held a table named 740_180, the Tables.Add below
    ''' would throw DuplicateNameException.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitClass()
        ' DataSetName becomes the root element name when the dataset is written with WriteXml, and
        ' it is the name that deserialization later reads back from the schema.
        Me.DataSetName = "ds740_180"
        ' With EnforceConstraints True, the unique key is checked on every add or change.
        Me.EnforceConstraints = True

        ' The field and the collection entry are the same instance. InitVars is not needed on this
        ' path, because the table's own InitClass has already bound its column fields.
        Me.dt740_180 = New _740_180DataTable()
        ' Tables.Add throws DuplicateNameException if a table with the same name is already
        ' present, so this step assumes a dataset with no tables yet.
        Tables.Add(Me.dt740_180)

    End Sub

    ''' <summary>
    ''' Returning False tells the component model not to persist the Tables collection as a
    ''' property. The table layout is rebuilt by the constructors instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same rule for Relations; this dataset defines no relations in code.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Matches the exact runtime type with Is, so a table of a derived type does not match
    ''' objtype. Returns the first match, or Nothing when no table matches. The result is
    ''' converted to DataTableBase, so objtype should name a DataTableBase subtype.
    ''' </summary>
    Public Function GetTabellaByType(objtype As System.Type) As DataTableBase
        Dim tmpTable As DataTable
        ' MyBase.Tables is the same collection as Me.Tables. Plain tables that Merge added during
        ' deserialization are searched as well.
        For Each tmpTable In MyBase.Tables
            ' GetType never returns Nothing, so an objtype of Nothing matches no table and the
            ' method returns Nothing. For example, GetType(_740_180DataTable) matches the table
            ' made by InitClass but not a plain DataTable that Merge added.
            If tmpTable.GetType Is objtype Then
                ' The DataTable is converted implicitly on return. If the matched table does not
                ' derive from DataTableBase, this line raises InvalidCastException instead of
                ' returning Nothing.
                Return tmpTable
            End If
        Next
        ' Reached both when Tables is empty and when no table's type matches.
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns Nothing when the dataset was deserialized from a schema without this table.
    ''' </summary>
    Public ReadOnly Property _740_180() As _740_180DataTable
        <System.Diagnostics.DebuggerStepThrough()> _
        Get
            ' Returns the cached field rather than looking the table up by name. If the table were
            ' later taken out of Tables, this property would still return it.
            Return Me.dt740_180
        End Get
    End Property

    ''' <summary>
    ''' DataSet.Clone copies the structure (tables, columns, constraints and relations) but no rows,
    ''' so the result is an empty dataset with the same layout.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        ' The clone holds its own table instances. InitVars rebinds dt740_180 and its column
        ' fields, by name, to the tables the clone actually holds.
        Dim cln As ds740_180 = CType(MyBase.Clone, ds740_180)
        cln.InitVars()
        ' After InitVars, the clone's dt740_180 refers to the clone's own table. The field of the
        ' original dataset is left as it was.
        Return cln
    End Function

    ''' <summary>
    ''' Typed table with one row per combination of parent, custom and movement keys, process
    ''' and user, holding one Int64 amount per expense code column.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_180DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable


        ''' <summary>
        ''' Each column field points at a column in this table's Columns collection. It is set
        ''' either by InitClass, when the table builds its own columns, or by InitVars, when the
        ''' columns already exist. The row class reads and writes every cell through these fields.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        ''' <summary>
        ''' There are forty Int64 amount fields with gaps in their numbering, so code that builds
        ''' names such as SpeCod19 gets Nothing from Columns, because no such column exists.
        ''' </summary>
        Private dcSpeCod8 As DataColumn
        Private dcSpeCod9 As DataColumn
        Private dcSpeCod10 As DataColumn
        Private dcSpeCod11 As DataColumn
        Private dcSpeCod12 As DataColumn
        Private dcSpeCod13 As DataColumn
        Private dcSpeCod14 As DataColumn
        Private dcSpeCod15 As DataColumn
        Private dcSpeCod16 As DataColumn
        Private dcSpeCod17 As DataColumn
        Private dcSpeCod18 As DataColumn
        Private dcSpeCod20 As DataColumn
        Private dcSpeCod21 As DataColumn
        Private dcSpeCod22 As DataColumn
        Private dcSpeCod24 As DataColumn
        Private dcSpeCod25 As DataColumn
        Private dcSpeCod26 As DataColumn
        Private dcSpeCod27 As DataColumn
        Private dcSpeCod28 As DataColumn
        Private dcSpeCod29 As DataColumn
        Private dcSpeCod30 As DataColumn
        Private dcSpeCod31 As DataColumn
        Private dcSpeCod32 As DataColumn
        Private dcSpeCod33 As DataColumn
        Private dcSpeCod35 As DataColumn
        Private dcSpeCod36 As DataColumn
        Private dcSpeCod38 As DataColumn
        Private dcSpeCod39 As DataColumn
        Private dcSpeCod40 As DataColumn
        Private dcSpeCod43 As DataColumn
        Private dcSpeCod44 As DataColumn
        Private dcSpeCod61 As DataColumn
        Private dcSpeCod62 As DataColumn
        Private dcSpeCod71 As DataColumn
        Private dcSpeCod76 As DataColumn
        Private dcSpeCod81 As DataColumn
        Private dcSpeCod99 As DataColumn
        Private dcSpeCod45 As DataColumn
        Private dcSpeCod46 As DataColumn
        Private dcSpeCod47 As DataColumn
        ''' <summary>
        ''' These three are Int32, unlike the Int64 amounts. Sys_ProcessId and Sys_UserNumber belong
        ''' to the unique key, and Sys_Identity does not.
        ''' </summary>
        Private dcSys_Identity As DataColumn
        Private dcSys_ProcessId As DataColumn
        Private dcSys_UserNumber As DataColumn

        ''' <summary>
        ''' Friend, so only code in the same assembly can create a standalone table. The dataset's
        ''' InitClass is the caller shown here.
        ''' </summary>
        Friend Sub New()
            ' The string passed here matches the name that ds740_180 looks up with
            ' Tables("740_180") in InitVars and in the deserialization constructor.
            MyBase.New("740_180")
            ' InitClass runs before the base properties below are set, so creating the columns
            ' does not depend on them.
            InitClass()
            ' The database, year, schema, update order and namespace set here must match those
            ' in the other constructor, because either constructor can produce this table.
            MyBase.NomeDatabase = "TELROTRO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Uses only the table's name. No columns are created and InitVars is not called, so
        ''' every column field stays Nothing until the caller adds the columns and calls
        ''' InitVars, as the deserialization constructor does.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            ' Reading TableName throws NullReferenceException when table is Nothing. Nothing else
            ' of the source table is copied; its columns and rows reach this instance later
            ' through Merge and GetSerializationData in the dataset's deserialization constructor.
            MyBase.New(table.TableName)
            MyBase.NomeDatabase = "TELROTRO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Friend so that the dataset's InitVars can call it. The table's own Clone calls it too.
        ''' </summary>
        <System.Diagnostics.DebuggerStepThrough()> _
        Friend Sub InitVars()
            ' Looks each column up by name. A name missing from the table leaves its field
            ' Nothing, and the matching row property fails on first use.
            Me.dcFLAG = Columns("FLAG")
            Me.dcChiavePadre = Columns("ChiavePadre")
            Me.dcChiaveCustom = Columns("ChiaveCustom")
            Me.dcChiaveMov = Columns("ChiaveMov")
            Me.dcSpeCod8 = Columns("SpeCod8")
            Me.dcSpeCod9 = Columns("SpeCod9")
            Me.dcSpeCod10 = Columns("SpeCod10")
            Me.dcSpeCod11 = Columns("SpeCod11")
            Me.dcSpeCod12 = Columns("SpeCod12")
            Me.dcSpeCod13 = Columns("SpeCod13")
            Me.dcSpeCod14 = Columns("SpeCod14")
            Me.dcSpeCod15 = Columns("SpeCod15")
            Me.dcSpeCod16 = Columns("SpeCod16")
            Me.dcSpeCod17 = Columns("SpeCod17")
            Me.dcSpeCod18 = Columns("SpeCod18")
            Me.dcSpeCod20 = Columns("SpeCod20")
            Me.dcSpeCod21 = Columns("SpeCod21")
            Me.dcSpeCod22 = Columns("SpeCod22")
            Me.dcSpeCod24 = Columns("SpeCod24")
            Me.dcSpeCod25 = Columns("SpeCod25")
            Me.dcSpeCod26 = Columns("SpeCod26")
            Me.dcSpeCod27 = Columns("SpeCod27")
            Me.dcSpeCod28 = Columns("SpeCod28")
            Me.dcSpeCod29 = Columns("SpeCod29")
            Me.dcSpeCod30 = Columns("SpeCod30")
            Me.dcSpeCod31 = Columns("SpeCod31")
            Me.dcSpeCod32 = Columns("SpeCod32")
            Me.dcSpeCod33 = Columns("SpeCod33")
            Me.dcSpeCod35 = Columns("SpeCod35")
            Me.dcSpeCod36 = Columns("SpeCod36")
            Me.dcSpeCod38 = Columns("SpeCod38")
            Me.dcSpeCod39 = Columns("SpeCod39")
            Me.dcSpeCod40 = Columns("SpeCod40")
            Me.dcSpeCod43 = Columns("SpeCod43")
            Me.dcSpeCod44 = Columns("SpeCod44")
            Me.dcSpeCod61 = Columns("SpeCod61")
            Me.dcSpeCod62 = Columns("SpeCod62")
            Me.dcSpeCod71 = Columns("SpeCod71")
            Me.dcSpeCod76 = Columns("SpeCod76")
            Me.dcSpeCod81 = Columns("SpeCod81")
            Me.dcSpeCod99 = Columns("SpeCod99")
            Me.dcSpeCod45 = Columns("SpeCod45")
            Me.dcSpeCod46 = Columns("SpeCod46")
            Me.dcSpeCod47 = Columns("SpeCod47")
            ' InitVars only binds the field. The AutoIncrement, AllowDBNull and MaxLength settings
            ' of every column come from whatever created it, so a table filled by Merge keeps the
            ' settings found in the schema.
            Me.dcSys_Identity = Columns("Sys_Identity")
            Me.dcSys_ProcessId = Columns("Sys_ProcessId")
            Me.dcSys_UserNumber = Columns("Sys_UserNumber")
        End Sub

        ''' <summary>
        ''' This runs once, from the parameterless constructor. A second call would fail at the
        ''' first Columns.Add with DuplicateNameException, because every column name would already
        ''' be present.
        ''' </summary>
        Private Sub InitClass()
            ' The order of the Columns.Add calls fixes each column's ordinal. SpeCod45 to
            ' SpeCod47 therefore come after SpeCod99, not next to SpeCod44.
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' The DataTable rejects a string longer than MaxLength with an ArgumentException
            ' when it is assigned. FLAG holds at most one character; ChiavePadre, ChiaveCustom
            ' and ChiaveMov hold at most four, three and four.
            Me.dcFLAG.MaxLength = 1
            Columns.Add(Me.dcFLAG)
            ' The third argument is the column expression; Nothing keeps each column as stored
            ' data rather than a computed value. MappingType.Element writes the column as a child
            ' element, not an attribute, in WriteXml output, and every column here uses it.
            Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 4
            ' PK is only an extended property and the DataTable does not act on it. The key
            ' the table enforces is the unique constraint at the end of InitClass.
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            Columns.Add(Me.dcChiavePadre)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            ' ExtendedProperties travel with the column into WriteXmlSchema output and into
            ' clones, so the PK marker can be read from the column there. ChiavePadre,
            ' ChiaveCustom and ChiaveMov carry it; Sys_ProcessId and Sys_UserNumber do not,
            ' although they are in the unique key.
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(Me.dcChiaveCustom)
            Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
            Columns.Add(Me.dcChiaveMov)
            ' The amount columns keep AllowDBNull at its default of True and have no default
            ' value, so a new row holds DBNull in each of them until it is set.
            Me.dcSpeCod8 = New DataColumn("SpeCod8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' SpeCod8 takes ordinal 4, counting from zero after FLAG, ChiavePadre, ChiaveCustom
            ' and ChiaveMov at 0 to 3. The forty amounts occupy ordinals 4 to 43, and code that
            ' uses ItemArray or indexes by position relies on this.
            Columns.Add(Me.dcSpeCod8)
            Me.dcSpeCod9 = New DataColumn("SpeCod9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcSpeCod9)
            Me.dcSpeCod10 = New DataColumn("SpeCod10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcSpeCod10)
            Me.dcSpeCod11 = New DataColumn("SpeCod11", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcSpeCod11)
            Me.dcSpeCod12 = New DataColumn("SpeCod12", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcSpeCod12)
            Me.dcSpeCod13 = New DataColumn("SpeCod13", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcSpeCod13)
            Me.dcSpeCod14 = New DataColumn("SpeCod14", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcSpeCod14)
            Me.dcSpeCod15 = New DataColumn("SpeCod15", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcSpeCod15)
            Me.dcSpeCod16 = New DataColumn("SpeCod16", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcSpeCod16)
            Me.dcSpeCod17 = New DataColumn("SpeCod17", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcSpeCod17)
            Me.dcSpeCod18 = New DataColumn("SpeCod18", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcSpeCod18)
            Me.dcSpeCod20 = New DataColumn("SpeCod20", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcSpeCod20)
            Me.dcSpeCod21 = New DataColumn("SpeCod21", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcSpeCod21)
            Me.dcSpeCod22 = New DataColumn("SpeCod22", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcSpeCod22)
            Me.dcSpeCod24 = New DataColumn("SpeCod24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcSpeCod24)
            Me.dcSpeCod25 = New DataColumn("SpeCod25", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcSpeCod25)
            Me.dcSpeCod26 = New DataColumn("SpeCod26", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcSpeCod26)
            Me.dcSpeCod27 = New DataColumn("SpeCod27", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcSpeCod27)
            Me.dcSpeCod28 = New DataColumn("SpeCod28", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcSpeCod28)
            Me.dcSpeCod29 = New DataColumn("SpeCod29", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcSpeCod29)
            Me.dcSpeCod30 = New DataColumn("SpeCod30", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcSpeCod30)
            Me.dcSpeCod31 = New DataColumn("SpeCod31", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcSpeCod31)
            Me.dcSpeCod32 = New DataColumn("SpeCod32", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcSpeCod32)
            Me.dcSpeCod33 = New DataColumn("SpeCod33", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcSpeCod33)
            Me.dcSpeCod35 = New DataColumn("SpeCod35", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcSpeCod35)
            Me.dcSpeCod36 = New DataColumn("SpeCod36", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcSpeCod36)
            Me.dcSpeCod38 = New DataColumn("SpeCod38", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcSpeCod38)
            Me.dcSpeCod39 = New DataColumn("SpeCod39", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcSpeCod39)
            Me.dcSpeCod40 = New DataColumn("SpeCod40", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcSpeCod40)
            Me.dcSpeCod43 = New DataColumn("SpeCod43", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcSpeCod43)
            Me.dcSpeCod44 = New DataColumn("SpeCod44", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcSpeCod44)
            Me.dcSpeCod61 = New DataColumn("SpeCod61", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcSpeCod61)
            Me.dcSpeCod62 = New DataColumn("SpeCod62", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcSpeCod62)
            Me.dcSpeCod71 = New DataColumn("SpeCod71", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcSpeCod71)
            Me.dcSpeCod76 = New DataColumn("SpeCod76", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcSpeCod76)
            Me.dcSpeCod81 = New DataColumn("SpeCod81", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcSpeCod81)
            Me.dcSpeCod99 = New DataColumn("SpeCod99", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' SpeCod99 lands at ordinal 40. SpeCod45, SpeCod46 and SpeCod47 then take 41, 42 and
            ' 43, and Sys_Identity, Sys_ProcessId and Sys_UserNumber follow at 44, 45 and 46.
            Columns.Add(Me.dcSpeCod99)
            Me.dcSpeCod45 = New DataColumn("SpeCod45", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcSpeCod45)
            Me.dcSpeCod46 = New DataColumn("SpeCod46", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcSpeCod46)
            Me.dcSpeCod47 = New DataColumn("SpeCod47", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcSpeCod47)
            ' The table fills Sys_Identity itself: with seed 1 and step 1 the first row gets
            ' 1, the second 2, and so on. The numbers are local to this table instance, and
            ' Sys_Identity is not part of the unique key.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' With AllowDBNull False, a DBNull in Sys_Identity is refused. AutoIncrement gives
            ' each row a number when the row is created, so this rule only matters if DBNull is
            ' written explicitly.
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            ' With seed 1 and step 1, three calls to NewRow hand out 1, 2 and 3, and the next
            ' value is 4. This holds whether or not those rows were added, so a row that is
            ' created and then dropped leaves a gap.
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(Me.dcSys_Identity)
            ' Unlike Sys_Identity, this column and Sys_UserNumber are never generated. A new row
            ' holds DBNull in both until the caller sets them.
            Me.dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcSys_ProcessId)
            Me.dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcSys_UserNumber)

            ' Passing True makes these five columns the table's PrimaryKey, which Rows.Find in
            ' FindByKey needs. Primary key columns are made non-nullable, so a row must have
            ' all five set before it is added. While constraints are enforced, adding a second
            ' row with the same five values throws a ConstraintException.
            Me.Constraints.Add(New UniqueConstraint("Uqc740_180", New DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_ProcessId, Me.dcSys_UserNumber}, True))

        End Sub

        ''' <summary>
        ''' Returns the fields bound in InitClass or InitVars. They are Nothing if the table was
        ''' built with the name-only constructor and InitVars was not called after its columns
        ''' were added.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            <System.Diagnostics.DebuggerStepThrough()> _
            Get
                Return Me.dcFLAG
            End Get
        End Property

        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            <System.Diagnostics.DebuggerStepThrough()> _
            Get
                ' This and the other two Chiave columns are key columns, so changing a value in
                ' one of them on a row already in the table rechecks the unique key.
                Return Me.dcChiavePadre
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            <System.Diagnostics.DebuggerStepThrough()> _
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            <System.Diagnostics.DebuggerStepThrough()> _
            Get
                Return Me.dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property SpeCod8Column() As DataColumn
            <System.Diagnostics.DebuggerStepThrough()> _
            Get
                Return Me.dcSpeCod8
            End Get
        End Property

        Public ReadOnly Property SpeCod9Column() As DataColumn
            <System.Diagnostics.DebuggerStepThrough()> _
            Get
                Return Me.dcSpeCod9
            End Get
        End Property

        Public ReadOnly Property SpeCod10Column() As DataColumn
            <System.Diagnostics.DebuggerStepThrough()> _
            Get
                Return Me.dcSpeCod10
            End Get
        End Property

        Public ReadOnly Property SpeCod11Column() As DataColumn
            <System.Diagnostics.DebuggerStepThrough()> _
            Get
                Return Me.dcSpeCod11
            End Get
        End Property

        Public ReadOnly Property SpeCod12Column() As DataColumn
            <System.Diagnostics.DebuggerStepThrough()> _
            Get
                Return Me.dcSpeCod12
            End Get
        End Property

        Public ReadOnly Property SpeCod13Column() As DataColumn
            <System.Diagnostics.DebuggerStepThrough()> _
            Get
                Return Me.dcSpeCod13
            End Get
        End Property

        Public ReadOnly Property SpeCod14Column() As DataColumn
            <System.Diagnostics.DebuggerStepThrough()> _
            Get
                Return Me.dcSpeCod14
            End Get
        End Property

        Public ReadOnly Property SpeCod15Column() As DataColumn
            <System.Diagnostics.DebuggerStepThrough()> _
            Get
                Return Me.dcSpeCod15
            End Get
        End Property

        Public ReadOnly Property SpeCod16Column() As DataColumn
            <System.Diagnostics.DebuggerStepThrough()> _
            Get
                Return Me.dcSpeCod16
            End Get
        End Property

        Public ReadOnly Property SpeCod17Column() As DataColumn
            <System.Diagnostics.DebuggerStepThrough()> _
            Get
                Return Me.dcSpeCod17
            End Get
        End Property

        Public ReadOnly Property SpeCod18Column() As DataColumn
            <System.Diagnostics.DebuggerStepThrough()> _
            Get
                Return Me.dcSpeCod18
            End Get
        End Property

        Public ReadOnly Property SpeCod20Column() As DataColumn
            <System.Diagnostics.DebuggerStepThrough()> _
            Get
                Return Me.dcSpeCod20
            End Get
        End Property

        Public ReadOnly Property SpeCod21Column() As DataColumn
            <System.Diagnostics.DebuggerStepThrough()> _
            Get
                Return Me.dcSpeCod21
            End Get
        End Property

        Public ReadOnly Property SpeCod22Column() As DataColumn
            <System.Diagnostics.DebuggerStepThrough()> _
            Get
                Return Me.dcSpeCod22
            End Get
        End Property

        Public ReadOnly Property SpeCod24Column() As DataColumn
            <System.Diagnostics.DebuggerStepThrough()> _
            Get
                Return Me.dcSpeCod24
            End Get
        End Property

        Public ReadOnly Property SpeCod25Column() As DataColumn
            <System.Diagnostics.DebuggerStepThrough()> _
            Get
                Return Me.dcSpeCod25
            End Get
        End Property

        Public ReadOnly Property SpeCod26Column() As DataColumn
            <System.Diagnostics.DebuggerStepThrough()> _
            Get
                Return Me.dcSpeCod26
            End Get
        End Property

        Public ReadOnly Property SpeCod27Column() As DataColumn
            <System.Diagnostics.DebuggerStepThrough()> _
            Get
                Return Me.dcSpeCod27
            End Get
        End Property

        Public ReadOnly Property SpeCod28Column() As DataColumn
            <System.Diagnostics.DebuggerStepThrough()> _
            Get
                Return Me.dcSpeCod28
            End Get
        End Property

        Public ReadOnly Property SpeCod29Column() As DataColumn
            <System.Diagnostics.DebuggerStepThrough()> _
            Get
                Return Me.dcSpeCod29
            End Get
        End Property

        Public ReadOnly Property SpeCod30Column() As DataColumn
            <System.Diagnostics.DebuggerStepThrough()> _
            Get
                Return Me.dcSpeCod30
            End Get
        End Property

        Public ReadOnly Property SpeCod31Column() As DataColumn
            <System.Diagnostics.DebuggerStepThrough()> _
            Get
                Return Me.dcSpeCod31
            End Get
        End Property

        Public ReadOnly Property SpeCod32Column() As DataColumn
            <System.Diagnostics.DebuggerStepThrough()> _
            Get
                Return Me.dcSpeCod32
            End Get
        End Property

        Public ReadOnly Property SpeCod33Column() As DataColumn
            <System.Diagnostics.DebuggerStepThrough()> _
            Get
                Return Me.dcSpeCod33
            End Get
        End Property

        Public ReadOnly Property SpeCod35Column() As DataColumn
            <System.Diagnostics.DebuggerStepThrough()> _
            Get
                Return Me.dcSpeCod35
            End Get
        End Property

        Public ReadOnly Property SpeCod36Column() As DataColumn
            <System.Diagnostics.DebuggerStepThrough()> _
            Get
                Return Me.dcSpeCod36
            End Get
        End Property

        Public ReadOnly Property SpeCod38Column() As DataColumn
            <System.Diagnostics.DebuggerStepThrough()> _
            Get
                Return Me.dcSpeCod38
            End Get
        End Property

        Public ReadOnly Property SpeCod39Column() As DataColumn
            <System.Diagnostics.DebuggerStepThrough()> _
            Get
                Return Me.dcSpeCod39
            End Get
        End Property

        Public ReadOnly Property SpeCod40Column() As DataColumn
            <System.Diagnostics.DebuggerStepThrough()> _
            Get
                Return Me.dcSpeCod40
            End Get
        End Property

        Public ReadOnly Property SpeCod43Column() As DataColumn
            <System.Diagnostics.DebuggerStepThrough()> _
            Get
                Return Me.dcSpeCod43
            End Get
        End Property

        Public ReadOnly Property SpeCod44Column() As DataColumn
            <System.Diagnostics.DebuggerStepThrough()> _
            Get
                Return Me.dcSpeCod44
            End Get
        End Property

        Public ReadOnly Property SpeCod61Column() As DataColumn
            <System.Diagnostics.DebuggerStepThrough()> _
            Get
                Return Me.dcSpeCod61
            End Get
        End Property

        Public ReadOnly Property SpeCod62Column() As DataColumn
            <System.Diagnostics.DebuggerStepThrough()> _
            Get
                Return Me.dcSpeCod62
            End Get
        End Property

        Public ReadOnly Property SpeCod71Column() As DataColumn
            <System.Diagnostics.DebuggerStepThrough()> _
            Get
                Return Me.dcSpeCod71
            End Get
        End Property

        Public ReadOnly Property SpeCod76Column() As DataColumn
            <System.Diagnostics.DebuggerStepThrough()> _
            Get
                Return Me.dcSpeCod76
            End Get
        End Property

        Public ReadOnly Property SpeCod81Column() As DataColumn
            <System.Diagnostics.DebuggerStepThrough()> _
            Get
                Return Me.dcSpeCod81
            End Get
        End Property

        Public ReadOnly Property SpeCod99Column() As DataColumn
            <System.Diagnostics.DebuggerStepThrough()> _
            Get
                Return Me.dcSpeCod99
            End Get
        End Property

        Public ReadOnly Property SpeCod45Column() As DataColumn
            <System.Diagnostics.DebuggerStepThrough()> _
            Get
                Return Me.dcSpeCod45
            End Get
        End Property

        Public ReadOnly Property SpeCod46Column() As DataColumn
            <System.Diagnostics.DebuggerStepThrough()> _
            Get
                Return Me.dcSpeCod46
            End Get
        End Property

        Public ReadOnly Property SpeCod47Column() As DataColumn
            <System.Diagnostics.DebuggerStepThrough()> _
            Get
                Return Me.dcSpeCod47
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            <System.Diagnostics.DebuggerStepThrough()> _
            Get
                ' Returns the column object itself, so callers can read its AutoIncrement
                ' settings. Any change made through it affects this table directly.
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
            <System.Diagnostics.DebuggerStepThrough()> _
            Get
                ' Sys_ProcessIdColumn and Sys_UserNumberColumn return the fourth and fifth columns
                ' of PrimaryKey, which is the order FindByKey must follow.
                Return Me.dcSys_ProcessId
            End Get
        End Property

        Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
            <System.Diagnostics.DebuggerStepThrough()> _
            Get
                Return Me.dcSys_UserNumber
            End Get
        End Property

        ''' <summary>
        ''' Rows.Count includes rows marked Deleted until their changes are accepted, so the
        ''' count can exceed the number of live rows.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            <System.Diagnostics.DebuggerStepThrough()> _
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Can return a row in the Deleted state; reading its fields then throws
        ''' DeletedRowInaccessibleException.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_180Row
            <System.Diagnostics.DebuggerStepThrough()> _
            Get
                ' An index outside 0 to Count - 1 makes Rows throw IndexOutOfRangeException. For
                ' example, with three rows, Item(3) fails and Item(2) returns the last row.
                Return CType(Me.Rows(index), _740_180Row)
            End Get
        End Property

        ''' <summary>
        ''' The cloned table needs its column fields rebound by name to its own columns; without
        ''' InitVars they would not refer to the clone's columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            ' DataTable.Clone creates the copy with this table's runtime type and copies the
            ' structure but not the rows. That is why the cast succeeds and the clone starts
            ' empty.
            Dim cln As _740_180DataTable = CType(MyBase.Clone, _740_180DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The new row is detached. It joins the table only through Add_740_180Row, which is
        ''' where the key and constraints are checked.
        ''' </summary>
        <System.Diagnostics.DebuggerStepThrough()> _
        Public Function New_740_180Row() As _740_180Row
            ' NewRow fills every column with its default: DBNull for the strings, the amounts,
            ' Sys_ProcessId and Sys_UserNumber, and the next auto-increment number for
            ' Sys_Identity.
            Return CType(Me.NewRow, _740_180Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out at once instead of marking it Deleted, so change
        ''' tracking never reports it as a deletion.
        ''' </summary>
        <System.Diagnostics.DebuggerStepThrough()> _
        Public Sub Remove_740_180Row(ByVal row As _740_180Row)
            ' Rows.Remove throws ArgumentException when the row is not in this table's Rows, for
            ' example a row from New_740_180Row that was never added.
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Throws a ConstraintException on a duplicate key, or a NoNullAllowedException when a
        ''' key column is still DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerStepThrough()> _
        Public Sub Add_740_180Row(ByVal row As _740_180Row)
            ' Rows.Add also throws ArgumentException when the row already belongs to this table or
            ' another one. Only a detached row that this table created can be added.
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Yields the rows as Object. Each item is a _740_180Row, and rows marked Deleted are
        ''' included.
        ''' </summary>
        <System.Diagnostics.DebuggerStepThrough()> _
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Makes NewRow, and rows created while loading, build _740_180Row objects. The CType
        ''' casts in New_740_180Row and Item depend on this.
        ''' </summary>
        <System.Diagnostics.DebuggerStepThrough()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The builder is supplied by the DataTable when it creates a row. The _740_180Row
            ' constructor then uses the row's Table to cache this table.
            Return New _740_180Row(builder)
        End Function

        ''' <summary>
        ''' Reports _740_180Row as the row type, matching the rows that NewRowFromBuilder
        ''' builds.
        ''' </summary>
        <System.Diagnostics.DebuggerStepThrough()> _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_180Row)
        End Function

        ''' <summary>
        ''' Arguments must follow the column order of the unique constraint, because Rows.Find
        ''' matches the values by position. Returns Nothing when no row matches. String keys
        ''' follow the table's CaseSensitive setting, which is False by default, so keys that
        ''' differ only in letter case find the same row.
        ''' </summary>
        <System.Diagnostics.DebuggerStepThrough()> _
        Public Function FindByKey(ChiavePadre As String, ChiaveCustom As String, ChiaveMov As String, Sys_ProcessId As Integer, Sys_UserNumber As Integer) As _740_180Row
            ' Rows.Find throws MissingPrimaryKeyException when the table has no PrimaryKey. For
            ' example, FindByKey("A1", "B", "C2", 7, 3) looks for the row whose ChiavePadre is A1,
            ' ChiaveCustom B, ChiaveMov C2, Sys_ProcessId 7 and Sys_UserNumber 3; swapping the two
            ' Integer arguments searches for a different key.
            Return CType(Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}), _740_180Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row whose properties reach the cells through the columns of the owning
    ''' _740_180DataTable.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_180Row
        Inherits DataRowBase

        ''' <summary>
        ''' This field is set once, in the constructor, and every property goes through it, so each
        ''' row stays tied to the table that created it.
        ''' </summary>
        Private dt740_180 As _740_180DataTable

        ''' <summary>
        ''' Caches the owning table so that each property reaches its column through the typed
        ''' table rather than by looking it up by name.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor takes the builder. Once it returns, Me.Table refers to the
            ' table that is creating this row.
            MyBase.New(rb)
            ' The cast holds because rows of this type are built by
            ' _740_180DataTable.NewRowFromBuilder, and that table type is the owner it sees.
            Me.dt740_180 = CType(Me.Table, _740_180DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                ' Each getter passes the current cell value and the column name to the base
                ' helper. How DBNull becomes a value is decided there, not here.
                Return MyBase.GetFieldString(Me(Me.dt740_180.FLAGColumn), Me.dt740_180.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The setter passes the current cell value first, then the new value and the
                ' column name. On a Deleted row, reading Me(column) throws
                ' DeletedRowInaccessibleException before SetField runs.
                MyBase.SetField(Me(Me.dt740_180.FLAGColumn), Value, Me.dt740_180.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                ' For a row already in the table, a write that reaches this column while
                ' constraints are enforced rechecks the five-column unique key and throws
                ' ConstraintException on a clash. ChiaveCustom and ChiaveMov behave the same way.
                Return MyBase.GetFieldString(Me(Me.dt740_180.ChiavePadreColumn), Me.dt740_180.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_180.ChiavePadreColumn), Value, Me.dt740_180.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_180.ChiaveCustomColumn), Me.dt740_180.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_180.ChiaveCustomColumn), Value, Me.dt740_180.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_180.ChiaveMovColumn), Me.dt740_180.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_180.ChiaveMovColumn), Value, Me.dt740_180.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each SpeCod property reads and writes one Int64 amount column; the same pattern
        ''' repeats for every expense code column below.
        ''' </summary>
        Public Property SpeCod8() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod8Column), Me.dt740_180.SpeCod8Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_180.SpeCod8Column), Value, Me.dt740_180.SpeCod8Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload passes bolNegative through to GetFieldlong. It has no setter, so
        ''' writes go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property SpeCod8(ByVal bolNegative As Boolean) As Int64
            Get
                ' SpeCod8 and SpeCod8(bolNegative) are overloads of one property name, and VB
                ' picks the read-only overload whenever an argument is given. An assignment such
                ' as SpeCod8(False) = 5 therefore does not compile, and this holds for every
                ' SpeCod pair below.
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod8Column), Me.dt740_180.SpeCod8Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeCod9() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod9Column), Me.dt740_180.SpeCod9Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_180.SpeCod9Column), Value, Me.dt740_180.SpeCod9Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeCod9(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod9Column), Me.dt740_180.SpeCod9Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeCod10() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod10Column), Me.dt740_180.SpeCod10Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_180.SpeCod10Column), Value, Me.dt740_180.SpeCod10Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeCod10(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod10Column), Me.dt740_180.SpeCod10Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeCod11() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod11Column), Me.dt740_180.SpeCod11Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_180.SpeCod11Column), Value, Me.dt740_180.SpeCod11Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeCod11(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod11Column), Me.dt740_180.SpeCod11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeCod12() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod12Column), Me.dt740_180.SpeCod12Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_180.SpeCod12Column), Value, Me.dt740_180.SpeCod12Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeCod12(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod12Column), Me.dt740_180.SpeCod12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeCod13() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod13Column), Me.dt740_180.SpeCod13Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_180.SpeCod13Column), Value, Me.dt740_180.SpeCod13Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeCod13(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod13Column), Me.dt740_180.SpeCod13Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeCod14() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod14Column), Me.dt740_180.SpeCod14Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_180.SpeCod14Column), Value, Me.dt740_180.SpeCod14Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeCod14(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod14Column), Me.dt740_180.SpeCod14Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeCod15() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod15Column), Me.dt740_180.SpeCod15Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_180.SpeCod15Column), Value, Me.dt740_180.SpeCod15Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeCod15(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod15Column), Me.dt740_180.SpeCod15Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeCod16() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod16Column), Me.dt740_180.SpeCod16Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_180.SpeCod16Column), Value, Me.dt740_180.SpeCod16Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeCod16(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod16Column), Me.dt740_180.SpeCod16Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeCod17() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod17Column), Me.dt740_180.SpeCod17Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_180.SpeCod17Column), Value, Me.dt740_180.SpeCod17Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeCod17(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod17Column), Me.dt740_180.SpeCod17Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeCod18() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod18Column), Me.dt740_180.SpeCod18Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_180.SpeCod18Column), Value, Me.dt740_180.SpeCod18Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeCod18(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod18Column), Me.dt740_180.SpeCod18Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeCod20() As Int64
            Get
                ' There is no SpeCod19 property because the table has no SpeCod19 column. The
                ' numbering also skips 23, 34, 37, 41 and 42, and after 47 only 61, 62, 71, 76, 81
                ' and 99 appear.
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod20Column), Me.dt740_180.SpeCod20Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_180.SpeCod20Column), Value, Me.dt740_180.SpeCod20Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeCod20(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod20Column), Me.dt740_180.SpeCod20Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeCod21() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod21Column), Me.dt740_180.SpeCod21Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_180.SpeCod21Column), Value, Me.dt740_180.SpeCod21Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeCod21(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod21Column), Me.dt740_180.SpeCod21Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeCod22() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod22Column), Me.dt740_180.SpeCod22Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_180.SpeCod22Column), Value, Me.dt740_180.SpeCod22Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeCod22(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod22Column), Me.dt740_180.SpeCod22Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeCod24() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod24Column), Me.dt740_180.SpeCod24Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_180.SpeCod24Column), Value, Me.dt740_180.SpeCod24Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeCod24(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod24Column), Me.dt740_180.SpeCod24Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeCod25() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod25Column), Me.dt740_180.SpeCod25Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_180.SpeCod25Column), Value, Me.dt740_180.SpeCod25Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeCod25(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod25Column), Me.dt740_180.SpeCod25Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeCod26() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod26Column), Me.dt740_180.SpeCod26Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_180.SpeCod26Column), Value, Me.dt740_180.SpeCod26Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeCod26(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod26Column), Me.dt740_180.SpeCod26Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeCod27() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod27Column), Me.dt740_180.SpeCod27Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_180.SpeCod27Column), Value, Me.dt740_180.SpeCod27Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeCod27(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod27Column), Me.dt740_180.SpeCod27Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeCod28() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod28Column), Me.dt740_180.SpeCod28Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_180.SpeCod28Column), Value, Me.dt740_180.SpeCod28Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeCod28(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod28Column), Me.dt740_180.SpeCod28Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeCod29() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod29Column), Me.dt740_180.SpeCod29Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_180.SpeCod29Column), Value, Me.dt740_180.SpeCod29Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeCod29(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod29Column), Me.dt740_180.SpeCod29Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeCod30() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod30Column), Me.dt740_180.SpeCod30Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_180.SpeCod30Column), Value, Me.dt740_180.SpeCod30Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeCod30(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod30Column), Me.dt740_180.SpeCod30Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeCod31() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod31Column), Me.dt740_180.SpeCod31Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_180.SpeCod31Column), Value, Me.dt740_180.SpeCod31Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeCod31(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod31Column), Me.dt740_180.SpeCod31Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeCod32() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod32Column), Me.dt740_180.SpeCod32Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_180.SpeCod32Column), Value, Me.dt740_180.SpeCod32Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeCod32(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod32Column), Me.dt740_180.SpeCod32Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeCod33() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod33Column), Me.dt740_180.SpeCod33Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_180.SpeCod33Column), Value, Me.dt740_180.SpeCod33Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeCod33(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod33Column), Me.dt740_180.SpeCod33Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeCod35() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod35Column), Me.dt740_180.SpeCod35Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_180.SpeCod35Column), Value, Me.dt740_180.SpeCod35Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeCod35(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod35Column), Me.dt740_180.SpeCod35Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeCod36() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod36Column), Me.dt740_180.SpeCod36Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_180.SpeCod36Column), Value, Me.dt740_180.SpeCod36Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeCod36(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod36Column), Me.dt740_180.SpeCod36Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeCod38() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod38Column), Me.dt740_180.SpeCod38Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_180.SpeCod38Column), Value, Me.dt740_180.SpeCod38Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeCod38(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod38Column), Me.dt740_180.SpeCod38Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeCod39() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod39Column), Me.dt740_180.SpeCod39Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_180.SpeCod39Column), Value, Me.dt740_180.SpeCod39Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeCod39(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod39Column), Me.dt740_180.SpeCod39Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeCod40() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod40Column), Me.dt740_180.SpeCod40Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_180.SpeCod40Column), Value, Me.dt740_180.SpeCod40Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeCod40(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod40Column), Me.dt740_180.SpeCod40Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeCod43() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod43Column), Me.dt740_180.SpeCod43Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_180.SpeCod43Column), Value, Me.dt740_180.SpeCod43Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeCod43(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod43Column), Me.dt740_180.SpeCod43Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeCod44() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod44Column), Me.dt740_180.SpeCod44Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_180.SpeCod44Column), Value, Me.dt740_180.SpeCod44Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeCod44(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod44Column), Me.dt740_180.SpeCod44Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' SpeCod61 reads the column at ordinal 35, which comes directly after SpeCod44 in both the
        ''' column order and the property order.
        ''' </summary>
        Public Property SpeCod61() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod61Column), Me.dt740_180.SpeCod61Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_180.SpeCod61Column), Value, Me.dt740_180.SpeCod61Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeCod61(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod61Column), Me.dt740_180.SpeCod61Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeCod62() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod62Column), Me.dt740_180.SpeCod62Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_180.SpeCod62Column), Value, Me.dt740_180.SpeCod62Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeCod62(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod62Column), Me.dt740_180.SpeCod62Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeCod71() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod71Column), Me.dt740_180.SpeCod71Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_180.SpeCod71Column), Value, Me.dt740_180.SpeCod71Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeCod71(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod71Column), Me.dt740_180.SpeCod71Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeCod76() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod76Column), Me.dt740_180.SpeCod76Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_180.SpeCod76Column), Value, Me.dt740_180.SpeCod76Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeCod76(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod76Column), Me.dt740_180.SpeCod76Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeCod81() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod81Column), Me.dt740_180.SpeCod81Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_180.SpeCod81Column), Value, Me.dt740_180.SpeCod81Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeCod81(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod81Column), Me.dt740_180.SpeCod81Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeCod99() As Int64
            Get
                ' SpeCod99 sits between SpeCod81 and SpeCod45 here, matching its column ordinal of
                ' 40.
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod99Column), Me.dt740_180.SpeCod99Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_180.SpeCod99Column), Value, Me.dt740_180.SpeCod99Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeCod99(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod99Column), Me.dt740_180.SpeCod99Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeCod45() As Int64
            Get
                ' SpeCod45 maps to ordinal 41. Its position after SpeCod99 in this class follows
                ' the column order in InitClass.
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod45Column), Me.dt740_180.SpeCod45Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_180.SpeCod45Column), Value, Me.dt740_180.SpeCod45Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeCod45(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod45Column), Me.dt740_180.SpeCod45Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeCod46() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod46Column), Me.dt740_180.SpeCod46Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_180.SpeCod46Column), Value, Me.dt740_180.SpeCod46Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeCod46(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod46Column), Me.dt740_180.SpeCod46Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeCod47() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod47Column), Me.dt740_180.SpeCod47Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_180.SpeCod47Column), Value, Me.dt740_180.SpeCod47Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeCod47(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_180.SpeCod47Column), Me.dt740_180.SpeCod47Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Sys_Identity is normally assigned by the auto-increment column; a value written here
        ''' replaces the generated one.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                ' On a row from New_740_180Row, this cell already holds the generated number
                ' before the row is added.
                Return MyBase.GetFieldInt(Me(Me.dt740_180.Sys_IdentityColumn), Me.dt740_180.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(Me(Me.dt740_180.Sys_IdentityColumn), Value, Me.dt740_180.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_ProcessId and Sys_UserNumber are part of the unique key. The same parent, custom
        ''' and movement keys can therefore occur once for each process and user pair.
        ''' </summary>
        Public Property Sys_ProcessId() As Integer
            Get
                ' For example, two rows with the same ChiavePadre, ChiaveCustom and ChiaveMov can
                ' coexist with Sys_ProcessId 1 and 2. A third row with Sys_ProcessId 1 and the
                ' same Sys_UserNumber as the first is rejected when it is added.
                Return MyBase.GetFieldInt(Me(Me.dt740_180.Sys_ProcessIdColumn), Me.dt740_180.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(Me(Me.dt740_180.Sys_ProcessIdColumn), Value, Me.dt740_180.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_UserNumber() As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dt740_180.Sys_UserNumberColumn), Me.dt740_180.Sys_UserNumberColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' On a row already in the table, a write that reaches this cell rechecks the
                ' unique key, just as for the other four key columns.
                MyBase.SetField(Me(Me.dt740_180.Sys_UserNumberColumn), Value, Me.dt740_180.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property

    End Class
End Class
