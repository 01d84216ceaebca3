' Defines a serializable typed DataSet holding one table named "740_424", with nested strongly
' typed table and row classes built on the framework's DataSetBase, DataTableBase and DataRowBase.
' The parameterless constructor builds the schema in code through InitClass. The serialization
' constructor instead rebuilds it from an XML schema string and then loads the data. Any path that
' replaces the table or its columns, such as deserialization or Clone, must then call InitVars to
' rebind the cached table and column fields by name, because every typed row property reads and
' writes through those fields. Rows carry a four-column primary key and are located with
' FindByKey.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Imports Bridator.Framework.Base.Serv_DefBase


''' <summary>
''' Serializable lets the dataset travel through runtime serialization, which comes back in through
''' the protected constructor; DebuggerStepThrough makes the debugger step over its members.
''' </summary>
<Serializable(), DebuggerStepThrough()> _
Public Class ds740_424
Inherits DataSetBase

#Region  " Tabelle "
    ''' <summary>
    ''' Cached reference to the table inside Tables, returned by the _740_424 property; InitVars
    ''' refreshes it, and it is Nothing if no table named "740_424" exists.
    ''' </summary>
    Private dt740_424 As _740_424DataTable
#End Region

#Region  " Costructors "
    ''' <summary>
    ''' InitClass creates and adds the typed table here, so the _740_424 property is usable as soon
    ''' as construction ends.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization path: when the stream carries an "XmlSchema" entry, the schema is read into
    ''' a scratch DataSet and merged in; when it does not, the schema is built from code exactly as
    ''' in the parameterless constructor.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)

        If Not (strSchema Is Nothing) Then
            Dim ds As New DataSet()

            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))

            ' The table added here comes from the constructor that takes a DataTable, which copies
            ' only the name and base settings, not the columns; the columns arrive with the Merge
            ' below.
            If Not ds.Tables("740_424") Is Nothing Then Tables.Add(New _740_424DataTable(ds.Tables("740_424")))

            ' Copying the scratch dataset's name and constraint setting keeps the values carried
            ' by the serialized schema.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints

            ' Merge matches tables by name, so the scratch "740_424" table merges into the typed
            ' one just added, and MissingSchemaAction.Add creates the columns the typed table
            ' still lacks.
            MyBase.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must follow Merge, because only then do the columns exist; called earlier, the
            ' column fields would be left Nothing and every row property would fail.
            InitVars()
        Else
            InitClass()
        End If
        ' Runs in both branches after the schema exists, so the serialized rows have a table and
        ' columns to land in.
        MyBase.GetSerializationData(info, context)

    End Sub
#End Region
    
#Region  " Properties "
    ''' <summary>
    ''' Looks the table up by name and casts it to the typed class; a missing table leaves the field
    ''' Nothing and skips column binding, while a table of that name that is a plain DataTable makes
    ''' CType throw InvalidCastException.
    ''' </summary>
    Friend Sub InitVars()
        dt740_424 = CType(Me.Tables("740_424"), _740_424DataTable)
        If Not (dt740_424 Is Nothing) Then dt740_424.InitVars()
    End Sub
    
    ''' <summary>
    ''' EnforceConstraints True makes the table's unique key checked as rows are added or changed,
    ''' raising ConstraintException on a duplicate.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds740_424"
        Me.EnforceConstraints = True

        dt740_424 = New _740_424DataTable()
        Tables.Add(dt740_424)
    End Sub
    
    ''' <summary>
    ''' Returning False tells the DataSet base that the Tables collection needs no separate
    ''' persistence, since the constructors rebuild it from InitClass or from the serialized schema.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    
    ''' <summary>
    ''' Relations likewise need no persistence; InitClass defines none.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    
    ''' <summary>
    ''' Returns the first table whose runtime type equals objtype, or Nothing when none matches.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As  _
           Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim objtmp As DataTable
        For Each objtmp In Me.Tables
            ' Object.Equals on the Type objects is an exact match, so a table of a type derived
            ' from objtype is not returned, and a null objtype never matches. With Option Strict
            ' Off the DataTable converts late to DataTableBase on return, so objtype is expected
            ' to derive from DataTableBase.
            If Object.Equals(objtmp.GetType(), objtype) Then Return objtmp
        Next
        Return Nothing
    End Function
    
    ''' <summary>
    ''' Returns the cached field rather than searching Tables, so it reflects the last InitClass or
    ''' InitVars.
    ''' </summary>
    Public ReadOnly Property _740_424() As _740_424DataTable
        Get
            Return dt740_424
        End Get
    End Property
        
#End Region
    
#Region  " Clone "
    ''' <summary>
    ''' The base Clone yields a copy whose tables are not the ones this object's fields pointed to,
    ''' so InitVars rebinds dt740_424 and its columns by name; without it the clone's _740_424
    ''' property could return a table outside the clone.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_424 = CType(MyBase.Clone(), ds740_424)

        cln.InitVars()

        Return cln
    End Function
    
#End Region

#Region  " Table DataTable "
    ''' <summary>
    ''' Typed table "740_424"; implementing IEnumerable lets For Each run over the table itself and
    ''' yield its rows.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _740_424DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column references used by the typed row properties; InitClass sets them when the schema
        ''' is built in code, and InitVars when it comes from elsewhere.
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
        Private dcSimulazione As DataColumn
        Private dcStatoMessaggiRedd As DataColumn
        Private dcInviataZoom As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_ProcessId As DataColumn
        Private dcSys_UserNumber As DataColumn

        ''' <summary>
        ''' Builds columns and key in code, then sets five DataTableBase settings; the other
        ''' constructor assigns identical values, so a table built either way carries the same
        ''' settings.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_424")

            InitClass()

            MyBase.NomeDatabase = "TELROTRO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub
        
        ''' <summary>
        ''' Takes only the name from the given table; its columns, constraints and rows are not
        ''' copied, so the caller must supply the schema afterwards, as ds740_424's deserialization
        ''' constructor does by Merge, and then call InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            MyBase.NomeDatabase = "TELROTRO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Binds each field by column name; Columns returns Nothing for an absent name, and the
        ''' matching row property then fails on c.ColumnName with NullReferenceException.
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
            dcInviataZoom = MyBase.Columns("InviataZoom")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
            dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
        End Sub
        
        Private Sub InitClass()
            ' ADO.NET enforces MaxLength on string columns: assigning "AB" to FLAG, whose limit is
            ' 1, raises ArgumentException. Each string column below follows the same rule with its
            ' own limit, for example 40 characters for KeyRagSoc.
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
            ' The "PK" extended property is metadata for code that reads ExtendedProperties;
            ' ADO.NET does not enforce it. Six columns carry it (KeyDic, KeyRagSoc, KeyCodFis,
            ' KeyCodAnag, Inviata, InviataZoom), which is not the same set as the primary key
            ' defined at the end of InitClass.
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
            dcInviata.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcInviata)
            
            dcAccolta = New DataColumn("Accolta", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAccolta.MaxLength = 1
            MyBase.Columns.Add(dcAccolta)
            
            dcScartata = New DataColumn("Scartata", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcScartata.MaxLength = 1
            MyBase.Columns.Add(dcScartata)
            
            ' Int16 column with no MaxLength; the Short row property keeps assigned values within
            ' -32768 to 32767.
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
            
            dcInviataZoom = New DataColumn("InviataZoom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcInviataZoom.MaxLength = 1
            dcInviataZoom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcInviataZoom)
            
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Non-nullable and auto-incremented from 1 in steps of 1, so three rows created in
            ' turn by New_740_424Row get 1, 2 and 3; the counter belongs to this table instance.
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            
            ' Sys_ProcessId and Sys_UserNumber have no default value; because both join the
            ' primary key below, a row must have them set before it is added, or adding it raises
            ' NoNullAllowedException.
            dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSys_ProcessId)
            
            dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSys_UserNumber)
            
            ' isPrimaryKey True makes these four columns the table's PrimaryKey, which also makes
            ' them non-nullable and lets Rows.Find work. For example, with a row keyed ("0001",
            ' "1", 10, 2) present, adding another with the same four values raises
            ' ConstraintException, while ("0001", "0", 10, 2) is accepted.
            MyBase.Constraints.Add(New UniqueConstraint("Uqc740_424", New DataColumn() {dcKeyDic, dcInviata, dcSys_ProcessId, dcSys_UserNumber}, True))
        End Sub
        
        ''' <summary>
        ''' The column accessors return the cached fields as bound by InitClass or InitVars, and
        ''' give Nothing if neither bound them.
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
            
        Public ReadOnly Property InviataZoomColumn() As DataColumn
        Get
            Return dcInviataZoom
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
        ''' Same as Rows.Count: rows dropped with Remove_740_424Row no longer count, while rows
        ''' marked deleted by DataRow.Delete are still counted until changes are accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
        Get
            Return MyBase.Rows.Count
        End Get
        End Property
            
        ''' <summary>
        ''' Zero-based position in Rows; an index outside 0 to Count-1 raises
        ''' IndexOutOfRangeException from the Rows collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_424Row
        Get
            Return CType(MyBase.Rows(index), _740_424Row)
        End Get
        End Property
            
        ''' <summary>
        ''' The base Clone copies the schema into a new instance without rows; InitVars then points
        ''' the clone's column fields at its own columns instead of leaving them unset.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_424DataTable = CType(MyBase.Clone(), _740_424DataTable)
            cln.InitVars()
            Return cln
        End Function
            
        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the result is a _740_424Row whose Sys_Identity
        ''' is already assigned; it stays detached, outside the key check, until Add_740_424Row.
        ''' </summary>
        Public Function New_740_424Row() As _740_424Row
            Return CType(MyBase.NewRow(), _740_424Row)
        End Function
            
        ''' <summary>
        ''' Rows.Remove drops the row outright instead of marking it Deleted, so no deletion is left
        ''' among the table's pending changes.
        ''' </summary>
        Public Sub Remove_740_424Row(ByVal row As _740_424Row)
            MyBase.Rows.Remove(row)
        End Sub
            
        ''' <summary>
        ''' Adding applies the non-null and four-column key rules; on a duplicate key the row is not
        ''' added and ConstraintException is raised.
        ''' </summary>
        Public Sub Add_740_424Row(ByVal row As _740_424Row)
            MyBase.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Yields the DataRow objects in Rows, each a _740_424Row because of NewRowFromBuilder, so
        ''' callers may cast each item to the row class.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function
                
        ''' <summary>
        ''' Called by ADO.NET whenever the table creates a row, which is what makes every row in
        ''' this table a _740_424Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_424Row(builder)
        End Function
        
        ''' <summary>
        ''' Tells ADO.NET the row class, which it uses when it builds typed row arrays for this
        ''' table.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_424Row)
        End Function
        
        ''' <summary>
        ''' Values must follow the constraint's column order: KeyDic, Inviata, Sys_ProcessId,
        ''' Sys_UserNumber. Find searches the current rows and returns Nothing on no match;
        ''' FindByKey("0001", "1", 10, 2) returns the row added with those values.
        ''' </summary>
        Public Function FindByKey(KeyDic As String, Inviata As String, Sys_ProcessId As Integer, Sys_UserNumber As Integer) As _740_424Row
            Return CType(MyBase.Rows.Find(New Object() {KeyDic, Inviata, Sys_ProcessId, Sys_UserNumber}), _740_424Row)
        End Function

    End Class  'END CLASS DEFINITION _740_424DataTable
    #End Region

    #Region "Row Class"
    ''' <summary>
    ''' Typed row: each property maps to one column of _740_424DataTable and goes through the
    ''' DataRowBase read and write helpers.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _740_424Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Owning table, cast once in the constructor so each property reaches its column field
        ''' without a lookup by name.
        ''' </summary>
        Private dt740_424 As _740_424DataTable
        
            
        ''' <summary>
        ''' Reached from NewRowFromBuilder, so Me.Table is a _740_424DataTable and the cast
        ''' succeeds.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt740_424 = CType(Me.Table, _740_424DataTable)
        End Sub
        
            
        ''' <summary>
        ''' Each property passes the current value Me(c) and the column name to the DataRowBase
        ''' helpers GetFieldString and SetField, whose handling of DBNull is defined there; c comes
        ''' from the table's field, so that field must be bound.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Dim c As DataColumn = dt740_424.FLAGColumn
                Return MyBase.GetFieldString(Me(c), c.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim c As DataColumn = dt740_424.FLAGColumn
                Me.SetField(Of String)(Me(c), value, c.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Dim c As DataColumn = dt740_424.DatVarColumn
                Return MyBase.GetFieldString(Me(c), c.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim c As DataColumn = dt740_424.DatVarColumn
                Me.SetField(Of String)(Me(c), value, c.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Dim c As DataColumn = dt740_424.OraVarColumn
                Return MyBase.GetFieldString(Me(c), c.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim c As DataColumn = dt740_424.OraVarColumn
                Me.SetField(Of String)(Me(c), value, c.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Dim c As DataColumn = dt740_424.FlagEditColumn
                Return MyBase.GetFieldString(Me(c), c.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim c As DataColumn = dt740_424.FlagEditColumn
                Me.SetField(Of String)(Me(c), value, c.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Part of the primary key and limited to 4 characters; changing it on an added row
        ''' rechecks uniqueness against the other rows.
        ''' </summary>
        Public Property KeyDic() As String
            Get
                Dim c As DataColumn = dt740_424.KeyDicColumn
                Return MyBase.GetFieldString(Me(c), c.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim c As DataColumn = dt740_424.KeyDicColumn
                Me.SetField(Of String)(Me(c), value, c.ColumnName)
            End Set
        End Property

        Public Property KeyRagSoc() As String
            Get
                Dim c As DataColumn = dt740_424.KeyRagSocColumn
                Return MyBase.GetFieldString(Me(c), c.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim c As DataColumn = dt740_424.KeyRagSocColumn
                Me.SetField(Of String)(Me(c), value, c.ColumnName)
            End Set
        End Property

        Public Property KeyCodFis() As String
            Get
                Dim c As DataColumn = dt740_424.KeyCodFisColumn
                Return MyBase.GetFieldString(Me(c), c.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim c As DataColumn = dt740_424.KeyCodFisColumn
                Me.SetField(Of String)(Me(c), value, c.ColumnName)
            End Set
        End Property

        Public Property KeyCodAnag() As String
            Get
                Dim c As DataColumn = dt740_424.KeyCodAnagColumn
                Return MyBase.GetFieldString(Me(c), c.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim c As DataColumn = dt740_424.KeyCodAnagColumn
                Me.SetField(Of String)(Me(c), value, c.ColumnName)
            End Set
        End Property

        Public Property Compilata() As String
            Get
                Dim c As DataColumn = dt740_424.CompilataColumn
                Return MyBase.GetFieldString(Me(c), c.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim c As DataColumn = dt740_424.CompilataColumn
                Me.SetField(Of String)(Me(c), value, c.ColumnName)
            End Set
        End Property

        Public Property Chiusa() As String
            Get
                Dim c As DataColumn = dt740_424.ChiusaColumn
                Return MyBase.GetFieldString(Me(c), c.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim c As DataColumn = dt740_424.ChiusaColumn
                Me.SetField(Of String)(Me(c), value, c.ColumnName)
            End Set
        End Property

        Public Property Stampata() As String
            Get
                Dim c As DataColumn = dt740_424.StampataColumn
                Return MyBase.GetFieldString(Me(c), c.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim c As DataColumn = dt740_424.StampataColumn
                Me.SetField(Of String)(Me(c), value, c.ColumnName)
            End Set
        End Property

        Public Property Scaricata() As String
            Get
                Dim c As DataColumn = dt740_424.ScaricataColumn
                Return MyBase.GetFieldString(Me(c), c.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim c As DataColumn = dt740_424.ScaricataColumn
                Me.SetField(Of String)(Me(c), value, c.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Part of the primary key with a one-character limit; a change that matches another row's
        ''' full key raises ConstraintException.
        ''' </summary>
        Public Property Inviata() As String
            Get
                Dim c As DataColumn = dt740_424.InviataColumn
                Return MyBase.GetFieldString(Me(c), c.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim c As DataColumn = dt740_424.InviataColumn
                Me.SetField(Of String)(Me(c), value, c.ColumnName)
            End Set
        End Property

        Public Property Accolta() As String
            Get
                Dim c As DataColumn = dt740_424.AccoltaColumn
                Return MyBase.GetFieldString(Me(c), c.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim c As DataColumn = dt740_424.AccoltaColumn
                Me.SetField(Of String)(Me(c), value, c.ColumnName)
            End Set
        End Property

        Public Property Scartata() As String
            Get
                Dim c As DataColumn = dt740_424.ScartataColumn
                Return MyBase.GetFieldString(Me(c), c.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim c As DataColumn = dt740_424.ScartataColumn
                Me.SetField(Of String)(Me(c), value, c.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Int16 column reads through GetFieldShort instead of the string helper, and the
        ''' setter passes a Short that matches the column type.
        ''' </summary>
        Public Property TipoDich() As Short
            Get
                Dim c As DataColumn = dt740_424.TipoDichColumn
                Return MyBase.GetFieldShort(Me(c), c.ColumnName)
            End Get
            Set(ByVal value As Short)
                Dim c As DataColumn = dt740_424.TipoDichColumn
                Me.SetField(Of Short)(Me(c), value, c.ColumnName)
            End Set
        End Property

        Public Property NoPresDich() As String
            Get
                Dim c As DataColumn = dt740_424.NoPresDichColumn
                Return MyBase.GetFieldString(Me(c), c.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim c As DataColumn = dt740_424.NoPresDichColumn
                Me.SetField(Of String)(Me(c), value, c.ColumnName)
            End Set
        End Property

        Public Property Simulazione() As String
            Get
                Dim c As DataColumn = dt740_424.SimulazioneColumn
                Return MyBase.GetFieldString(Me(c), c.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim c As DataColumn = dt740_424.SimulazioneColumn
                Me.SetField(Of String)(Me(c), value, c.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiRedd() As Short
            Get
                Dim c As DataColumn = dt740_424.StatoMessaggiReddColumn
                Return MyBase.GetFieldShort(Me(c), c.ColumnName)
            End Get
            Set(ByVal value As Short)
                Dim c As DataColumn = dt740_424.StatoMessaggiReddColumn
                Me.SetField(Of Short)(Me(c), value, c.ColumnName)
            End Set
        End Property

        Public Property InviataZoom() As String
            Get
                Dim c As DataColumn = dt740_424.InviataZoomColumn
                Return MyBase.GetFieldString(Me(c), c.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim c As DataColumn = dt740_424.InviataZoomColumn
                Me.SetField(Of String)(Me(c), value, c.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Normally filled by the auto-increment when the row is created; assigning here overrides
        ''' that value, and the column still rejects null.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Dim c As DataColumn = dt740_424.Sys_IdentityColumn
                Return MyBase.GetFieldInt(Me(c), c.ColumnName)
            End Get
            Set(ByVal value As Integer)
                Dim c As DataColumn = dt740_424.Sys_IdentityColumn
                Me.SetField(Of Integer)(Me(c), value, c.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Part of the primary key, so changing it on an added row rechecks the four-column key
        ''' against the other rows.
        ''' </summary>
        Public Property Sys_ProcessId() As Integer
            Get
                Dim c As DataColumn = dt740_424.Sys_ProcessIdColumn
                Return MyBase.GetFieldInt(Me(c), c.ColumnName)
            End Get
            Set(ByVal value As Integer)
                Dim c As DataColumn = dt740_424.Sys_ProcessIdColumn
                Me.SetField(Of Integer)(Me(c), value, c.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The last of the four key columns; FindByKey expects it as the fourth value.
        ''' </summary>
        Public Property Sys_UserNumber() As Integer
            Get
                Dim c As DataColumn = dt740_424.Sys_UserNumberColumn
                Return MyBase.GetFieldInt(Me(c), c.ColumnName)
            End Get
            Set(ByVal value As Integer)
                Dim c As DataColumn = dt740_424.Sys_UserNumberColumn
                Me.SetField(Of Integer)(Me(c), value, c.ColumnName)
            End Set
        End Property

    End Class  'END CLASS DEFINITION _740_424Row
    #End Region

End Class 'END CLASS DEFINITION ds740_424
