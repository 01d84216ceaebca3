' A typed DataSet that holds one table of nineteen columns, together with the typed table class
' and the typed row class it uses. The parameterless constructor builds the table and its
' four-column unique key through InitClass. The deserialization constructor instead rebuilds the
' layout from an XML schema string and merges it in. The table and its rows keep cached DataColumn
' and table references. InitVars must refresh those references whenever the table is not built by
' InitClass, which happens on deserialization and cloning. Row properties read and write fields by
' the column names taken from the table's column properties.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization
Imports System.Xml

''' <summary>
''' DebuggerStepThrough makes the debugger step over this class and its nested classes instead of
''' into them.
''' </summary>
<Serializable(), _
DebuggerStepThrough()> _
Public Class ds740_234
    Inherits DataSetBase

    ' TABLE VARIABLES 
    Private dt740_234 As _740_234DataTable

    ' CONSTRUTORS
    Public Sub New()
        MyBase.New()
        ' InitClass must run after the base constructor so that the table and its cached fields
        ' exist before any caller uses the _740_234 property.
        InitClass()
    End Sub

    'Required by the Serialization Infrastructure
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)


        ' SerializationInfo.GetValue throws SerializationException if no "XmlSchema" entry was
        ' stored, so a stream that lacks it fails here.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)

        ' When a schema was stored, the layout comes from that schema. Otherwise the default
        ' layout is built just as the parameterless constructor builds it.
        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet
            ' Only the schema is read into this temporary DataSet; no rows are loaded at this
            ' step.
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("740_234")) Is Nothing) Then
                ' The typed table built from a DataTable copies only the name, so at this point it
                ' has no columns. The Merge below supplies them.
                MyBase.Tables.Add(New _740_234DataTable(ds.Tables("740_234")))
            End If

            Me.DataSetName = ds.DataSetName
            ' Constraint enforcement follows the stored schema rather than the True that InitClass
            ' would set.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add makes Merge copy the schema's columns and constraints into
            ' the still-empty typed table of the same name.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Without this call dt740_234 and the table's column fields would stay Nothing after
            ' deserialization.
            Me.InitVars()
        Else
            Me.InitClass()
        End If

        ' Runs in both branches, only after the table has been set up.
        Me.GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Re-binds the cached table field by name. If no table named "740_234" exists, the field
    ''' becomes Nothing and the table's InitVars is skipped. A table of another type under that name
    ''' makes the CType throw InvalidCastException.
    ''' </summary>
    Friend Sub InitVars()


        Me.dt740_234 = CType(MyBase.Tables("740_234"), _740_234DataTable)

        If (Not (Me.dt740_234) Is Nothing) Then
            Me.dt740_234.InitVars()
        End If
    End Sub

    Private Sub InitClass()

        Me.DataSetName = "ds740_234"

        ' With enforcement on, the unique constraint built in the table's InitClass is checked on
        ' every row add or key change.
        Me.EnforceConstraints = True

        Me.dt740_234 = New _740_234DataTable
        ' Adding the table here sets its DataSet, so it belongs to this instance from construction
        ' onward.
        MyBase.Tables.Add(Me.dt740_234)

    End Sub


    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps the DataSet from persisting its Tables collection as a property;
        ' the constructors recreate the table instead.
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Relations are not persisted either; this DataSet defines none of its own.
        Return False
    End Function


    ''' <summary>
    ''' Matches the exact runtime type, not subclasses, and returns the first match or Nothing. For
    ''' example, GetType(_740_234DataTable) returns the single table, while GetType(DataTableBase)
    ''' returns Nothing because no table's runtime type is exactly the base. A matched type that
    ''' does not derive from DataTableBase makes the CType throw.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase

        For Each tabella As DataTable In Tables
            If Object.Equals(tabella.GetType, objtype) Then
                Return CType(tabella, DataTableBase)
            End If
        Next
        Return Nothing

    End Function

    ' PROPERTIES

    Public ReadOnly Property _740_234() As _740_234DataTable
        Get
            ' This can be Nothing after deserialization when the stored schema had no table named
            ' "740_234".
            Return Me.dt740_234

        End Get
    End Property


    ' CLONE FUNCTIONS

    Public Overrides Function Clone() As DataSet
        ' The clone receives its own table, and InitVars points its cached fields at that table
        ' rather than at the original's.
        Dim cln As ds740_234 = CType(MyBase.Clone, ds740_234)
        cln.InitVars()
        Return cln
    End Function

    '=========================================================
    ' DATATABLES CLASS DEFINITION
    '=========================================================

    ' _740_234 DATATABLE

    <DebuggerStepThrough()> _
    Public Class _740_234DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' These cached column references are set in InitClass or InitVars. Row properties go
        ''' through them, so a Nothing here surfaces as a NullReferenceException in the matching row
        ''' property.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcKeyDic As DataColumn
        Private dcKeyRagSoc As DataColumn
        Private dcKeyCodFis As DataColumn
        Private dcKeyCodAnag As DataColumn
        Private dcChiusa As DataColumn
        Private dcTipoDich As DataColumn
        Private dcCompRedditi As DataColumn
        Private dcNoPresDich As DataColumn
        Private dcSimulazione As DataColumn
        Private dcControllata As DataColumn
        Private dcStampata As DataColumn
        Private dcScaricata As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_ProcessId As DataColumn
        Private dcSys_UserNumber As DataColumn

        ''' <summary>
        ''' Builds the full layout through InitClass. The assignments that follow fill DataTableBase
        ''' properties with fixed values.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_234")
            Me.InitClass()
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Copies only the table name. It neither calls InitClass nor copies columns or
        ''' constraints, so the caller must add columns, for example by Merge, and then call
        ''' InitVars. The same fixed DataTableBase values as the other constructor are set here, so
        ''' both ways of building the table carry identical settings.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"

        End Sub

        ' VARIABLES INITIALIZATION
        Friend Sub InitVars()

            ' The name indexer of DataColumnCollection returns Nothing for an absent column, so a
            ' schema without one of these names leaves that field Nothing instead of failing here.
            Me.dcFLAG = Me.Columns("FLAG")
            Me.dcDatVar = Me.Columns("DatVar")
            Me.dcOraVar = Me.Columns("OraVar")
            Me.dcFlagEdit = Me.Columns("FlagEdit")
            Me.dcKeyDic = Me.Columns("KeyDic")
            Me.dcKeyRagSoc = Me.Columns("KeyRagSoc")
            Me.dcKeyCodFis = Me.Columns("KeyCodFis")
            Me.dcKeyCodAnag = Me.Columns("KeyCodAnag")
            Me.dcChiusa = Me.Columns("Chiusa")
            Me.dcTipoDich = Me.Columns("TipoDich")
            Me.dcCompRedditi = Me.Columns("CompRedditi")
            Me.dcNoPresDich = Me.Columns("NoPresDich")
            Me.dcSimulazione = Me.Columns("Simulazione")
            Me.dcControllata = Me.Columns("Controllata")
            Me.dcStampata = Me.Columns("Stampata")
            Me.dcScaricata = Me.Columns("Scaricata")
            Me.dcSys_Identity = Me.Columns("Sys_Identity")
            Me.dcSys_ProcessId = Me.Columns("Sys_ProcessId")
            Me.dcSys_UserNumber = Me.Columns("Sys_UserNumber")

        End Sub

        Private Sub InitClass()

            ' Every string column gets a MaxLength, and a longer value is rejected with an
            ' ArgumentException when it is assigned. For example, a six-character DatVar is
            ' accepted and a seven-character one is not.
            Me.dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            Me.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            Me.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            Me.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            Me.Columns.Add(Me.dcFlagEdit)
            Me.dcKeyDic = New DataColumn("KeyDic", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcKeyDic.MaxLength = 4
            ' The "PK" extended property is metadata only; DataTable does not enforce it. The four
            ' Key columns carry it, but the enforced key is the constraint at the end of this
            ' method.
            Me.dcKeyDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcKeyDic)
            Me.dcKeyRagSoc = New DataColumn("KeyRagSoc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcKeyRagSoc.MaxLength = 40
            Me.dcKeyRagSoc.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcKeyRagSoc)
            Me.dcKeyCodFis = New DataColumn("KeyCodFis", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcKeyCodFis.MaxLength = 17
            Me.dcKeyCodFis.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcKeyCodFis)
            Me.dcKeyCodAnag = New DataColumn("KeyCodAnag", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcKeyCodAnag.MaxLength = 12
            Me.dcKeyCodAnag.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcKeyCodAnag)
            Me.dcChiusa = New DataColumn("Chiusa", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiusa.MaxLength = 1
            Me.Columns.Add(Me.dcChiusa)
            ' TipoDich is the only Short column; MaxLength does not apply to non-string columns,
            ' so none is set.
            Me.dcTipoDich = New DataColumn("TipoDich", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTipoDich)
            Me.dcCompRedditi = New DataColumn("CompRedditi", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompRedditi.MaxLength = 1
            Me.Columns.Add(Me.dcCompRedditi)
            Me.dcNoPresDich = New DataColumn("NoPresDich", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcNoPresDich.MaxLength = 1
            Me.Columns.Add(Me.dcNoPresDich)
            Me.dcSimulazione = New DataColumn("Simulazione", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSimulazione.MaxLength = 1
            Me.Columns.Add(Me.dcSimulazione)
            Me.dcControllata = New DataColumn("Controllata", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcControllata.MaxLength = 1
            Me.Columns.Add(Me.dcControllata)
            Me.dcStampata = New DataColumn("Stampata", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcStampata.MaxLength = 1
            Me.Columns.Add(Me.dcStampata)
            Me.dcScaricata = New DataColumn("Scaricata", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcScaricata.MaxLength = 1
            Me.Columns.Add(Me.dcScaricata)
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' Each row is numbered when it is created. With seed 1 and step 1, the first NewRow
            ' gets 1, the next 2, then 3, and so on, even if earlier rows are never added.
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSys_ProcessId)
            Me.dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSys_UserNumber)
            ' The final True makes this the table's primary key, in the order KeyDic,
            ' Sys_Identity, Sys_ProcessId, Sys_UserNumber. FindByKey depends on that order.
            ' Setting a primary key also makes each of these columns reject DBNull, so KeyDic and
            ' the two Sys columns must be filled before a row is added.
            Me.Constraints.Add(New UniqueConstraint("Uqc740_234", New DataColumn() {Me.dcKeyDic, Me.dcSys_Identity, Me.dcSys_ProcessId, Me.dcSys_UserNumber}, True))

        End Sub

        ' PROPERTIES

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

        Public ReadOnly Property ChiusaColumn() As DataColumn
            Get
                Return Me.dcChiusa
            End Get
        End Property

        Public ReadOnly Property TipoDichColumn() As DataColumn
            Get
                Return Me.dcTipoDich
            End Get
        End Property

        Public ReadOnly Property CompRedditiColumn() As DataColumn
            Get
                Return Me.dcCompRedditi
            End Get
        End Property

        Public ReadOnly Property NoPresDichColumn() As DataColumn
            Get
                Return Me.dcNoPresDich
            End Get
        End Property

        Public ReadOnly Property SimulazioneColumn() As DataColumn
            Get
                Return Me.dcSimulazione
            End Get
        End Property

        Public ReadOnly Property ControllataColumn() As DataColumn
            Get
                Return Me.dcControllata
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
        ''' Rows.Count also counts rows marked Deleted until AcceptChanges removes them.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property _740_234Row(ByVal index As Integer) As _740_234Row
            Get
                ' An index outside 0 to Count - 1 throws IndexOutOfRangeException from
                ' DataRowCollection.
                Return CType(Me.Rows(index), _740_234Row)
            End Get
        End Property

        ' CLONE FUNCTIONS

        Public Overrides Function Clone() As DataTable
            Dim cln As _740_234DataTable = CType(MyBase.Clone, _740_234DataTable)
            ' As with the DataSet clone, the column fields are re-bound to the clone's own
            ' columns.
            cln.InitVars()
            Return cln
        End Function

        ' PUBLIC METHODS

        Public Function New_740_234Row() As _740_234Row
            ' NewRow goes through NewRowFromBuilder, so the cast always succeeds. The row is
            ' detached until Add_740_234Row, but it has already taken the next Sys_Identity value.
            Return CType(Me.NewRow, _740_234Row)
        End Function

        Public Sub Remove_740_234Row(ByVal row As _740_234Row)
            ' Rows.Remove drops the row outright instead of marking it Deleted, so no pending
            ' deletion remains in the change tracking.
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_740_234Row(ByVal row As _740_234Row)
            ' Adding checks the four-column unique key, and a duplicate combination throws
            ' ConstraintException. A null in any key column is also rejected.
            Me.Rows.Add(row)
        End Sub

        ' IENUMERABLE IMPLEMENTATION

        Public Overloads Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' The enumerator yields each row as a DataRow object, so callers cast to _740_234Row
            ' themselves.
            Return Me.Rows.GetEnumerator
        End Function

        'GET ROWTYPE BY BUILDER
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' DataTable calls this for every new row, which is why every row of this table is a
            ' _740_234Row.
            Return New _740_234Row(builder)
        End Function

        ' GET THE TYPE TO WICH THIS TABLE COLLECTION IS BOUND
        Protected Overrides Function GetRowType() As Type
            ' DataTable uses this type when it builds typed row arrays, for example in Select.
            Return GetType(_740_234Row)
        End Function

        Public Function FindByKey(ByVal KeyDic As String, ByVal Sys_Identity As Integer, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _740_234Row
            ' The values must follow the primary-key order. For example, a row with KeyDic "0001",
            ' Sys_Identity 1, Sys_ProcessId 10 and Sys_UserNumber 2 is found by FindByKey("0001",
            ' 1, 10, 2), but changing any one part returns Nothing.
            Return CType(Me.Rows.Find(New Object() {KeyDic, Sys_Identity, Sys_ProcessId, Sys_UserNumber}), _740_234Row)
        End Function


    End Class

    ' ROW COLLECTIONS
    ' _740_234 ROW

    <DebuggerStepThrough()> _
    Public Class _740_234Row
        Inherits DataRowBase

        ''' <summary>
        ''' Caches the owning table once, so each property reaches its column without casting Table
        ''' again.
        ''' </summary>
        Private dt740_234 As _740_234DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The cast succeeds because rows are only built through the table's NewRowFromBuilder.
            Me.dt740_234 = CType(Me.Table, _740_234DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                ' Each accessor resolves the column name through the table's column property
                ' rather than a literal, so the lookup follows whatever column InitVars bound.
                Return Me.GetFieldString(Me.dt740_234.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.dt740_234.FLAGColumn.ColumnName, Value)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me.dt740_234.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.dt740_234.DatVarColumn.ColumnName, Value)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me.dt740_234.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.dt740_234.OraVarColumn.ColumnName, Value)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me.dt740_234.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.dt740_234.FlagEditColumn.ColumnName, Value)
            End Set
        End Property

        ''' <summary>
        ''' KeyDic is the only Key column inside the enforced unique key; the other Key columns are
        ''' not part of it.
        ''' </summary>
        Public Property KeyDic() As String
            Get
                Return Me.GetFieldString(Me.dt740_234.KeyDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.dt740_234.KeyDicColumn.ColumnName, Value)
            End Set
        End Property

        Public Property KeyRagSoc() As String
            Get
                Return Me.GetFieldString(Me.dt740_234.KeyRagSocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.dt740_234.KeyRagSocColumn.ColumnName, Value)
            End Set
        End Property

        Public Property KeyCodFis() As String
            Get
                Return Me.GetFieldString(Me.dt740_234.KeyCodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.dt740_234.KeyCodFisColumn.ColumnName, Value)
            End Set
        End Property

        Public Property KeyCodAnag() As String
            Get
                Return Me.GetFieldString(Me.dt740_234.KeyCodAnagColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.dt740_234.KeyCodAnagColumn.ColumnName, Value)
            End Set
        End Property

        Public Property Chiusa() As String
            Get
                Return Me.GetFieldString(Me.dt740_234.ChiusaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.dt740_234.ChiusaColumn.ColumnName, Value)
            End Set
        End Property

        Public Property TipoDich() As Short
            Get
                ' TipoDich uses the Short helper to match its column type; every other accessor
                ' except the three Sys ones uses the string helper.
                Return Me.GetFieldShort(Me.dt740_234.TipoDichColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.dt740_234.TipoDichColumn.ColumnName, Value)
            End Set
        End Property

        Public Property CompRedditi() As String
            Get
                Return Me.GetFieldString(Me.dt740_234.CompRedditiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.dt740_234.CompRedditiColumn.ColumnName, Value)
            End Set
        End Property

        Public Property NoPresDich() As String
            Get
                Return Me.GetFieldString(Me.dt740_234.NoPresDichColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.dt740_234.NoPresDichColumn.ColumnName, Value)
            End Set
        End Property

        Public Property Simulazione() As String
            Get
                Return Me.GetFieldString(Me.dt740_234.SimulazioneColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.dt740_234.SimulazioneColumn.ColumnName, Value)
            End Set
        End Property

        Public Property Controllata() As String
            Get
                Return Me.GetFieldString(Me.dt740_234.ControllataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.dt740_234.ControllataColumn.ColumnName, Value)
            End Set
        End Property

        Public Property Stampata() As String
            Get
                Return Me.GetFieldString(Me.dt740_234.StampataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.dt740_234.StampataColumn.ColumnName, Value)
            End Set
        End Property

        Public Property Scaricata() As String
            Get
                Return Me.GetFieldString(Me.dt740_234.ScaricataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.dt740_234.ScaricataColumn.ColumnName, Value)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                ' This value is normally filled by auto-increment. Setting it by hand can
                ' duplicate the four-column key, and that is rejected while constraints are
                ' enforced.
                Return Me.GetFieldInt(Me.dt740_234.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me.dt740_234.Sys_IdentityColumn.ColumnName, Value)
            End Set
        End Property

        Public Property Sys_ProcessId() As Integer
            Get
                ' Part of the unique key, so this must be set to a non-null value before the row
                ' is added.
                Return Me.GetFieldInt(Me.dt740_234.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me.dt740_234.Sys_ProcessIdColumn.ColumnName, Value)
            End Set
        End Property

        Public Property Sys_UserNumber() As Integer
            Get
                ' The last part of the unique key; like Sys_ProcessId, it must be filled before
                ' Add_740_234Row.
                Return Me.GetFieldInt(Me.dt740_234.Sys_UserNumberColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me.dt740_234.Sys_UserNumberColumn.ColumnName, Value)
            End Set
        End Property

    End Class

End Class
