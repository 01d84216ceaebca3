Option Explicit On

Imports System
Imports System.Data
Imports System.Collections
Imports System.Runtime.Serialization
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase


''' <summary>
''' Typed data set holding the single table "740_092". Binary serialization goes through the
''' protected constructor, which rebuilds the tables from the stored XML schema.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> Public Class ds740_092
    Inherits DataSetBase

    ''' <summary>
    ''' This field must be refreshed by InitVars whenever the Tables collection is rebuilt,
    ''' otherwise _740_092 points at a table that is no longer in the set.
    ''' </summary>
    Private dt740_092 As _740_092DataTable

    ''' <summary>
    ''' A new instance gets its table and constraint from InitClass, so no schema is needed.
    ''' </summary>
    Public Sub New()
        ' InitClass adds the typed table with all columns and the key, and it also sets dt740_092,
        ' so the _740_092 property returns that table as soon as construction ends and no InitVars
        ' call is needed.
        InitClass()
    End Sub

    ''' <summary>
    ''' Binary deserialization calls this constructor. The "XmlSchema" entry is read first so that
    ''' the layout exists before GetSerializationData loads any rows into it.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' info.GetValue throws SerializationException when no "XmlSchema" entry exists. The Else
        ' branch is therefore reached only when the stored entry is Nothing.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not strSchema Is Nothing Then
            ' The schema is read into a separate DataSet first. This lets the typed table be
            ' created and added to Me before anything is merged, as the comment below needs.
            Dim ds As New DataSet()
            ' ReadXmlSchema takes the table, column and constraint definitions from the string. A
            ' schema that cannot be parsed throws here, before any table has been added to Me.
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))

            ' The typed table has to be in Tables before Merge runs. Merge then fills the existing
            ' table of that name with the schema's columns. If the table were missing, Merge would
            ' add a plain DataTable, and the CType in InitVars would throw InvalidCastException.
            If Not ds.Tables("740_092") Is Nothing Then Tables.Add(New _740_092DataTable(ds.Tables("740_092")))

            ' DataSetName and EnforceConstraints are copied from the stored schema rather than set
            ' to the values that InitClass uses. A deserialized set therefore keeps the settings
            ' the serialized set had, even if they differ from "ds740_092" and True.
            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints

            ' The schema-only data set holds no rows, so this Merge brings over structure only.
            ' MissingSchemaAction.Add supplies every column the typed table lacks, which is all of
            ' them for a table built by the constructor that takes a DataTable.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars has to come after Merge, because the columns it looks up by name exist only
            ' from that point.
            InitVars()
        Else
            ' Without a schema the layout is rebuilt from InitClass, with the full column list and
            ' the key constraint.
            InitClass()
        End If
        ' This runs in both branches and only after the tables are in place.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Friend, so that both Clone and the serialization constructor can rebind the cached table
    ''' field after Tables has been rebuilt. Both of them call this method after the table is in
    ''' place.
    ''' </summary>
    Friend Sub InitVars()

        ' CType throws InvalidCastException if Tables holds a plain DataTable named "740_092". A
        ' missing table is allowed: the field stays Nothing and _740_092 returns Nothing.
        dt740_092 = CType(Tables("740_092"), _740_092DataTable)
        ' The table's own InitVars rebinds its column fields by name. Skipping it after a merge
        ' would leave those fields Nothing, and every column property and row accessor of the
        ' typed table would then fail.
        If Not (dt740_092 Is Nothing) Then dt740_092.InitVars()

    End Sub

    ''' <summary>
    ''' Only the two constructors call this private method, and each does so on an empty Tables
    ''' collection. Tables.Add rejects a second table with the same name, so a second call on the
    ''' same instance would fail.
    ''' </summary>
    Private Sub InitClass()

        ' This name is written into the schema when the set is serialized, and the serialization
        ' constructor restores it from there through DataSetName.
        DataSetName = "ds740_092"
        ' With constraints enforced, key uniqueness and non-null rules are checked on every Add
        ' and on every change to a key column.
        EnforceConstraints = True

        ' The field is assigned before Add, so it and Tables refer to the same instance. The
        ' parameterless table constructor has already created the columns and the key constraint,
        ' so Add brings the complete layout into the set in one step.
        dt740_092 = New _740_092DataTable()
        Tables.Add(dt740_092)


    End Sub

    ''' <summary>
    ''' Returning False stops design-time serialization from writing the Tables and Relations
    ''' collections. The layout comes from InitClass or from the "XmlSchema" entry instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' This does the same for the Relations collection. InitClass adds no relation, so the layout
    ''' has nothing to write here either way.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type equals objType exactly. A table of a subclass
    ''' does not match, and Nothing comes back when no table matches. The match is converted to
    ''' DataTableBase on return, so asking for a type not derived from it fails with
    ''' InvalidCastException if such a table is present.
    ''' </summary>
    Public Overloads Function GetTabellaByType(ByVal objType As Type) As DataTableBase

        Dim currTable As DataTable
        ' Tables is walked in the order the tables were added, and the first exact type match
        ' wins. With GetType(_740_092DataTable) the result is the same table that the _740_092
        ' property returns, as long as the set holds one table of that type.
        For Each currTable In Tables
            ' Comparing Type objects with Object.Equals checks type identity, so no
            ' IsAssignableFrom-style matching takes place.
            If Object.Equals(currTable.GetType(), objType) Then Return currTable
        Next
        ' This line is reached both when Tables is empty and when no table has exactly the
        ' requested type.
        Return Nothing

    End Function

    Public ReadOnly Property _740_092 As _740_092DataTable
        Get
            ' The property returns the cached field rather than looking the table up by name. It
            ' is therefore only as current as the last InitClass or InitVars call on this
            ' instance.
            Return dt740_092
        End Get
    End Property


    ''' <summary>
    ''' DataSet.Clone copies the schema but no rows. InitVars rebinds dt740_092 to the table the
    ''' clone actually holds, so the _740_092 property of the clone returns its own table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        ' The cast holds because DataSet.Clone creates the new instance from the runtime type,
        ' ds740_092, before it copies the structure into it.
        Dim retObj As ds740_092 = CType(MyBase.Clone(), ds740_092)
        retObj.InitVars()
        ' The caller gets a set with the same tables, columns, constraints and primary key, but
        ' with no rows.
        Return retObj
    End Function


    ''' <summary>
    ''' Typed table whose column fields are set either by InitClass or by InitVars after a merge.
    ''' Every row accessor reads through these fields, so one of the two must have run before the
    ''' first row is touched.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _740_092DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Each column has one field. InitClass fills these fields for a new table, and InitVars
        ''' fills them after Clone or Merge. The column properties and all row accessors read these
        ''' fields and never look a column up by name.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalcolo As DataColumn
        Private dcCodZFU As DataColumn
        Private dcPerImp As DataColumn
        Private dcDip As DataColumn
        Private dcReddZFU As DataColumn
        Private dcReddZFU_RG As DataColumn
        Private dcReddZFU_RF As DataColumn
        Private dcLimMaxAgev As DataColumn
        Private dcPercAgev As DataColumn
        Private dcReddFruito As DataColumn
        Private dcReddFruito_RH As DataColumn
        Private dcReddFruito_RHProf As DataColumn
        Private dcReddFruito_RG As DataColumn
        Private dcReddFruito_RF As DataColumn
        Private dcAmmAgev As DataColumn
        Private dcAmmUtAcc As DataColumn
        Private dcDifferenza As DataColumn
        Private dcFlagReddFruito As DataColumn
        Private dcProvenienza As DataColumn
        Private dcCodFis As DataColumn
        Private dcPercImpr As DataColumn
        Private dcReddEseImpr As DataColumn
        Private dcReddZFU_RE As DataColumn
        Private dcReddFruito_RE As DataColumn
        Private dcCalcEccSaldoF24 As DataColumn
        Private dcEccSaldoF24 As DataColumn
        Private dcAmmAgevolazione As DataColumn
        Private dcEccVersSaldo As DataColumn
        Private dcDiffSeguito As DataColumn
        Private dcDiffDaVersare As DataColumn
        Private dcProStato As DataColumn
        ''' <summary>
        ''' Sys_NumArc and Sys_Identity are parts of the primary key built in InitClass. Sys_NumDic
        ''' is outside the key but still rejects DBNull.
        ''' </summary>
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' InitClass creates the columns and binds the fields directly, so this path needs no
        ''' InitVars.
        ''' </summary>
        Friend Sub New()
            ' The name passed here has to equal the "740_092" that the data set looks up in
            ' InitVars and in the serialization constructor. A table under any other name would
            ' leave the set's typed field Nothing.
            MyBase.New("740_092")
            ' InitClass runs before the base settings below, so the columns and the key constraint
            ' already exist by the time those settings are assigned.
            InitClass()
            MyBase.NomeDatabase = "TELROTRO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' This constructor takes only the name from table and adds no columns; they arrive later
        ''' through Merge. The base settings must stay identical to those in the parameterless
        ''' constructor.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            ' table.TableName is evaluated before the base is built, so passing Nothing fails here
            ' with NullReferenceException. The rows, columns and constraints of table are not
            ' copied.
            MyBase.New(table.TableName)
            MyBase.NomeDatabase = "TELROTRO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Columns(name) returns Nothing for a name that is not in the table. A column missing from
        ''' a merged schema leaves its field Nothing, and its accessor fails with
        ''' NullReferenceException on first use.
        ''' </summary>
        Friend Sub InitVars()

            ' DataColumnCollection tries an exact name match first and then a case-insensitive
            ' one. A merged column spelled "flag" would therefore still bind to dcFLAG, unless two
            ' columns differ only in case.
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcCalcolo = MyBase.Columns("Calcolo")
            dcCodZFU = MyBase.Columns("CodZFU")
            dcPerImp = MyBase.Columns("PerImp")
            dcDip = MyBase.Columns("Dip")
            dcReddZFU = MyBase.Columns("ReddZFU")
            dcReddZFU_RG = MyBase.Columns("ReddZFU_RG")
            dcReddZFU_RF = MyBase.Columns("ReddZFU_RF")
            dcLimMaxAgev = MyBase.Columns("LimMaxAgev")
            dcPercAgev = MyBase.Columns("PercAgev")
            dcReddFruito = MyBase.Columns("ReddFruito")
            dcReddFruito_RH = MyBase.Columns("ReddFruito_RH")
            dcReddFruito_RHProf = MyBase.Columns("ReddFruito_RHProf")
            dcReddFruito_RG = MyBase.Columns("ReddFruito_RG")
            dcReddFruito_RF = MyBase.Columns("ReddFruito_RF")
            dcAmmAgev = MyBase.Columns("AmmAgev")
            dcAmmUtAcc = MyBase.Columns("AmmUtAcc")
            dcDifferenza = MyBase.Columns("Differenza")
            dcFlagReddFruito = MyBase.Columns("FlagReddFruito")
            dcProvenienza = MyBase.Columns("Provenienza")
            dcCodFis = MyBase.Columns("CodFis")
            dcPercImpr = MyBase.Columns("PercImpr")
            dcReddEseImpr = MyBase.Columns("ReddEseImpr")
            dcReddZFU_RE = MyBase.Columns("ReddZFU_RE")
            dcReddFruito_RE = MyBase.Columns("ReddFruito_RE")
            dcCalcEccSaldoF24 = MyBase.Columns("CalcEccSaldoF24")
            dcEccSaldoF24 = MyBase.Columns("EccSaldoF24")
            dcAmmAgevolazione = MyBase.Columns("AmmAgevolazione")
            dcEccVersSaldo = MyBase.Columns("EccVersSaldo")
            dcDiffSeguito = MyBase.Columns("DiffSeguito")
            dcDiffDaVersare = MyBase.Columns("DiffDaVersare")
            dcProStato = MyBase.Columns("ProStato")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            ' Each field is looked up independently of the others, so the order of these
            ' assignments does not matter. A missing column affects only its own field.
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")

        End Sub

        ''' <summary>
        ''' The columns are added in a fixed order, and that order becomes their ordinal position in
        ''' Columns and in ItemArray. Inserting a column here shifts the index of every column after
        ''' it.
        ''' </summary>
        Private Sub InitClass()

            ' MappingType.Element makes the column an XML element when the set is written as XML
            ' or as the schema stored for serialization.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, MappingType.Element)
            ' MaxLength is checked on assignment to a string column. A FLAG longer than 1
            ' character raises ArgumentException rather than being cut, and the same holds for
            ' every MaxLength below, for example 16 characters for CodFis.
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, MappingType.Element)
            ' DatVar accepts at most 6 characters and OraVar at most 4. As with every MaxLength in
            ' this method, these limits are also written into the XML schema and come back after
            ' deserialization.
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The "PK" entry is only metadata stored on the column. The key ADO.NET actually
            ' enforces is the constraint added at the end of InitClass.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            ' No column except Sys_Identity has a DefaultValue or AutoIncrement. Every other cell
            ' of a row from NewRow, Calcolo included, starts as DBNull until it is set, and what a
            ' getter returns for DBNull depends on the GetField helper it uses.
            dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcCalcolo)
            dcCodZFU = New DataColumn("CodZFU", GetType(System.String), Nothing, MappingType.Element)
            dcCodZFU.MaxLength = 2
            ' CodZFU carries the "PK" extended property but is not one of the columns of
            ' Uqc740_092. ADO.NET therefore does not enforce its uniqueness, and FindByKey does
            ' not take it as an argument.
            dcCodZFU.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcCodZFU)
            ' PerImp and Dip are plain Int16 columns. Their setters apply no value check, so any
            ' Int16, negative values included, reaches the row.
            dcPerImp = New DataColumn("PerImp", GetType(System.Int16), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcPerImp)
            dcDip = New DataColumn("Dip", GetType(System.Int16), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcDip)
            ' The amount columns are Int64, while PercAgev and PercImpr are Decimal. The row
            ' properties use GetFieldlong for the first kind and GetFieldDec for the second, so a
            ' type change here must be mirrored there.
            dcReddZFU = New DataColumn("ReddZFU", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcReddZFU)
            dcReddZFU_RG = New DataColumn("ReddZFU_RG", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcReddZFU_RG)
            dcReddZFU_RF = New DataColumn("ReddZFU_RF", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcReddZFU_RF)
            dcLimMaxAgev = New DataColumn("LimMaxAgev", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcLimMaxAgev)
            ' PercAgev uses Decimal, so fractional percentages are stored exactly: 12.5 is kept as
            ' 12.5 and is not rounded the way a binary floating-point value could be.
            dcPercAgev = New DataColumn("PercAgev", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcPercAgev)
            dcReddFruito = New DataColumn("ReddFruito", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcReddFruito)
            dcReddFruito_RH = New DataColumn("ReddFruito_RH", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcReddFruito_RH)
            dcReddFruito_RHProf = New DataColumn("ReddFruito_RHProf", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcReddFruito_RHProf)
            dcReddFruito_RG = New DataColumn("ReddFruito_RG", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcReddFruito_RG)
            dcReddFruito_RF = New DataColumn("ReddFruito_RF", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcReddFruito_RF)
            dcAmmAgev = New DataColumn("AmmAgev", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcAmmAgev)
            dcAmmUtAcc = New DataColumn("AmmUtAcc", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcAmmUtAcc)
            dcDifferenza = New DataColumn("Differenza", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcDifferenza)
            ' FlagReddFruito and Provenienza are both Int16. Only the Provenienza setter limits
            ' the values it accepts.
            dcFlagReddFruito = New DataColumn("FlagReddFruito", GetType(System.Int16), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcFlagReddFruito)
            dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcProvenienza)
            ' CodFis is the longest string column, at 16 characters. It is not part of the key, so
            ' repeated values across rows are allowed.
            dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, MappingType.Element)
            dcCodFis.MaxLength = 16
            MyBase.Columns.Add(dcCodFis)
            dcPercImpr = New DataColumn("PercImpr", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcPercImpr)
            dcReddEseImpr = New DataColumn("ReddEseImpr", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcReddEseImpr)
            dcReddZFU_RE = New DataColumn("ReddZFU_RE", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcReddZFU_RE)
            dcReddFruito_RE = New DataColumn("ReddFruito_RE", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcReddFruito_RE)
            ' The two columns with similar names have different types. CalcEccSaldoF24 is Int16,
            ' read with GetFieldShort and without a bolNegative overload, while EccSaldoF24 is
            ' Int64 and has the overload.
            dcCalcEccSaldoF24 = New DataColumn("CalcEccSaldoF24", GetType(System.Int16), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcCalcEccSaldoF24)
            dcEccSaldoF24 = New DataColumn("EccSaldoF24", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcEccSaldoF24)
            dcAmmAgevolazione = New DataColumn("AmmAgevolazione", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcAmmAgevolazione)
            dcEccVersSaldo = New DataColumn("EccVersSaldo", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcEccVersSaldo)
            dcDiffSeguito = New DataColumn("DiffSeguito", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcDiffSeguito)
            dcDiffDaVersare = New DataColumn("DiffDaVersare", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcDiffDaVersare)
            dcProStato = New DataColumn("ProStato", GetType(System.Int16), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcProStato)
            ' Sys_NumArc is a key part of at most 3 characters. FindByKey passes it as a String in
            ' the fourth position.
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, MappingType.Element)
            ' AutoIncrement assigns the value when NewRow creates the row, starting at 1 and
            ' rising by 1 within this table instance. A row therefore has its Sys_Identity before
            ' it is added.
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            ' The seed and the step are written as Long literals because AutoIncrementSeed and
            ' AutoIncrementStep are Int64 properties, even though the column itself holds Int32
            ' values.
            dcSys_Identity.AutoIncrementSeed = 1L
            dcSys_Identity.AutoIncrementStep = 1L
            MyBase.Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, MappingType.Element)
            ' Sys_NumDic has no default and rejects DBNull. Adding a row without setting it raises
            ' NoNullAllowedException.
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)
            ' With isPrimaryKey True this constraint also sets the table's PrimaryKey to these
            ' five columns, in this order. Rows.Find in FindByKey matches against that key.
            ' Setting the key makes all five columns non-nullable, so the three key strings and
            ' Sys_NumArc must be filled before a row is added. Two rows that are equal except for
            ' Sys_Identity, say 1 and 2, are both accepted. An exact repeat raises
            ' ConstraintException while EnforceConstraints is True.
            MyBase.Constraints.Add(New UniqueConstraint("Uqc740_092", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))

        End Sub

        ''' <summary>
        ''' These properties let callers hand a DataColumn to the row's Item indexer, to IsNull or
        ''' to a DataView without spelling the column name. Each one returns the field that
        ''' InitClass or InitVars last bound.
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
        ''' ChiavePadreDicColumn, ChiavePadreCustomColumn, ChiaveCustomColumn, Sys_NumArcColumn and
        ''' Sys_IdentityColumn return the five primary-key columns, in the same order that FindByKey
        ''' expects its arguments.
        ''' </summary>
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

        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return dcCalcolo
            End Get
        End Property

        ''' <summary>
        ''' CodZFUColumn returns a column that carries the "PK" extended property but is not among
        ''' the columns of PrimaryKey.
        ''' </summary>
        Public ReadOnly Property CodZFUColumn() As DataColumn
            Get
                Return dcCodZFU
            End Get
        End Property

        Public ReadOnly Property PerImpColumn() As DataColumn
            Get
                Return dcPerImp
            End Get
        End Property

        Public ReadOnly Property DipColumn() As DataColumn
            Get
                Return dcDip
            End Get
        End Property

        Public ReadOnly Property ReddZFUColumn() As DataColumn
            Get
                Return dcReddZFU
            End Get
        End Property

        Public ReadOnly Property ReddZFU_RGColumn() As DataColumn
            Get
                Return dcReddZFU_RG
            End Get
        End Property

        Public ReadOnly Property ReddZFU_RFColumn() As DataColumn
            Get
                Return dcReddZFU_RF
            End Get
        End Property

        Public ReadOnly Property LimMaxAgevColumn() As DataColumn
            Get
                Return dcLimMaxAgev
            End Get
        End Property

        Public ReadOnly Property PercAgevColumn() As DataColumn
            Get
                Return dcPercAgev
            End Get
        End Property

        Public ReadOnly Property ReddFruitoColumn() As DataColumn
            Get
                Return dcReddFruito
            End Get
        End Property

        Public ReadOnly Property ReddFruito_RHColumn() As DataColumn
            Get
                Return dcReddFruito_RH
            End Get
        End Property

        Public ReadOnly Property ReddFruito_RHProfColumn() As DataColumn
            Get
                Return dcReddFruito_RHProf
            End Get
        End Property

        Public ReadOnly Property ReddFruito_RGColumn() As DataColumn
            Get
                Return dcReddFruito_RG
            End Get
        End Property

        Public ReadOnly Property ReddFruito_RFColumn() As DataColumn
            Get
                Return dcReddFruito_RF
            End Get
        End Property

        Public ReadOnly Property AmmAgevColumn() As DataColumn
            Get
                Return dcAmmAgev
            End Get
        End Property

        Public ReadOnly Property AmmUtAccColumn() As DataColumn
            Get
                Return dcAmmUtAcc
            End Get
        End Property

        Public ReadOnly Property DifferenzaColumn() As DataColumn
            Get
                Return dcDifferenza
            End Get
        End Property

        Public ReadOnly Property FlagReddFruitoColumn() As DataColumn
            Get
                Return dcFlagReddFruito
            End Get
        End Property

        Public ReadOnly Property ProvenienzaColumn() As DataColumn
            Get
                Return dcProvenienza
            End Get
        End Property

        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return dcCodFis
            End Get
        End Property

        Public ReadOnly Property PercImprColumn() As DataColumn
            Get
                Return dcPercImpr
            End Get
        End Property

        Public ReadOnly Property ReddEseImprColumn() As DataColumn
            Get
                Return dcReddEseImpr
            End Get
        End Property

        Public ReadOnly Property ReddZFU_REColumn() As DataColumn
            Get
                Return dcReddZFU_RE
            End Get
        End Property

        Public ReadOnly Property ReddFruito_REColumn() As DataColumn
            Get
                Return dcReddFruito_RE
            End Get
        End Property

        Public ReadOnly Property CalcEccSaldoF24Column() As DataColumn
            Get
                Return dcCalcEccSaldoF24
            End Get
        End Property

        ''' <summary>
        ''' EccSaldoF24Column and CalcEccSaldoF24Column return separate columns of different types,
        ''' so code that reads through one of them cannot be switched to the other without changing
        ''' the value type.
        ''' </summary>
        Public ReadOnly Property EccSaldoF24Column() As DataColumn
            Get
                Return dcEccSaldoF24
            End Get
        End Property

        Public ReadOnly Property AmmAgevolazioneColumn() As DataColumn
            Get
                Return dcAmmAgevolazione
            End Get
        End Property

        Public ReadOnly Property EccVersSaldoColumn() As DataColumn
            Get
                Return dcEccVersSaldo
            End Get
        End Property

        Public ReadOnly Property DiffSeguitoColumn() As DataColumn
            Get
                Return dcDiffSeguito
            End Get
        End Property

        Public ReadOnly Property DiffDaVersareColumn() As DataColumn
            Get
                Return dcDiffDaVersare
            End Get
        End Property

        Public ReadOnly Property ProStatoColumn() As DataColumn
            Get
                Return dcProStato
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        ''' <summary>
        ''' The column returned here has AutoIncrement set and AllowDBNull False. Code that reads it
        ''' can see the seed and step that InitClass configured.
        ''' </summary>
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
        ''' Rows.Count includes rows marked Deleted until AcceptChanges, and the enumerator at
        ''' GetEnumerator returns them as well. Reading any field of such a row throws
        ''' DeletedRowInaccessibleException.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' An index outside 0 to Rows.Count - 1 throws IndexOutOfRangeException.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_092Row
            Get
                ' Because Item is the Default property, table(0) means table.Item(0). It returns
                ' the first row in Rows order, which can be a Deleted row.
                Return CType(Rows(index), _740_092Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            ' DataTable.Clone copies structure without rows. InitVars then rebinds the column
            ' fields by name to the clone's own columns.
            Dim cln As _740_092DataTable = CType(MyBase.Clone(), _740_092DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The new row is detached. It already has the table's columns and an assigned
        ''' Sys_Identity, but it is not in Rows until Add_740_092Row is called.
        ''' </summary>
        Public Function New_740_092Row() As _740_092Row
            ' NewRow calls NewRowFromBuilder, and AutoIncrement takes the next Sys_Identity at
            ' that point. A row that is never added still uses up its number, so if row 1 is
            ' discarded, the next NewRow gets 2.
            Return CType(NewRow(), _740_092Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once instead of marking it Deleted. No
        ''' pending delete is left behind for a later save.
        ''' </summary>
        Public Sub Remove_740_092Row(ByVal row As _740_092Row)
            ' A row whose table is a different one, or one that was never added, makes Rows.Remove
            ' throw IndexOutOfRangeException.
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the constraints. A duplicate key raises ConstraintException, a missing key
        ''' part or Sys_NumDic raises NoNullAllowedException, and a row that belongs to another
        ''' table raises ArgumentException.
        ''' </summary>
        Public Sub Add_740_092Row(ByVal row As _740_092Row)
            Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            ' Rows.GetEnumerator is the non-generic enumerator, so For Each over the table yields
            ' Object items. Casting them to _740_092Row succeeds because every row is created by
            ' NewRowFromBuilder.
            Return Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' NewRow calls this method, so every row of this table is a _740_092Row. The casts in Item
        ''' and New_740_092Row depend on that.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_092Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            ' ADO.NET asks GetRowType for the row type when it builds typed row arrays, for
            ' example the results of Select, so those arrays hold _740_092Row elements.
            Return GetType(_740_092Row)
        End Function

        ''' <summary>
        ''' The arguments must follow the key order of Uqc740_092. The result is Nothing when no row
        ''' matches. Rows.Find throws MissingPrimaryKeyException on a table without a primary key,
        ''' which applies to a table from the constructor that takes a DataTable until a key has
        ''' been set on it.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_092Row
            ' Sys_Identity is boxed as an Integer to match the Int32 column. Rows.Find compares
            ' the values in key order using the table's index, and the three key strings and
            ' Sys_NumArc are compared under the table's CaseSensitive setting.
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_092Row)
        End Function

    End Class


    ''' <summary>
    ''' Typed row for "740_092". Each property converts the raw column value through the DataRowBase
    ''' helpers rather than casting it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _740_092Row
        Inherits DataRowBase

        ''' <summary>
        ''' The row keeps its typed table so that no cast is needed on each access. A DataRow's
        ''' Table never changes, so this reference stays valid for the whole life of the row.
        ''' </summary>
        Private dt740_092 As _740_092DataTable

        ''' <summary>
        ''' Only NewRowFromBuilder calls this constructor. DataRowBuilder cannot be created by user
        ''' code, so every _740_092Row comes from NewRow on a _740_092DataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The owning table is captured once at construction. All accessors reach their columns
            ' through its fields instead of by name.
            dt740_092 = CType(Me.Table, _740_092DataTable)
        End Sub

        Public Property FLAG As String
            Get
                Dim col As DataColumn = dt740_092.FLAGColumn
                Dim currObj As Object = Me(col)
                Dim retVar As String = GetFieldString(currObj, dt740_092.FLAGColumn.ColumnName)
                ' The value is written back to the column after GetFieldString only if it no
                ' longer matches the cell, so any change the helper makes to currObj ends up in
                ' the row, while a plain read writes nothing and raises no ColumnChanging or
                ' ColumnChanged. Reading Me(col) fails on a row in Deleted state, so none of these
                ' getters work on deleted rows.
                ' Every accessor below follows the same read, convert and write-back steps.
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
            Set(ByVal value As String)
                Dim col As DataColumn = dt740_092.FLAGColumn
                Dim currObj As Object = Me(col)
                ' The new value reaches the row only through currObj. SetField has to place it
                ' there, because the next line stores currObj, not value.
                SetField(currObj, value, dt740_092.FLAGColumn.ColumnName)
                Me(col) = currObj
            End Set
        End Property

        ''' <summary>
        ''' DatVar is limited to 6 characters. If currObj still holds a longer string after
        ''' SetField, the column's MaxLength raises ArgumentException when the row stores it.
        ''' </summary>
        Public Property DatVar As String
            Get
                Dim col As DataColumn = dt740_092.DatVarColumn
                Dim currObj As Object = Me(col)
                Dim retVar As String = GetFieldString(currObj, dt740_092.DatVarColumn.ColumnName)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
            Set(ByVal value As String)
                Dim col As DataColumn = dt740_092.DatVarColumn
                Dim currObj As Object = Me(col)
                SetField(currObj, value, dt740_092.DatVarColumn.ColumnName)
                Me(col) = currObj
            End Set
        End Property

        ''' <summary>
        ''' OraVar follows the same steps with a limit of 4 characters. A 5-character value left in
        ''' currObj is rejected by the column on the final assignment.
        ''' </summary>
        Public Property OraVar As String
            Get
                Dim col As DataColumn = dt740_092.OraVarColumn
                Dim currObj As Object = Me(col)
                Dim retVar As String = GetFieldString(currObj, dt740_092.OraVarColumn.ColumnName)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
            Set(ByVal value As String)
                Dim col As DataColumn = dt740_092.OraVarColumn
                Dim currObj As Object = Me(col)
                SetField(currObj, value, dt740_092.OraVarColumn.ColumnName)
                Me(col) = currObj
            End Set
        End Property

        ''' <summary>
        ''' FlagEdit, like FLAG, allows a single character. A two-character value that reaches the
        ''' row raises ArgumentException.
        ''' </summary>
        Public Property FlagEdit As String
            Get
                Dim col As DataColumn = dt740_092.FlagEditColumn
                Dim currObj As Object = Me(col)
                Dim retVar As String = GetFieldString(currObj, dt740_092.FlagEditColumn.ColumnName)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
            Set(ByVal value As String)
                Dim col As DataColumn = dt740_092.FlagEditColumn
                Dim currObj As Object = Me(col)
                SetField(currObj, value, dt740_092.FlagEditColumn.ColumnName)
                Me(col) = currObj
            End Set
        End Property

        ''' <summary>
        ''' ChiavePadreDic is a key part. On a row that is already in Rows, the assignment in the
        ''' setter is checked against Uqc740_092, so a value that makes the full key equal to
        ''' another row's throws ConstraintException from this setter.
        ''' </summary>
        Public Property ChiavePadreDic As String
            Get
                Dim col As DataColumn = dt740_092.ChiavePadreDicColumn
                Dim currObj As Object = Me(col)
                Dim retVar As String = GetFieldString(currObj, dt740_092.ChiavePadreDicColumn.ColumnName)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
            Set(ByVal value As String)
                Dim col As DataColumn = dt740_092.ChiavePadreDicColumn
                Dim currObj As Object = Me(col)
                SetField(currObj, value, dt740_092.ChiavePadreDicColumn.ColumnName)
                Me(col) = currObj
            End Set
        End Property

        ''' <summary>
        ''' ChiavePadreCustom is a key part of at most 3 characters. The same ConstraintException
        ''' rule as for ChiavePadreDic applies to rows that have already been added.
        ''' </summary>
        Public Property ChiavePadreCustom As String
            Get
                Dim col As DataColumn = dt740_092.ChiavePadreCustomColumn
                Dim currObj As Object = Me(col)
                Dim retVar As String = GetFieldString(currObj, dt740_092.ChiavePadreCustomColumn.ColumnName)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
            Set(ByVal value As String)
                Dim col As DataColumn = dt740_092.ChiavePadreCustomColumn
                Dim currObj As Object = Me(col)
                SetField(currObj, value, dt740_092.ChiavePadreCustomColumn.ColumnName)
                Me(col) = currObj
            End Set
        End Property

        ''' <summary>
        ''' ChiaveCustom is the third key part, also limited to 3 characters. It must be non-null
        ''' before Add_740_092Row, or the add raises NoNullAllowedException.
        ''' </summary>
        Public Property ChiaveCustom As String
            Get
                Dim col As DataColumn = dt740_092.ChiaveCustomColumn
                Dim currObj As Object = Me(col)
                Dim retVar As String = GetFieldString(currObj, dt740_092.ChiaveCustomColumn.ColumnName)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
            Set(ByVal value As String)
                Dim col As DataColumn = dt740_092.ChiaveCustomColumn
                Dim currObj As Object = Me(col)
                SetField(currObj, value, dt740_092.ChiaveCustomColumn.ColumnName)
                Me(col) = currObj
            End Set
        End Property

        ''' <summary>
        ''' Calcolo is the only Int16 column besides Provenienza whose setter restricts values. Dip,
        ''' PerImp, FlagReddFruito, CalcEccSaldoF24 and ProStato store any Int16.
        ''' </summary>
        Public Property Calcolo As Int16
            Get
                Dim col As DataColumn = dt740_092.CalcoloColumn
                Dim currObj As Object = Me(col)
                Dim retVar As Int16 = GetFieldShort(currObj, dt740_092.CalcoloColumn.ColumnName)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
            Set(ByVal value As Int16)
                ' The check is a substring search in the text "0|2", not a lookup in a list. Value
                ' 2 becomes "2", which is found, so it is stored. Value 1 or 20 is not found and
                ' is rejected. Any numeric piece of the text would pass, so a list written as
                ' "1|10" would also accept 0. Int16.ToString never yields "|", so here only 0 and
                ' 2 get through.
                If Not "0|2".Contains(value.ToString()) Then
                    ' A rejected value shows a modal message box and the setter then returns
                    ' normally. No exception is thrown and Calcolo keeps its previous content, so
                    ' the caller cannot tell from the call that nothing was stored.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 740_092", value.ToString()), vbOKOnly)
                Else
                    ' This branch is reached only for 0 and 2, and it stores the value the same
                    ' way the unrestricted Int16 setters do.
                    Dim col As DataColumn = dt740_092.CalcoloColumn
                    Dim currObj As Object = Me(col)
                    SetField(currObj, value, dt740_092.CalcoloColumn.ColumnName)
                    Me(col) = currObj
                End If
            End Set
        End Property

        ''' <summary>
        ''' CodZFU allows at most 2 characters. Changes to it never trigger a key check, unlike
        ''' changes to the four key-part setters.
        ''' </summary>
        Public Property CodZFU As String
            Get
                Dim col As DataColumn = dt740_092.CodZFUColumn
                Dim currObj As Object = Me(col)
                Dim retVar As String = GetFieldString(currObj, dt740_092.CodZFUColumn.ColumnName)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
            Set(ByVal value As String)
                Dim col As DataColumn = dt740_092.CodZFUColumn
                Dim currObj As Object = Me(col)
                SetField(currObj, value, dt740_092.CodZFUColumn.ColumnName)
                Me(col) = currObj
            End Set
        End Property

        ''' <summary>
        ''' The PerImp setter has no value check, so -1 or 32767 is stored exactly as it is passed.
        ''' </summary>
        Public Property PerImp As Int16
            Get
                Dim col As DataColumn = dt740_092.PerImpColumn
                Dim currObj As Object = Me(col)
                Dim retVar As Int16 = GetFieldShort(currObj, dt740_092.PerImpColumn.ColumnName)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
            Set(ByVal value As Int16)
                Dim col As DataColumn = dt740_092.PerImpColumn
                Dim currObj As Object = Me(col)
                SetField(currObj, value, dt740_092.PerImpColumn.ColumnName)
                Me(col) = currObj
            End Set
        End Property

        ''' <summary>
        ''' Dip follows the same unrestricted Int16 path as PerImp. Any value that SetField leaves
        ''' in currObj is written to the row.
        ''' </summary>
        Public Property Dip As Int16
            Get
                Dim col As DataColumn = dt740_092.DipColumn
                Dim currObj As Object = Me(col)
                Dim retVar As Int16 = GetFieldShort(currObj, dt740_092.DipColumn.ColumnName)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
            Set(ByVal value As Int16)
                Dim col As DataColumn = dt740_092.DipColumn
                Dim currObj As Object = Me(col)
                SetField(currObj, value, dt740_092.DipColumn.ColumnName)
                Me(col) = currObj
            End Set
        End Property

        ''' <summary>
        ''' The plain getter always passes False as the last argument of GetFieldlong. Code that
        ''' needs the other flag uses the overload with bolNegative.
        ''' </summary>
        Public Property ReddZFU As Int64
            Get
                Dim col As DataColumn = dt740_092.ReddZFUColumn
                Dim currObj As Object = Me(col)
                Dim retVar As Int64 = GetFieldlong(currObj, dt740_092.ReddZFUColumn.ColumnName, False)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
            Set(ByVal value As Int64)
                Dim col As DataColumn = dt740_092.ReddZFUColumn
                Dim currObj As Object = Me(col)
                SetField(currObj, value, dt740_092.ReddZFUColumn.ColumnName)
                Me(col) = currObj
            End Set
        End Property

        ''' <summary>
        ''' Reads the same column as ReddZFU but passes bolNegative to GetFieldlong in place of the
        ''' False used by the plain getter. Every Int64 and Decimal column below has the same pair.
        ''' </summary>
        Public ReadOnly Property ReddZFU(ByVal bolNegative As Boolean) As Int64
            Get
                Dim col As DataColumn = dt740_092.ReddZFUColumn
                Dim currObj As Object = Me(col)
                Dim retVar As Int64 = GetFieldlong(currObj, dt740_092.ReddZFUColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
        End Property


        ''' <summary>
        ''' In VB the plain and the indexed forms share one property name as overloads. ReddZFU_RG
        ''' resolves to the read-write form, and ReddZFU_RG(True) resolves to the read-only form.
        ''' </summary>
        Public Property ReddZFU_RG As Int64
            Get
                Dim col As DataColumn = dt740_092.ReddZFU_RGColumn
                Dim currObj As Object = Me(col)
                Dim retVar As Int64 = GetFieldlong(currObj, dt740_092.ReddZFU_RGColumn.ColumnName, False)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
            Set(ByVal value As Int64)
                Dim col As DataColumn = dt740_092.ReddZFU_RGColumn
                Dim currObj As Object = Me(col)
                SetField(currObj, value, dt740_092.ReddZFU_RGColumn.ColumnName)
                Me(col) = currObj
            End Set
        End Property

        ''' <summary>
        ''' Like the plain getter, this indexed getter writes currObj back when GetFieldlong has
        ''' changed it. A read with either flag can therefore modify the row and mark it Modified.
        ''' </summary>
        Public ReadOnly Property ReddZFU_RG(ByVal bolNegative As Boolean) As Int64
            Get
                Dim col As DataColumn = dt740_092.ReddZFU_RGColumn
                Dim currObj As Object = Me(col)
                Dim retVar As Int64 = GetFieldlong(currObj, dt740_092.ReddZFU_RGColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
        End Property


        ''' <summary>
        ''' ReddZFU_RF uses the same Int64 read and write steps as ReddZFU. Only the column differs.
        ''' </summary>
        Public Property ReddZFU_RF As Int64
            Get
                Dim col As DataColumn = dt740_092.ReddZFU_RFColumn
                Dim currObj As Object = Me(col)
                Dim retVar As Int64 = GetFieldlong(currObj, dt740_092.ReddZFU_RFColumn.ColumnName, False)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
            Set(ByVal value As Int64)
                Dim col As DataColumn = dt740_092.ReddZFU_RFColumn
                Dim currObj As Object = Me(col)
                SetField(currObj, value, dt740_092.ReddZFU_RFColumn.ColumnName)
                Me(col) = currObj
            End Set
        End Property

        ''' <summary>
        ''' This overload passes bolNegative through to GetFieldlong unchanged. Calling
        ''' ReddZFU_RF(False) gives the same result as the plain getter.
        ''' </summary>
        Public ReadOnly Property ReddZFU_RF(ByVal bolNegative As Boolean) As Int64
            Get
                Dim col As DataColumn = dt740_092.ReddZFU_RFColumn
                Dim currObj As Object = Me(col)
                Dim retVar As Int64 = GetFieldlong(currObj, dt740_092.ReddZFU_RFColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
        End Property


        ''' <summary>
        ''' LimMaxAgev is an Int64 amount column with the usual read-write and indexed pair. Nothing
        ''' in the setter limits its range.
        ''' </summary>
        Public Property LimMaxAgev As Int64
            Get
                Dim col As DataColumn = dt740_092.LimMaxAgevColumn
                Dim currObj As Object = Me(col)
                Dim retVar As Int64 = GetFieldlong(currObj, dt740_092.LimMaxAgevColumn.ColumnName, False)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
            Set(ByVal value As Int64)
                Dim col As DataColumn = dt740_092.LimMaxAgevColumn
                Dim currObj As Object = Me(col)
                SetField(currObj, value, dt740_092.LimMaxAgevColumn.ColumnName)
                Me(col) = currObj
            End Set
        End Property

        Public ReadOnly Property LimMaxAgev(ByVal bolNegative As Boolean) As Int64
            Get
                Dim col As DataColumn = dt740_092.LimMaxAgevColumn
                Dim currObj As Object = Me(col)
                Dim retVar As Int64 = GetFieldlong(currObj, dt740_092.LimMaxAgevColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
        End Property


        ''' <summary>
        ''' PercAgev is read with GetFieldDec, called with the same False flag that the Int64
        ''' getters pass to GetFieldlong.
        ''' </summary>
        Public Property PercAgev As Decimal
            Get
                Dim col As DataColumn = dt740_092.PercAgevColumn
                Dim currObj As Object = Me(col)
                Dim retVar As Decimal = GetFieldDec(currObj, dt740_092.PercAgevColumn.ColumnName, False)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
            Set(ByVal value As Decimal)
                Dim col As DataColumn = dt740_092.PercAgevColumn
                Dim currObj As Object = Me(col)
                SetField(currObj, value, dt740_092.PercAgevColumn.ColumnName)
                Me(col) = currObj
            End Set
        End Property

        ''' <summary>
        ''' This Decimal overload mirrors the Int64 ones. bolNegative goes straight to GetFieldDec.
        ''' </summary>
        Public ReadOnly Property PercAgev(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim col As DataColumn = dt740_092.PercAgevColumn
                Dim currObj As Object = Me(col)
                Dim retVar As Decimal = GetFieldDec(currObj, dt740_092.PercAgevColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
        End Property


        ''' <summary>
        ''' ReddFruito is an Int64 column. Its setter stores any Long that SetField leaves in
        ''' currObj, with no range or sign check.
        ''' </summary>
        Public Property ReddFruito As Int64
            Get
                Dim col As DataColumn = dt740_092.ReddFruitoColumn
                Dim currObj As Object = Me(col)
                Dim retVar As Int64 = GetFieldlong(currObj, dt740_092.ReddFruitoColumn.ColumnName, False)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
            Set(ByVal value As Int64)
                Dim col As DataColumn = dt740_092.ReddFruitoColumn
                Dim currObj As Object = Me(col)
                SetField(currObj, value, dt740_092.ReddFruitoColumn.ColumnName)
                Me(col) = currObj
            End Set
        End Property

        Public ReadOnly Property ReddFruito(ByVal bolNegative As Boolean) As Int64
            Get
                Dim col As DataColumn = dt740_092.ReddFruitoColumn
                Dim currObj As Object = Me(col)
                Dim retVar As Int64 = GetFieldlong(currObj, dt740_092.ReddFruitoColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
        End Property


        ''' <summary>
        ''' ReddFruito_RH has the same read, convert and write-back steps as the other Int64
        ''' properties.
        ''' </summary>
        Public Property ReddFruito_RH As Int64
            Get
                Dim col As DataColumn = dt740_092.ReddFruito_RHColumn
                Dim currObj As Object = Me(col)
                Dim retVar As Int64 = GetFieldlong(currObj, dt740_092.ReddFruito_RHColumn.ColumnName, False)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
            Set(ByVal value As Int64)
                Dim col As DataColumn = dt740_092.ReddFruito_RHColumn
                Dim currObj As Object = Me(col)
                SetField(currObj, value, dt740_092.ReddFruito_RHColumn.ColumnName)
                Me(col) = currObj
            End Set
        End Property

        Public ReadOnly Property ReddFruito_RH(ByVal bolNegative As Boolean) As Int64
            Get
                Dim col As DataColumn = dt740_092.ReddFruito_RHColumn
                Dim currObj As Object = Me(col)
                Dim retVar As Int64 = GetFieldlong(currObj, dt740_092.ReddFruito_RHColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
        End Property

        ''' <summary>
        ''' ReddFruito_RHProf is a separate column from ReddFruito_RH. Neither property reads or
        ''' writes the other.
        ''' </summary>
        Public Property ReddFruito_RHProf As Int64
            Get
                Dim col As DataColumn = dt740_092.ReddFruito_RHProfColumn
                Dim currObj As Object = Me(col)
                Dim retVar As Int64 = GetFieldlong(currObj, dt740_092.ReddFruito_RHProfColumn.ColumnName, False)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
            Set(ByVal value As Int64)
                Dim col As DataColumn = dt740_092.ReddFruito_RHProfColumn
                Dim currObj As Object = Me(col)
                SetField(currObj, value, dt740_092.ReddFruito_RHProfColumn.ColumnName)
                Me(col) = currObj
            End Set
        End Property

        Public ReadOnly Property ReddFruito_RHProf(ByVal bolNegative As Boolean) As Int64
            Get
                Dim col As DataColumn = dt740_092.ReddFruito_RHProfColumn
                Dim currObj As Object = Me(col)
                Dim retVar As Int64 = GetFieldlong(currObj, dt740_092.ReddFruito_RHProfColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
        End Property


        ''' <summary>
        ''' ReddFruito_RG follows the standard Int64 pattern and comes with the indexed bolNegative
        ''' overload.
        ''' </summary>
        Public Property ReddFruito_RG As Int64
            Get
                Dim col As DataColumn = dt740_092.ReddFruito_RGColumn
                Dim currObj As Object = Me(col)
                Dim retVar As Int64 = GetFieldlong(currObj, dt740_092.ReddFruito_RGColumn.ColumnName, False)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
            Set(ByVal value As Int64)
                Dim col As DataColumn = dt740_092.ReddFruito_RGColumn
                Dim currObj As Object = Me(col)
                SetField(currObj, value, dt740_092.ReddFruito_RGColumn.ColumnName)
                Me(col) = currObj
            End Set
        End Property

        Public ReadOnly Property ReddFruito_RG(ByVal bolNegative As Boolean) As Int64
            Get
                Dim col As DataColumn = dt740_092.ReddFruito_RGColumn
                Dim currObj As Object = Me(col)
                Dim retVar As Int64 = GetFieldlong(currObj, dt740_092.ReddFruito_RGColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
        End Property


        ''' <summary>
        ''' ReddFruito_RF uses the same steps, and only the bound column changes.
        ''' </summary>
        Public Property ReddFruito_RF As Int64
            Get
                Dim col As DataColumn = dt740_092.ReddFruito_RFColumn
                Dim currObj As Object = Me(col)
                Dim retVar As Int64 = GetFieldlong(currObj, dt740_092.ReddFruito_RFColumn.ColumnName, False)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
            Set(ByVal value As Int64)
                Dim col As DataColumn = dt740_092.ReddFruito_RFColumn
                Dim currObj As Object = Me(col)
                SetField(currObj, value, dt740_092.ReddFruito_RFColumn.ColumnName)
                Me(col) = currObj
            End Set
        End Property

        Public ReadOnly Property ReddFruito_RF(ByVal bolNegative As Boolean) As Int64
            Get
                Dim col As DataColumn = dt740_092.ReddFruito_RFColumn
                Dim currObj As Object = Me(col)
                Dim retVar As Int64 = GetFieldlong(currObj, dt740_092.ReddFruito_RFColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
        End Property


        ''' <summary>
        ''' AmmAgev and AmmAgevolazione are separate Int64 columns. Each property reads and writes
        ''' only its own cell.
        ''' </summary>
        Public Property AmmAgev As Int64
            Get
                Dim col As DataColumn = dt740_092.AmmAgevColumn
                Dim currObj As Object = Me(col)
                Dim retVar As Int64 = GetFieldlong(currObj, dt740_092.AmmAgevColumn.ColumnName, False)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
            Set(ByVal value As Int64)
                Dim col As DataColumn = dt740_092.AmmAgevColumn
                Dim currObj As Object = Me(col)
                SetField(currObj, value, dt740_092.AmmAgevColumn.ColumnName)
                Me(col) = currObj
            End Set
        End Property

        Public ReadOnly Property AmmAgev(ByVal bolNegative As Boolean) As Int64
            Get
                Dim col As DataColumn = dt740_092.AmmAgevColumn
                Dim currObj As Object = Me(col)
                Dim retVar As Int64 = GetFieldlong(currObj, dt740_092.AmmAgevColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
        End Property


        ''' <summary>
        ''' AmmUtAcc follows the standard Int64 pattern, with a plain read-write form and an indexed
        ''' read-only form.
        ''' </summary>
        Public Property AmmUtAcc As Int64
            Get
                Dim col As DataColumn = dt740_092.AmmUtAccColumn
                Dim currObj As Object = Me(col)
                Dim retVar As Int64 = GetFieldlong(currObj, dt740_092.AmmUtAccColumn.ColumnName, False)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
            Set(ByVal value As Int64)
                Dim col As DataColumn = dt740_092.AmmUtAccColumn
                Dim currObj As Object = Me(col)
                SetField(currObj, value, dt740_092.AmmUtAccColumn.ColumnName)
                Me(col) = currObj
            End Set
        End Property

        Public ReadOnly Property AmmUtAcc(ByVal bolNegative As Boolean) As Int64
            Get
                Dim col As DataColumn = dt740_092.AmmUtAccColumn
                Dim currObj As Object = Me(col)
                Dim retVar As Int64 = GetFieldlong(currObj, dt740_092.AmmUtAccColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
        End Property


        ''' <summary>
        ''' No property computes Differenza from other columns. The setter stores whatever value the
        ''' caller supplies.
        ''' </summary>
        Public Property Differenza As Int64
            Get
                Dim col As DataColumn = dt740_092.DifferenzaColumn
                Dim currObj As Object = Me(col)
                Dim retVar As Int64 = GetFieldlong(currObj, dt740_092.DifferenzaColumn.ColumnName, False)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
            Set(ByVal value As Int64)
                Dim col As DataColumn = dt740_092.DifferenzaColumn
                Dim currObj As Object = Me(col)
                SetField(currObj, value, dt740_092.DifferenzaColumn.ColumnName)
                Me(col) = currObj
            End Set
        End Property

        Public ReadOnly Property Differenza(ByVal bolNegative As Boolean) As Int64
            Get
                Dim col As DataColumn = dt740_092.DifferenzaColumn
                Dim currObj As Object = Me(col)
                Dim retVar As Int64 = GetFieldlong(currObj, dt740_092.DifferenzaColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
        End Property


        ''' <summary>
        ''' FlagReddFruito is an Int16 column without a value check, unlike Calcolo and Provenienza.
        ''' </summary>
        Public Property FlagReddFruito As Int16
            Get
                Dim col As DataColumn = dt740_092.FlagReddFruitoColumn
                Dim currObj As Object = Me(col)
                Dim retVar As Int16 = GetFieldShort(currObj, dt740_092.FlagReddFruitoColumn.ColumnName)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
            Set(ByVal value As Int16)
                Dim col As DataColumn = dt740_092.FlagReddFruitoColumn
                Dim currObj As Object = Me(col)
                SetField(currObj, value, dt740_092.FlagReddFruitoColumn.ColumnName)
                Me(col) = currObj
            End Set
        End Property

        Public Property Provenienza As Int16
            Get
                Dim col As DataColumn = dt740_092.ProvenienzaColumn
                Dim currObj As Object = Me(col)
                Dim retVar As Int16 = GetFieldShort(currObj, dt740_092.ProvenienzaColumn.ColumnName)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
            Set(ByVal value As Int16)
                ' This is the same substring test as for Calcolo, against "0|1|2". Only 0, 1 and 2
                ' are found, because "10", "12" or "-1" do not occur in the text.
                If Not "0|1|2".Contains(value.ToString()) Then
                    ' As with Calcolo, a rejected value only raises the message box. Provenienza
                    ' keeps its old value and no error reaches the caller.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Provenienza della tabella 740_092", value.ToString()), vbOKOnly)
                Else
                    ' This branch is reached only for 0, 1 and 2. Any other value leaves the cell
                    ' as it was.
                    Dim col As DataColumn = dt740_092.ProvenienzaColumn
                    Dim currObj As Object = Me(col)
                    SetField(currObj, value, dt740_092.ProvenienzaColumn.ColumnName)
                    Me(col) = currObj
                End If
            End Set
        End Property

        ''' <summary>
        ''' CodFis accepts at most 16 characters. Longer content that reaches the row raises
        ''' ArgumentException from the column.
        ''' </summary>
        Public Property CodFis As String
            Get
                Dim col As DataColumn = dt740_092.CodFisColumn
                Dim currObj As Object = Me(col)
                Dim retVar As String = GetFieldString(currObj, dt740_092.CodFisColumn.ColumnName)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
            Set(ByVal value As String)
                Dim col As DataColumn = dt740_092.CodFisColumn
                Dim currObj As Object = Me(col)
                SetField(currObj, value, dt740_092.CodFisColumn.ColumnName)
                Me(col) = currObj
            End Set
        End Property

        ''' <summary>
        ''' PercImpr is the second Decimal column. It is read with GetFieldDec and has the same
        ''' bolNegative overload as PercAgev.
        ''' </summary>
        Public Property PercImpr As Decimal
            Get
                Dim col As DataColumn = dt740_092.PercImprColumn
                Dim currObj As Object = Me(col)
                Dim retVar As Decimal = GetFieldDec(currObj, dt740_092.PercImprColumn.ColumnName, False)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
            Set(ByVal value As Decimal)
                Dim col As DataColumn = dt740_092.PercImprColumn
                Dim currObj As Object = Me(col)
                SetField(currObj, value, dt740_092.PercImprColumn.ColumnName)
                Me(col) = currObj
            End Set
        End Property

        Public ReadOnly Property PercImpr(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim col As DataColumn = dt740_092.PercImprColumn
                Dim currObj As Object = Me(col)
                Dim retVar As Decimal = GetFieldDec(currObj, dt740_092.PercImprColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
        End Property


        ''' <summary>
        ''' ReddEseImpr follows the standard Int64 pattern.
        ''' </summary>
        Public Property ReddEseImpr As Int64
            Get
                Dim col As DataColumn = dt740_092.ReddEseImprColumn
                Dim currObj As Object = Me(col)
                Dim retVar As Int64 = GetFieldlong(currObj, dt740_092.ReddEseImprColumn.ColumnName, False)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
            Set(ByVal value As Int64)
                Dim col As DataColumn = dt740_092.ReddEseImprColumn
                Dim currObj As Object = Me(col)
                SetField(currObj, value, dt740_092.ReddEseImprColumn.ColumnName)
                Me(col) = currObj
            End Set
        End Property

        Public ReadOnly Property ReddEseImpr(ByVal bolNegative As Boolean) As Int64
            Get
                Dim col As DataColumn = dt740_092.ReddEseImprColumn
                Dim currObj As Object = Me(col)
                Dim retVar As Int64 = GetFieldlong(currObj, dt740_092.ReddEseImprColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
        End Property


        ''' <summary>
        ''' ReddZFU_RE follows the same steps as the other ReddZFU columns.
        ''' </summary>
        Public Property ReddZFU_RE As Int64
            Get
                Dim col As DataColumn = dt740_092.ReddZFU_REColumn
                Dim currObj As Object = Me(col)
                Dim retVar As Int64 = GetFieldlong(currObj, dt740_092.ReddZFU_REColumn.ColumnName, False)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
            Set(ByVal value As Int64)
                Dim col As DataColumn = dt740_092.ReddZFU_REColumn
                Dim currObj As Object = Me(col)
                SetField(currObj, value, dt740_092.ReddZFU_REColumn.ColumnName)
                Me(col) = currObj
            End Set
        End Property

        Public ReadOnly Property ReddZFU_RE(ByVal bolNegative As Boolean) As Int64
            Get
                Dim col As DataColumn = dt740_092.ReddZFU_REColumn
                Dim currObj As Object = Me(col)
                Dim retVar As Int64 = GetFieldlong(currObj, dt740_092.ReddZFU_REColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
        End Property


        ''' <summary>
        ''' ReddFruito_RE follows the same steps as the other ReddFruito columns.
        ''' </summary>
        Public Property ReddFruito_RE As Int64
            Get
                Dim col As DataColumn = dt740_092.ReddFruito_REColumn
                Dim currObj As Object = Me(col)
                Dim retVar As Int64 = GetFieldlong(currObj, dt740_092.ReddFruito_REColumn.ColumnName, False)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
            Set(ByVal value As Int64)
                Dim col As DataColumn = dt740_092.ReddFruito_REColumn
                Dim currObj As Object = Me(col)
                SetField(currObj, value, dt740_092.ReddFruito_REColumn.ColumnName)
                Me(col) = currObj
            End Set
        End Property

        Public ReadOnly Property ReddFruito_RE(ByVal bolNegative As Boolean) As Int64
            Get
                Dim col As DataColumn = dt740_092.ReddFruito_REColumn
                Dim currObj As Object = Me(col)
                Dim retVar As Int64 = GetFieldlong(currObj, dt740_092.ReddFruito_REColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
        End Property


        ''' <summary>
        ''' This Int16 property has no bolNegative overload, like the other Int16 and String
        ''' properties, and its setter accepts any Int16.
        ''' </summary>
        Public Property CalcEccSaldoF24 As Int16
            Get
                Dim col As DataColumn = dt740_092.CalcEccSaldoF24Column
                Dim currObj As Object = Me(col)
                Dim retVar As Int16 = GetFieldShort(currObj, dt740_092.CalcEccSaldoF24Column.ColumnName)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
            Set(ByVal value As Int16)
                Dim col As DataColumn = dt740_092.CalcEccSaldoF24Column
                Dim currObj As Object = Me(col)
                SetField(currObj, value, dt740_092.CalcEccSaldoF24Column.ColumnName)
                Me(col) = currObj
            End Set
        End Property

        ''' <summary>
        ''' EccSaldoF24 is Int64 even though CalcEccSaldoF24 is Int16, so this property reads with
        ''' GetFieldlong and has an indexed overload.
        ''' </summary>
        Public Property EccSaldoF24 As Int64
            Get
                Dim col As DataColumn = dt740_092.EccSaldoF24Column
                Dim currObj As Object = Me(col)
                Dim retVar As Int64 = GetFieldlong(currObj, dt740_092.EccSaldoF24Column.ColumnName, False)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
            Set(ByVal value As Int64)
                Dim col As DataColumn = dt740_092.EccSaldoF24Column
                Dim currObj As Object = Me(col)
                SetField(currObj, value, dt740_092.EccSaldoF24Column.ColumnName)
                Me(col) = currObj
            End Set
        End Property

        Public ReadOnly Property EccSaldoF24(ByVal bolNegative As Boolean) As Int64
            Get
                Dim col As DataColumn = dt740_092.EccSaldoF24Column
                Dim currObj As Object = Me(col)
                Dim retVar As Int64 = GetFieldlong(currObj, dt740_092.EccSaldoF24Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
        End Property


        ''' <summary>
        ''' AmmAgevolazione has its own column, separate from AmmAgev. Writing one leaves the other
        ''' unchanged.
        ''' </summary>
        Public Property AmmAgevolazione As Int64
            Get
                Dim col As DataColumn = dt740_092.AmmAgevolazioneColumn
                Dim currObj As Object = Me(col)
                Dim retVar As Int64 = GetFieldlong(currObj, dt740_092.AmmAgevolazioneColumn.ColumnName, False)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
            Set(ByVal value As Int64)
                Dim col As DataColumn = dt740_092.AmmAgevolazioneColumn
                Dim currObj As Object = Me(col)
                SetField(currObj, value, dt740_092.AmmAgevolazioneColumn.ColumnName)
                Me(col) = currObj
            End Set
        End Property

        Public ReadOnly Property AmmAgevolazione(ByVal bolNegative As Boolean) As Int64
            Get
                Dim col As DataColumn = dt740_092.AmmAgevolazioneColumn
                Dim currObj As Object = Me(col)
                Dim retVar As Int64 = GetFieldlong(currObj, dt740_092.AmmAgevolazioneColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
        End Property


        ''' <summary>
        ''' EccVersSaldo follows the standard Int64 read-write and indexed pattern.
        ''' </summary>
        Public Property EccVersSaldo As Int64
            Get
                Dim col As DataColumn = dt740_092.EccVersSaldoColumn
                Dim currObj As Object = Me(col)
                Dim retVar As Int64 = GetFieldlong(currObj, dt740_092.EccVersSaldoColumn.ColumnName, False)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
            Set(ByVal value As Int64)
                Dim col As DataColumn = dt740_092.EccVersSaldoColumn
                Dim currObj As Object = Me(col)
                SetField(currObj, value, dt740_092.EccVersSaldoColumn.ColumnName)
                Me(col) = currObj
            End Set
        End Property

        Public ReadOnly Property EccVersSaldo(ByVal bolNegative As Boolean) As Int64
            Get
                Dim col As DataColumn = dt740_092.EccVersSaldoColumn
                Dim currObj As Object = Me(col)
                Dim retVar As Int64 = GetFieldlong(currObj, dt740_092.EccVersSaldoColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
        End Property


        ''' <summary>
        ''' DiffSeguito and DiffDaVersare are independent Int64 columns. Neither setter updates the
        ''' other.
        ''' </summary>
        Public Property DiffSeguito As Int64
            Get
                Dim col As DataColumn = dt740_092.DiffSeguitoColumn
                Dim currObj As Object = Me(col)
                Dim retVar As Int64 = GetFieldlong(currObj, dt740_092.DiffSeguitoColumn.ColumnName, False)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
            Set(ByVal value As Int64)
                Dim col As DataColumn = dt740_092.DiffSeguitoColumn
                Dim currObj As Object = Me(col)
                SetField(currObj, value, dt740_092.DiffSeguitoColumn.ColumnName)
                Me(col) = currObj
            End Set
        End Property

        Public ReadOnly Property DiffSeguito(ByVal bolNegative As Boolean) As Int64
            Get
                Dim col As DataColumn = dt740_092.DiffSeguitoColumn
                Dim currObj As Object = Me(col)
                Dim retVar As Int64 = GetFieldlong(currObj, dt740_092.DiffSeguitoColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
        End Property


        ''' <summary>
        ''' DiffDaVersare is stored as given, and no other property derives it.
        ''' </summary>
        Public Property DiffDaVersare As Int64
            Get
                Dim col As DataColumn = dt740_092.DiffDaVersareColumn
                Dim currObj As Object = Me(col)
                Dim retVar As Int64 = GetFieldlong(currObj, dt740_092.DiffDaVersareColumn.ColumnName, False)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
            Set(ByVal value As Int64)
                Dim col As DataColumn = dt740_092.DiffDaVersareColumn
                Dim currObj As Object = Me(col)
                SetField(currObj, value, dt740_092.DiffDaVersareColumn.ColumnName)
                Me(col) = currObj
            End Set
        End Property

        Public ReadOnly Property DiffDaVersare(ByVal bolNegative As Boolean) As Int64
            Get
                Dim col As DataColumn = dt740_092.DiffDaVersareColumn
                Dim currObj As Object = Me(col)
                Dim retVar As Int64 = GetFieldlong(currObj, dt740_092.DiffDaVersareColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
        End Property


        ''' <summary>
        ''' ProStato is the last Int16 column. Its setter applies no value check.
        ''' </summary>
        Public Property ProStato As Int16
            Get
                Dim col As DataColumn = dt740_092.ProStatoColumn
                Dim currObj As Object = Me(col)
                Dim retVar As Int16 = GetFieldShort(currObj, dt740_092.ProStatoColumn.ColumnName)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
            Set(ByVal value As Int16)
                Dim col As DataColumn = dt740_092.ProStatoColumn
                Dim currObj As Object = Me(col)
                SetField(currObj, value, dt740_092.ProStatoColumn.ColumnName)
                Me(col) = currObj
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumArc is a key part. It must be non-null before Add_740_092Row, and changing it on
        ''' a row that has been added rechecks Uqc740_092.
        ''' </summary>
        Public Property Sys_NumArc As String
            Get
                Dim col As DataColumn = dt740_092.Sys_NumArcColumn
                Dim currObj As Object = Me(col)
                Dim retVar As String = GetFieldString(currObj, dt740_092.Sys_NumArcColumn.ColumnName)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
            Set(ByVal value As String)
                Dim col As DataColumn = dt740_092.Sys_NumArcColumn
                Dim currObj As Object = Me(col)
                SetField(currObj, value, dt740_092.Sys_NumArcColumn.ColumnName)
                Me(col) = currObj
            End Set
        End Property

        ''' <summary>
        ''' Assigning Sys_Identity by hand overrides the value AutoIncrement gave the row. A value
        ''' equal to another row's, with the rest of the key also equal, is rejected by Uqc740_092.
        ''' </summary>
        Public Property Sys_Identity As Int32
            Get
                ' On a row from NewRow the cell already holds its AutoIncrement number, 1 for the
                ' first row made on a fresh table, so this getter has a value before the row is
                ' added.
                Dim col As DataColumn = dt740_092.Sys_IdentityColumn
                Dim currObj As Object = Me(col)
                Dim retVar As Int32 = GetFieldInt(currObj, dt740_092.Sys_IdentityColumn.ColumnName)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
            Set(ByVal value As Int32)
                Dim col As DataColumn = dt740_092.Sys_IdentityColumn
                Dim currObj As Object = Me(col)
                SetField(currObj, value, dt740_092.Sys_IdentityColumn.ColumnName)
                Me(col) = currObj
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumDic is the only required column outside the key. Until its setter has run on a
        ''' new row, Add_740_092Row fails with NoNullAllowedException.
        ''' </summary>
        Public Property Sys_NumDic As Int32
            Get
                Dim col As DataColumn = dt740_092.Sys_NumDicColumn
                Dim currObj As Object = Me(col)
                Dim retVar As Int32 = GetFieldInt(currObj, dt740_092.Sys_NumDicColumn.ColumnName)
                If Not Object.Equals(Me(col), currObj) Then Me(col) = currObj
                Return (retVar)
            End Get
            Set(ByVal value As Int32)
                ' Sys_NumDic takes any Int32. Repeated values across rows are accepted because the
                ' column is not part of Uqc740_092.
                Dim col As DataColumn = dt740_092.Sys_NumDicColumn
                Dim currObj As Object = Me(col)
                SetField(currObj, value, dt740_092.Sys_NumDicColumn.ColumnName)
                Me(col) = currObj
            End Set
        End Property

    End Class

End Class
