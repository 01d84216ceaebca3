' Defines a typed ADO.NET DataSet that holds a single table named "740_426" together with a typed
' row class, so callers can work with named, typed properties instead of indexing columns by
' string. The table's schema is either built in code by the InitClass methods or rebuilt from an
' XML schema string during deserialization. In both cases the cached table and column fields have
' to be re-bound through InitVars whenever the underlying table objects change, as Clone does.
' Rows are created through the table's NewRowFromBuilder override, so every row is a _740_426Row.
' A four-column primary key keeps records unique and is what FindByKey searches.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization
Imports System.IO
Imports System.Xml

''' <summary>
''' Serializable lets the set travel through binary or remoting serialization via the protected
''' constructor below, and DebuggerStepThrough makes the debugger step over these members.
''' </summary>
<Serializable(), DebuggerStepThrough()> _
Public Class ds740_426
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the typed table, filled by InitClass or InitVars; the _740_426 property
    ''' returns it, so it must be re-bound whenever the Tables collection is rebuilt.
    ''' </summary>
    Private dt740_426 As _740_426DataTable
    ''' <summary>
    ''' Builds an empty set whose schema is defined entirely in code, with no data loaded.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub
    ''' <summary>
    ''' Deserialization constructor: the schema travels as an XML string under the "XmlSchema" key,
    ''' and the row data is applied afterwards by the base call at the end.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
        ' When no schema string was stored, the set falls back to the in-code schema, exactly as
        ' the public constructor does.
        If Not strSchema Is Nothing Then
            ' A throwaway plain DataSet parses the schema text, so column definitions can be read
            ' without building typed objects by hand.
            Dim ds As New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
            ' A typed table with the same name is added first, so the Merge below fills this typed
            ' instance instead of creating a plain DataTable under that name.
            If Not ds.Tables("740_426") Is Nothing Then Tables.Add(New _740_426DataTable(ds.Tables("740_426")))
            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add copies the columns and constraints from the parsed schema
            ' onto the still-empty typed table; without it the table built by the one-argument
            ' constructor would stay columnless.
            Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must follow the Merge, because the typed table gets its columns only during the
            ' merge, and InitVars looks them up by name.
            InitVars()
        Else
            InitClass()
        End If
        ' Runs after the schema is in place, so any data it loads finds the table and columns it
        ' refers to.
        MyBase.GetSerializationData(info, context)
    End Sub
    ''' <summary>
    ''' Re-binds the cached table field by name; if no table named "740_426" exists, the field
    ''' becomes Nothing and column binding is skipped. A table under that name that is not the typed
    ''' class makes the CType throw.
    ''' </summary>
    Friend Sub InitVars()
        dt740_426 = CType(Tables("740_426"), _740_426DataTable)
        If Not (dt740_426 Is Nothing) Then dt740_426.InitVars()
    End Sub
    ''' <summary>
    ''' Creates the set's only table with its full column layout; EnforceConstraints True makes the
    ''' table's primary key reject duplicate and null keys.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "ds740_426"
        EnforceConstraints = True
        dt740_426 = New _740_426DataTable
        Tables.Add(dt740_426)
    End Sub
    ''' <summary>
    ''' Returning False keeps the Tables and Relations collections out of designer serialization,
    ''' since InitClass rebuilds them on construction.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    ''' <summary>
    ''' Returns the first table whose runtime type equals objtype exactly; subclasses do not match.
    ''' Returns Nothing when none matches, and the CType throws if the matched table is not a
    ''' DataTableBase.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim tabella As DataTable
        For Each tabella In Me.Tables
            If Object.Equals(tabella.GetType, objtype) Then
                Return CType(tabella, DataTableBase)
            End If
        Next
        Return Nothing
    End Function
    Public ReadOnly Property _740_426() As _740_426DataTable
        Get
            Return dt740_426
        End Get
    End Property
    ''' <summary>
    ''' The base Clone copies only the schema into a new instance of this class; InitVars then
    ''' points the cached fields at the clone's own table, not at the source's.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_426 = CType(MyBase.Clone, ds740_426)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Typed table with one DataColumn field per column, so the row properties can address cells by
    ''' column object instead of by name.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _740_426DataTable
        Inherits DataTableBase
        Implements IEnumerable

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
        Private dcSimulazione As DataColumn
        Private dcStatoMessaggiRedd As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_ProcessId As DataColumn
        Private dcSys_UserNumber As DataColumn
        ''' <summary>
        ''' Used by InitClass: the table name "740_426" given here is the key that
        ''' ds740_426.InitVars and the deserialization code use to find it. The base properties set
        ''' after InitClass are per-table settings of DataTableBase.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_426")
            InitClass()
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub
        ''' <summary>
        ''' Used only during deserialization: it copies just the table name and creates no columns,
        ''' which the caller supplies later through Merge before calling InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub
        ''' <summary>
        ''' Binds every column field by name from the current Columns collection; a column that is
        ''' absent leaves its field Nothing, and the matching row property then fails when used.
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
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
            dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
        End Sub
        ''' <summary>
        ''' Column order and definitions here form the in-code schema. MaxLength on a string column
        ''' makes ADO.NET reject longer values with an exception, e.g. assigning "AB" to the
        ''' length-1 FLAG column throws.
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
            dcKeyDic = New DataColumn("KeyDic", GetType(String), Nothing, System.Data.MappingType.Element)
            dcKeyDic.MaxLength = 4
            ' The "PK" extended property is only metadata attached to the column for other code to
            ' read; it creates no constraint. The table's actual primary key is the constraint
            ' added at the end of this method.
            dcKeyDic.ExtendedProperties.Add("PK", True)
            Columns.Add(dcKeyDic)
            dcKeyRagSoc = New DataColumn("KeyRagSoc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcKeyRagSoc.MaxLength = 40
            dcKeyRagSoc.ExtendedProperties.Add("PK", True)
            Columns.Add(dcKeyRagSoc)
            dcKeyCodFis = New DataColumn("KeyCodFis", GetType(String), Nothing, System.Data.MappingType.Element)
            dcKeyCodFis.MaxLength = 17
            dcKeyCodFis.ExtendedProperties.Add("PK", True)
            Columns.Add(dcKeyCodFis)
            dcKeyCodAnag = New DataColumn("KeyCodAnag", GetType(String), Nothing, System.Data.MappingType.Element)
            dcKeyCodAnag.MaxLength = 12
            dcKeyCodAnag.ExtendedProperties.Add("PK", True)
            Columns.Add(dcKeyCodAnag)
            dcCompilata = New DataColumn("Compilata", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompilata.MaxLength = 1
            Columns.Add(dcCompilata)
            dcChiusa = New DataColumn("Chiusa", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiusa.MaxLength = 1
            Columns.Add(dcChiusa)
            dcStampata = New DataColumn("Stampata", GetType(String), Nothing, System.Data.MappingType.Element)
            dcStampata.MaxLength = 1
            Columns.Add(dcStampata)
            dcScaricata = New DataColumn("Scaricata", GetType(String), Nothing, System.Data.MappingType.Element)
            dcScaricata.MaxLength = 1
            Columns.Add(dcScaricata)
            dcInviata = New DataColumn("Inviata", GetType(String), Nothing, System.Data.MappingType.Element)
            dcInviata.MaxLength = 1
            Columns.Add(dcInviata)
            dcAccolta = New DataColumn("Accolta", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAccolta.MaxLength = 1
            Columns.Add(dcAccolta)
            dcScartata = New DataColumn("Scartata", GetType(String), Nothing, System.Data.MappingType.Element)
            dcScartata.MaxLength = 1
            ' Scartata carries the "PK" marker and is also one of the four columns of the real
            ' primary key below.
            dcScartata.ExtendedProperties.Add("PK", True)
            Columns.Add(dcScartata)
            ' TipoDich and StatoMessaggiRedd are Short columns with no length limit, read through
            ' GetFieldShort in the row class.
            dcTipoDich = New DataColumn("TipoDich", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTipoDich)
            dcNoPresDich = New DataColumn("NoPresDich", GetType(String), Nothing, System.Data.MappingType.Element)
            dcNoPresDich.MaxLength = 1
            Columns.Add(dcNoPresDich)
            dcSimulazione = New DataColumn("Simulazione", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSimulazione.MaxLength = 1
            Columns.Add(dcSimulazione)
            dcStatoMessaggiRedd = New DataColumn("StatoMessaggiRedd", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoMessaggiRedd)
            ' Auto-increment with seed 1 and step 1 numbers new rows 1, 2, 3 and so on within this
            ' table instance. AllowDBNull False means the column always holds a value.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSys_ProcessId)
            dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSys_UserNumber)
            ' The True argument makes this the table's PrimaryKey, which also forbids nulls in
            ' KeyDic, Scartata, Sys_ProcessId and Sys_UserNumber. Adding a row that repeats all
            ' four values of an existing row throws a ConstraintException, and FindByKey depends
            ' on this key.
            Constraints.Add(New System.Data.UniqueConstraint("Uqc740_426", New System.Data.DataColumn() {dcKeyDic, dcScartata, dcSys_ProcessId, dcSys_UserNumber}, True))
        End Sub

        ''' <summary>
        ''' Column accessors expose the cached fields so the row class and callers can index cells
        ''' by column object; they return Nothing until InitClass or InitVars has run.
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
        Public ReadOnly Property KeyDicColumn() As DataColumn
            Get
                Return dcKeyDic
            End Get
        End Property
        Public ReadOnly Property KeyRagSocColumn() As DataColumn
            Get
                Return dcKeyRagSoc
            End Get
        End Property
        Public ReadOnly Property KeyCodFisColumn() As DataColumn
            Get
                Return dcKeyCodFis
            End Get
        End Property
        Public ReadOnly Property KeyCodAnagColumn() As DataColumn
            Get
                Return dcKeyCodAnag
            End Get
        End Property
        Public ReadOnly Property CompilataColumn() As DataColumn
            Get
                Return dcCompilata
            End Get
        End Property
        Public ReadOnly Property ChiusaColumn() As DataColumn
            Get
                Return dcChiusa
            End Get
        End Property
        Public ReadOnly Property StampataColumn() As DataColumn
            Get
                Return dcStampata
            End Get
        End Property
        Public ReadOnly Property ScaricataColumn() As DataColumn
            Get
                Return dcScaricata
            End Get
        End Property
        Public ReadOnly Property InviataColumn() As DataColumn
            Get
                Return dcInviata
            End Get
        End Property
        Public ReadOnly Property AccoltaColumn() As DataColumn
            Get
                Return dcAccolta
            End Get
        End Property
        Public ReadOnly Property ScartataColumn() As DataColumn
            Get
                Return dcScartata
            End Get
        End Property
        Public ReadOnly Property TipoDichColumn() As DataColumn
            Get
                Return dcTipoDich
            End Get
        End Property
        Public ReadOnly Property NoPresDichColumn() As DataColumn
            Get
                Return dcNoPresDich
            End Get
        End Property
        Public ReadOnly Property SimulazioneColumn() As DataColumn
            Get
                Return dcSimulazione
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiReddColumn() As DataColumn
            Get
                Return dcStatoMessaggiRedd
            End Get
        End Property
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property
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

        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted that have not yet been
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Casts the row at a zero-based position; an index outside 0 to Count-1 throws from the
        ''' Rows collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_426Row
            Get
                Return CType(Rows(index), _740_426Row)
            End Get
        End Property
        ''' <summary>
        ''' The base Clone copies the schema into a new table of this class; InitVars re-binds the
        ''' column fields to the clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_426DataTable = CType(MyBase.Clone, _740_426DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The new row is detached; it gets default values but is not part of Rows until it is
        ''' passed to Add_740_426Row.
        ''' </summary>
        Public Function New_740_426Row() As _740_426Row
            Return CType(NewRow, _740_426Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out at once instead of marking it Deleted, so no pending
        ''' deletion stays in the table for a later save.
        ''' </summary>
        Public Sub Remove_740_426Row(ByVal row As _740_426Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the primary key, so a row missing any key value, or one duplicating an
        ''' existing key, throws here.
        ''' </summary>
        Public Sub Add_740_426Row(ByVal row As _740_426Row)
            Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Enumerates the Rows collection; items come back typed as Object and can be cast to
        ''' _740_426Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator
        End Function
        ''' <summary>
        ''' DataTable calls this for every row it creates, whether through NewRow, Load or Merge,
        ''' which is what makes the casts in Item, New_740_426Row and FindByKey succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _740_426Row(builder)
        End Function
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_426Row)
        End Function
        ''' <summary>
        ''' Values must follow the primary key's column order, KeyDic, Scartata, Sys_ProcessId,
        ''' Sys_UserNumber, e.g. FindByKey("A1", "N", 10, 2). Returns Nothing when no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal KeyDic As String, ByVal Scartata As String, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _740_426Row
            Return CType(Rows.Find(New Object() {KeyDic, Scartata, Sys_ProcessId, Sys_UserNumber}), _740_426Row)
        End Function
    End Class
    ''' <summary>
    ''' Typed row: each property reads or writes one cell of its table and passes that column's name
    ''' to the DataRowBase helpers.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _740_426Row
        Inherits DataRowBase
        ''' <summary>
        ''' Cached typed owner table, taken from the builder at construction, so the properties can
        ''' reach column objects without casting on every access.
        ''' </summary>
        Private dt740_426 As _740_426DataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt740_426 = CType(Table, _740_426DataTable)
        End Sub
        ''' <summary>
        ''' Every property follows this pattern: the getter passes the current cell value and column
        ''' name to a typed base helper, and the setter hands them to SetField along with the new
        ''' value.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_426.FLAGColumn), dt740_426.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_426.FLAGColumn), Value, dt740_426.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_426.DatVarColumn), dt740_426.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_426.DatVarColumn), Value, dt740_426.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_426.OraVarColumn), dt740_426.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_426.OraVarColumn), Value, dt740_426.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_426.FlagEditColumn), dt740_426.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_426.FlagEditColumn), Value, dt740_426.FlagEditColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' KeyDic belongs to the primary key, so changing it on an attached row triggers a
        ''' constraint check that throws if another row already has the same four key values.
        ''' </summary>
        Public Property KeyDic() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_426.KeyDicColumn), dt740_426.KeyDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_426.KeyDicColumn), Value, dt740_426.KeyDicColumn.ColumnName)
            End Set
        End Property
        Public Property KeyRagSoc() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_426.KeyRagSocColumn), dt740_426.KeyRagSocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_426.KeyRagSocColumn), Value, dt740_426.KeyRagSocColumn.ColumnName)
            End Set
        End Property
        Public Property KeyCodFis() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_426.KeyCodFisColumn), dt740_426.KeyCodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_426.KeyCodFisColumn), Value, dt740_426.KeyCodFisColumn.ColumnName)
            End Set
        End Property
        Public Property KeyCodAnag() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_426.KeyCodAnagColumn), dt740_426.KeyCodAnagColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_426.KeyCodAnagColumn), Value, dt740_426.KeyCodAnagColumn.ColumnName)
            End Set
        End Property
        Public Property Compilata() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_426.CompilataColumn), dt740_426.CompilataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_426.CompilataColumn), Value, dt740_426.CompilataColumn.ColumnName)
            End Set
        End Property
        Public Property Chiusa() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_426.ChiusaColumn), dt740_426.ChiusaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_426.ChiusaColumn), Value, dt740_426.ChiusaColumn.ColumnName)
            End Set
        End Property
        Public Property Stampata() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_426.StampataColumn), dt740_426.StampataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_426.StampataColumn), Value, dt740_426.StampataColumn.ColumnName)
            End Set
        End Property
        Public Property Scaricata() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_426.ScaricataColumn), dt740_426.ScaricataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_426.ScaricataColumn), Value, dt740_426.ScaricataColumn.ColumnName)
            End Set
        End Property
        Public Property Inviata() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_426.InviataColumn), dt740_426.InviataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_426.InviataColumn), Value, dt740_426.InviataColumn.ColumnName)
            End Set
        End Property
        Public Property Accolta() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_426.AccoltaColumn), dt740_426.AccoltaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_426.AccoltaColumn), Value, dt740_426.AccoltaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Scartata is a key column as well, so the same duplicate check applies when it is set on
        ''' an attached row.
        ''' </summary>
        Public Property Scartata() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_426.ScartataColumn), dt740_426.ScartataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_426.ScartataColumn), Value, dt740_426.ScartataColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Short-typed column, read through GetFieldShort instead of GetFieldString.
        ''' </summary>
        Public Property TipoDich() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_426.TipoDichColumn), dt740_426.TipoDichColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt740_426.TipoDichColumn), Value, dt740_426.TipoDichColumn.ColumnName)
            End Set
        End Property
        Public Property NoPresDich() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_426.NoPresDichColumn), dt740_426.NoPresDichColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_426.NoPresDichColumn), Value, dt740_426.NoPresDichColumn.ColumnName)
            End Set
        End Property
        Public Property Simulazione() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_426.SimulazioneColumn), dt740_426.SimulazioneColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_426.SimulazioneColumn), Value, dt740_426.SimulazioneColumn.ColumnName)
            End Set
        End Property
        Public Property StatoMessaggiRedd() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_426.StatoMessaggiReddColumn), dt740_426.StatoMessaggiReddColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt740_426.StatoMessaggiReddColumn), Value, dt740_426.StatoMessaggiReddColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Normally filled by the table's auto-increment, so callers usually read it rather than
        ''' set it; the column never accepts null.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(Me(dt740_426.Sys_IdentityColumn), dt740_426.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt740_426.Sys_IdentityColumn), Value, dt740_426.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Sys_ProcessId and Sys_UserNumber complete the four-part primary key and are Integer
        ''' columns read through GetFieldInt.
        ''' </summary>
        Public Property Sys_ProcessId() As Integer
            Get
                Return MyBase.GetFieldInt(Me(dt740_426.Sys_ProcessIdColumn), dt740_426.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt740_426.Sys_ProcessIdColumn), Value, dt740_426.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The last key column; together with KeyDic, Scartata and Sys_ProcessId it identifies the
        ''' row for FindByKey.
        ''' </summary>
        Public Property Sys_UserNumber() As Integer
            Get
                Return MyBase.GetFieldInt(Me(dt740_426.Sys_UserNumberColumn), dt740_426.Sys_UserNumberColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt740_426.Sys_UserNumberColumn), Value, dt740_426.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
