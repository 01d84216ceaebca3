' Defines a typed DataSet with one table named "740_421", a typed table class with twenty-three
' columns, and a typed row class whose properties read and write those columns. The dataset builds
' the table from code in InitClass. On deserialization it instead rebuilds the table from the
' stored "XmlSchema" entry, merges that schema in, and calls InitVars so the cached table and
' column fields point at the objects in the collections. Rows are created by NewRow through
' NewRowFromBuilder. Each row keeps a reference to its table and reaches its columns through the
' table's column properties. Key lookups depend on the unique constraint built in the table's
' InitClass, which is flagged as the primary key.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<System.Diagnostics.DebuggerStepThrough()> _
<Serializable()> _
Public Class ds740_421
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the table held in Tables, set by InitClass or InitVars and returned by
    ''' the _740_421 property; it must be rebound whenever the Tables collection is rebuilt, as
    ''' Clone does.
    ''' </summary>
    Private dt740_421 As _740_421DataTable

    ''' <summary>
    ''' Builds an empty dataset whose table, columns and key constraint all come from code, with no
    ''' schema read.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor: when a schema string is stored under "XmlSchema" the table is
    ''' rebuilt from it, otherwise the code-built layout of InitClass is used; in both cases
    ''' GetSerializationData then loads the serialized contents into the tables already in place.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If Not (strSchema Is Nothing) Then
            Dim ds As New DataSet()
            ' The schema is read into a separate plain DataSet first, so its table, dataset name
            ' and constraint flag can be copied over before any data is loaded.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If Not (ds.Tables("740_421") Is Nothing) Then
                ' The DataTable-taking table constructor copies only the name, so this table
                ' starts without columns; the Merge below with MissingSchemaAction.Add supplies
                ' the columns the schema has and this table lacks.
                Tables.Add(New _740_421DataTable(ds.Tables("740_421")))
            End If
            ' The dataset name and constraint flag come from the stored schema rather than from
            ' InitClass, so a serialized dataset keeps the settings it had when written.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' After the merge the columns exist only inside the Columns collection; InitVars is
            ' needed to bind the cached fields to them, otherwise the column properties return
            ' Nothing and every row property fails.
            InitVars()
        Else
            InitClass()
        End If
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached table by name; if no table named "740_421" exists the field stays
    ''' Nothing, the column binding is skipped and the _740_421 property returns Nothing, while a
    ''' table of another type under that name makes the cast throw InvalidCastException.
    ''' </summary>
    Friend Sub InitVars()

        Me.dt740_421 = CType(Me.Tables("740_421"), _740_421DataTable)
        If Not (Me.dt740_421 Is Nothing) Then
            Me.dt740_421.InitVars()
        End If

    End Sub

    ''' <summary>
    ''' Builds the layout from code; the table created here has already run its own InitClass, so
    ''' its column fields are set and no InitVars call is needed on this path.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds740_421"
        ' With constraint checking on, adding or editing a row so that it repeats another row's
        ' KeyDic, Chiusa, Sys_ProcessId and Sys_UserNumber combination throws ConstraintException
        ' immediately.
        Me.EnforceConstraints = True

        Me.dt740_421 = New _740_421DataTable()
        Me.Tables.Add(Me.dt740_421)
    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection out of property-based serialization; the table
    ''' layout travels in the schema that the deserialization constructor reads back.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same as ShouldSerializeTables, for the Relations collection; this dataset defines no
    ''' relations of its own.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Scans Tables in order and returns the first table whose runtime type is exactly objtype, so
    ''' a base or derived type does not match; Nothing is returned when none matches, and a matching
    ''' type not derived from DataTableBase makes the cast throw InvalidCastException. For example,
    ''' GetType(_740_421DataTable) returns this dataset's single table.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim i As DataTable
        For Each i In Tables
            If i.GetType.Equals(objtype) Then
                Return CType(i, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field rather than looking the table up, so it reflects the Tables content
    ''' only after InitClass or InitVars has run for it.
    ''' </summary>
    Public ReadOnly Property _740_421() As _740_421DataTable
        Get
            Return Me.dt740_421
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies structure without data; InitVars then looks the table up by name in
    ''' the copy, so the copy's property and column fields refer to the copy's own objects instead
    ''' of being left unset.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As ds740_421 = CType(MyBase.Clone, ds740_421)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Typed table: keeps each column object in a field, exposes it through a property used by the
    ''' row class, and adds lookup by the four-column key; both constructors assign the same
    ''' DataTableBase settings, so tables from either path carry equal values.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_421DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each field caches one DataColumn; InitClass creates them, InitVars re-reads them by
        ''' name, and the row properties reach their values only through these fields.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcKeyDic As DataColumn
        Private dcKeyRagSoc As DataColumn
        Private dcKeyCodFis As DataColumn
        Private dcKeyCodAnag As DataColumn
        Private dcCompilata As DataColumn
        Private dcChiusa As DataColumn
        Private dcStampata As DataColumn
        Private dcScaricata As DataColumn
        Private dcInviata As DataColumn
        Private dcAccolta As DataColumn
        Private dcScartata As DataColumn
        Private dcTipoDich As DataColumn
        Private dcNoPresDich As DataColumn
        Private dcStatoMessaggiRedd As DataColumn
        Private dcSimulazione As DataColumn
        Private dcStatoTelDich As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_ProcessId As DataColumn
        Private dcSys_UserNumber As DataColumn

        ''' <summary>
        ''' Creates the full column layout and key constraint through InitClass before assigning the
        ''' base-class settings.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_421")

            InitClass()
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Used when rebuilding from a schema: only the given table's name is taken, with no
        ''' columns or rows copied, so columns must be added afterwards (the dataset does it through
        ''' Merge) and InitVars called.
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
        ''' Looks each column up by name; a column absent from Columns leaves its field Nothing, and
        ''' the matching row property then fails when it indexes the row with that Nothing column.
        ''' </summary>
        Friend Sub InitVars()

            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcKeyDic = MyBase.Columns("KeyDic")
            Me.dcKeyRagSoc = MyBase.Columns("KeyRagSoc")
            Me.dcKeyCodFis = MyBase.Columns("KeyCodFis")
            Me.dcKeyCodAnag = MyBase.Columns("KeyCodAnag")
            Me.dcCompilata = MyBase.Columns("Compilata")
            Me.dcChiusa = MyBase.Columns("Chiusa")
            Me.dcStampata = MyBase.Columns("Stampata")
            Me.dcScaricata = MyBase.Columns("Scaricata")
            Me.dcInviata = MyBase.Columns("Inviata")
            Me.dcAccolta = MyBase.Columns("Accolta")
            Me.dcScartata = MyBase.Columns("Scartata")
            Me.dcTipoDich = MyBase.Columns("TipoDich")
            Me.dcNoPresDich = MyBase.Columns("NoPresDich")
            Me.dcStatoMessaggiRedd = MyBase.Columns("StatoMessaggiRedd")
            Me.dcSimulazione = MyBase.Columns("Simulazione")
            Me.dcStatoTelDich = MyBase.Columns("StatoTelDich")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
            Me.dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
        End Sub

        ''' <summary>
        ''' Creates the columns in a fixed order, which is the column order of every row. String
        ''' columns get a MaxLength, so assigning a seven-character string to DatVar, whose limit is
        ''' six, throws ArgumentException.
        ''' </summary>
        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcKeyDic = New DataColumn("KeyDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcKeyDic.MaxLength = 4
            ' The "PK" extended property is metadata only; it is set on KeyDic, KeyRagSoc,
            ' KeyCodFis, KeyCodAnag and Chiusa, while the constraint that enforces uniqueness uses
            ' KeyDic, Chiusa, Sys_ProcessId and Sys_UserNumber.
            Me.dcKeyDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcKeyDic)
            Me.dcKeyRagSoc = New DataColumn("KeyRagSoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcKeyRagSoc.MaxLength = 40
            Me.dcKeyRagSoc.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcKeyRagSoc)
            Me.dcKeyCodFis = New DataColumn("KeyCodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcKeyCodFis.MaxLength = 17
            Me.dcKeyCodFis.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcKeyCodFis)
            Me.dcKeyCodAnag = New DataColumn("KeyCodAnag", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcKeyCodAnag.MaxLength = 12
            Me.dcKeyCodAnag.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcKeyCodAnag)
            Me.dcCompilata = New DataColumn("Compilata", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompilata.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompilata)
            Me.dcChiusa = New DataColumn("Chiusa", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiusa.MaxLength = 1
            Me.dcChiusa.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiusa)
            Me.dcStampata = New DataColumn("Stampata", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcStampata.MaxLength = 1
            MyBase.Columns.Add(Me.dcStampata)
            Me.dcScaricata = New DataColumn("Scaricata", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcScaricata.MaxLength = 1
            MyBase.Columns.Add(Me.dcScaricata)
            Me.dcInviata = New DataColumn("Inviata", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcInviata.MaxLength = 1
            MyBase.Columns.Add(Me.dcInviata)
            Me.dcAccolta = New DataColumn("Accolta", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAccolta.MaxLength = 1
            MyBase.Columns.Add(Me.dcAccolta)
            Me.dcScartata = New DataColumn("Scartata", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcScartata.MaxLength = 1
            MyBase.Columns.Add(Me.dcScartata)
            ' TipoDich, StatoMessaggiRedd and StatoTelDich are Int16 columns without MaxLength, so
            ' they accept only values from -32768 to 32767.
            Me.dcTipoDich = New DataColumn("TipoDich", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTipoDich)
            Me.dcNoPresDich = New DataColumn("NoPresDich", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNoPresDich.MaxLength = 1
            MyBase.Columns.Add(Me.dcNoPresDich)
            Me.dcStatoMessaggiRedd = New DataColumn("StatoMessaggiRedd", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiRedd)
            Me.dcSimulazione = New DataColumn("Simulazione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSimulazione.MaxLength = 1
            MyBase.Columns.Add(Me.dcSimulazione)
            Me.dcStatoTelDich = New DataColumn("StatoTelDich", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoTelDich)
            ' Sys_Identity rejects DBNull and numbers rows itself: with seed and step both 1, the
            ' first new row in a fresh table gets 1 and the next gets 2; it is outside the key, so
            ' equal values in two rows are not rejected by the constraint.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSys_ProcessId)
            Me.dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSys_UserNumber)
            ' The final True makes this constraint the table's primary key, which also sets
            ' AllowDBNull to False on its four columns, so a row with any of them null cannot be
            ' added; Rows.Find in FindByKey depends on this key and matches values in this same
            ' column order.
            Me.Constraints.Add(New UniqueConstraint("Uqc740_421", New DataColumn() {Me.dcKeyDic, Me.dcChiusa, Me.dcSys_ProcessId, Me.dcSys_UserNumber}, True))
        End Sub

        ''' <summary>
        ''' Column properties return the cached fields; the row class calls them on every get and
        ''' set, so they must be bound after construction, InitVars or Clone.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return Me.dcFlagEdit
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

        Public ReadOnly Property KeyCodAnagColumn() As DataColumn
            Get
                Return Me.dcKeyCodAnag
            End Get
        End Property

        Public ReadOnly Property CompilataColumn() As DataColumn
            Get
                Return Me.dcCompilata
            End Get
        End Property

        Public ReadOnly Property ChiusaColumn() As DataColumn
            Get
                Return Me.dcChiusa
            End Get
        End Property

        Public ReadOnly Property StampataColumn() As DataColumn
            Get
                Return Me.dcStampata
            End Get
        End Property

        Public ReadOnly Property ScaricataColumn() As DataColumn
            Get
                Return Me.dcScaricata
            End Get
        End Property

        Public ReadOnly Property InviataColumn() As DataColumn
            Get
                Return Me.dcInviata
            End Get
        End Property

        Public ReadOnly Property AccoltaColumn() As DataColumn
            Get
                Return Me.dcAccolta
            End Get
        End Property

        Public ReadOnly Property ScartataColumn() As DataColumn
            Get
                Return Me.dcScartata
            End Get
        End Property

        Public ReadOnly Property TipoDichColumn() As DataColumn
            Get
                Return Me.dcTipoDich
            End Get
        End Property

        Public ReadOnly Property NoPresDichColumn() As DataColumn
            Get
                Return Me.dcNoPresDich
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiReddColumn() As DataColumn
            Get
                Return Me.dcStatoMessaggiRedd
            End Get
        End Property

        Public ReadOnly Property SimulazioneColumn() As DataColumn
            Get
                Return Me.dcSimulazione
            End Get
        End Property

        Public ReadOnly Property StatoTelDichColumn() As DataColumn
            Get
                Return Me.dcStatoTelDich
            End Get
        End Property

        ''' <summary>
        ''' Exposes the autoincrement column, for example to inspect or reset its seed.
        ''' </summary>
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
        ''' Mirrors Rows.Count, so rows marked Deleted but not yet accepted are still counted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes Rows by position; an index outside 0 to Count - 1 throws
        ''' IndexOutOfRangeException, and the cast holds for rows created through NewRowFromBuilder.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_421Row
            Get
                Return CType(Me.Rows(index), _740_421Row)
            End Get
        End Property

        ''' <summary>
        ''' Same rebinding as the dataset's Clone: the base copies the columns, and InitVars points
        ''' this copy's fields at its own column objects.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _740_421DataTable = CType(MyBase.Clone(), _740_421DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The returned row is detached and carries the column defaults; it is neither in Rows nor
        ''' checked against the key until Add_740_421Row adds it.
        ''' </summary>
        Public Function New_740_421Row() As _740_421Row
            Return CType(Me.NewRow(), _740_421Row)
        End Function

        ''' <summary>
        ''' DataRowCollection.Remove acts like Delete followed by AcceptChanges, so the row leaves
        ''' at once and no Deleted row remains for later change tracking to find.
        ''' </summary>
        Public Sub Remove_740_421Row(ByVal row As _740_421Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding runs the constraint checks: two rows with KeyDic "A1", Chiusa "S", Sys_ProcessId
        ''' 10 and Sys_UserNumber 3 make the second add throw ConstraintException, while the same
        ''' row with Sys_UserNumber 4 is accepted; a null in any of the four key columns also fails.
        ''' </summary>
        Public Sub Add_740_421Row(ByVal row As _740_421Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the DataRow objects in Rows order; callers cast each one to _740_421Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' Called by NewRow; this override makes rows created by the table _740_421Row instances,
        ''' which the casts in Item and New_740_421Row rely on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_421Row(builder)
        End Function

        ''' <summary>
        ''' Reports the row type to DataTable so that row arrays it creates use _740_421Row.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_421Row)
        End Function

        ''' <summary>
        ''' Arguments are passed in primary-key order because Find matches them by position;
        ''' FindByKey("A1", "S", 10, 3) returns the row added with those values, and Nothing comes
        ''' back when no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal KeyDic As String, ByVal Chiusa As String, ByVal Sys_ProcessId As Int32, ByVal Sys_UserNumber As Int32) As _740_421Row
            Return CType(Me.Rows.Find(New Object() {KeyDic, Chiusa, Sys_ProcessId, Sys_UserNumber}), _740_421Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row: each property reads or writes one column through the owning table's column
    ''' properties, passing the column name along to the DataRowBase helpers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_421Row
        Inherits DataRowBase

        ''' <summary>
        ''' Owning table, kept only to reach the column objects; set once in the constructor.
        ''' </summary>
        Private dt740_421 As _740_421DataTable

        ''' <summary>
        ''' Reached through NewRowFromBuilder; the builder has already attached the row to its
        ''' table, so Me.Table is available and the cast succeeds for rows of _740_421DataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)

            Me.dt740_421 = CType(Me.Table, _740_421DataTable)
        End Sub

        ''' <summary>
        ''' The getter passes the current value and the column name to GetFieldString; the setter
        ''' passes the current value, the new value and the name to SetField; the properties below
        ''' repeat this pattern, each with its own column.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_421.FLAGColumn), Me.dt740_421.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_421.FLAGColumn), Value, Me.dt740_421.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_421.DatVarColumn), Me.dt740_421.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_421.DatVarColumn), Value, Me.dt740_421.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_421.OraVarColumn), Me.dt740_421.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_421.OraVarColumn), Value, Me.dt740_421.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_421.FlagEditColumn), Me.dt740_421.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_421.FlagEditColumn), Value, Me.dt740_421.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' KeyDic is a key column limited to four characters; setting it on a row already in the
        ''' table to a value that duplicates another row's key throws ConstraintException while
        ''' constraint checking is on.
        ''' </summary>
        Public Property KeyDic() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_421.KeyDicColumn), Me.dt740_421.KeyDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_421.KeyDicColumn), Value, Me.dt740_421.KeyDicColumn.ColumnName)
            End Set
        End Property

        Public Property KeyRagSoc() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_421.KeyRagSocColumn), Me.dt740_421.KeyRagSocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_421.KeyRagSocColumn), Value, Me.dt740_421.KeyRagSocColumn.ColumnName)
            End Set
        End Property

        Public Property KeyCodFis() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_421.KeyCodFisColumn), Me.dt740_421.KeyCodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_421.KeyCodFisColumn), Value, Me.dt740_421.KeyCodFisColumn.ColumnName)
            End Set
        End Property

        Public Property KeyCodAnag() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_421.KeyCodAnagColumn), Me.dt740_421.KeyCodAnagColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_421.KeyCodAnagColumn), Value, Me.dt740_421.KeyCodAnagColumn.ColumnName)
            End Set
        End Property

        Public Property Compilata() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_421.CompilataColumn), Me.dt740_421.CompilataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_421.CompilataColumn), Value, Me.dt740_421.CompilataColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Chiusa is the second key column, limited to one character; a change that duplicates
        ''' another row's key fails the same way as for KeyDic.
        ''' </summary>
        Public Property Chiusa() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_421.ChiusaColumn), Me.dt740_421.ChiusaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_421.ChiusaColumn), Value, Me.dt740_421.ChiusaColumn.ColumnName)
            End Set
        End Property

        Public Property Stampata() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_421.StampataColumn), Me.dt740_421.StampataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_421.StampataColumn), Value, Me.dt740_421.StampataColumn.ColumnName)
            End Set
        End Property

        Public Property Scaricata() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_421.ScaricataColumn), Me.dt740_421.ScaricataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_421.ScaricataColumn), Value, Me.dt740_421.ScaricataColumn.ColumnName)
            End Set
        End Property

        Public Property Inviata() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_421.InviataColumn), Me.dt740_421.InviataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_421.InviataColumn), Value, Me.dt740_421.InviataColumn.ColumnName)
            End Set
        End Property

        Public Property Accolta() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_421.AccoltaColumn), Me.dt740_421.AccoltaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_421.AccoltaColumn), Value, Me.dt740_421.AccoltaColumn.ColumnName)
            End Set
        End Property

        Public Property Scartata() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_421.ScartataColumn), Me.dt740_421.ScartataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_421.ScartataColumn), Value, Me.dt740_421.ScartataColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Int16 columns are read through GetFieldShort instead of GetFieldString, matching the
        ''' column type set in InitClass.
        ''' </summary>
        Public Property TipoDich() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_421.TipoDichColumn), Me.dt740_421.TipoDichColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me(Me.dt740_421.TipoDichColumn), Value, Me.dt740_421.TipoDichColumn.ColumnName)
            End Set
        End Property

        Public Property NoPresDich() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_421.NoPresDichColumn), Me.dt740_421.NoPresDichColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_421.NoPresDichColumn), Value, Me.dt740_421.NoPresDichColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiRedd() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_421.StatoMessaggiReddColumn), Me.dt740_421.StatoMessaggiReddColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me(Me.dt740_421.StatoMessaggiReddColumn), Value, Me.dt740_421.StatoMessaggiReddColumn.ColumnName)
            End Set
        End Property

        Public Property Simulazione() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_421.SimulazioneColumn), Me.dt740_421.SimulazioneColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_421.SimulazioneColumn), Value, Me.dt740_421.SimulazioneColumn.ColumnName)
            End Set
        End Property

        Public Property StatoTelDich() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_421.StatoTelDichColumn), Me.dt740_421.StatoTelDichColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me(Me.dt740_421.StatoTelDichColumn), Value, Me.dt740_421.StatoTelDichColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The column fills itself by autoincrement when a row is created, and it is read through
        ''' GetFieldInt as an Int32.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return MyBase.GetFieldInt(Me(Me.dt740_421.Sys_IdentityColumn), Me.dt740_421.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                MyBase.SetField(Me(Me.dt740_421.Sys_IdentityColumn), Value, Me.dt740_421.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_ProcessId is the third key column and FindByKey's third argument; it accepts null
        ''' until the row is added, when the primary key rejects a null.
        ''' </summary>
        Public Property Sys_ProcessId() As Int32
            Get
                Return MyBase.GetFieldInt(Me(Me.dt740_421.Sys_ProcessIdColumn), Me.dt740_421.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                MyBase.SetField(Me(Me.dt740_421.Sys_ProcessIdColumn), Value, Me.dt740_421.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_UserNumber is the last key column; changing it alone on a row already in the table
        ''' is enough to make its key collide with another row.
        ''' </summary>
        Public Property Sys_UserNumber() As Int32
            Get
                Return MyBase.GetFieldInt(Me(Me.dt740_421.Sys_UserNumberColumn), Me.dt740_421.Sys_UserNumberColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                MyBase.SetField(Me(Me.dt740_421.Sys_UserNumberColumn), Value, Me.dt740_421.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
