' Defines a strongly typed ADO.NET DataSet that holds one table, DB_TabEsAddComIrpef, with 31
' columns and CodCat plus FlagLoc as its primary key. The columns are six short strings and a
' decimal, then five numbered groups of two decimals, a decimal and a one-character string, then a
' string, an Int16, a decimal and an auto-increment Int32. The dataset owns the table and caches
' it in a field, the table caches each DataColumn in a field, and each row caches its table, so
' every typed row property reaches its cell through those cached columns and base-class helpers.
' Building from scratch binds these fields as the columns are made; deserialization and Clone
' receive columns made elsewhere and must call InitVars to rebind them. The table overrides
' NewRowFromBuilder so each row it builds is the typed row class.
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.IO
Imports System.Xml
Imports System.Diagnostics

''' <summary>
''' Serializable works with the protected deserialization constructor below. DebuggerStepThrough
''' makes the debugger step over this code instead of entering it.
''' </summary>
<Serializable(), _
 DebuggerStepThrough()> _
Public Class dsDB_TabEsAddComIrpef
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached reference to the single typed table. InitClass sets it when the dataset builds the
    ''' table itself, and InitVars resets it by a lookup by name after deserialization or cloning.
    ''' It is Nothing when a deserialized schema had no table of that name.
    ''' </summary>
    Private dtDB_TabEsAddComIrpef As _DB_TabEsAddComIrpefDataTable

    ''' <summary>
    ''' Parameterless path: the base dataset starts empty, then InitClass adds the typed table with
    ''' its full column set and key. The instance is usable at once, without a call to InitVars.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        InitClass()
    End Sub

    'implementazione costruttore di deserializzazione
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' Deserialization constructor, called by the runtime serializer. It rebuilds the schema
        ' from the XmlSchema string first and lets GetSerializationData at the end load the data,
        ' so the columns exist before any data arrives. info.GetValue throws
        ' SerializationException if no XmlSchema entry was stored.
        MyBase.New()

        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))

        ' Schema present: the tables are built from it instead of by InitClass, so columns and
        ' constraints follow what was serialized rather than what this class would create.
        If strSchema IsNot Nothing Then
            ' Scratch dataset used only to parse the schema. It gets tables and columns but no
            ' rows, and it is discarded after the Merge below.
            Dim dstemp As New DataSet()
            ' The schema string is parsed from memory through a StringReader, so no file is
            ' involved.
            dstemp.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))

            ' The typed table is created with the name only, because its table constructor adds no
            ' columns. If the schema has no table of that name, no typed table is added, and
            ' _DB_TabEsAddComIrpef later returns Nothing.
            If dstemp.Tables("DB_TabEsAddComIrpef") IsNot Nothing Then _
                MyBase.Tables.Add(New _DB_TabEsAddComIrpefDataTable(dstemp.Tables("DB_TabEsAddComIrpef")))


            ' Name and constraint setting are taken from the schema. A dataset serialized with
            ' EnforceConstraints False therefore keeps constraints off after the round trip.
            MyBase.DataSetName = dstemp.DataSetName
            MyBase.EnforceConstraints = dstemp.EnforceConstraints

            ' Merge completes the schema. With MissingSchemaAction.Add, columns that exist in
            ' dstemp but are missing from the still-empty typed table are added to it, with tables
            ' matched by name. dstemp has no rows, so the preserveChanges argument affects no data
            ' here.
            MyBase.Merge(dstemp, False, System.Data.MissingSchemaAction.Add)
            ' The columns exist now, so the cached table and column fields are bound to them.
            ' Without this step every typed row property would reach Nothing columns.
            InitVars()

        Else
            ' No schema stored: fall back to the same build as the parameterless constructor.
            InitClass()
        End If
        ' Runs in both branches and loads the serialized data into the tables built above. It must
        ' stay last, because the data needs the columns to be in place.
        MyBase.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached table field by looking the table up by name, then has the table rebind
    ''' its column fields. The DirectCast throws InvalidCastException if a table of that name exists
    ''' but is a plain DataTable. If no such table exists, the field becomes Nothing and the table
    ''' step is skipped. The deserialization constructor and Clone call this method.
    ''' </summary>
    Friend Sub InitVars()
        dtDB_TabEsAddComIrpef = DirectCast(MyBase.Tables("DB_TabEsAddComIrpef"), _DB_TabEsAddComIrpefDataTable)
        If dtDB_TabEsAddComIrpef IsNot Nothing Then dtDB_TabEsAddComIrpef.InitVars()
    End Sub

    ''' <summary>
    ''' This builds the table with all its columns and the key in one place. Used by the
    ''' parameterless constructor and by deserialization when no schema was saved.
    ''' </summary>
    Private Sub InitClass()
        ' The name and EnforceConstraints True are fixed here. While constraints are enforced, the
        ' table's key rejects null and duplicate key values as rows are added or changed.
        MyBase.DataSetName = "dsDB_TabEsAddComIrpef"
        MyBase.EnforceConstraints = True

        ' The table's parameterless constructor runs its own InitClass, which creates all columns
        ' and the key. The field is therefore bound without InitVars.
        dtDB_TabEsAddComIrpef = New _DB_TabEsAddComIrpefDataTable()
        ' Adding the table to Tables makes this dataset its owner. A table can belong to only one
        ' dataset, so this instance cannot be added to another dataset while it stays here.
        MyBase.Tables.Add(dtDB_TabEsAddComIrpef)
    End Sub

    ''' <summary>
    ''' Returning False tells the designer's code serializer not to persist the Tables collection.
    ''' The structure comes from InitClass or from the serialized schema instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same rule for Relations. The dataset defines no relations of its own.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function


    ''' <summary>
    ''' Scans Tables in order and compares each table's exact runtime type with objtype, so a
    ''' subclass or a base type does not match. It returns the first hit cast to DataTableBase, or
    ''' Nothing when nothing matches or objtype is Nothing. Example:
    ''' GetType(_DB_TabEsAddComIrpefDataTable) returns the typed table, while GetType(DataTable)
    ''' returns Nothing, because the typed table's type is not exactly DataTable. A matching table
    ''' whose type does not derive from DataTableBase throws on the cast.
    ''' </summary>
    Public Overloads Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim dt As DataTable
        Dim it As System.Collections.IEnumerator = Me.Tables.GetEnumerator
        Do While (it.MoveNext)
            dt = DirectCast(it.Current, DataTable)
            If Equals(dt.GetType(), objtype) Then Return DirectCast(dt, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
        Loop
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field, not a live lookup, so it is only current after InitClass or
    ''' InitVars has run.
    ''' </summary>
    Public ReadOnly Property _DB_TabEsAddComIrpef() As _DB_TabEsAddComIrpefDataTable
        Get
            Return dtDB_TabEsAddComIrpef
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        ' The base Clone produces an instance of the same runtime type, which is why the
        ' DirectCast to this class succeeds. The clone holds the structure but no rows.
        Dim dsCloned As dsDB_TabEsAddComIrpef
        dsCloned = _
            DirectCast(MyBase.Clone(), dsDB_TabEsAddComIrpef)

        ' MyBase.Clone builds a new dataset with its own tables. The cached table field must
        ' be rebound to the copy's table, or it would not refer to the table that the copy
        ' actually holds.
        dsCloned.InitVars()
        Return dsCloned
    End Function

    ''' <summary>
    ''' Typed table. Its column fields are bound by InitClass for a new table, or by InitVars for a
    ''' table whose columns came from a schema or a clone. It implements IEnumerable over its Rows,
    ''' so a For Each can run directly on the table.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _DB_TabEsAddComIrpefDataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column objects, one per column. Every typed row property reaches its cell through
        ''' these, so they must refer to columns of this same table instance.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcCodCat As DataColumn
        Private dcFlagLoc As DataColumn
        Private dcComune As DataColumn
        Private dcManuale As DataColumn
        Private dcDataVar As DataColumn
        Private dcEsenzione As DataColumn

        ''' <summary>
        ''' Five groups of the same four columns, numbered 1 to 5: ReddIni_n and ReddFin_n are
        ''' decimals, Aliquotan is a decimal and Bar_n is a one-character string.
        ''' </summary>
        Private dcReddIni_1 As DataColumn
        Private dcReddFin_1 As DataColumn
        Private dcAliquota1 As DataColumn
        Private dcBar_1 As DataColumn
        Private dcReddIni_2 As DataColumn
        Private dcReddFin_2 As DataColumn
        Private dcAliquota2 As DataColumn
        Private dcBar_2 As DataColumn
        Private dcReddIni_3 As DataColumn
        Private dcReddFin_3 As DataColumn
        Private dcAliquota3 As DataColumn
        Private dcBar_3 As DataColumn
        Private dcReddIni_4 As DataColumn
        Private dcReddFin_4 As DataColumn
        Private dcAliquota4 As DataColumn
        Private dcBar_4 As DataColumn
        Private dcReddIni_5 As DataColumn
        Private dcReddFin_5 As DataColumn
        Private dcAliquota5 As DataColumn
        Private dcBar_5 As DataColumn

        ''' <summary>
        ''' Trailing columns: a three-character string, an Int16 and a decimal.
        ''' </summary>
        Private dcCasiPart As DataColumn
        Private dcEta As DataColumn
        Private dcAliqAgev As DataColumn

        ''' <summary>
        ''' Int32 column that the table fills by itself with auto-increment values when rows are
        ''' created.
        ''' </summary>
        Private dcSys_Identity As DataColumn

        ''' <summary>
        ''' Used when the dataset builds the table itself. InitClass adds the columns and key first,
        ''' then the five base-class properties are set. The other constructor repeats these five
        ''' assignments with the same literals, so a change to one must be made in both.
        ''' </summary>
        Friend Sub New()
            MyBase.New("DB_TabEsAddComIrpef")
            InitClass()
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"

        End Sub

        ''' <summary>
        ''' Used on deserialization. Only the name is taken from the given table: no columns, key or
        ''' data are copied, and InitClass is not called. The table has no columns, and its column
        ''' fields stay Nothing, until the dataset's Merge adds the columns and InitVars binds them.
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
        ''' Rebinds every column field by name after the columns were created elsewhere. The string
        ''' indexer of Columns returns Nothing for an absent name. A schema that lacks one column
        ''' therefore leaves only that field Nothing, and only the row property that uses it fails
        ''' when called.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcCodCat = MyBase.Columns("CodCat")
            dcFlagLoc = MyBase.Columns("FlagLoc")
            dcComune = MyBase.Columns("Comune")
            dcManuale = MyBase.Columns("Manuale")
            dcDataVar = MyBase.Columns("DataVar")
            dcEsenzione = MyBase.Columns("Esenzione")

            dcReddIni_1 = MyBase.Columns("ReddIni_1")
            dcReddFin_1 = MyBase.Columns("ReddFin_1")
            dcAliquota1 = MyBase.Columns("Aliquota1")
            dcBar_1 = MyBase.Columns("Bar_1")
            dcReddIni_2 = MyBase.Columns("ReddIni_2")
            dcReddFin_2 = MyBase.Columns("ReddFin_2")
            dcAliquota2 = MyBase.Columns("Aliquota2")
            dcBar_2 = MyBase.Columns("Bar_2")
            dcReddIni_3 = MyBase.Columns("ReddIni_3")
            dcReddFin_3 = MyBase.Columns("ReddFin_3")
            dcAliquota3 = MyBase.Columns("Aliquota3")
            dcBar_3 = MyBase.Columns("Bar_3")
            dcReddIni_4 = MyBase.Columns("ReddIni_4")
            dcReddFin_4 = MyBase.Columns("ReddFin_4")
            dcAliquota4 = MyBase.Columns("Aliquota4")
            dcBar_4 = MyBase.Columns("Bar_4")
            dcReddIni_5 = MyBase.Columns("ReddIni_5")
            dcReddFin_5 = MyBase.Columns("ReddFin_5")
            dcAliquota5 = MyBase.Columns("Aliquota5")
            dcBar_5 = MyBase.Columns("Bar_5")

            dcCasiPart = MyBase.Columns("CasiPart")
            dcEta = MyBase.Columns("Eta")
            dcAliqAgev = MyBase.Columns("AliqAgev")

            dcSys_Identity = MyBase.Columns("Sys_Identity")
        End Sub

        ''' <summary>
        ''' Creates the 31 columns in a fixed order, which fixes their ordinals from 0 to 30, and
        ''' binds each field as it goes. String columns get a MaxLength, and assigning a longer
        ''' string to such a cell throws ArgumentException. Every column except Sys_Identity is
        ''' created nullable here, but the key added below makes CodCat and FlagLoc non-nullable.
        ''' </summary>
        Private Sub InitClass()

            ' FLAG holds at most one character, so "" and "X" fit but "XY" is refused.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)

            ' CodCat, at most four characters, is the first column of the key.
            dcCodCat = New DataColumn("CodCat", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodCat.MaxLength = 4
            MyBase.Columns.Add(dcCodCat)

            ' FlagLoc, one character, is the second key column. The key is the pair, so two rows
            ' may share a CodCat as long as their FlagLoc differs.
            dcFlagLoc = New DataColumn("FlagLoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagLoc.MaxLength = 1
            MyBase.Columns.Add(dcFlagLoc)

            ' Comune allows up to 40 characters and takes no part in any key.
            dcComune = New DataColumn("Comune", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcComune.MaxLength = 40
            MyBase.Columns.Add(dcComune)

            ' Manuale is a single-character string column.
            dcManuale = New DataColumn("Manuale", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcManuale.MaxLength = 1
            MyBase.Columns.Add(dcManuale)

            ' DataVar is stored as a string of up to eight characters, not as a date type, so the
            ' column performs no date validation.
            dcDataVar = New DataColumn("DataVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDataVar.MaxLength = 8
            MyBase.Columns.Add(dcDataVar)

            ' Decimal columns have no MaxLength and hold DBNull until a value is set.
            dcEsenzione = New DataColumn("Esenzione", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcEsenzione)

            ' First of the five repeated groups. Groups 2 to 5 below differ only in their number
            ' suffix.
            dcReddIni_1 = New DataColumn("ReddIni_1", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcReddIni_1)

            dcReddFin_1 = New DataColumn("ReddFin_1", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcReddFin_1)

            dcAliquota1 = New DataColumn("Aliquota1", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAliquota1)

            ' Bar_1 closes group 1 with a one-character string, the same shape as Bar_2 to Bar_5.
            dcBar_1 = New DataColumn("Bar_1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcBar_1.MaxLength = 1
            MyBase.Columns.Add(dcBar_1)

            dcReddIni_2 = New DataColumn("ReddIni_2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcReddIni_2)

            dcReddFin_2 = New DataColumn("ReddFin_2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcReddFin_2)

            dcAliquota2 = New DataColumn("Aliquota2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAliquota2)

            dcBar_2 = New DataColumn("Bar_2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcBar_2.MaxLength = 1
            MyBase.Columns.Add(dcBar_2)

            dcReddIni_3 = New DataColumn("ReddIni_3", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcReddIni_3)

            dcReddFin_3 = New DataColumn("ReddFin_3", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcReddFin_3)

            dcAliquota3 = New DataColumn("Aliquota3", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAliquota3)

            dcBar_3 = New DataColumn("Bar_3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcBar_3.MaxLength = 1
            MyBase.Columns.Add(dcBar_3)

            dcReddIni_4 = New DataColumn("ReddIni_4", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcReddIni_4)

            dcReddFin_4 = New DataColumn("ReddFin_4", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcReddFin_4)

            dcAliquota4 = New DataColumn("Aliquota4", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAliquota4)

            dcBar_4 = New DataColumn("Bar_4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcBar_4.MaxLength = 1
            MyBase.Columns.Add(dcBar_4)

            ' Group 5 is the last group. The row class exposes each group through four properties
            ' numbered the same way.
            dcReddIni_5 = New DataColumn("ReddIni_5", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcReddIni_5)

            dcReddFin_5 = New DataColumn("ReddFin_5", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcReddFin_5)

            dcAliquota5 = New DataColumn("Aliquota5", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAliquota5)

            dcBar_5 = New DataColumn("Bar_5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcBar_5.MaxLength = 1
            MyBase.Columns.Add(dcBar_5)

            ' CasiPart allows up to three characters.
            dcCasiPart = New DataColumn("CasiPart", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCasiPart.MaxLength = 3
            MyBase.Columns.Add(dcCasiPart)

            ' Eta is the only Int16 column, and the row reads it through GetFieldShort instead of
            ' the decimal or string helpers.
            dcEta = New DataColumn("Eta", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcEta)

            ' AliqAgev is a decimal outside the numbered groups, with its own bolNegative overload
            ' in the row class.
            dcAliqAgev = New DataColumn("AliqAgev", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAliqAgev)

            ' With seed 1 and step 1, rows receive 1, 2, 3 and so on in the order this table
            ' creates them. A value written explicitly, for instance when data is loaded, replaces
            ' the generated one.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Int32), Nothing, System.Data.MappingType.Element)
            ' Not nullable. Because the table generates the value when a row is created, new rows
            ' never start without one.
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)


            ' The last argument True makes CodCat plus FlagLoc the primary key. This makes both
            ' columns non-nullable and gives FindByKey its key. While EnforceConstraints is
            ' True, adding a second row with the same pair throws ConstraintException.
            ' Sys_Identity is not part of any unique constraint.
            MyBase.Constraints.Add(New UniqueConstraint("UqcDB_TabEsAddComIrpef", _
                New DataColumn() {dcCodCat, dcFlagLoc}, True))

        End Sub

        ''' <summary>
        ''' The column accessors below return the cached fields unchanged. They are Nothing until
        ''' InitClass or InitVars has run, and after Clone they refer to the clone's own columns.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return dcFLAG
            End Get

        End Property

        Public ReadOnly Property CodCatColumn() As DataColumn
            Get
                Return dcCodCat
            End Get

        End Property

        Public ReadOnly Property FlagLocColumn() As DataColumn
            Get
                Return dcFlagLoc
            End Get

        End Property

        Public ReadOnly Property ComuneColumn() As DataColumn
            Get
                Return dcComune
            End Get

        End Property

        Public ReadOnly Property ManualeColumn() As DataColumn
            Get
                Return dcManuale
            End Get

        End Property

        Public ReadOnly Property DataVarColumn() As DataColumn
            Get
                Return dcDataVar
            End Get

        End Property

        Public ReadOnly Property EsenzioneColumn() As DataColumn
            Get
                Return dcEsenzione
            End Get

        End Property

        ''' <summary>
        ''' ReddIni_1Column to Bar_5Column follow the five groups in order, four accessors per
        ''' group.
        ''' </summary>
        Public ReadOnly Property ReddIni_1Column() As DataColumn
            Get
                Return dcReddIni_1
            End Get

        End Property

        Public ReadOnly Property ReddFin_1Column() As DataColumn
            Get
                Return dcReddFin_1
            End Get

        End Property

        Public ReadOnly Property Aliquota1Column() As DataColumn
            Get
                Return dcAliquota1
            End Get

        End Property

        Public ReadOnly Property Bar_1Column() As DataColumn
            Get
                Return dcBar_1
            End Get

        End Property

        Public ReadOnly Property ReddIni_2Column() As DataColumn
            Get
                Return dcReddIni_2
            End Get

        End Property

        Public ReadOnly Property ReddFin_2Column() As DataColumn
            Get
                Return dcReddFin_2
            End Get

        End Property

        Public ReadOnly Property Aliquota2Column() As DataColumn
            Get
                Return dcAliquota2
            End Get

        End Property

        Public ReadOnly Property Bar_2Column() As DataColumn
            Get
                Return dcBar_2
            End Get

        End Property

        Public ReadOnly Property ReddIni_3Column() As DataColumn
            Get
                Return dcReddIni_3
            End Get

        End Property

        Public ReadOnly Property ReddFin_3Column() As DataColumn
            Get
                Return dcReddFin_3
            End Get

        End Property

        Public ReadOnly Property Aliquota3Column() As DataColumn
            Get
                Return dcAliquota3
            End Get

        End Property

        Public ReadOnly Property Bar_3Column() As DataColumn
            Get
                Return dcBar_3
            End Get

        End Property

        Public ReadOnly Property ReddIni_4Column() As DataColumn
            Get
                Return dcReddIni_4
            End Get

        End Property

        Public ReadOnly Property ReddFin_4Column() As DataColumn
            Get
                Return dcReddFin_4
            End Get

        End Property

        Public ReadOnly Property Aliquota4Column() As DataColumn
            Get
                Return dcAliquota4
            End Get

        End Property

        Public ReadOnly Property Bar_4Column() As DataColumn
            Get
                Return dcBar_4
            End Get

        End Property

        Public ReadOnly Property ReddIni_5Column() As DataColumn
            Get
                Return dcReddIni_5
            End Get

        End Property

        Public ReadOnly Property ReddFin_5Column() As DataColumn
            Get
                Return dcReddFin_5
            End Get

        End Property

        Public ReadOnly Property Aliquota5Column() As DataColumn
            Get
                Return dcAliquota5
            End Get

        End Property

        Public ReadOnly Property Bar_5Column() As DataColumn
            Get
                Return dcBar_5
            End Get

        End Property

        Public ReadOnly Property CasiPartColumn() As DataColumn
            Get
                Return dcCasiPart
            End Get
        End Property


        Public ReadOnly Property EtaColumn() As DataColumn
            Get
                Return dcEta
            End Get
        End Property

        Public ReadOnly Property AliqAgevColumn() As DataColumn
            Get
                Return dcAliqAgev
            End Get
        End Property

        ''' <summary>
        ''' Sys_IdentityColumn gives access to the generated identity values, for example to read
        ''' them back after rows were added.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get

        End Property

        ''' <summary>
        ''' Shadows the base Count with the count of Rows, which still includes rows marked Deleted
        ''' until their changes are accepted. Example: three accepted rows, one of them then deleted
        ''' with Delete, still count 3.
        ''' </summary>
        Overloads Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Zero-based position in Rows, and an index out of range throws IndexOutOfRangeException.
        ''' The cast succeeds for rows this table created, because NewRowFromBuilder gives each of
        ''' them the typed class.
        ''' </summary>
        Overloads Public ReadOnly Property Item(ByVal index As Integer) As _DB_TabEsAddComIrpefRow
            Get
                Return DirectCast(Me.Rows(index), _DB_TabEsAddComIrpefRow)
            End Get
        End Property

        ''' <summary>
        ''' The base Clone copies the structure into a new instance of this class but copies no
        ''' rows. InitVars then rebinds the column fields of the copy. Without it, the copy's typed
        ''' properties would point at the original table's columns, which the copy's rows do not
        ''' hold.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim dtCloned As _DB_TabEsAddComIrpefDataTable
            dtCloned = _
                DirectCast(MyBase.Clone(), _DB_TabEsAddComIrpefDataTable)

            dtCloned.InitVars()

            Return dtCloned
        End Function


        ''' <summary>
        ''' Returns a detached typed row built through NewRowFromBuilder. It already carries its
        ''' Sys_Identity value but is not in Rows until Add_DB_TabEsAddComIrpefRow is called. CodCat
        ''' and FlagLoc must be set before adding it, because key columns refuse null.
        ''' </summary>
        Public Function New_DB_TabEsAddComIrpefRow() As _DB_TabEsAddComIrpefRow
            Return DirectCast(MyBase.NewRow(), _DB_TabEsAddComIrpefRow)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once and detaches it, so no deletion
        ''' is left pending for a later update. Calling Delete on the row instead marks it Deleted
        ''' and keeps it in Rows.
        ''' </summary>
        Public Sub Remove_DB_TabEsAddComIrpefRow(ByVal row As _DB_TabEsAddComIrpefRow)
            MyBase.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Appends the row. This throws if the row already belongs to a table and, while
        ''' constraints are enforced, if its key is null or repeats an existing one.
        ''' </summary>
        Public Sub Add_DB_TabEsAddComIrpefRow(ByVal row As _DB_TabEsAddComIrpefRow)
            MyBase.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates Rows directly, so the items are typed rows, Deleted ones included. Adding or
        ''' removing rows during a For Each over the table throws InvalidOperationException.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator _
                    Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' This hook makes each row the table builds an instance of the typed row class. The row
        ''' constructor's cast of its Table depends on it.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _DB_TabEsAddComIrpefRow(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class to the base, which uses it when it creates arrays of rows,
        ''' such as the array returned by Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_DB_TabEsAddComIrpefRow)
        End Function

        ''' <summary>
        ''' Looks up a row by primary key through Rows.Find, with the values in key order: CodCat
        ''' first, then FlagLoc. It returns Nothing when no row matches. With CaseSensitive at its
        ''' default False, the comparison ignores case: a row keyed "AB","C" is found by
        ''' FindByKey("ab","c") but not by FindByKey("C","AB"). A table rebuilt from a schema
        ''' without the key throws MissingPrimaryKeyException here.
        ''' </summary>
        Public Function FindByKey(ByVal CodCat As String, _
                ByVal FlagLoc As String) As _DB_TabEsAddComIrpefRow
            Return DirectCast(MyBase.Rows.Find( _
                    New Object() {CodCat, FlagLoc}), _DB_TabEsAddComIrpefRow)
        End Function
    End Class

    ''' <summary>
    ''' Typed row. Each column has a read-write property, and each decimal column also has a
    ''' read-only overload that takes bolNegative. All access goes through the column fields of the
    ''' cached table.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _DB_TabEsAddComIrpefRow
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Typed reference to the owning table, set once in the constructor and used by every
        ''' property to find its column.
        ''' </summary>
        Private dtDB_TabEsAddComIrpef As _DB_TabEsAddComIrpefDataTable

        ''' <summary>
        ''' Reached only through the table's NewRowFromBuilder, since user code cannot construct a
        ''' DataRowBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The row caches its table as the typed class. It is therefore only valid for
            ' rows created by _DB_TabEsAddComIrpefDataTable, and every property goes through these
            ' typed column fields.
            Me.dtDB_TabEsAddComIrpef = DirectCast(Me.Table, _DB_TabEsAddComIrpefDataTable)

        End Sub

        Public Property FLAG() As String
            Get
                ' Every property below uses this pattern. The raw value is read, GetFieldString
                ' turns it into the return value, and value is assigned back to the column only if
                ' it no longer matches the cell. So a plain read does not write the row or raise the
                ' table's column change events. On a deleted row the first line already throws.
                Dim value As Object = MyBase.Item(dtDB_TabEsAddComIrpef.FLAGColumn)
                FLAG = MyBase.GetFieldString(value, dtDB_TabEsAddComIrpef.FLAGColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(dtDB_TabEsAddComIrpef.FLAGColumn), value) Then MyBase.Item(dtDB_TabEsAddComIrpef.FLAGColumn) = value
            End Get

            Set(ByVal Value As String)
                ' Setter pattern used by every property: the current raw cell value, the new value
                ' and the column name go to SetField, and whatever objValue holds afterwards is
                ' written to the cell. The write happens on every set, so each set passes the
                ' column's MaxLength and constraint checks and raises the column change events.
                Dim objValue As Object = MyBase.Item(dtDB_TabEsAddComIrpef.FLAGColumn)
                MyBase.SetField(Of String)(objValue, Value, dtDB_TabEsAddComIrpef.FLAGColumn.ColumnName)
                MyBase.Item(dtDB_TabEsAddComIrpef.FLAGColumn) = objValue
            End Set
        End Property

        ''' <summary>
        ''' Changing CodCat on a row already in the table changes its key. FindByKey with the old
        ''' pair then no longer finds the row, and a pair that collides with another row is refused
        ''' while constraints are enforced.
        ''' </summary>
        Public Property CodCat() As String
            Get
                Dim value As Object = MyBase.Item(dtDB_TabEsAddComIrpef.CodCatColumn)
                CodCat = MyBase.GetFieldString(value, dtDB_TabEsAddComIrpef.CodCatColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(dtDB_TabEsAddComIrpef.CodCatColumn), value) Then MyBase.Item(dtDB_TabEsAddComIrpef.CodCatColumn) = value
            End Get

            Set(ByVal Value As String)
                Dim objValue As Object = MyBase.Item(dtDB_TabEsAddComIrpef.CodCatColumn)
                MyBase.SetField(Of String)(objValue, Value, dtDB_TabEsAddComIrpef.CodCatColumn.ColumnName)
                MyBase.Item(dtDB_TabEsAddComIrpef.CodCatColumn) = objValue
            End Set
        End Property

        ''' <summary>
        ''' Second part of the key. A value longer than one character fails at the column assignment
        ''' because of MaxLength 1.
        ''' </summary>
        Public Property FlagLoc() As String
            Get
                Dim value As Object = MyBase.Item(dtDB_TabEsAddComIrpef.FlagLocColumn)
                FlagLoc = MyBase.GetFieldString(value, dtDB_TabEsAddComIrpef.FlagLocColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(dtDB_TabEsAddComIrpef.FlagLocColumn), value) Then MyBase.Item(dtDB_TabEsAddComIrpef.FlagLocColumn) = value
            End Get

            Set(ByVal Value As String)
                Dim objValue As Object = MyBase.Item(dtDB_TabEsAddComIrpef.FlagLocColumn)
                MyBase.SetField(Of String)(objValue, Value, dtDB_TabEsAddComIrpef.FlagLocColumn.ColumnName)
                MyBase.Item(dtDB_TabEsAddComIrpef.FlagLocColumn) = objValue
            End Set
        End Property

        ''' <summary>
        ''' Up to 40 characters. It is not part of the key, so many rows may hold the same value.
        ''' </summary>
        Public Property Comune() As String
            Get
                Dim value As Object = MyBase.Item(dtDB_TabEsAddComIrpef.ComuneColumn)
                Comune = MyBase.GetFieldString(value, dtDB_TabEsAddComIrpef.ComuneColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(dtDB_TabEsAddComIrpef.ComuneColumn), value) Then MyBase.Item(dtDB_TabEsAddComIrpef.ComuneColumn) = value
            End Get

            Set(ByVal Value As String)
                Dim objValue As Object = MyBase.Item(dtDB_TabEsAddComIrpef.ComuneColumn)
                MyBase.SetField(Of String)(objValue, Value, dtDB_TabEsAddComIrpef.ComuneColumn.ColumnName)
                MyBase.Item(dtDB_TabEsAddComIrpef.ComuneColumn) = objValue
            End Set
        End Property

        ''' <summary>
        ''' A single-character value, under the same read and write pattern as FLAG.
        ''' </summary>
        Public Property Manuale() As String
            Get
                Dim value As Object = MyBase.Item(dtDB_TabEsAddComIrpef.ManualeColumn)
                Manuale = MyBase.GetFieldString(value, dtDB_TabEsAddComIrpef.ManualeColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(dtDB_TabEsAddComIrpef.ManualeColumn), value) Then MyBase.Item(dtDB_TabEsAddComIrpef.ManualeColumn) = value
            End Get

            Set(ByVal Value As String)
                Dim objValue As Object = MyBase.Item(dtDB_TabEsAddComIrpef.ManualeColumn)
                MyBase.SetField(Of String)(objValue, Value, dtDB_TabEsAddComIrpef.ManualeColumn.ColumnName)
                MyBase.Item(dtDB_TabEsAddComIrpef.ManualeColumn) = objValue
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the stored text as GetFieldString gives it, and no date parsing
        ''' happens in this class.
        ''' </summary>
        Public Property DataVar() As String
            Get
                Dim value As Object = MyBase.Item(dtDB_TabEsAddComIrpef.DataVarColumn)
                DataVar = MyBase.GetFieldString(value, dtDB_TabEsAddComIrpef.DataVarColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(dtDB_TabEsAddComIrpef.DataVarColumn), value) Then MyBase.Item(dtDB_TabEsAddComIrpef.DataVarColumn) = value
            End Get

            Set(ByVal Value As String)
                Dim objValue As Object = MyBase.Item(dtDB_TabEsAddComIrpef.DataVarColumn)
                MyBase.SetField(Of String)(objValue, Value, dtDB_TabEsAddComIrpef.DataVarColumn.ColumnName)
                MyBase.Item(dtDB_TabEsAddComIrpef.DataVarColumn) = objValue
            End Set
        End Property

        ''' <summary>
        ''' The plain decimal getter passes False as the last argument of GetFieldDec, which is the
        ''' flag that the overload below lets the caller choose.
        ''' </summary>
        Public Property Esenzione() As Decimal
            Get
                Dim value As Object = MyBase.Item(dtDB_TabEsAddComIrpef.EsenzioneColumn)
                Esenzione = MyBase.GetFieldDec(value, dtDB_TabEsAddComIrpef.EsenzioneColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dtDB_TabEsAddComIrpef.EsenzioneColumn), value) Then MyBase.Item(dtDB_TabEsAddComIrpef.EsenzioneColumn) = value
            End Get

            Set(ByVal Value As Decimal)
                Dim objValue As Object = MyBase.Item(dtDB_TabEsAddComIrpef.EsenzioneColumn)
                MyBase.SetField(Of Decimal)(objValue, Value, dtDB_TabEsAddComIrpef.EsenzioneColumn.ColumnName)
                MyBase.Item(dtDB_TabEsAddComIrpef.EsenzioneColumn) = objValue
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload: bolNegative goes to GetFieldDec unchanged in place of the False
        ''' above. It differs from the plain getter only by that argument.
        ''' </summary>
        Public ReadOnly Property Esenzione(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim value As Object = MyBase.Item(dtDB_TabEsAddComIrpef.EsenzioneColumn)
                Esenzione = MyBase.GetFieldDec(value, dtDB_TabEsAddComIrpef.EsenzioneColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dtDB_TabEsAddComIrpef.EsenzioneColumn), value) Then MyBase.Item(dtDB_TabEsAddComIrpef.EsenzioneColumn) = value
            End Get
        End Property

        ''' <summary>
        ''' Group 1 starts here. Each of the four group properties follows the same read and write
        ''' pattern, and the three decimals also have the bolNegative overload.
        ''' </summary>
        Public Property ReddIni_1() As Decimal
            Get
                Dim value As Object = MyBase.Item(dtDB_TabEsAddComIrpef.ReddIni_1Column)
                ReddIni_1 = MyBase.GetFieldDec(value, dtDB_TabEsAddComIrpef.ReddIni_1Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dtDB_TabEsAddComIrpef.ReddIni_1Column), value) Then MyBase.Item(dtDB_TabEsAddComIrpef.ReddIni_1Column) = value
            End Get

            Set(ByVal Value As Decimal)
                Dim objValue As Object = MyBase.Item(dtDB_TabEsAddComIrpef.ReddIni_1Column)
                MyBase.SetField(Of Decimal)(objValue, Value, dtDB_TabEsAddComIrpef.ReddIni_1Column.ColumnName)
                MyBase.Item(dtDB_TabEsAddComIrpef.ReddIni_1Column) = objValue
            End Set
        End Property

        ''' <summary>
        ''' Same bolNegative overload as Esenzione(bolNegative), applied to ReddIni_1.
        ''' </summary>
        Public ReadOnly Property ReddIni_1(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim value As Object = MyBase.Item(dtDB_TabEsAddComIrpef.ReddIni_1Column)
                ReddIni_1 = MyBase.GetFieldDec(value, dtDB_TabEsAddComIrpef.ReddIni_1Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dtDB_TabEsAddComIrpef.ReddIni_1Column), value) Then MyBase.Item(dtDB_TabEsAddComIrpef.ReddIni_1Column) = value
            End Get
        End Property

        ''' <summary>
        ''' ReddFin_1 is the second decimal of group 1 and is not linked to ReddIni_1 by any check
        ''' in this class.
        ''' </summary>
        Public Property ReddFin_1() As Decimal
            Get
                Dim value As Object = MyBase.Item(dtDB_TabEsAddComIrpef.ReddFin_1Column)
                ReddFin_1 = MyBase.GetFieldDec(value, dtDB_TabEsAddComIrpef.ReddFin_1Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dtDB_TabEsAddComIrpef.ReddFin_1Column), value) Then MyBase.Item(dtDB_TabEsAddComIrpef.ReddFin_1Column) = value
            End Get

            Set(ByVal Value As Decimal)
                Dim objValue As Object = MyBase.Item(dtDB_TabEsAddComIrpef.ReddFin_1Column)
                MyBase.SetField(Of Decimal)(objValue, Value, dtDB_TabEsAddComIrpef.ReddFin_1Column.ColumnName)
                MyBase.Item(dtDB_TabEsAddComIrpef.ReddFin_1Column) = objValue
            End Set
        End Property

        Public ReadOnly Property ReddFin_1(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim value As Object = MyBase.Item(dtDB_TabEsAddComIrpef.ReddFin_1Column)
                ReddFin_1 = MyBase.GetFieldDec(value, dtDB_TabEsAddComIrpef.ReddFin_1Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dtDB_TabEsAddComIrpef.ReddFin_1Column), value) Then MyBase.Item(dtDB_TabEsAddComIrpef.ReddFin_1Column) = value
            End Get
        End Property

        ''' <summary>
        ''' Aliquota1 is the third member of group 1, stored as a decimal with no scale or range
        ''' enforced by the column.
        ''' </summary>
        Public Property Aliquota1() As Decimal
            Get
                Dim value As Object = MyBase.Item(dtDB_TabEsAddComIrpef.Aliquota1Column)
                Aliquota1 = MyBase.GetFieldDec(value, dtDB_TabEsAddComIrpef.Aliquota1Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dtDB_TabEsAddComIrpef.Aliquota1Column), value) Then MyBase.Item(dtDB_TabEsAddComIrpef.Aliquota1Column) = value
            End Get

            Set(ByVal Value As Decimal)
                Dim objValue As Object = MyBase.Item(dtDB_TabEsAddComIrpef.Aliquota1Column)
                MyBase.SetField(Of Decimal)(objValue, Value, dtDB_TabEsAddComIrpef.Aliquota1Column.ColumnName)
                MyBase.Item(dtDB_TabEsAddComIrpef.Aliquota1Column) = objValue
            End Set
        End Property

        Public ReadOnly Property Aliquota1(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim value As Object = MyBase.Item(dtDB_TabEsAddComIrpef.Aliquota1Column)
                Aliquota1 = MyBase.GetFieldDec(value, dtDB_TabEsAddComIrpef.Aliquota1Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dtDB_TabEsAddComIrpef.Aliquota1Column), value) Then MyBase.Item(dtDB_TabEsAddComIrpef.Aliquota1Column) = value
            End Get
        End Property

        ''' <summary>
        ''' Bar_1 closes group 1. It is a one-character string, so a longer value fails at the
        ''' column assignment.
        ''' </summary>
        Public Property Bar_1() As String
            Get
                Dim value As Object = MyBase.Item(dtDB_TabEsAddComIrpef.Bar_1Column)
                Bar_1 = MyBase.GetFieldString(value, dtDB_TabEsAddComIrpef.Bar_1Column.ColumnName)
                If Not Object.Equals(MyBase.Item(dtDB_TabEsAddComIrpef.Bar_1Column), value) Then MyBase.Item(dtDB_TabEsAddComIrpef.Bar_1Column) = value
            End Get

            Set(ByVal Value As String)
                Dim objValue As Object = MyBase.Item(dtDB_TabEsAddComIrpef.Bar_1Column)
                MyBase.SetField(Of String)(objValue, Value, dtDB_TabEsAddComIrpef.Bar_1Column.ColumnName)
                MyBase.Item(dtDB_TabEsAddComIrpef.Bar_1Column) = objValue
            End Set
        End Property

        ''' <summary>
        ''' Group 2 repeats the layout of group 1 with the suffix 2.
        ''' </summary>
        Public Property ReddIni_2() As Decimal
            Get
                Dim value As Object = MyBase.Item(dtDB_TabEsAddComIrpef.ReddIni_2Column)
                ReddIni_2 = MyBase.GetFieldDec(value, dtDB_TabEsAddComIrpef.ReddIni_2Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dtDB_TabEsAddComIrpef.ReddIni_2Column), value) Then MyBase.Item(dtDB_TabEsAddComIrpef.ReddIni_2Column) = value
            End Get

            Set(ByVal Value As Decimal)
                Dim objValue As Object = MyBase.Item(dtDB_TabEsAddComIrpef.ReddIni_2Column)
                MyBase.SetField(Of Decimal)(objValue, Value, dtDB_TabEsAddComIrpef.ReddIni_2Column.ColumnName)
                MyBase.Item(dtDB_TabEsAddComIrpef.ReddIni_2Column) = objValue
            End Set
        End Property

        Public ReadOnly Property ReddIni_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim value As Object = MyBase.Item(dtDB_TabEsAddComIrpef.ReddIni_2Column)
                ReddIni_2 = MyBase.GetFieldDec(value, dtDB_TabEsAddComIrpef.ReddIni_2Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dtDB_TabEsAddComIrpef.ReddIni_2Column), value) Then MyBase.Item(dtDB_TabEsAddComIrpef.ReddIni_2Column) = value
            End Get
        End Property

        Public Property ReddFin_2() As Decimal
            Get
                Dim value As Object = MyBase.Item(dtDB_TabEsAddComIrpef.ReddFin_2Column)
                ReddFin_2 = MyBase.GetFieldDec(value, dtDB_TabEsAddComIrpef.ReddFin_2Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dtDB_TabEsAddComIrpef.ReddFin_2Column), value) Then MyBase.Item(dtDB_TabEsAddComIrpef.ReddFin_2Column) = value
            End Get

            Set(ByVal Value As Decimal)
                Dim objValue As Object = MyBase.Item(dtDB_TabEsAddComIrpef.ReddFin_2Column)
                MyBase.SetField(Of Decimal)(objValue, Value, dtDB_TabEsAddComIrpef.ReddFin_2Column.ColumnName)
                MyBase.Item(dtDB_TabEsAddComIrpef.ReddFin_2Column) = objValue
            End Set
        End Property

        Public ReadOnly Property ReddFin_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim value As Object = MyBase.Item(dtDB_TabEsAddComIrpef.ReddFin_2Column)
                ReddFin_2 = MyBase.GetFieldDec(value, dtDB_TabEsAddComIrpef.ReddFin_2Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dtDB_TabEsAddComIrpef.ReddFin_2Column), value) Then MyBase.Item(dtDB_TabEsAddComIrpef.ReddFin_2Column) = value
            End Get
        End Property

        Public Property Aliquota2() As Decimal
            Get
                Dim value As Object = MyBase.Item(dtDB_TabEsAddComIrpef.Aliquota2Column)
                Aliquota2 = MyBase.GetFieldDec(value, dtDB_TabEsAddComIrpef.Aliquota2Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dtDB_TabEsAddComIrpef.Aliquota2Column), value) Then MyBase.Item(dtDB_TabEsAddComIrpef.Aliquota2Column) = value
            End Get

            Set(ByVal Value As Decimal)
                Dim objValue As Object = MyBase.Item(dtDB_TabEsAddComIrpef.Aliquota2Column)
                MyBase.SetField(Of Decimal)(objValue, Value, dtDB_TabEsAddComIrpef.Aliquota2Column.ColumnName)
                MyBase.Item(dtDB_TabEsAddComIrpef.Aliquota2Column) = objValue
            End Set
        End Property

        Public ReadOnly Property Aliquota2(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim value As Object = MyBase.Item(dtDB_TabEsAddComIrpef.Aliquota2Column)
                Aliquota2 = MyBase.GetFieldDec(value, dtDB_TabEsAddComIrpef.Aliquota2Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dtDB_TabEsAddComIrpef.Aliquota2Column), value) Then MyBase.Item(dtDB_TabEsAddComIrpef.Aliquota2Column) = value
            End Get
        End Property

        Public Property Bar_2() As String
            Get
                Dim value As Object = MyBase.Item(dtDB_TabEsAddComIrpef.Bar_2Column)
                Bar_2 = MyBase.GetFieldString(value, dtDB_TabEsAddComIrpef.Bar_2Column.ColumnName)
                If Not Object.Equals(MyBase.Item(dtDB_TabEsAddComIrpef.Bar_2Column), value) Then MyBase.Item(dtDB_TabEsAddComIrpef.Bar_2Column) = value
            End Get

            Set(ByVal Value As String)
                Dim objValue As Object = MyBase.Item(dtDB_TabEsAddComIrpef.Bar_2Column)
                MyBase.SetField(Of String)(objValue, Value, dtDB_TabEsAddComIrpef.Bar_2Column.ColumnName)
                MyBase.Item(dtDB_TabEsAddComIrpef.Bar_2Column) = objValue
            End Set
        End Property

        ''' <summary>
        ''' Group 3 repeats the same layout with the suffix 3.
        ''' </summary>
        Public Property ReddIni_3() As Decimal
            Get
                Dim value As Object = MyBase.Item(dtDB_TabEsAddComIrpef.ReddIni_3Column)
                ReddIni_3 = MyBase.GetFieldDec(value, dtDB_TabEsAddComIrpef.ReddIni_3Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dtDB_TabEsAddComIrpef.ReddIni_3Column), value) Then MyBase.Item(dtDB_TabEsAddComIrpef.ReddIni_3Column) = value
            End Get

            Set(ByVal Value As Decimal)
                Dim objValue As Object = MyBase.Item(dtDB_TabEsAddComIrpef.ReddIni_3Column)
                MyBase.SetField(Of Decimal)(objValue, Value, dtDB_TabEsAddComIrpef.ReddIni_3Column.ColumnName)
                MyBase.Item(dtDB_TabEsAddComIrpef.ReddIni_3Column) = objValue
            End Set
        End Property

        Public ReadOnly Property ReddIni_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim value As Object = MyBase.Item(dtDB_TabEsAddComIrpef.ReddIni_3Column)
                ReddIni_3 = MyBase.GetFieldDec(value, dtDB_TabEsAddComIrpef.ReddIni_3Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dtDB_TabEsAddComIrpef.ReddIni_3Column), value) Then MyBase.Item(dtDB_TabEsAddComIrpef.ReddIni_3Column) = value
            End Get
        End Property

        Public Property ReddFin_3() As Decimal
            Get
                Dim value As Object = MyBase.Item(dtDB_TabEsAddComIrpef.ReddFin_3Column)
                ReddFin_3 = MyBase.GetFieldDec(value, dtDB_TabEsAddComIrpef.ReddFin_3Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dtDB_TabEsAddComIrpef.ReddFin_3Column), value) Then MyBase.Item(dtDB_TabEsAddComIrpef.ReddFin_3Column) = value
            End Get

            Set(ByVal Value As Decimal)
                Dim objValue As Object = MyBase.Item(dtDB_TabEsAddComIrpef.ReddFin_3Column)
                MyBase.SetField(Of Decimal)(objValue, Value, dtDB_TabEsAddComIrpef.ReddFin_3Column.ColumnName)
                MyBase.Item(dtDB_TabEsAddComIrpef.ReddFin_3Column) = objValue
            End Set
        End Property

        Public ReadOnly Property ReddFin_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim value As Object = MyBase.Item(dtDB_TabEsAddComIrpef.ReddFin_3Column)
                ReddFin_3 = MyBase.GetFieldDec(value, dtDB_TabEsAddComIrpef.ReddFin_3Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dtDB_TabEsAddComIrpef.ReddFin_3Column), value) Then MyBase.Item(dtDB_TabEsAddComIrpef.ReddFin_3Column) = value
            End Get
        End Property

        Public Property Aliquota3() As Decimal
            Get
                Dim value As Object = MyBase.Item(dtDB_TabEsAddComIrpef.Aliquota3Column)
                Aliquota3 = MyBase.GetFieldDec(value, dtDB_TabEsAddComIrpef.Aliquota3Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dtDB_TabEsAddComIrpef.Aliquota3Column), value) Then MyBase.Item(dtDB_TabEsAddComIrpef.Aliquota3Column) = value
            End Get

            Set(ByVal Value As Decimal)
                Dim objValue As Object = MyBase.Item(dtDB_TabEsAddComIrpef.Aliquota3Column)
                MyBase.SetField(Of Decimal)(objValue, Value, dtDB_TabEsAddComIrpef.Aliquota3Column.ColumnName)
                MyBase.Item(dtDB_TabEsAddComIrpef.Aliquota3Column) = objValue
            End Set
        End Property

        Public ReadOnly Property Aliquota3(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim value As Object = MyBase.Item(dtDB_TabEsAddComIrpef.Aliquota3Column)
                Aliquota3 = MyBase.GetFieldDec(value, dtDB_TabEsAddComIrpef.Aliquota3Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dtDB_TabEsAddComIrpef.Aliquota3Column), value) Then MyBase.Item(dtDB_TabEsAddComIrpef.Aliquota3Column) = value
            End Get
        End Property

        Public Property Bar_3() As String
            Get
                Dim value As Object = MyBase.Item(dtDB_TabEsAddComIrpef.Bar_3Column)
                Bar_3 = MyBase.GetFieldString(value, dtDB_TabEsAddComIrpef.Bar_3Column.ColumnName)
                If Not Object.Equals(MyBase.Item(dtDB_TabEsAddComIrpef.Bar_3Column), value) Then MyBase.Item(dtDB_TabEsAddComIrpef.Bar_3Column) = value
            End Get

            Set(ByVal Value As String)
                Dim objValue As Object = MyBase.Item(dtDB_TabEsAddComIrpef.Bar_3Column)
                MyBase.SetField(Of String)(objValue, Value, dtDB_TabEsAddComIrpef.Bar_3Column.ColumnName)
                MyBase.Item(dtDB_TabEsAddComIrpef.Bar_3Column) = objValue
            End Set
        End Property

        ''' <summary>
        ''' Group 4 repeats the same layout with the suffix 4.
        ''' </summary>
        Public Property ReddIni_4() As Decimal
            Get
                Dim value As Object = MyBase.Item(dtDB_TabEsAddComIrpef.ReddIni_4Column)
                ReddIni_4 = MyBase.GetFieldDec(value, dtDB_TabEsAddComIrpef.ReddIni_4Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dtDB_TabEsAddComIrpef.ReddIni_4Column), value) Then MyBase.Item(dtDB_TabEsAddComIrpef.ReddIni_4Column) = value
            End Get

            Set(ByVal Value As Decimal)
                Dim objValue As Object = MyBase.Item(dtDB_TabEsAddComIrpef.ReddIni_4Column)
                MyBase.SetField(Of Decimal)(objValue, Value, dtDB_TabEsAddComIrpef.ReddIni_4Column.ColumnName)
                MyBase.Item(dtDB_TabEsAddComIrpef.ReddIni_4Column) = objValue
            End Set
        End Property

        Public ReadOnly Property ReddIni_4(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim value As Object = MyBase.Item(dtDB_TabEsAddComIrpef.ReddIni_4Column)
                ReddIni_4 = MyBase.GetFieldDec(value, dtDB_TabEsAddComIrpef.ReddIni_4Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dtDB_TabEsAddComIrpef.ReddIni_4Column), value) Then MyBase.Item(dtDB_TabEsAddComIrpef.ReddIni_4Column) = value
            End Get
        End Property

        Public Property ReddFin_4() As Decimal
            Get
                Dim value As Object = MyBase.Item(dtDB_TabEsAddComIrpef.ReddFin_4Column)
                ReddFin_4 = MyBase.GetFieldDec(value, dtDB_TabEsAddComIrpef.ReddFin_4Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dtDB_TabEsAddComIrpef.ReddFin_4Column), value) Then MyBase.Item(dtDB_TabEsAddComIrpef.ReddFin_4Column) = value
            End Get

            Set(ByVal Value As Decimal)
                Dim objValue As Object = MyBase.Item(dtDB_TabEsAddComIrpef.ReddFin_4Column)
                MyBase.SetField(Of Decimal)(objValue, Value, dtDB_TabEsAddComIrpef.ReddFin_4Column.ColumnName)
                MyBase.Item(dtDB_TabEsAddComIrpef.ReddFin_4Column) = objValue
            End Set
        End Property

        Public ReadOnly Property ReddFin_4(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim value As Object = MyBase.Item(dtDB_TabEsAddComIrpef.ReddFin_4Column)
                ReddFin_4 = MyBase.GetFieldDec(value, dtDB_TabEsAddComIrpef.ReddFin_4Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dtDB_TabEsAddComIrpef.ReddFin_4Column), value) Then MyBase.Item(dtDB_TabEsAddComIrpef.ReddFin_4Column) = value
            End Get
        End Property

        Public Property Aliquota4() As Decimal
            Get
                Dim value As Object = MyBase.Item(dtDB_TabEsAddComIrpef.Aliquota4Column)
                Aliquota4 = MyBase.GetFieldDec(value, dtDB_TabEsAddComIrpef.Aliquota4Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dtDB_TabEsAddComIrpef.Aliquota4Column), value) Then MyBase.Item(dtDB_TabEsAddComIrpef.Aliquota4Column) = value
            End Get

            Set(ByVal Value As Decimal)
                Dim objValue As Object = MyBase.Item(dtDB_TabEsAddComIrpef.Aliquota4Column)
                MyBase.SetField(Of Decimal)(objValue, Value, dtDB_TabEsAddComIrpef.Aliquota4Column.ColumnName)
                MyBase.Item(dtDB_TabEsAddComIrpef.Aliquota4Column) = objValue
            End Set
        End Property

        Public ReadOnly Property Aliquota4(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim value As Object = MyBase.Item(dtDB_TabEsAddComIrpef.Aliquota4Column)
                Aliquota4 = MyBase.GetFieldDec(value, dtDB_TabEsAddComIrpef.Aliquota4Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dtDB_TabEsAddComIrpef.Aliquota4Column), value) Then MyBase.Item(dtDB_TabEsAddComIrpef.Aliquota4Column) = value
            End Get
        End Property

        Public Property Bar_4() As String
            Get
                Dim value As Object = MyBase.Item(dtDB_TabEsAddComIrpef.Bar_4Column)
                Bar_4 = MyBase.GetFieldString(value, dtDB_TabEsAddComIrpef.Bar_4Column.ColumnName)
                If Not Object.Equals(MyBase.Item(dtDB_TabEsAddComIrpef.Bar_4Column), value) Then MyBase.Item(dtDB_TabEsAddComIrpef.Bar_4Column) = value
            End Get

            Set(ByVal Value As String)
                Dim objValue As Object = MyBase.Item(dtDB_TabEsAddComIrpef.Bar_4Column)
                MyBase.SetField(Of String)(objValue, Value, dtDB_TabEsAddComIrpef.Bar_4Column.ColumnName)
                MyBase.Item(dtDB_TabEsAddComIrpef.Bar_4Column) = objValue
            End Set
        End Property

        ''' <summary>
        ''' Group 5 is the last repetition of the layout, with the suffix 5.
        ''' </summary>
        Public Property ReddIni_5() As Decimal
            Get
                Dim value As Object = MyBase.Item(dtDB_TabEsAddComIrpef.ReddIni_5Column)
                ReddIni_5 = MyBase.GetFieldDec(value, dtDB_TabEsAddComIrpef.ReddIni_5Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dtDB_TabEsAddComIrpef.ReddIni_5Column), value) Then MyBase.Item(dtDB_TabEsAddComIrpef.ReddIni_5Column) = value
            End Get

            Set(ByVal Value As Decimal)
                Dim objValue As Object = MyBase.Item(dtDB_TabEsAddComIrpef.ReddIni_5Column)
                MyBase.SetField(Of Decimal)(objValue, Value, dtDB_TabEsAddComIrpef.ReddIni_5Column.ColumnName)
                MyBase.Item(dtDB_TabEsAddComIrpef.ReddIni_5Column) = objValue
            End Set
        End Property

        Public ReadOnly Property ReddIni_5(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim value As Object = MyBase.Item(dtDB_TabEsAddComIrpef.ReddIni_5Column)
                ReddIni_5 = MyBase.GetFieldDec(value, dtDB_TabEsAddComIrpef.ReddIni_5Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dtDB_TabEsAddComIrpef.ReddIni_5Column), value) Then MyBase.Item(dtDB_TabEsAddComIrpef.ReddIni_5Column) = value
            End Get
        End Property

        Public Property ReddFin_5() As Decimal
            Get
                Dim value As Object = MyBase.Item(dtDB_TabEsAddComIrpef.ReddFin_5Column)
                ReddFin_5 = MyBase.GetFieldDec(value, dtDB_TabEsAddComIrpef.ReddFin_5Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dtDB_TabEsAddComIrpef.ReddFin_5Column), value) Then MyBase.Item(dtDB_TabEsAddComIrpef.ReddFin_5Column) = value
            End Get

            Set(ByVal Value As Decimal)
                Dim objValue As Object = MyBase.Item(dtDB_TabEsAddComIrpef.ReddFin_5Column)
                MyBase.SetField(Of Decimal)(objValue, Value, dtDB_TabEsAddComIrpef.ReddFin_5Column.ColumnName)
                MyBase.Item(dtDB_TabEsAddComIrpef.ReddFin_5Column) = objValue
            End Set
        End Property

        Public ReadOnly Property ReddFin_5(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim value As Object = MyBase.Item(dtDB_TabEsAddComIrpef.ReddFin_5Column)
                ReddFin_5 = MyBase.GetFieldDec(value, dtDB_TabEsAddComIrpef.ReddFin_5Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dtDB_TabEsAddComIrpef.ReddFin_5Column), value) Then MyBase.Item(dtDB_TabEsAddComIrpef.ReddFin_5Column) = value
            End Get
        End Property

        Public Property Aliquota5() As Decimal
            Get
                Dim value As Object = MyBase.Item(dtDB_TabEsAddComIrpef.Aliquota5Column)
                Aliquota5 = MyBase.GetFieldDec(value, dtDB_TabEsAddComIrpef.Aliquota5Column.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dtDB_TabEsAddComIrpef.Aliquota5Column), value) Then MyBase.Item(dtDB_TabEsAddComIrpef.Aliquota5Column) = value
            End Get

            Set(ByVal Value As Decimal)
                Dim objValue As Object = MyBase.Item(dtDB_TabEsAddComIrpef.Aliquota5Column)
                MyBase.SetField(Of Decimal)(objValue, Value, dtDB_TabEsAddComIrpef.Aliquota5Column.ColumnName)
                MyBase.Item(dtDB_TabEsAddComIrpef.Aliquota5Column) = objValue
            End Set
        End Property

        Public ReadOnly Property Aliquota5(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim value As Object = MyBase.Item(dtDB_TabEsAddComIrpef.Aliquota5Column)
                Aliquota5 = MyBase.GetFieldDec(value, dtDB_TabEsAddComIrpef.Aliquota5Column.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dtDB_TabEsAddComIrpef.Aliquota5Column), value) Then MyBase.Item(dtDB_TabEsAddComIrpef.Aliquota5Column) = value
            End Get
        End Property

        Public Property Bar_5() As String
            Get
                Dim value As Object = MyBase.Item(dtDB_TabEsAddComIrpef.Bar_5Column)
                Bar_5 = MyBase.GetFieldString(value, dtDB_TabEsAddComIrpef.Bar_5Column.ColumnName)
                If Not Object.Equals(MyBase.Item(dtDB_TabEsAddComIrpef.Bar_5Column), value) Then MyBase.Item(dtDB_TabEsAddComIrpef.Bar_5Column) = value
            End Get

            Set(ByVal Value As String)
                Dim objValue As Object = MyBase.Item(dtDB_TabEsAddComIrpef.Bar_5Column)
                MyBase.SetField(Of String)(objValue, Value, dtDB_TabEsAddComIrpef.Bar_5Column.ColumnName)
                MyBase.Item(dtDB_TabEsAddComIrpef.Bar_5Column) = objValue
            End Set
        End Property

        ''' <summary>
        ''' Up to three characters, read and written with the string helpers.
        ''' </summary>
        Public Property CasiPart() As String
            Get
                Dim value As Object = MyBase.Item(dtDB_TabEsAddComIrpef.CasiPartColumn)
                CasiPart = MyBase.GetFieldString(value, dtDB_TabEsAddComIrpef.CasiPartColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(dtDB_TabEsAddComIrpef.CasiPartColumn), value) Then MyBase.Item(dtDB_TabEsAddComIrpef.CasiPartColumn) = value
            End Get

            Set(ByVal Value As String)
                Dim objValue As Object = MyBase.Item(dtDB_TabEsAddComIrpef.CasiPartColumn)
                MyBase.SetField(Of String)(objValue, Value, dtDB_TabEsAddComIrpef.CasiPartColumn.ColumnName)
                MyBase.Item(dtDB_TabEsAddComIrpef.CasiPartColumn) = objValue
            End Set
        End Property

        ''' <summary>
        ''' The Int16 cell is read through GetFieldShort and written through SetField(Of Int16). The
        ''' parameter type already limits values to -32768 through 32767.
        ''' </summary>
        Public Property Eta() As Int16
            Get
                Dim value As Object = MyBase.Item(dtDB_TabEsAddComIrpef.EtaColumn)
                Eta = MyBase.GetFieldShort(value, dtDB_TabEsAddComIrpef.EtaColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(dtDB_TabEsAddComIrpef.EtaColumn), value) Then MyBase.Item(dtDB_TabEsAddComIrpef.EtaColumn) = value
            End Get

            Set(ByVal Value As Int16)
                Dim objValue As Object = MyBase.Item(dtDB_TabEsAddComIrpef.EtaColumn)
                MyBase.SetField(Of Int16)(objValue, Value, dtDB_TabEsAddComIrpef.EtaColumn.ColumnName)
                MyBase.Item(dtDB_TabEsAddComIrpef.EtaColumn) = objValue
            End Set
        End Property

        ''' <summary>
        ''' AliqAgev uses the decimal pattern, with its own bolNegative overload below.
        ''' </summary>
        Public Property AliqAgev() As Decimal
            Get
                Dim value As Object = MyBase.Item(dtDB_TabEsAddComIrpef.AliqAgevColumn)
                AliqAgev = MyBase.GetFieldDec(value, dtDB_TabEsAddComIrpef.AliqAgevColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(dtDB_TabEsAddComIrpef.AliqAgevColumn), value) Then MyBase.Item(dtDB_TabEsAddComIrpef.AliqAgevColumn) = value
            End Get

            Set(ByVal Value As Decimal)
                Dim objValue As Object = MyBase.Item(dtDB_TabEsAddComIrpef.AliqAgevColumn)
                MyBase.SetField(Of Decimal)(objValue, Value, dtDB_TabEsAddComIrpef.AliqAgevColumn.ColumnName)
                MyBase.Item(dtDB_TabEsAddComIrpef.AliqAgevColumn) = objValue
            End Set
        End Property

        ''' <summary>
        ''' Same bolNegative overload pattern as the numbered groups, for AliqAgev.
        ''' </summary>
        Public ReadOnly Property AliqAgev(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim value As Object = MyBase.Item(dtDB_TabEsAddComIrpef.AliqAgevColumn)
                AliqAgev = MyBase.GetFieldDec(value, dtDB_TabEsAddComIrpef.AliqAgevColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(dtDB_TabEsAddComIrpef.AliqAgevColumn), value) Then MyBase.Item(dtDB_TabEsAddComIrpef.AliqAgevColumn) = value
            End Get
        End Property

        ''' <summary>
        ''' Reads the generated identity through GetFieldInt. Setting it replaces the generated
        ''' value, and this class does not check whether another row already holds the same number.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Dim value As Object = MyBase.Item(dtDB_TabEsAddComIrpef.Sys_IdentityColumn)
                Sys_Identity = MyBase.GetFieldInt(value, dtDB_TabEsAddComIrpef.Sys_IdentityColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(dtDB_TabEsAddComIrpef.Sys_IdentityColumn), value) Then MyBase.Item(dtDB_TabEsAddComIrpef.Sys_IdentityColumn) = value
            End Get

            Set(ByVal Value As Integer)
                Dim objValue As Object = MyBase.Item(dtDB_TabEsAddComIrpef.Sys_IdentityColumn)
                MyBase.SetField(Of Integer)(objValue, Value, dtDB_TabEsAddComIrpef.Sys_IdentityColumn.ColumnName)
                MyBase.Item(dtDB_TabEsAddComIrpef.Sys_IdentityColumn) = objValue
            End Set
        End Property

    End Class

End Class
