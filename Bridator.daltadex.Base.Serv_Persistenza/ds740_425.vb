' A strongly typed ADO.NET DataSet with a single table whose columns, lengths and four-column
' primary key are fixed in code, plus a row class with one typed property per column. The public
' constructor builds the schema directly. The serialization constructor rebuilds it from the XML
' schema that travels with the serialized data, and only then loads the rows. The DataSet and the
' table each cache their column or table objects in fields. InitVars must rerun whenever the
' underlying objects are replaced, after deserialization and after Clone, or the typed accessors
' point at stale or missing objects.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization
Imports System.Data.OleDb
Imports System.Xml.Serialization

''' <summary>
''' The typed container exposes its one table through a cached field. That field is filled either by
''' InitClass (fresh build) or by InitVars (lookup by name in Tables).
''' </summary>
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_425 : Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    ''' <summary>
    ''' A fresh instance gets its schema from InitClass only, so a new column has to be added in the
    ''' table's InitClass.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub
    ''' <summary>
    ''' The deserialization path. If a schema string was serialized, the schema comes from it and
    ''' not from InitClass, so a stream written with a different column layout still loads. With no
    ''' schema, the built-in layout is used.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        '
        ' Gestione cambio versione a seguito di modifiche strutturali
        '
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        ' With a schema present, the typed table is added before Merge. Merge then fills that
        ' instance with the serialized columns and constraints instead of creating a plain
        ' DataTable with the same name.
        If Not strSchema Is Nothing Then
            Dim ds As New DataSet
            ' The scratch DataSet receives only the schema and holds no rows, so the Merge below
            ' carries structure (columns, constraints and any other tables) and no data.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The table constructor used here copies only the name. Its columns come from the
            ' Merge two steps later.
            If Not ds.Tables("740_425") Is Nothing Then _
                Tables.Add(New _740_425DataTable(ds.Tables("740_425")))
            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets Merge create every column the serialized schema lists.
            ' Any table in the schema other than this one is added as an untyped DataTable.
            Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars must follow Merge, because the column objects exist only after it.
            InitVars()
        Else
            InitClass()
        End If
        ' The row data is read last, once the table and its columns are in place, so the values
        ' land in the typed table.
        GetSerializationData(info, context)
    End Sub
    ''' <summary>
    ''' This rebinds the cached field by table name. If the name is absent, the field stays Nothing
    ''' and the table's own column lookup is skipped, so the _740_425 property then returns Nothing.
    ''' </summary>
    Friend Sub InitVars()
        dt740_425 = CType(Tables("740_425"), _740_425DataTable)
        If Not (dt740_425 Is Nothing) Then
            dt740_425.InitVars()
        End If
    End Sub
    ''' <summary>
    ''' Builds the built-in layout. EnforceConstraints True makes the unique key in the table's
    ''' InitClass be checked on every row add or change.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "ds740_425"
        EnforceConstraints = True
        dt740_425 = New _740_425DataTable
        Tables.Add(dt740_425)
    End Sub
    ''' <summary>
    ''' Returning False keeps design-time code serialization from writing out the Tables collection.
    ''' The table is recreated by InitClass in the constructor instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    ''' <summary>
    ''' This is an exact type match on the runtime type, so a table of a subclass of objtype is not
    ''' found. The first match in Tables order wins, and Nothing is returned when none matches.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim Tab As DataTable
        For Each Tab In Tables
            If Equals(Tab.GetType(), objtype) Then
                Return Tab
            End If
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' The cached reference behind the _740_425 property. It is valid only after InitClass or
    ''' InitVars has run.
    ''' </summary>
    Private dt740_425 As _740_425DataTable
    Public ReadOnly Property _740_425() As _740_425DataTable
        Get
            Return dt740_425
        End Get
    End Property
    ''' <summary>
    ''' The base Clone returns an instance of this same type. InitVars then points the clone's
    ''' cached field at the table inside the clone, not at this DataSet's table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_425 = CType(MyBase.Clone, ds740_425)
        cln.InitVars()
        Return cln
    End Function
    ''' <summary>
    ''' This typed table defines the columns and the key, and caches each DataColumn in a field so
    ''' row accessors avoid repeated name lookups.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_425DataTable : Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase : Implements System.Collections.IEnumerable
        ''' <summary>
        ''' Both constructors set the same five base properties to the same values, so a change to
        ''' one must be copied to the other. This one also builds the columns.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_425")
            InitClass()
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub
        ''' <summary>
        ''' This constructor builds no columns and takes only the name from the given table. It
        ''' relies on the caller to fill in the schema, as the DataSet's deserialization constructor
        ''' does through Merge, and then to call InitVars.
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
        ''' Columns are looked up by name. A name missing from a deserialized schema leaves its
        ''' field Nothing, and the matching row property then fails when it dereferences the column.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcKeyDic = MyBase.Columns("KeyDic")
            dcKeyRagSoc = MyBase.Columns("KeyRagSoc")
            dcKeyCodFis = MyBase.Columns("KeyCodFis")
            dcKeyCodAnag = MyBase.Columns("KeyCodAnag")
            dcCompilata = MyBase.Columns("Compilata")
            dcChiusa = MyBase.Columns("Chiusa")
            dcStampata = MyBase.Columns("Stampata")
            dcScaricata = MyBase.Columns("Scaricata")
            dcInviata = MyBase.Columns("Inviata")
            dcAccolta = MyBase.Columns("Accolta")
            dcScartata = MyBase.Columns("Scartata")
            dcTipoDich = MyBase.Columns("TipoDich")
            dcNoPresDich = MyBase.Columns("NoPresDich")
            dcSimulazione = MyBase.Columns("Simulazione")
            dcStatoMessaggiRedd = MyBase.Columns("StatoMessaggiRedd")
            dcStatoMessaggiIrap = MyBase.Columns("StatoMessaggiIrap")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
            dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
        End Sub
        ''' <summary>
        ''' String columns get a MaxLength, so the table rejects a longer value. For example, a
        ''' 5-character value for KeyDic (limit 4) raises an ArgumentException on assignment. The
        ''' three Int16 and three Int32 columns have no length limit.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            dcKeyDic = New DataColumn("KeyDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcKeyDic.MaxLength = 4
            ' "PK" is only an extended property stored on the column. It is set on KeyDic,
            ' KeyRagSoc, KeyCodFis, KeyCodAnag and Accolta, which is a different set from the four
            ' columns of the primary-key constraint at the end of this method.
            dcKeyDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcKeyDic)
            dcKeyRagSoc = New DataColumn("KeyRagSoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcKeyRagSoc.MaxLength = 40
            dcKeyRagSoc.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcKeyRagSoc)
            dcKeyCodFis = New DataColumn("KeyCodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcKeyCodFis.MaxLength = 17
            dcKeyCodFis.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcKeyCodFis)
            dcKeyCodAnag = New DataColumn("KeyCodAnag", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcKeyCodAnag.MaxLength = 12
            dcKeyCodAnag.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcKeyCodAnag)
            dcCompilata = New DataColumn("Compilata", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCompilata.MaxLength = 1
            MyBase.Columns.Add(dcCompilata)
            dcChiusa = New DataColumn("Chiusa", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiusa.MaxLength = 1
            MyBase.Columns.Add(dcChiusa)
            dcStampata = New DataColumn("Stampata", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcStampata.MaxLength = 1
            MyBase.Columns.Add(dcStampata)
            dcScaricata = New DataColumn("Scaricata", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcScaricata.MaxLength = 1
            MyBase.Columns.Add(dcScaricata)
            dcInviata = New DataColumn("Inviata", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcInviata.MaxLength = 1
            MyBase.Columns.Add(dcInviata)
            dcAccolta = New DataColumn("Accolta", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAccolta.MaxLength = 1
            dcAccolta.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcAccolta)
            dcScartata = New DataColumn("Scartata", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcScartata.MaxLength = 1
            MyBase.Columns.Add(dcScartata)
            dcTipoDich = New DataColumn("TipoDich", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTipoDich)
            dcNoPresDich = New DataColumn("NoPresDich", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNoPresDich.MaxLength = 1
            MyBase.Columns.Add(dcNoPresDich)
            dcSimulazione = New DataColumn("Simulazione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSimulazione.MaxLength = 1
            MyBase.Columns.Add(dcSimulazione)
            dcStatoMessaggiRedd = New DataColumn("StatoMessaggiRedd", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcStatoMessaggiRedd)
            dcStatoMessaggiIrap = New DataColumn("StatoMessaggiIrap", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcStatoMessaggiIrap)
            ' Sys_Identity is the only column declared non-nullable here. With seed 1 and step 1,
            ' the first row added gets 1, the next 2, and so on, without the caller setting it.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSys_ProcessId)
            dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSys_UserNumber)
            ' The True argument makes this constraint the table's primary key over KeyDic,
            ' Accolta, Sys_ProcessId and Sys_UserNumber, in that order. Those columns then may not
            ' be null, and a second row with the same four values raises a ConstraintException
            ' while EnforceConstraints is on.
            Constraints.Add(New UniqueConstraint( _
             "Uqc740_425", _
             New DataColumn() { _
                dcKeyDic, _
                dcAccolta, _
                dcSys_ProcessId, _
                dcSys_UserNumber _
          }, _
           True))
        End Sub
        Private dcFLAG As DataColumn
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property
        Private dcDatVar As DataColumn
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return dcDatVar
            End Get
        End Property
        Private dcOraVar As DataColumn
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return dcOraVar
            End Get
        End Property
        Private dcFlagEdit As DataColumn
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property
        Private dcKeyDic As DataColumn
        Public ReadOnly Property KeyDicColumn() As DataColumn
            Get
                Return dcKeyDic
            End Get
        End Property
        Private dcKeyRagSoc As DataColumn
        Public ReadOnly Property KeyRagSocColumn() As DataColumn
            Get
                Return dcKeyRagSoc
            End Get
        End Property
        Private dcKeyCodFis As DataColumn
        Public ReadOnly Property KeyCodFisColumn() As DataColumn
            Get
                Return dcKeyCodFis
            End Get
        End Property
        Private dcKeyCodAnag As DataColumn
        Public ReadOnly Property KeyCodAnagColumn() As DataColumn
            Get
                Return dcKeyCodAnag
            End Get
        End Property
        Private dcCompilata As DataColumn
        Public ReadOnly Property CompilataColumn() As DataColumn
            Get
                Return dcCompilata
            End Get
        End Property
        Private dcChiusa As DataColumn
        Public ReadOnly Property ChiusaColumn() As DataColumn
            Get
                Return dcChiusa
            End Get
        End Property
        Private dcStampata As DataColumn
        Public ReadOnly Property StampataColumn() As DataColumn
            Get
                Return dcStampata
            End Get
        End Property
        Private dcScaricata As DataColumn
        Public ReadOnly Property ScaricataColumn() As DataColumn
            Get
                Return dcScaricata
            End Get
        End Property
        Private dcInviata As DataColumn
        Public ReadOnly Property InviataColumn() As DataColumn
            Get
                Return dcInviata
            End Get
        End Property
        Private dcAccolta As DataColumn
        Public ReadOnly Property AccoltaColumn() As DataColumn
            Get
                Return dcAccolta
            End Get
        End Property
        Private dcScartata As DataColumn
        Public ReadOnly Property ScartataColumn() As DataColumn
            Get
                Return dcScartata
            End Get
        End Property
        Private dcTipoDich As DataColumn
        Public ReadOnly Property TipoDichColumn() As DataColumn
            Get
                Return dcTipoDich
            End Get
        End Property
        Private dcNoPresDich As DataColumn
        Public ReadOnly Property NoPresDichColumn() As DataColumn
            Get
                Return dcNoPresDich
            End Get
        End Property
        Private dcSimulazione As DataColumn
        Public ReadOnly Property SimulazioneColumn() As DataColumn
            Get
                Return dcSimulazione
            End Get
        End Property
        Private dcStatoMessaggiRedd As DataColumn
        Public ReadOnly Property StatoMessaggiReddColumn() As DataColumn
            Get
                Return dcStatoMessaggiRedd
            End Get
        End Property
        Private dcStatoMessaggiIrap As DataColumn
        Public ReadOnly Property StatoMessaggiIrapColumn() As DataColumn
            Get
                Return dcStatoMessaggiIrap
            End Get
        End Property
        Private dcSys_Identity As DataColumn
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property
        Private dcSys_ProcessId As DataColumn
        Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
            Get
                Return dcSys_ProcessId
            End Get
        End Property
        Private dcSys_UserNumber As DataColumn
        Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
            Get
                Return dcSys_UserNumber
            End Get
        End Property
        ''' <summary>
        ''' This mirrors Rows.Count and does not count rows that were never added with
        ''' Add_740_425Row.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' The cast always succeeds because NewRowFromBuilder creates every row as _740_425Row. An
        ''' index outside 0 to Count-1 raises IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_425Row
            Get
                Return CType(MyBase.Rows(index), _740_425Row)
            End Get
        End Property
        ''' <summary>
        ''' As with the DataSet's Clone, the column fields are rebound to the clone's own columns.
        ''' Without this, they would still point at this table's columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_425DataTable = CType(MyBase.Clone, _740_425DataTable)
            cln.InitVars()
            Return cln
        End Function
        ''' <summary>
        ''' The new row is detached. It takes default values, and the next Sys_Identity value, from
        ''' this table, and it is not stored until Add_740_425Row is called.
        ''' </summary>
        Public Function New_740_425Row() As _740_425Row
            Return CType(MyBase.NewRow, _740_425Row)
        End Function
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once rather than marking it Deleted,
        ''' so no deletion remains among the table's pending changes.
        ''' </summary>
        Public Sub Remove_740_425Row(ByVal row As _740_425Row)
            MyBase.Rows.Remove(row)
        End Sub
        ''' <summary>
        ''' The unique key is checked here. Adding a row whose four key values already exist fails,
        ''' and so does adding a row that belongs to another table.
        ''' </summary>
        Public Sub Add_740_425Row(ByVal row As _740_425Row)
            MyBase.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' This enumerates Rows, so the items come back as Object and each can be cast to
        ''' _740_425Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator _
         Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function
        ''' <summary>
        ''' This override is what makes NewRow, Merge and deserialization produce _740_425Row
        ''' instances instead of plain DataRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_425Row(builder)
        End Function
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_425Row)
        End Function
        ''' <summary>
        ''' Values must be passed in the primary-key column order. Nothing is returned when no row
        ''' matches. Rows.Find needs a primary key on the table, which InitClass sets and a
        ''' deserialized schema must also carry.
        ''' </summary>
        Public Function FindByKey(ByVal KeyDic As String, ByVal Accolta As String, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _740_425Row
            Return CType(MyBase.Rows.Find(New Object() {KeyDic, Accolta, Sys_ProcessId, Sys_UserNumber}), _740_425Row)
        End Function
    End Class
    ''' <summary>
    ''' This typed row caches its owning table at construction so every property can reach that
    ''' table's column objects.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_425Row : Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        Private dt740_425 As _740_425DataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The table is fixed when the row is built by NewRowFromBuilder. The properties below
            ' depend on that table's InitVars or InitClass having filled its column fields.
            dt740_425 = CType(Table, _740_425DataTable)
        End Sub
        ''' <summary>
        ''' Each string property passes the raw cell value and the column name to a base-class read
        ''' helper, and writes go through the base SetField with the same name, so conversion of
        ''' stored values is handled there.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(dt740_425.FLAGColumn), dt740_425.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_425.FLAGColumn), Value, dt740_425.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(dt740_425.DatVarColumn), dt740_425.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_425.DatVarColumn), Value, dt740_425.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(dt740_425.OraVarColumn), dt740_425.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_425.OraVarColumn), Value, dt740_425.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(dt740_425.FlagEditColumn), dt740_425.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_425.FlagEditColumn), Value, dt740_425.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Property KeyDic() As String
            Get
                Return Me.GetFieldString(Me(dt740_425.KeyDicColumn), dt740_425.KeyDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_425.KeyDicColumn), Value, dt740_425.KeyDicColumn.ColumnName)
            End Set
        End Property
        Public Property KeyRagSoc() As String
            Get
                Return Me.GetFieldString(Me(dt740_425.KeyRagSocColumn), dt740_425.KeyRagSocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_425.KeyRagSocColumn), Value, dt740_425.KeyRagSocColumn.ColumnName)
            End Set
        End Property
        Public Property KeyCodFis() As String
            Get
                Return Me.GetFieldString(Me(dt740_425.KeyCodFisColumn), dt740_425.KeyCodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_425.KeyCodFisColumn), Value, dt740_425.KeyCodFisColumn.ColumnName)
            End Set
        End Property
        Public Property KeyCodAnag() As String
            Get
                Return Me.GetFieldString(Me(dt740_425.KeyCodAnagColumn), dt740_425.KeyCodAnagColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_425.KeyCodAnagColumn), Value, dt740_425.KeyCodAnagColumn.ColumnName)
            End Set
        End Property
        Public Property Compilata() As String
            Get
                Return Me.GetFieldString(Me(dt740_425.CompilataColumn), dt740_425.CompilataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_425.CompilataColumn), Value, dt740_425.CompilataColumn.ColumnName)
            End Set
        End Property
        Public Property Chiusa() As String
            Get
                Return Me.GetFieldString(Me(dt740_425.ChiusaColumn), dt740_425.ChiusaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_425.ChiusaColumn), Value, dt740_425.ChiusaColumn.ColumnName)
            End Set
        End Property
        Public Property Stampata() As String
            Get
                Return Me.GetFieldString(Me(dt740_425.StampataColumn), dt740_425.StampataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_425.StampataColumn), Value, dt740_425.StampataColumn.ColumnName)
            End Set
        End Property
        Public Property Scaricata() As String
            Get
                Return Me.GetFieldString(Me(dt740_425.ScaricataColumn), dt740_425.ScaricataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_425.ScaricataColumn), Value, dt740_425.ScaricataColumn.ColumnName)
            End Set
        End Property
        Public Property Inviata() As String
            Get
                Return Me.GetFieldString(Me(dt740_425.InviataColumn), dt740_425.InviataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_425.InviataColumn), Value, dt740_425.InviataColumn.ColumnName)
            End Set
        End Property
        Public Property Accolta() As String
            Get
                Return Me.GetFieldString(Me(dt740_425.AccoltaColumn), dt740_425.AccoltaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_425.AccoltaColumn), Value, dt740_425.AccoltaColumn.ColumnName)
            End Set
        End Property
        Public Property Scartata() As String
            Get
                Return Me.GetFieldString(Me(dt740_425.ScartataColumn), dt740_425.ScartataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_425.ScartataColumn), Value, dt740_425.ScartataColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The Int16 columns (TipoDich and the two StatoMessaggi columns) are read through the
        ''' short-typed base helper.
        ''' </summary>
        Public Property TipoDich() As Int16
            Get
                Return Me.GetFieldShort(Me(dt740_425.TipoDichColumn), dt740_425.TipoDichColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(dt740_425.TipoDichColumn), Value, dt740_425.TipoDichColumn.ColumnName)
            End Set
        End Property
        Public Property NoPresDich() As String
            Get
                Return Me.GetFieldString(Me(dt740_425.NoPresDichColumn), dt740_425.NoPresDichColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_425.NoPresDichColumn), Value, dt740_425.NoPresDichColumn.ColumnName)
            End Set
        End Property
        Public Property Simulazione() As String
            Get
                Return Me.GetFieldString(Me(dt740_425.SimulazioneColumn), dt740_425.SimulazioneColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_425.SimulazioneColumn), Value, dt740_425.SimulazioneColumn.ColumnName)
            End Set
        End Property
        Public Property StatoMessaggiRedd() As Int16
            Get
                Return Me.GetFieldShort(Me(dt740_425.StatoMessaggiReddColumn), dt740_425.StatoMessaggiReddColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(dt740_425.StatoMessaggiReddColumn), Value, dt740_425.StatoMessaggiReddColumn.ColumnName)
            End Set
        End Property
        Public Property StatoMessaggiIrap() As Int16
            Get
                Return Me.GetFieldShort(Me(dt740_425.StatoMessaggiIrapColumn), dt740_425.StatoMessaggiIrapColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(dt740_425.StatoMessaggiIrapColumn), Value, dt740_425.StatoMessaggiIrapColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The setter can overwrite the auto-increment value. A value already used by another row
        ''' is not rejected here, because Sys_Identity has no unique constraint of its own.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(dt740_425.Sys_IdentityColumn), dt740_425.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dt740_425.Sys_IdentityColumn), Value, dt740_425.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_ProcessId() As Integer
            Get
                Return Me.GetFieldInt(Me(dt740_425.Sys_ProcessIdColumn), dt740_425.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dt740_425.Sys_ProcessIdColumn), Value, dt740_425.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_UserNumber() As Integer
            Get
                Return Me.GetFieldInt(Me(dt740_425.Sys_UserNumberColumn), dt740_425.Sys_UserNumberColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dt740_425.Sys_UserNumberColumn), Value, dt740_425.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
