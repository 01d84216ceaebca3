' Defines a serializable typed DataSet that holds one table, "740_117". Its rows are keyed by
' three short string keys plus a process id and a user number, and they carry names, codes and
' many Int64 or Decimal amounts, several of them in matching Old_/New_ pairs. The dataset's
' InitClass creates the table, and the table's own InitClass builds the columns and a five-column
' primary-key constraint. The deserializing constructor instead adds an empty typed table, merges
' the transmitted XML schema into it, and only then calls InitVars to rebind the cached table and
' column fields by name. The row class caches its owning table and sends each property read and
' write through helpers inherited from DataRowBase, passing the raw cell value and the column
' name.
Option Explicit On
Option Strict On


Imports System
Imports System.Data
Imports System.Collections
Imports System.Data.SqlTypes
Imports System.Runtime.Serialization

''' <summary>
''' Typed DataSet whose single table is reached through the _740_117 property. Serializable together
''' with the protected serialization constructor below, and marked DebuggerStepThrough, so the
''' debugger steps over its members instead of into them.
''' </summary>
<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> Public Class ds740_117

    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region " Data Tables "

    ''' <summary>
    ''' Typed handle to the table stored in Tables. InitClass sets it when the table is created, and
    ''' InitVars sets it when the table arrives from elsewhere. It stays Nothing when a deserialized
    ''' schema has no "740_117" table.
    ''' </summary>
    Private dt740_117 As _740_117DataTable


#End Region

#Region " New "

    ''' <summary>
    ''' Builds a fresh, empty schema: one typed table with all its columns and the key constraint,
    ''' and no rows.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub

    ' the GetObjectData must be overridden and a special constructor must be provided to ensure the
    ' correct serialization/deserialization of the objects
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' Reads the schema text stored under the "XmlSchema" entry. SerializationInfo.GetValue
        ' throws if that entry is absent, so the stream must come from a serializer that wrote it.
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If Not (strSchema Is Nothing) Then
            ' Scratch DataSet used only to parse the schema text. It is never kept; its structure
            ' is merged into this instance further down.
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The table lookup is by name. If the schema carries no table called "740_117",
            ' nothing typed is added here, and the typed field stays Nothing after InitVars.
            If Not (ds.Tables("740_117") Is Nothing) Then
                ' The table-copying constructor takes only the name, so this typed table starts
                ' with no columns. The columns arrive in the Merge below, which matches tables by
                ' that same name.
                Tables.Add(New _740_117DataTable(ds.Tables("740_117")))
            End If
            ' Takes the name and the constraint-enforcement flag from the transmitted schema, so
            ' the rebuilt dataset behaves like the sender rather than taking InitClass's defaults.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets the merge add every column, constraint and extra table
            ' found in the schema into this dataset. The typed table added just above is matched
            ' by name and receives its columns here. Passing False for preserveChanges means
            ' incoming values overwrite existing ones, although at this point there are no rows
            ' yet.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must come after the merge. Before it, the typed table has no columns, so InitVars
            ' would leave every cached column field as Nothing, and every row property would then
            ' fail.
            InitVars()
        Else
            ' With no schema text, the dataset falls back to building the default schema, exactly
            ' as the public constructor does.
            InitClass()
        End If
        ' Runs last, so the table data it restores from the serialization stream finds the columns
        ' and constraints already in place.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds cached fields to the table actually held in Tables. It is needed after
    ''' deserialization and cloning, because in those cases the table object was not created by
    ''' InitClass.
    ''' </summary>
    Friend Sub InitVars()
        ' Tables("740_117") yields Nothing when the table is missing, and CType then leaves the
        ' field as Nothing rather than failing. A table with that name that is not a
        ' _740_117DataTable would make the cast throw InvalidCastException.
        dt740_117 = CType(Tables("740_117"), _740_117DataTable)
        ' Cascades into the table's own InitVars so its column fields point at the columns it now
        ' owns. This is skipped when the table is absent.
        If Not (dt740_117 Is Nothing) Then dt740_117.InitVars()
    End Sub

    ''' <summary>
    ''' Used by the public constructor and by the no-schema deserialization path. EnforceConstraints
    ''' is True, so the table's primary-key constraint is checked on every add and key change.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds740_117"
        Me.EnforceConstraints = True
        ' Goes through the table's parameterless constructor, which builds all columns and the
        ' constraint itself. That is why no InitVars call is needed on this path.
        dt740_117 = New _740_117DataTable()
        Tables.Add(dt740_117)
    End Sub


#End Region

#Region " Tables Collection "

    ' In questo modo non serializza le tabelle e le relazioni perchè noi non le utilizziamo
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    ' In questo modo non serializza le tabelle e le relazioni perchè noi non le utilizziamo
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ' Ottengo una tabella del DataSet indipendentamente dal nome
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        ' Walks Tables in collection order and returns the first table whose runtime type is
        ' exactly objtype. A subclass of objtype does not match. Passing
        ' GetType(ds740_117._740_117DataTable) returns the typed table, and a type with no
        ' matching table returns Nothing.
        Dim objTable As DataTable
        For Each objTable In Tables
            If Object.Equals(objTable.GetType, objtype) Then
                ' The cast throws InvalidCastException if the matched table does not derive from
                ' DataTableBase, for example when objtype is plain DataTable and an untyped table
                ' with that exact type is present.
                Return CType(objTable, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

#End Region

#Region " Get Tables "

    ''' <summary>
    ''' Returns the cached field rather than looking up Tables, so it is only correct once InitClass
    ''' or InitVars has run. It returns Nothing for a deserialized dataset whose schema lacked the
    ''' table.
    ''' </summary>
    Public ReadOnly Property _740_117() As _740_117DataTable
        Get
            Return dt740_117
        End Get
    End Property

#End Region

#Region " Clone "

    ''' <summary>
    ''' The base Clone copies the schema but no rows into a new instance of this class. The cached
    ''' field in that instance would otherwise not point to the table the clone really holds, so
    ''' InitVars re-reads it from the clone's own Tables.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_117 = CType(MyBase.Clone, ds740_117)
        cln.InitVars()
        Return cln
    End Function

#End Region

#Region " DataTables "

    ' tabella 740_117
    <System.Diagnostics.DebuggerStepThrough()> Public Class _740_117DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements IEnumerable

#Region " Columns "

        ''' <summary>
        ''' Cached DataColumn objects, one per column. The row class indexes cells with them, so
        ''' every field must be non-Nothing before any row property is used. They are filled either
        ''' by InitClass (by creating the columns) or by InitVars (by name lookup).
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcRagSoc As DataColumn
        Private dcCodFis As DataColumn
        Private dcCateg As DataColumn
        Private dcCodSog As DataColumn
        Private dcCodAzINPS As DataColumn
        ''' <summary>
        ''' The Old_ columns from here on and the New_ columns further down form matching pairs with
        ''' identical types: TRedIvs, RedIvs1 and 2 and TConIvs are Int64; PerC, PerT, ConC and ConT
        ''' 1 and 2 are Decimal. Copying a value from one member of a pair to the other needs no
        ''' conversion.
        ''' </summary>
        Private dcOld_TRedIvs As DataColumn
        Private dcRedMin As DataColumn
        Private dcCredito As DataColumn
        Private dcDebCred As DataColumn
        Private dcOld_RedIvs1 As DataColumn
        Private dcOld_RedIvs2 As DataColumn
        Private dcOld_PerC1 As DataColumn
        Private dcOld_PerC2 As DataColumn
        Private dcOld_PerT1 As DataColumn
        Private dcOld_PerT2 As DataColumn
        Private dcOld_ConC1 As DataColumn
        Private dcOld_ConC2 As DataColumn
        Private dcOld_ConT1 As DataColumn
        Private dcOld_ConT2 As DataColumn
        Private dcOld_TConIvs As DataColumn
        ''' <summary>
        ''' The R2, R1c1, R4c1, R5c1, X6 and R8c1 columns are all Int64 and have no Old_/New_
        ''' counterpart.
        ''' </summary>
        Private dcR2ConEccMin As DataColumn
        Private dcR2ContrCompNoF24 As DataColumn
        Private dcR2ConMinCre As DataColumn
        Private dcR2EccVers As DataColumn
        Private dcR2ConMinDeb As DataColumn
        Private dcR1c1DetC As DataColumn
        Private dcR4c1DetC As DataColumn
        Private dcR5c1DetC As DataColumn
        Private dcX6_EccVersIC As DataColumn
        Private dcR8c1DetC As DataColumn
        Private dcNew_TRedIvs As DataColumn
        ''' <summary>
        ''' RedMin_RM and TotContributi_RM are Decimal, while RedMin is Int64. With Option Strict
        ''' On, moving a value from RedMin_RM into RedMin needs an explicit conversion.
        ''' </summary>
        Private dcRedMin_RM As DataColumn
        Private dcTotContributi_RM As DataColumn
        Private dcNew_RedIvs1 As DataColumn
        Private dcNew_RedIvs2 As DataColumn
        Private dcNew_PerC1 As DataColumn
        Private dcNew_PerC2 As DataColumn
        Private dcNew_PerT1 As DataColumn
        Private dcNew_PerT2 As DataColumn
        Private dcNew_ConC1 As DataColumn
        Private dcNew_ConC2 As DataColumn
        Private dcNew_ConT1 As DataColumn
        Private dcNew_ConT2 As DataColumn
        Private dcNew_TConIvs As DataColumn
        Private dcNew_IRata As DataColumn
        Private dcNew_IIRata As DataColumn
        ''' <summary>
        ''' Sys_ columns: Sys_Identity is an auto-increment counter, and Sys_ProcessId with
        ''' Sys_UserNumber complete the primary key with the three string keys.
        ''' </summary>
        Private dcSys_Identity As DataColumn
        Private dcSys_ProcessId As DataColumn
        Private dcSys_UserNumber As DataColumn

#End Region

#Region " New "

        ''' <summary>
        ''' Friend, so only this assembly creates typed tables. Outside callers get one through the
        ''' dataset. InitClass runs before the base-class settings, so the columns exist by the time
        ''' those settings are assigned.
        ''' </summary>
        Friend Sub New()
            ' The name passed to the base is the same name the dataset uses in Tables("740_117")
            ' and in the deserialization lookup, so changing it means changing those lookups as
            ' well.
            MyBase.New("740_117")
            InitClass()
            ' These five base-class settings are repeated verbatim in the table-copying
            ' constructor. Changing one without the other would make tables created by
            ' deserialization differ from tables created normally.
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Copies only TableName from the given table: no columns, no constraints, no rows, and no
        ''' InitClass call. The caller must supply the columns afterwards, as the dataset's
        ''' deserializing constructor does through Merge, and then call InitVars.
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
        ''' Binds every cached column field by exact column name. A name absent from the table
        ''' yields Nothing, so a schema missing any of these columns leaves the matching row
        ''' property unusable. The names here must stay identical to those created in InitClass.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Columns("FLAG")
            dcChiavePadre = Columns("ChiavePadre")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcChiaveMov = Columns("ChiaveMov")
            dcRagSoc = Columns("RagSoc")
            dcCodFis = Columns("CodFis")
            dcCateg = Columns("Categ")
            dcCodSog = Columns("CodSog")
            dcCodAzINPS = Columns("CodAzINPS")
            dcOld_TRedIvs = Columns("Old_TRedIvs")
            dcRedMin = Columns("RedMin")
            dcCredito = Columns("Credito")
            dcDebCred = Columns("DebCred")
            dcOld_RedIvs1 = Columns("Old_RedIvs1")
            dcOld_RedIvs2 = Columns("Old_RedIvs2")
            dcOld_PerC1 = Columns("Old_PerC1")
            dcOld_PerC2 = Columns("Old_PerC2")
            dcOld_PerT1 = Columns("Old_PerT1")
            dcOld_PerT2 = Columns("Old_PerT2")
            dcOld_ConC1 = Columns("Old_ConC1")
            dcOld_ConC2 = Columns("Old_ConC2")
            dcOld_ConT1 = Columns("Old_ConT1")
            dcOld_ConT2 = Columns("Old_ConT2")
            dcOld_TConIvs = Columns("Old_TConIvs")
            dcR2ConEccMin = Columns("R2ConEccMin")
            dcR2ContrCompNoF24 = Columns("R2ContrCompNoF24")
            dcR2ConMinCre = Columns("R2ConMinCre")
            dcR2EccVers = Columns("R2EccVers")
            dcR2ConMinDeb = Columns("R2ConMinDeb")
            dcR1c1DetC = Columns("R1c1DetC")
            dcR4c1DetC = Columns("R4c1DetC")
            dcR5c1DetC = Columns("R5c1DetC")
            dcX6_EccVersIC = Columns("X6_EccVersIC")
            dcR8c1DetC = Columns("R8c1DetC")
            dcNew_TRedIvs = Columns("New_TRedIvs")
            dcRedMin_RM = Columns("RedMin_RM")
            dcTotContributi_RM = Columns("TotContributi_RM")
            dcNew_RedIvs1 = Columns("New_RedIvs1")
            dcNew_RedIvs2 = Columns("New_RedIvs2")
            dcNew_PerC1 = Columns("New_PerC1")
            dcNew_PerC2 = Columns("New_PerC2")
            dcNew_PerT1 = Columns("New_PerT1")
            dcNew_PerT2 = Columns("New_PerT2")
            dcNew_ConC1 = Columns("New_ConC1")
            dcNew_ConC2 = Columns("New_ConC2")
            dcNew_ConT1 = Columns("New_ConT1")
            dcNew_ConT2 = Columns("New_ConT2")
            dcNew_TConIvs = Columns("New_TConIvs")
            dcNew_IRata = Columns("New_IRata")
            dcNew_IIRata = Columns("New_IIRata")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_ProcessId = Columns("Sys_ProcessId")
            dcSys_UserNumber = Columns("Sys_UserNumber")
        End Sub

        ''' <summary>
        ''' Builds the columns in a fixed order, which becomes their ordinal positions. Each column
        ''' has no expression, so none is computed, and uses MappingType.Element, so it is written
        ''' as an XML element. Each starts with DBNull as its default value.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength is enforced when a value is assigned: storing "AB" here throws
            ' ArgumentException, and "A" is accepted.
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength 4: a key such as "12345" is rejected when it is assigned, before the
            ' constraint check ever sees it.
            dcChiavePadre.MaxLength = 4
            ' The "PK" extended property is set only on the three string key columns.
            ' Sys_ProcessId and Sys_UserNumber belong to the unique key but carry no such marker,
            ' so code that reads this property sees three columns, not five.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadre)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength 3, one less than the other two string key columns.
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)
            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveMov)
            dcRagSoc = New DataColumn("RagSoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Longer limits: 41 characters for RagSoc and 16 for CodFis. Longer strings throw on
            ' assignment rather than being cut.
            dcRagSoc.MaxLength = 41
            Columns.Add(dcRagSoc)
            dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodFis.MaxLength = 16
            Columns.Add(dcCodFis)
            ' Int16 column, so it accepts -32768 to 32767. Storing 40000 fails, and the row
            ' property exposes it through GetFieldShort rather than the Int64 helper.
            dcCateg = New DataColumn("Categ", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCateg)
            dcCodSog = New DataColumn("CodSog", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Two-character limit, and 10 for CodAzINPS just below.
            dcCodSog.MaxLength = 2
            Columns.Add(dcCodSog)
            dcCodAzINPS = New DataColumn("CodAzINPS", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodAzINPS.MaxLength = 10
            Columns.Add(dcCodAzINPS)
            ' First of the Int64 amount columns. With no default set, a freshly created row holds
            ' DBNull here until a value is written, and the row getters hand that raw DBNull to
            ' the base helpers.
            dcOld_TRedIvs = New DataColumn("Old_TRedIvs", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcOld_TRedIvs)
            dcRedMin = New DataColumn("RedMin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRedMin)
            dcCredito = New DataColumn("Credito", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCredito)
            dcDebCred = New DataColumn("DebCred", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcDebCred)
            dcOld_RedIvs1 = New DataColumn("Old_RedIvs1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcOld_RedIvs1)
            dcOld_RedIvs2 = New DataColumn("Old_RedIvs2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcOld_RedIvs2)
            ' First of the Decimal columns. Decimal keeps fractional digits exactly, so these
            ' columns can hold values that the Int64 ones cannot.
            dcOld_PerC1 = New DataColumn("Old_PerC1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcOld_PerC1)
            dcOld_PerC2 = New DataColumn("Old_PerC2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcOld_PerC2)
            dcOld_PerT1 = New DataColumn("Old_PerT1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcOld_PerT1)
            dcOld_PerT2 = New DataColumn("Old_PerT2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcOld_PerT2)
            dcOld_ConC1 = New DataColumn("Old_ConC1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcOld_ConC1)
            dcOld_ConC2 = New DataColumn("Old_ConC2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcOld_ConC2)
            dcOld_ConT1 = New DataColumn("Old_ConT1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcOld_ConT1)
            dcOld_ConT2 = New DataColumn("Old_ConT2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcOld_ConT2)
            dcOld_TConIvs = New DataColumn("Old_TConIvs", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcOld_TConIvs)
            dcR2ConEccMin = New DataColumn("R2ConEccMin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR2ConEccMin)
            dcR2ContrCompNoF24 = New DataColumn("R2ContrCompNoF24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR2ContrCompNoF24)
            dcR2ConMinCre = New DataColumn("R2ConMinCre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR2ConMinCre)
            dcR2EccVers = New DataColumn("R2EccVers", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR2EccVers)
            dcR2ConMinDeb = New DataColumn("R2ConMinDeb", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR2ConMinDeb)
            dcR1c1DetC = New DataColumn("R1c1DetC", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR1c1DetC)
            dcR4c1DetC = New DataColumn("R4c1DetC", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR4c1DetC)
            dcR5c1DetC = New DataColumn("R5c1DetC", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR5c1DetC)
            dcX6_EccVersIC = New DataColumn("X6_EccVersIC", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcX6_EccVersIC)
            dcR8c1DetC = New DataColumn("R8c1DetC", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcR8c1DetC)
            ' New_TRedIvs mirrors Old_TRedIvs as Int64. Mixing up the Old_ and New_ accessors
            ' compiles silently because the types match.
            dcNew_TRedIvs = New DataColumn("New_TRedIvs", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNew_TRedIvs)
            dcRedMin_RM = New DataColumn("RedMin_RM", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRedMin_RM)
            dcTotContributi_RM = New DataColumn("TotContributi_RM", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotContributi_RM)
            dcNew_RedIvs1 = New DataColumn("New_RedIvs1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNew_RedIvs1)
            dcNew_RedIvs2 = New DataColumn("New_RedIvs2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNew_RedIvs2)
            dcNew_PerC1 = New DataColumn("New_PerC1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNew_PerC1)
            dcNew_PerC2 = New DataColumn("New_PerC2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNew_PerC2)
            dcNew_PerT1 = New DataColumn("New_PerT1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNew_PerT1)
            dcNew_PerT2 = New DataColumn("New_PerT2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNew_PerT2)
            dcNew_ConC1 = New DataColumn("New_ConC1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNew_ConC1)
            dcNew_ConC2 = New DataColumn("New_ConC2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNew_ConC2)
            dcNew_ConT1 = New DataColumn("New_ConT1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNew_ConT1)
            dcNew_ConT2 = New DataColumn("New_ConT2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNew_ConT2)
            dcNew_TConIvs = New DataColumn("New_TConIvs", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNew_TConIvs)
            ' The two New_ rate columns are Decimal and have no Old_ counterpart.
            dcNew_IRata = New DataColumn("New_IRata", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNew_IRata)
            dcNew_IIRata = New DataColumn("New_IIRata", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNew_IIRata)
            ' Sys_Identity is the only column declared non-nullable directly. It is not part of
            ' the unique key, so no constraint stops two rows from sharing a value assigned by
            ' hand through its setter.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            ' Auto-increment with seed 1 and step 1: rows created one after another receive 1, 2,
            ' 3 and so on, so callers never need to fill it in.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            ' Sys_ProcessId and Sys_UserNumber are not marked non-nullable here, but joining the
            ' primary key below makes them non-nullable, so both must be set before a row is
            ' added.
            dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSys_ProcessId)
            dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSys_UserNumber)

            ' The final True makes this constraint the table's primary key over five columns in
            ' this order, and FindByKey relies on exactly that order. Two rows that differ only in
            ' Sys_ProcessId, for example 10 and 11, may coexist; a second row repeating all five
            ' values throws ConstraintException when it is added or edited. It is added after the
            ' columns because it references them.
            Constraints.Add(New UniqueConstraint("Uqc740_117", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcChiaveMov, dcSys_ProcessId, dcSys_UserNumber}, True))

        End Sub

#End Region

#Region " Columns Property "

        ''' <summary>
        ''' The column properties return the cached fields unchanged. They are Nothing until
        ''' InitClass or InitVars has run, and the row class reads each cell through them.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        ''' <summary>
        ''' First of the key-column accessors. Its ColumnName is "ChiavePadre", the name InitVars
        ''' looks up.
        ''' </summary>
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

        Public ReadOnly Property RagSocColumn() As DataColumn
            Get
                Return dcRagSoc
            End Get
        End Property

        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return dcCodFis
            End Get
        End Property

        Public ReadOnly Property CategColumn() As DataColumn
            Get
                Return dcCateg
            End Get
        End Property

        Public ReadOnly Property CodSogColumn() As DataColumn
            Get
                Return dcCodSog
            End Get
        End Property

        Public ReadOnly Property CodAzINPSColumn() As DataColumn
            Get
                Return dcCodAzINPS
            End Get
        End Property

        ''' <summary>
        ''' For the Int64 and Decimal columns the accessor is the only link the row class has to the
        ''' column. Renaming the property without updating the row class breaks compilation, not
        ''' runtime.
        ''' </summary>
        Public ReadOnly Property Old_TRedIvsColumn() As DataColumn
            Get
                Return dcOld_TRedIvs
            End Get
        End Property

        Public ReadOnly Property RedMinColumn() As DataColumn
            Get
                Return dcRedMin
            End Get
        End Property

        Public ReadOnly Property CreditoColumn() As DataColumn
            Get
                Return dcCredito
            End Get
        End Property

        Public ReadOnly Property DebCredColumn() As DataColumn
            Get
                Return dcDebCred
            End Get
        End Property

        Public ReadOnly Property Old_RedIvs1Column() As DataColumn
            Get
                Return dcOld_RedIvs1
            End Get
        End Property

        Public ReadOnly Property Old_RedIvs2Column() As DataColumn
            Get
                Return dcOld_RedIvs2
            End Get
        End Property

        Public ReadOnly Property Old_PerC1Column() As DataColumn
            Get
                Return dcOld_PerC1
            End Get
        End Property

        Public ReadOnly Property Old_PerC2Column() As DataColumn
            Get
                Return dcOld_PerC2
            End Get
        End Property

        Public ReadOnly Property Old_PerT1Column() As DataColumn
            Get
                Return dcOld_PerT1
            End Get
        End Property

        Public ReadOnly Property Old_PerT2Column() As DataColumn
            Get
                Return dcOld_PerT2
            End Get
        End Property

        Public ReadOnly Property Old_ConC1Column() As DataColumn
            Get
                Return dcOld_ConC1
            End Get
        End Property

        Public ReadOnly Property Old_ConC2Column() As DataColumn
            Get
                Return dcOld_ConC2
            End Get
        End Property

        Public ReadOnly Property Old_ConT1Column() As DataColumn
            Get
                Return dcOld_ConT1
            End Get
        End Property

        Public ReadOnly Property Old_ConT2Column() As DataColumn
            Get
                Return dcOld_ConT2
            End Get
        End Property

        Public ReadOnly Property Old_TConIvsColumn() As DataColumn
            Get
                Return dcOld_TConIvs
            End Get
        End Property

        Public ReadOnly Property R2ConEccMinColumn() As DataColumn
            Get
                Return dcR2ConEccMin
            End Get
        End Property

        Public ReadOnly Property R2ContrCompNoF24Column() As DataColumn
            Get
                Return dcR2ContrCompNoF24
            End Get
        End Property

        Public ReadOnly Property R2ConMinCreColumn() As DataColumn
            Get
                Return dcR2ConMinCre
            End Get
        End Property

        Public ReadOnly Property R2EccVersColumn() As DataColumn
            Get
                Return dcR2EccVers
            End Get
        End Property

        Public ReadOnly Property R2ConMinDebColumn() As DataColumn
            Get
                Return dcR2ConMinDeb
            End Get
        End Property

        Public ReadOnly Property R1c1DetCColumn() As DataColumn
            Get
                Return dcR1c1DetC
            End Get
        End Property

        Public ReadOnly Property R4c1DetCColumn() As DataColumn
            Get
                Return dcR4c1DetC
            End Get
        End Property

        Public ReadOnly Property R5c1DetCColumn() As DataColumn
            Get
                Return dcR5c1DetC
            End Get
        End Property

        Public ReadOnly Property X6_EccVersICColumn() As DataColumn
            Get
                Return dcX6_EccVersIC
            End Get
        End Property

        Public ReadOnly Property R8c1DetCColumn() As DataColumn
            Get
                Return dcR8c1DetC
            End Get
        End Property

        ''' <summary>
        ''' The New_ accessors return columns created after the whole Old_/R-series block, so their
        ''' ordinals follow the order of InitClass, not the order of the matching Old_ columns.
        ''' </summary>
        Public ReadOnly Property New_TRedIvsColumn() As DataColumn
            Get
                Return dcNew_TRedIvs
            End Get
        End Property

        Public ReadOnly Property RedMin_RMColumn() As DataColumn
            Get
                Return dcRedMin_RM
            End Get
        End Property

        Public ReadOnly Property TotContributi_RMColumn() As DataColumn
            Get
                Return dcTotContributi_RM
            End Get
        End Property

        Public ReadOnly Property New_RedIvs1Column() As DataColumn
            Get
                Return dcNew_RedIvs1
            End Get
        End Property

        Public ReadOnly Property New_RedIvs2Column() As DataColumn
            Get
                Return dcNew_RedIvs2
            End Get
        End Property

        Public ReadOnly Property New_PerC1Column() As DataColumn
            Get
                Return dcNew_PerC1
            End Get
        End Property

        Public ReadOnly Property New_PerC2Column() As DataColumn
            Get
                Return dcNew_PerC2
            End Get
        End Property

        Public ReadOnly Property New_PerT1Column() As DataColumn
            Get
                Return dcNew_PerT1
            End Get
        End Property

        Public ReadOnly Property New_PerT2Column() As DataColumn
            Get
                Return dcNew_PerT2
            End Get
        End Property

        Public ReadOnly Property New_ConC1Column() As DataColumn
            Get
                Return dcNew_ConC1
            End Get
        End Property

        Public ReadOnly Property New_ConC2Column() As DataColumn
            Get
                Return dcNew_ConC2
            End Get
        End Property

        Public ReadOnly Property New_ConT1Column() As DataColumn
            Get
                Return dcNew_ConT1
            End Get
        End Property

        Public ReadOnly Property New_ConT2Column() As DataColumn
            Get
                Return dcNew_ConT2
            End Get
        End Property

        Public ReadOnly Property New_TConIvsColumn() As DataColumn
            Get
                Return dcNew_TConIvs
            End Get
        End Property

        Public ReadOnly Property New_IRataColumn() As DataColumn
            Get
                Return dcNew_IRata
            End Get
        End Property

        Public ReadOnly Property New_IIRataColumn() As DataColumn
            Get
                Return dcNew_IIRata
            End Get
        End Property

        ''' <summary>
        ''' Gives access to the auto-increment column. Its AutoIncrementSeed and AutoIncrementStep
        ''' can be read or changed through it at run time.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        ''' <summary>
        ''' The two Sys_ key accessors close the set. Together with the three string key columns,
        ''' they are the five values FindByKey expects.
        ''' </summary>
        Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
            Get
                Return dcSys_ProcessId
            End Get
        End Property

        Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
            Get
                Return dcSys_UserNumber
            End Get
        End Property


#End Region

#Region " Count "

        ''' <summary>
        ''' DataTable has no Count member of its own, so this adds one. It counts every row in Rows,
        ''' including rows marked Deleted that have not been accepted yet.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

#End Region

#Region " Item "

        ''' <summary>
        ''' Positional access by the row's index in Rows. The cast succeeds because
        ''' NewRowFromBuilder creates only _740_117Row objects. An index outside 0 to Count - 1
        ''' throws from the underlying collection.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_117Row
            Get
                Return CType(Rows(index), _740_117Row)
            End Get
        End Property

#End Region

#Region " Clone "

        ''' <summary>
        ''' The base Clone copies columns and constraints but no rows. InitVars then rebinds the
        ''' clone's cached column fields to the clone's own columns, so its accessors do not point
        ''' at columns owned by the original.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_117DataTable = CType(MyBase.Clone, _740_117DataTable)
            cln.InitVars()
            Return cln
        End Function

#End Region

#Region " CRUD Methods "

        ''' <summary>
        ''' Returns a detached row with the table's schema and the next auto-increment Sys_Identity
        ''' value. It is not in Rows until passed to Add_740_117Row, so Count and FindByKey do not
        ''' see it before then.
        ''' </summary>
        Public Function New_740_117Row() As _740_117Row
            Return CType(NewRow, _740_117Row)
        End Function

        Public Sub Remove_740_117Row(ByVal row As _740_117Row)
            ' Rows.Remove drops the row at once instead of marking it Deleted, so no deletion
            ' remains in the table's pending changes for later processing to act on.
            Rows.Remove(row)
        End Sub

        Public Sub Add_740_117Row(ByVal row As _740_117Row)
            ' Adding checks the constraints: it throws if a key column is null, if the five key
            ' values repeat an existing row, or if the row already belongs to a table.
            Rows.Add(row)
        End Sub

#End Region

#Region " IEnumerable "

        ''' <summary>
        ''' Lets For Each run over the table directly. Each item is a DataRow that can be cast to
        ''' _740_117Row. Rows marked Deleted are included, and reading their current values throws.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

#End Region

#Region " NewRowFromBuilder "

        ''' <summary>
        ''' DataTable calls this whenever it creates a row, including through NewRow and when
        ''' loading or merging data. That is what makes every row in this table a _740_117Row and
        ''' keeps the casts in Item and New_740_117Row valid.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_117Row(builder)
        End Function

#End Region

#Region " GetRowType "

        ''' <summary>
        ''' Tells DataTable which row type to use when it builds arrays of rows, keeping them
        ''' consistent with NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Function GetRowType() As Type
            Return GetType(_740_117Row)
        End Function

#End Region

#Region " Find "

''' <summary>
''' Rows.Find relies on the primary key set by the constraint in InitClass, and the values must
''' follow its column order. For example, FindByKey("0001", "001", "0002", 10, 3) returns the row
''' holding exactly those five values, or Nothing when none matches.
''' </summary>
Public Function FindByKey(ByVal ChiavePadre As System.String, ByVal ChiaveCustom As System.String, ByVal ChiaveMov As System.String, ByVal Sys_ProcessId As System.Int32, ByVal Sys_UserNumber As System.Int32) As _740_117Row
    Return CType(Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}), _740_117Row)
End Function

#End Region

    End Class

    ' ritorno le righe tipizzate
    <System.Diagnostics.DebuggerStepThrough()> Public Class _740_117Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The owning table, cast once in the constructor so each property can reach the column
        ''' accessors without repeating the cast.
        ''' </summary>
        Private dt740_117 As _740_117DataTable

        ''' <summary>
        ''' DataTable calls this only from NewRowFromBuilder. At that point Table already refers to
        ''' the creating table, so the cast to _740_117DataTable succeeds.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt740_117 = CType(Table, _740_117DataTable)
        End Sub

#Region " Properties "

        ''' <summary>
        ''' Every getter in this class reads the cell's current value through the row indexer and
        ''' passes that value with the column name to a DataRowBase helper chosen by column type.
        ''' Every setter passes the current cell value, the new value and the column name to
        ''' SetField.
        ''' </summary>
        Public Property FLAG() As System.String
            Get
                ' Reading a cell of a row marked Deleted throws DeletedRowInaccessibleException
                ' from the row indexer, before the helper runs.
                Return GetFieldString(Me(dt740_117.FLAGColumn), dt740_117.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                ' Values longer than the column's MaxLength of 1 are rejected by the column when
                ' the value is actually stored.
                SetField(Me(dt740_117.FLAGColumn), Value, dt740_117.FLAGColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' First of the key properties. Changing any of the five key values on a row already in the
        ''' table rechecks the unique constraint, and a collision throws ConstraintException.
        ''' </summary>
        Public Property ChiavePadre() As System.String
            Get
                Return GetFieldString(Me(dt740_117.ChiavePadreColumn), dt740_117.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt740_117.ChiavePadreColumn), Value, dt740_117.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As System.String
            Get
                Return GetFieldString(Me(dt740_117.ChiaveCustomColumn), dt740_117.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt740_117.ChiaveCustomColumn), Value, dt740_117.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As System.String
            Get
                Return GetFieldString(Me(dt740_117.ChiaveMovColumn), dt740_117.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt740_117.ChiaveMovColumn), Value, dt740_117.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property RagSoc() As System.String
            Get
                Return GetFieldString(Me(dt740_117.RagSocColumn), dt740_117.RagSocColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt740_117.RagSocColumn), Value, dt740_117.RagSocColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Length limits apply here too: 16 characters for CodFis and 41 for RagSoc above.
        ''' </summary>
        Public Property CodFis() As System.String
            Get
                Return GetFieldString(Me(dt740_117.CodFisColumn), dt740_117.CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt740_117.CodFisColumn), Value, dt740_117.CodFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The only Int16 property. It goes through GetFieldShort and has no Boolean overload,
        ''' unlike the Int64 and Decimal properties.
        ''' </summary>
        Public Property Categ() As System.Int16
            Get
                Return GetFieldShort(Me(dt740_117.CategColumn), dt740_117.CategColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                SetField(Me(dt740_117.CategColumn), Value, dt740_117.CategColumn.ColumnName)
            End Set
        End Property

        Public Property CodSog() As System.String
            Get
                Return GetFieldString(Me(dt740_117.CodSogColumn), dt740_117.CodSogColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt740_117.CodSogColumn), Value, dt740_117.CodSogColumn.ColumnName)
            End Set
        End Property

        Public Property CodAzINPS() As System.String
            Get
                Return GetFieldString(Me(dt740_117.CodAzINPSColumn), dt740_117.CodAzINPSColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt740_117.CodAzINPSColumn), Value, dt740_117.CodAzINPSColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each Int64 and Decimal column has this pair of members. The parameterless property reads
        ''' with the flag False and also writes; the overload taking bolNegative is read-only and
        ''' passes the caller's flag to the same helper.
        ''' </summary>
        Public Property Old_TRedIvs() As System.Int64
            Get
Return GetFieldlong(Me(dt740_117.Old_TRedIvsColumn), dt740_117.Old_TRedIvsColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt740_117.Old_TRedIvsColumn), Value, dt740_117.Old_TRedIvsColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Calling this with False returns exactly what the parameterless getter above returns.
        ''' Only True can give a different result, as the helper decides.
        ''' </summary>
        Public ReadOnly Property Old_TRedIvs(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_117.Old_TRedIvsColumn), dt740_117.Old_TRedIvsColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Int64 column read through GetFieldlong, the same route as every other Int64 amount.
        ''' </summary>
        Public Property RedMin() As System.Int64
            Get
Return GetFieldlong(Me(dt740_117.RedMinColumn), dt740_117.RedMinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt740_117.RedMinColumn), Value, dt740_117.RedMinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RedMin(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_117.RedMinColumn), dt740_117.RedMinColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Credito() As System.Int64
            Get
Return GetFieldlong(Me(dt740_117.CreditoColumn), dt740_117.CreditoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt740_117.CreditoColumn), Value, dt740_117.CreditoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Credito(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_117.CreditoColumn), dt740_117.CreditoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property DebCred() As System.Int64
            Get
Return GetFieldlong(Me(dt740_117.DebCredColumn), dt740_117.DebCredColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt740_117.DebCredColumn), Value, dt740_117.DebCredColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DebCred(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_117.DebCredColumn), dt740_117.DebCredColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Old_RedIvs1() As System.Int64
            Get
Return GetFieldlong(Me(dt740_117.Old_RedIvs1Column), dt740_117.Old_RedIvs1Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt740_117.Old_RedIvs1Column), Value, dt740_117.Old_RedIvs1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Old_RedIvs1(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_117.Old_RedIvs1Column), dt740_117.Old_RedIvs1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Old_RedIvs2() As System.Int64
            Get
Return GetFieldlong(Me(dt740_117.Old_RedIvs2Column), dt740_117.Old_RedIvs2Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt740_117.Old_RedIvs2Column), Value, dt740_117.Old_RedIvs2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Old_RedIvs2(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_117.Old_RedIvs2Column), dt740_117.Old_RedIvs2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' First Decimal property. It uses GetFieldDec in place of GetFieldlong but otherwise
        ''' follows the same getter and overload pattern.
        ''' </summary>
        Public Property Old_PerC1() As System.Decimal
            Get
Return GetFieldDec(Me(dt740_117.Old_PerC1Column), dt740_117.Old_PerC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dt740_117.Old_PerC1Column), Value, dt740_117.Old_PerC1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Old_PerC1(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dt740_117.Old_PerC1Column), dt740_117.Old_PerC1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Old_PerC2() As System.Decimal
            Get
Return GetFieldDec(Me(dt740_117.Old_PerC2Column), dt740_117.Old_PerC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dt740_117.Old_PerC2Column), Value, dt740_117.Old_PerC2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Old_PerC2(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dt740_117.Old_PerC2Column), dt740_117.Old_PerC2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Old_PerT1() As System.Decimal
            Get
Return GetFieldDec(Me(dt740_117.Old_PerT1Column), dt740_117.Old_PerT1Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dt740_117.Old_PerT1Column), Value, dt740_117.Old_PerT1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Old_PerT1(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dt740_117.Old_PerT1Column), dt740_117.Old_PerT1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Old_PerT2() As System.Decimal
            Get
Return GetFieldDec(Me(dt740_117.Old_PerT2Column), dt740_117.Old_PerT2Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dt740_117.Old_PerT2Column), Value, dt740_117.Old_PerT2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Old_PerT2(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dt740_117.Old_PerT2Column), dt740_117.Old_PerT2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Old_ConC1() As System.Decimal
            Get
Return GetFieldDec(Me(dt740_117.Old_ConC1Column), dt740_117.Old_ConC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dt740_117.Old_ConC1Column), Value, dt740_117.Old_ConC1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Old_ConC1(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dt740_117.Old_ConC1Column), dt740_117.Old_ConC1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Old_ConC2() As System.Decimal
            Get
Return GetFieldDec(Me(dt740_117.Old_ConC2Column), dt740_117.Old_ConC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dt740_117.Old_ConC2Column), Value, dt740_117.Old_ConC2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Old_ConC2(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dt740_117.Old_ConC2Column), dt740_117.Old_ConC2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Old_ConT1() As System.Decimal
            Get
Return GetFieldDec(Me(dt740_117.Old_ConT1Column), dt740_117.Old_ConT1Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dt740_117.Old_ConT1Column), Value, dt740_117.Old_ConT1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Old_ConT1(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dt740_117.Old_ConT1Column), dt740_117.Old_ConT1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Old_ConT2() As System.Decimal
            Get
Return GetFieldDec(Me(dt740_117.Old_ConT2Column), dt740_117.Old_ConT2Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dt740_117.Old_ConT2Column), Value, dt740_117.Old_ConT2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Old_ConT2(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dt740_117.Old_ConT2Column), dt740_117.Old_ConT2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Old_TConIvs closes the Old_ block. Its New_ partner, New_TConIvs, has the same Int64
        ''' type and the same pair of members.
        ''' </summary>
        Public Property Old_TConIvs() As System.Int64
            Get
Return GetFieldlong(Me(dt740_117.Old_TConIvsColumn), dt740_117.Old_TConIvsColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt740_117.Old_TConIvsColumn), Value, dt740_117.Old_TConIvsColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Old_TConIvs(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_117.Old_TConIvsColumn), dt740_117.Old_TConIvsColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R2ConEccMin() As System.Int64
            Get
Return GetFieldlong(Me(dt740_117.R2ConEccMinColumn), dt740_117.R2ConEccMinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt740_117.R2ConEccMinColumn), Value, dt740_117.R2ConEccMinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R2ConEccMin(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_117.R2ConEccMinColumn), dt740_117.R2ConEccMinColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The R2 properties are plain Int64 members with the usual flag overload. None of them is
        ''' part of the key.
        ''' </summary>
        Public Property R2ContrCompNoF24() As System.Int64
            Get
Return GetFieldlong(Me(dt740_117.R2ContrCompNoF24Column), dt740_117.R2ContrCompNoF24Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt740_117.R2ContrCompNoF24Column), Value, dt740_117.R2ContrCompNoF24Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R2ContrCompNoF24(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_117.R2ContrCompNoF24Column), dt740_117.R2ContrCompNoF24Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R2ConMinCre() As System.Int64
            Get
Return GetFieldlong(Me(dt740_117.R2ConMinCreColumn), dt740_117.R2ConMinCreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt740_117.R2ConMinCreColumn), Value, dt740_117.R2ConMinCreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R2ConMinCre(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_117.R2ConMinCreColumn), dt740_117.R2ConMinCreColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R2EccVers() As System.Int64
            Get
Return GetFieldlong(Me(dt740_117.R2EccVersColumn), dt740_117.R2EccVersColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt740_117.R2EccVersColumn), Value, dt740_117.R2EccVersColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R2EccVers(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_117.R2EccVersColumn), dt740_117.R2EccVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R2ConMinDeb() As System.Int64
            Get
Return GetFieldlong(Me(dt740_117.R2ConMinDebColumn), dt740_117.R2ConMinDebColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt740_117.R2ConMinDebColumn), Value, dt740_117.R2ConMinDebColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R2ConMinDeb(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_117.R2ConMinDebColumn), dt740_117.R2ConMinDebColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R1c1DetC() As System.Int64
            Get
Return GetFieldlong(Me(dt740_117.R1c1DetCColumn), dt740_117.R1c1DetCColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt740_117.R1c1DetCColumn), Value, dt740_117.R1c1DetCColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R1c1DetC(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_117.R1c1DetCColumn), dt740_117.R1c1DetCColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R4c1DetC() As System.Int64
            Get
Return GetFieldlong(Me(dt740_117.R4c1DetCColumn), dt740_117.R4c1DetCColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt740_117.R4c1DetCColumn), Value, dt740_117.R4c1DetCColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R4c1DetC(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_117.R4c1DetCColumn), dt740_117.R4c1DetCColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R5c1DetC() As System.Int64
            Get
Return GetFieldlong(Me(dt740_117.R5c1DetCColumn), dt740_117.R5c1DetCColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt740_117.R5c1DetCColumn), Value, dt740_117.R5c1DetCColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R5c1DetC(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_117.R5c1DetCColumn), dt740_117.R5c1DetCColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' X6_EccVersIC is Int64 like the R-series properties around it, even though its name
        ''' follows a different pattern.
        ''' </summary>
        Public Property X6_EccVersIC() As System.Int64
            Get
Return GetFieldlong(Me(dt740_117.X6_EccVersICColumn), dt740_117.X6_EccVersICColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt740_117.X6_EccVersICColumn), Value, dt740_117.X6_EccVersICColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X6_EccVersIC(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_117.X6_EccVersICColumn), dt740_117.X6_EccVersICColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R8c1DetC() As System.Int64
            Get
Return GetFieldlong(Me(dt740_117.R8c1DetCColumn), dt740_117.R8c1DetCColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt740_117.R8c1DetCColumn), Value, dt740_117.R8c1DetCColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R8c1DetC(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_117.R8c1DetCColumn), dt740_117.R8c1DetCColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Start of the New_ properties. Each mirrors the Old_ property of the same suffix in type
        ''' and helper, so values can be copied across directly.
        ''' </summary>
        Public Property New_TRedIvs() As System.Int64
            Get
Return GetFieldlong(Me(dt740_117.New_TRedIvsColumn), dt740_117.New_TRedIvsColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt740_117.New_TRedIvsColumn), Value, dt740_117.New_TRedIvsColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property New_TRedIvs(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_117.New_TRedIvsColumn), dt740_117.New_TRedIvsColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Decimal property whose name resembles the Int64 RedMin. Assigning between the two needs
        ''' an explicit conversion under Option Strict, and any fractional part is subject to that
        ''' conversion.
        ''' </summary>
        Public Property RedMin_RM() As System.Decimal
            Get
Return GetFieldDec(Me(dt740_117.RedMin_RMColumn), dt740_117.RedMin_RMColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dt740_117.RedMin_RMColumn), Value, dt740_117.RedMin_RMColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RedMin_RM(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dt740_117.RedMin_RMColumn), dt740_117.RedMin_RMColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Decimal, read with GetFieldDec.
        ''' </summary>
        Public Property TotContributi_RM() As System.Decimal
            Get
Return GetFieldDec(Me(dt740_117.TotContributi_RMColumn), dt740_117.TotContributi_RMColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dt740_117.TotContributi_RMColumn), Value, dt740_117.TotContributi_RMColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotContributi_RM(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dt740_117.TotContributi_RMColumn), dt740_117.TotContributi_RMColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property New_RedIvs1() As System.Int64
            Get
Return GetFieldlong(Me(dt740_117.New_RedIvs1Column), dt740_117.New_RedIvs1Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt740_117.New_RedIvs1Column), Value, dt740_117.New_RedIvs1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property New_RedIvs1(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_117.New_RedIvs1Column), dt740_117.New_RedIvs1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property New_RedIvs2() As System.Int64
            Get
Return GetFieldlong(Me(dt740_117.New_RedIvs2Column), dt740_117.New_RedIvs2Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt740_117.New_RedIvs2Column), Value, dt740_117.New_RedIvs2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property New_RedIvs2(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_117.New_RedIvs2Column), dt740_117.New_RedIvs2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property New_PerC1() As System.Decimal
            Get
Return GetFieldDec(Me(dt740_117.New_PerC1Column), dt740_117.New_PerC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dt740_117.New_PerC1Column), Value, dt740_117.New_PerC1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property New_PerC1(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dt740_117.New_PerC1Column), dt740_117.New_PerC1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property New_PerC2() As System.Decimal
            Get
Return GetFieldDec(Me(dt740_117.New_PerC2Column), dt740_117.New_PerC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dt740_117.New_PerC2Column), Value, dt740_117.New_PerC2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property New_PerC2(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dt740_117.New_PerC2Column), dt740_117.New_PerC2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property New_PerT1() As System.Decimal
            Get
Return GetFieldDec(Me(dt740_117.New_PerT1Column), dt740_117.New_PerT1Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dt740_117.New_PerT1Column), Value, dt740_117.New_PerT1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property New_PerT1(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dt740_117.New_PerT1Column), dt740_117.New_PerT1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property New_PerT2() As System.Decimal
            Get
Return GetFieldDec(Me(dt740_117.New_PerT2Column), dt740_117.New_PerT2Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dt740_117.New_PerT2Column), Value, dt740_117.New_PerT2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property New_PerT2(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dt740_117.New_PerT2Column), dt740_117.New_PerT2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property New_ConC1() As System.Decimal
            Get
Return GetFieldDec(Me(dt740_117.New_ConC1Column), dt740_117.New_ConC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dt740_117.New_ConC1Column), Value, dt740_117.New_ConC1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property New_ConC1(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dt740_117.New_ConC1Column), dt740_117.New_ConC1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property New_ConC2() As System.Decimal
            Get
Return GetFieldDec(Me(dt740_117.New_ConC2Column), dt740_117.New_ConC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dt740_117.New_ConC2Column), Value, dt740_117.New_ConC2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property New_ConC2(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dt740_117.New_ConC2Column), dt740_117.New_ConC2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property New_ConT1() As System.Decimal
            Get
Return GetFieldDec(Me(dt740_117.New_ConT1Column), dt740_117.New_ConT1Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dt740_117.New_ConT1Column), Value, dt740_117.New_ConT1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property New_ConT1(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dt740_117.New_ConT1Column), dt740_117.New_ConT1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property New_ConT2() As System.Decimal
            Get
Return GetFieldDec(Me(dt740_117.New_ConT2Column), dt740_117.New_ConT2Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dt740_117.New_ConT2Column), Value, dt740_117.New_ConT2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property New_ConT2(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dt740_117.New_ConT2Column), dt740_117.New_ConT2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Int64 partner of Old_TConIvs.
        ''' </summary>
        Public Property New_TConIvs() As System.Int64
            Get
Return GetFieldlong(Me(dt740_117.New_TConIvsColumn), dt740_117.New_TConIvsColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt740_117.New_TConIvsColumn), Value, dt740_117.New_TConIvsColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property New_TConIvs(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_117.New_TConIvsColumn), dt740_117.New_TConIvsColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The two New_ rate properties are Decimal and are the last members to carry the
        ''' bolNegative overload.
        ''' </summary>
        Public Property New_IRata() As System.Decimal
            Get
Return GetFieldDec(Me(dt740_117.New_IRataColumn), dt740_117.New_IRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dt740_117.New_IRataColumn), Value, dt740_117.New_IRataColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property New_IRata(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dt740_117.New_IRataColumn), dt740_117.New_IRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property New_IIRata() As System.Decimal
            Get
Return GetFieldDec(Me(dt740_117.New_IIRataColumn), dt740_117.New_IIRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dt740_117.New_IIRataColumn), Value, dt740_117.New_IIRataColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property New_IIRata(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dt740_117.New_IIRataColumn), dt740_117.New_IIRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Int32 and read through GetFieldInt without a flag. The setter can overwrite the
        ''' auto-increment value, and no constraint checks the result for duplicates.
        ''' </summary>
        Public Property Sys_Identity() As System.Int32
            Get
                Return GetFieldInt(Me(dt740_117.Sys_IdentityColumn), dt740_117.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                SetField(Me(dt740_117.Sys_IdentityColumn), Value, dt740_117.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Part of the primary key. It must be set before the row is added, because key columns
        ''' reject nulls, and changing it afterwards rechecks uniqueness.
        ''' </summary>
        Public Property Sys_ProcessId() As System.Int32
            Get
                Return GetFieldInt(Me(dt740_117.Sys_ProcessIdColumn), dt740_117.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                SetField(Me(dt740_117.Sys_ProcessIdColumn), Value, dt740_117.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Last key column. Together with Sys_ProcessId and the three string keys, it forms the
        ''' five-value key that FindByKey searches by.
        ''' </summary>
        Public Property Sys_UserNumber() As System.Int32
            Get
                Return GetFieldInt(Me(dt740_117.Sys_UserNumberColumn), dt740_117.Sys_UserNumberColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                SetField(Me(dt740_117.Sys_UserNumberColumn), Value, dt740_117.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class

#End Region

End Class
