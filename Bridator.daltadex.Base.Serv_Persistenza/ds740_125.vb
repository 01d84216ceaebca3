' Defines a strongly typed ADO.NET DataSet holding one table, "740_125", with its typed table and
' row classes nested inside the dataset class. The dataset either builds the table in code through
' InitClass or, when deserialized, rebuilds it from the "XmlSchema" string in the serialization
' info and merges that schema in. In both cases the cached table and column fields must then be
' bound, by InitVars or InitClass, before any typed access. The table declares twenty columns and
' a primary key over Chiave, Sys_ProcessId and Sys_UserNumber, which FindByKey depends on. Every
' row property reads and writes through the base row helpers, using the table's cached column
' objects.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Imports System
Imports Microsoft.VisualBasic
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

''' <summary>
''' Serializable lets the dataset travel through the binary serialization constructor below, and
''' DebuggerStepThrough makes the debugger step over this class and its nested classes.
''' </summary>
<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_125
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the single typed table, so the _740_125 property avoids a name lookup.
    ''' Every path that replaces the Tables contents (constructors, Clone) must refresh it.
    ''' </summary>
    Private dt740_125 As _740_125DataTable


    ''' <summary>
    ''' A fresh instance gets its table and columns from InitClass rather than from a schema.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. The schema is rebuilt first so that GetSerializationData at the
    ''' end has matching tables and columns to load the row data into.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
    Dim strSchema As String
        ' A missing schema string sends control to the InitClass branch, which builds the table
        ' from code instead.
        strSchema = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
    If Not (strSchema Is Nothing) Then
        Dim ds As DataSet
        ds = New DataSet()
        ' The schema is parsed into a throwaway DataSet whose only job is to supply table, column
        ' and constraint definitions for the Merge below.
        ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
        If (Not (ds.Tables("740_125")) Is Nothing) Then
            ' The DataTable-taking constructor copies only the table name and adds no columns. The
            ' columns arrive from the Merge, where MissingSchemaAction.Add adds every column that
            ' is absent.
            Tables.Add(New _740_125DataTable(ds.Tables("740_125")))
        End If
        Me.DataSetName = ds.DataSetName
        Me.EnforceConstraints = ds.EnforceConstraints
        ' preserveChanges False with MissingSchemaAction.Add copies the temporary dataset's schema
        ' into this one, filling in the empty typed table created above.
        Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
        ' Must run after the Merge. Before it, the table and column fields are Nothing, and any
        ' typed row property would fail.
        Me.InitVars()
    Else
        ' With no schema, the table comes from code and its fields are set directly, so InitVars
        ' is not needed on this path.
        Me.InitClass()
    End If
        ' DataSet's own method, which reads the serialized row data into the tables prepared
        ' above.
        GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Rebinds the cached table field by name. If the collection has no "740_125" table, the field
    ''' and the _740_125 property stay Nothing, and the column rebinding is skipped.
    ''' </summary>
    Friend Sub InitVars()
        dt740_125 = CType(Tables("740_125"), _740_125DataTable)
        If Not (dt740_125 Is Nothing) Then dt740_125.InitVars()
    End Sub

    ''' <summary>
    ''' Builds the schema from code for the parameterless constructor and the no-schema
    ''' deserialization path. It sets the cached field directly, so InitVars is unnecessary
    ''' afterwards.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "ds740_125"

        ' With constraints enforced, adding or editing a row that duplicates the unique key of the
        ' table throws a ConstraintException at once, instead of only when constraints are later
        ' re-enabled.
        EnforceConstraints = True
        dt740_125 = New _740_125DataTable()
        Tables.Add(dt740_125)

    End Sub
    ''' <summary>
    ''' Tells DataSet not to persist the Tables and Relations collections as properties. The tables
    ''' are recreated by InitClass or by the schema-reading constructor instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    ''' <summary>
    ''' Returns the first table whose runtime type is exactly objtype, or Nothing. Subclasses do not
    ''' match: GetType(_740_125DataTable) finds the one table, but GetType(DataTableBase) finds
    ''' nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim tb As DataTable
        For Each tb In Tables
            ' The comparison uses Is on Type objects, so it is an exact type identity test, not an
            ' inheritance check.
            If tb.GetType Is objtype Then
                ' Option Strict Off allows this implicit narrowing from DataTable to
                ' DataTableBase. A matching table that did not derive from DataTableBase would
                ' fail the conversion at runtime.
                Return tb
            End If
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' Typed access to the single table. It returns whatever InitVars or InitClass last cached,
    ''' which is Nothing if the table was absent from a deserialized schema.
    ''' </summary>
    ReadOnly Property _740_125() As _740_125DataTable
        Get
            Return dt740_125
        End Get
    End Property

    ''' <summary>
    ''' DataSet.Clone copies structure only, with no rows, into a new instance of this same type.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_125 = CType(MyBase.Clone, ds740_125)
        ' The clone's table collection holds tables copied by DataSet.Clone. InitVars points the
        ' clone's cached fields at them, otherwise _740_125 on the clone would not refer to the
        ' clone's own table.
        cln.InitVars()
        Return cln
    End Function

#Region "DataTable.740_125"
''' <summary>
''' Typed table. Columns are created in InitClass for new tables, or looked up by name in InitVars
''' when the schema came from elsewhere.
''' </summary>
<System.Diagnostics.DebuggerStepThrough()>  _
Public Class _740_125DataTable
    Inherits DataTableBase
    Implements System.Collections.IEnumerable

    ''' <summary>
    ''' Column fields are caches of the objects in Columns. They are used by the *Column properties
    ''' and, through them, by every row accessor, so they must be bound before rows are read or
    ''' written.
    ''' </summary>
    Private dcFLAG As DataColumn
    Private dcChiave As DataColumn
    Private dcCodice As DataColumn
    Private dcDichProv As DataColumn
    Private dcArchProv As DataColumn
    Private dcElementUse As DataColumn
    Private dcTipoContr As DataColumn
    Private dcDescrizione As DataColumn
    Private dcImporto As DataColumn
    Private dcQuota As DataColumn
    Private dcIlinInUso As DataColumn
    Private dcRigo As DataColumn
    Private dcTipoProv As DataColumn
    Private dcIndiceRigo As DataColumn
    Private dcChiaveMovProv As DataColumn
    Private dcAnnoRif As DataColumn
    Private dcFlagEleDoc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_ProcessId As DataColumn
    Private dcSys_UserNumber As DataColumn

    ''' <summary>
    ''' Friend constructor used by the dataset's InitClass. It builds the columns, then sets the
    ''' base-class settings that the second constructor also sets, so the two assignment blocks must
    ''' stay identical.
    ''' </summary>
    Friend Sub New()
        MyBase.new("740_125")
        InitClass()
        ' These values are stored in base-class properties whose use is not in this class. They
        ' are set identically in both constructors so a table has the same settings however it was
        ' created.
        Me.NomeDatabase = "TELROTRO-2025"
        Me.YearForDbUnico = "2025"
        Me.Schema = ""
        Me.OrdineAggiornamento = 0
        Me.ProgramNs = "daltadex"
    End Sub


    ''' <summary>
    ''' Used only on the deserialization path. It takes just the name of the given table and adds no
    ''' columns, relying on the dataset's Merge and InitVars to complete the table.
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
        MyBase.new(table.TableName)
        Me.NomeDatabase = "TELROTRO-2025"
        Me.YearForDbUnico = "2025"
        Me.Schema = ""
        Me.OrdineAggiornamento = 0
        Me.ProgramNs = "daltadex"
    End Sub

    ''' <summary>
    ''' Looks up each column by name. A name absent from Columns leaves its field Nothing, and the
    ''' matching row property would then fail when used.
    ''' </summary>
    Friend Sub InitVars()
        dcFLAG = MyBase.Columns("FLAG")
        dcChiave = MyBase.Columns("Chiave")
        dcCodice = MyBase.Columns("Codice")
        dcDichProv = MyBase.Columns("DichProv")
        dcArchProv = MyBase.Columns("ArchProv")
        dcElementUse = MyBase.Columns("ElementUse")
        dcTipoContr = MyBase.Columns("TipoContr")
        dcDescrizione = MyBase.Columns("Descrizione")
        dcImporto = MyBase.Columns("Importo")
        dcQuota = MyBase.Columns("Quota")
        dcIlinInUso = MyBase.Columns("IlinInUso")
        dcRigo = MyBase.Columns("Rigo")
        dcTipoProv = MyBase.Columns("TipoProv")
        dcIndiceRigo = MyBase.Columns("IndiceRigo")
        dcChiaveMovProv = MyBase.Columns("ChiaveMovProv")
        dcAnnoRif = MyBase.Columns("AnnoRif")
        dcFlagEleDoc = MyBase.Columns("FlagEleDoc")
        dcSys_Identity = MyBase.Columns("Sys_Identity")
        dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
        dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
    End Sub

    ''' <summary>
    ''' Each string column gets a MaxLength. Assigning a longer value to a row field throws an
    ''' ArgumentException. For example, a 6-character value in FLAG exceeds its limit of 1.
    ''' </summary>
    Private Sub InitClass()
        dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
        dcFLAG.MaxLength = 1
        MyBase.Columns.Add(dcFLAG)
        dcChiave = New DataColumn("Chiave", GetType(System.String), Nothing, System.Data.MappingType.Element)
        dcChiave.MaxLength = 6
        ' The "PK" extended property only tags the column (here Chiave, Codice, Descrizione and
        ' Rigo). It does not set the DataTable primary key, which comes from the constraint at the
        ' end of this method.
        dcChiave.ExtendedProperties.Add("PK", True)
        MyBase.Columns.Add(dcChiave)
        dcCodice = New DataColumn("Codice", GetType(System.String), Nothing, System.Data.MappingType.Element)
        dcCodice.MaxLength = 5
        dcCodice.ExtendedProperties.Add("PK", True)
        MyBase.Columns.Add(dcCodice)
        dcDichProv = New DataColumn("DichProv", GetType(System.String), Nothing, System.Data.MappingType.Element)
        dcDichProv.MaxLength = 6
        MyBase.Columns.Add(dcDichProv)
        dcArchProv = New DataColumn("ArchProv", GetType(System.String), Nothing, System.Data.MappingType.Element)
        dcArchProv.MaxLength = 5
        MyBase.Columns.Add(dcArchProv)
        dcElementUse = New DataColumn("ElementUse", GetType(System.String), Nothing, System.Data.MappingType.Element)
        dcElementUse.MaxLength = 6
        MyBase.Columns.Add(dcElementUse)
        ' Numeric columns set no MaxLength, since that setting applies only to string columns.
        dcTipoContr = New DataColumn("TipoContr", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(dcTipoContr)
        dcDescrizione = New DataColumn("Descrizione", GetType(System.String), Nothing, System.Data.MappingType.Element)
        dcDescrizione.MaxLength = 45
        dcDescrizione.ExtendedProperties.Add("PK", True)
        MyBase.Columns.Add(dcDescrizione)
        dcImporto = New DataColumn("Importo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(dcImporto)
        dcQuota = New DataColumn("Quota", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(dcQuota)
        dcIlinInUso = New DataColumn("IlinInUso", GetType(System.String), Nothing, System.Data.MappingType.Element)
        dcIlinInUso.MaxLength = 3
        MyBase.Columns.Add(dcIlinInUso)
        dcRigo = New DataColumn("Rigo", GetType(System.String), Nothing, System.Data.MappingType.Element)
        dcRigo.MaxLength = 11
        dcRigo.ExtendedProperties.Add("PK", True)
        MyBase.Columns.Add(dcRigo)
        dcTipoProv = New DataColumn("TipoProv", GetType(System.String), Nothing, System.Data.MappingType.Element)
        dcTipoProv.MaxLength = 1
        MyBase.Columns.Add(dcTipoProv)
        dcIndiceRigo = New DataColumn("IndiceRigo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(dcIndiceRigo)
        dcChiaveMovProv = New DataColumn("ChiaveMovProv", GetType(System.String), Nothing, System.Data.MappingType.Element)
        dcChiaveMovProv.MaxLength = 4
        MyBase.Columns.Add(dcChiaveMovProv)
        dcAnnoRif = New DataColumn("AnnoRif", GetType(System.String), Nothing, System.Data.MappingType.Element)
        dcAnnoRif.MaxLength = 4
        MyBase.Columns.Add(dcAnnoRif)
        dcFlagEleDoc = New DataColumn("FlagEleDoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
        dcFlagEleDoc.MaxLength = 1
        MyBase.Columns.Add(dcFlagEleDoc)
        dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
        dcSys_Identity.AllowDBNull = false
        ' Auto-increment with seed 1 and step 1 numbers new rows 1, 2, 3 and so on within this
        ' table. AllowDBNull False means a row can never hold a null here.
        dcSys_Identity.AutoIncrement = true
        dcSys_Identity.AutoIncrementSeed = 1
        dcSys_Identity.AutoIncrementStep = 1
        MyBase.Columns.Add(dcSys_Identity)
        dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(dcSys_ProcessId)
        dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(dcSys_UserNumber)
        ' The final True makes this unique constraint the table's PrimaryKey, in the order Chiave,
        ' Sys_ProcessId, Sys_UserNumber. FindByKey depends on that key and its order. Two rows
        ' with Chiave "A1", process 5 and user 2 would violate it.
        Me.Constraints.Add(New UniqueConstraint("Uqc740_125", New DataColumn() {dcChiave, dcSys_ProcessId, dcSys_UserNumber}, True))
    End Sub

    Public ReadOnly Property FLAGColumn() As DataColumn
        Get
            Return dcFLAG
        End Get
    End Property

    Public ReadOnly Property ChiaveColumn() As DataColumn
        Get
            Return dcChiave
        End Get
    End Property

    Public ReadOnly Property CodiceColumn() As DataColumn
        Get
            Return dcCodice
        End Get
    End Property

    Public ReadOnly Property DichProvColumn() As DataColumn
        Get
            Return dcDichProv
        End Get
    End Property

    Public ReadOnly Property ArchProvColumn() As DataColumn
        Get
            Return dcArchProv
        End Get
    End Property

    Public ReadOnly Property ElementUseColumn() As DataColumn
        Get
            Return dcElementUse
        End Get
    End Property

    Public ReadOnly Property TipoContrColumn() As DataColumn
        Get
            Return dcTipoContr
        End Get
    End Property

    Public ReadOnly Property DescrizioneColumn() As DataColumn
        Get
            Return dcDescrizione
        End Get
    End Property

    Public ReadOnly Property ImportoColumn() As DataColumn
        Get
            Return dcImporto
        End Get
    End Property

    Public ReadOnly Property QuotaColumn() As DataColumn
        Get
            Return dcQuota
        End Get
    End Property

    Public ReadOnly Property IlinInUsoColumn() As DataColumn
        Get
            Return dcIlinInUso
        End Get
    End Property

    Public ReadOnly Property RigoColumn() As DataColumn
        Get
            Return dcRigo
        End Get
    End Property

    Public ReadOnly Property TipoProvColumn() As DataColumn
        Get
            Return dcTipoProv
        End Get
    End Property

    Public ReadOnly Property IndiceRigoColumn() As DataColumn
        Get
            Return dcIndiceRigo
        End Get
    End Property

    Public ReadOnly Property ChiaveMovProvColumn() As DataColumn
        Get
            Return dcChiaveMovProv
        End Get
    End Property

    Public ReadOnly Property AnnoRifColumn() As DataColumn
        Get
            Return dcAnnoRif
        End Get
    End Property

    Public ReadOnly Property FlagEleDocColumn() As DataColumn
        Get
            Return dcFlagEleDoc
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
    ''' Positional access into Rows, cast to the typed row. An index outside 0 to Count-1 throws
    ''' IndexOutOfRangeException.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal index As Integer) As _740_125Row
        Get
            Return CType(MyBase.Rows(index), _740_125Row)
        End Get
    End Property

    ''' <summary>
    ''' Counts every row in the Rows collection, including rows marked Deleted that have not yet
    ''' been accepted.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
        Get
            Return MyBase.Rows.Count
        End Get
    End Property

    ''' <summary>
    ''' DataTable.Clone copies structure without rows. InitVars then rebinds the column caches to
    ''' the clone's own columns by name.
    ''' </summary>
    Public Overrides Function Clone() As DataTable
        Dim cln As _740_125DataTable = CType(MyBase.Clone, _740_125DataTable)
        cln.InitVars()
        Return cln
    End Function

   
    ''' <summary>
    ''' The row comes back detached. It belongs to no collection, and constraints and the
    ''' auto-increment identity apply only once it is passed to Add_740_125Row.
    ''' </summary>
    Public Function New_740_125Row() As _740_125Row
        Return CType(Me.NewRow, _740_125Row)
    End Function

    ''' <summary>
    ''' Rows.Remove takes the row out of the collection outright, instead of marking it Deleted, so
    ''' no pending deletion remains for later change tracking.
    ''' </summary>
    Public Sub Remove_740_125Row(ByVal row As _740_125Row)
        MyBase.Rows.Remove(row)
    End Sub

    ''' <summary>
    ''' Adding checks the primary-key unique constraint, so a duplicate Chiave, Sys_ProcessId and
    ''' Sys_UserNumber combination throws a ConstraintException.
    ''' </summary>
    Public Sub Add_740_125Row(ByVal row As _740_125Row)
        MyBase.Rows.Add(row)
    End Sub

    ''' <summary>
    ''' Makes For Each over the table itself walk Rows, yielding each row as a _740_125Row object.
    ''' </summary>
    Public Overloads Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
        Return MyBase.Rows.GetEnumerator
    End Function

    ''' <summary>
    ''' NewRow and row loading create rows through this builder hook, so every row in this table is
    ''' a _740_125Row and the casts in Item and FindByKey hold.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
        Return New _740_125Row(builder)
    End Function

    ''' <summary>
    ''' Gives DataTable the typed row class, matching the type produced by NewRowFromBuilder.
    ''' </summary>
    Protected Overrides Function GetRowType() As System.Type
        Return GetType(_740_125Row)
    End Function

    ''' <summary>
    ''' Arguments must follow the primary-key order set in InitClass. The result is Nothing when no
    ''' row matches all three values.
    ''' </summary>
    Public Function FindByKey(ByVal Chiave As String, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _740_125Row
        Return CType(MyBase.Rows.Find(New Object() {Chiave, Sys_ProcessId, Sys_UserNumber}), _740_125Row)
    End Function
End Class
#End Region

#Region "DataRow.740_125Row"
<System.Diagnostics.DebuggerStepThrough()>  _
Public Class _740_125Row
    Inherits DataRowBase
    ''' <summary>
    ''' The owning table is cached once at construction. Every property uses it to reach the column
    ''' objects for reading and writing.
    ''' </summary>
    Private dt740_125 As _740_125DataTable
    ''' <summary>
    ''' The table cast succeeds because only _740_125DataTable.NewRowFromBuilder creates this row
    ''' type.
    ''' </summary>
    Friend Sub New(ByVal rb As DataRowBuilder)
        MyBase.new(rb)
        dt740_125 = CType(Me.Table, _740_125DataTable)
    End Sub

    ''' <summary>
    ''' Every accessor passes the current column value and the column name to the base-class
    ''' GetField* or SetField helper, so conversion of stored values is left to those helpers.
    ''' </summary>
    Public Property FLAG() As String
        Get
            Return MyBase.GetFieldString(MyBase.Item(dt740_125.FLAGColumn), dt740_125.FLAGColumn.ColumnName)
        End Get
        Set
            MyBase.SetField(MyBase.Item(dt740_125.FLAGColumn), value, dt740_125.FLAGColumn.ColumnName)
        End Set
    End Property

    Public Property Chiave() As String
        Get
            Return MyBase.GetFieldString(MyBase.Item(dt740_125.ChiaveColumn), dt740_125.ChiaveColumn.ColumnName)
        End Get
        Set
            MyBase.SetField(MyBase.Item(dt740_125.ChiaveColumn), value, dt740_125.ChiaveColumn.ColumnName)
        End Set
    End Property

    Public Property Codice() As String
        Get
            Return MyBase.GetFieldString(MyBase.Item(dt740_125.CodiceColumn), dt740_125.CodiceColumn.ColumnName)
        End Get
        Set
            MyBase.SetField(MyBase.Item(dt740_125.CodiceColumn), value, dt740_125.CodiceColumn.ColumnName)
        End Set
    End Property

    Public Property DichProv() As String
        Get
            Return MyBase.GetFieldString(MyBase.Item(dt740_125.DichProvColumn), dt740_125.DichProvColumn.ColumnName)
        End Get
        Set
            MyBase.SetField(MyBase.Item(dt740_125.DichProvColumn), value, dt740_125.DichProvColumn.ColumnName)
        End Set
    End Property

    Public Property ArchProv() As String
        Get
            Return MyBase.GetFieldString(MyBase.Item(dt740_125.ArchProvColumn), dt740_125.ArchProvColumn.ColumnName)
        End Get
        Set
            MyBase.SetField(MyBase.Item(dt740_125.ArchProvColumn), value, dt740_125.ArchProvColumn.ColumnName)
        End Set
    End Property

    Public Property ElementUse() As String
        Get
            Return MyBase.GetFieldString(MyBase.Item(dt740_125.ElementUseColumn), dt740_125.ElementUseColumn.ColumnName)
        End Get
        Set
            MyBase.SetField(MyBase.Item(dt740_125.ElementUseColumn), value, dt740_125.ElementUseColumn.ColumnName)
        End Set
    End Property

    Public Property TipoContr() As Int16
        Get
            Return MyBase.GetFieldShort(MyBase.Item(dt740_125.TipoContrColumn), dt740_125.TipoContrColumn.ColumnName)
        End Get
        Set
            MyBase.SetField(MyBase.Item(dt740_125.TipoContrColumn), value, dt740_125.TipoContrColumn.ColumnName)
        End Set
    End Property

    Public Property Descrizione() As String
        Get
            Return MyBase.GetFieldString(MyBase.Item(dt740_125.DescrizioneColumn), dt740_125.DescrizioneColumn.ColumnName)
        End Get
        Set
            MyBase.SetField(MyBase.Item(dt740_125.DescrizioneColumn), value, dt740_125.DescrizioneColumn.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' The parameterless getter is the same as calling Importo(False). Only the read-only overload
    ''' below lets the caller pass bolNegative through to GetFieldDec.
    ''' </summary>
    Public Property Importo() As Decimal
        Get
            Return MyBase.GetFieldDec(MyBase.Item(dt740_125.ImportoColumn), dt740_125.ImportoColumn.ColumnName, False)
        End Get
        Set
            MyBase.SetField(MyBase.Item(dt740_125.ImportoColumn), value, dt740_125.ImportoColumn.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' Read-only companion that forwards bolNegative unchanged to GetFieldDec. Quota has the same
    ''' pair.
    ''' </summary>
    Public ReadOnly Property Importo(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(MyBase.Item(dt740_125.ImportoColumn), dt740_125.ImportoColumn.ColumnName, bolNegative)
        End Get
    End Property

    Public Property Quota() As Decimal
        Get
            Return MyBase.GetFieldDec(MyBase.Item(dt740_125.QuotaColumn), dt740_125.QuotaColumn.ColumnName, False)
        End Get
        Set
            MyBase.SetField(MyBase.Item(dt740_125.QuotaColumn), value, dt740_125.QuotaColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property Quota(ByVal bolNegative As Boolean) As Decimal
        Get
            Return MyBase.GetFieldDec(MyBase.Item(dt740_125.QuotaColumn), dt740_125.QuotaColumn.ColumnName, bolNegative)
        End Get
    End Property

    Public Property IlinInUso() As String
        Get
            Return MyBase.GetFieldString(MyBase.Item(dt740_125.IlinInUsoColumn), dt740_125.IlinInUsoColumn.ColumnName)
        End Get
        Set
            MyBase.SetField(MyBase.Item(dt740_125.IlinInUsoColumn), value, dt740_125.IlinInUsoColumn.ColumnName)
        End Set
    End Property

    Public Property Rigo() As String
        Get
            Return MyBase.GetFieldString(MyBase.Item(dt740_125.RigoColumn), dt740_125.RigoColumn.ColumnName)
        End Get
        Set
            MyBase.SetField(MyBase.Item(dt740_125.RigoColumn), value, dt740_125.RigoColumn.ColumnName)
        End Set
    End Property

    Public Property TipoProv() As String
        Get
            Return MyBase.GetFieldString(MyBase.Item(dt740_125.TipoProvColumn), dt740_125.TipoProvColumn.ColumnName)
        End Get
        Set
            MyBase.SetField(MyBase.Item(dt740_125.TipoProvColumn), value, dt740_125.TipoProvColumn.ColumnName)
        End Set
    End Property

    Public Property IndiceRigo() As Int16
        Get
            Return MyBase.GetFieldShort(MyBase.Item(dt740_125.IndiceRigoColumn), dt740_125.IndiceRigoColumn.ColumnName)
        End Get
        Set
            MyBase.SetField(MyBase.Item(dt740_125.IndiceRigoColumn), value, dt740_125.IndiceRigoColumn.ColumnName)
        End Set
    End Property

    Public Property ChiaveMovProv() As String
        Get
            Return MyBase.GetFieldString(MyBase.Item(dt740_125.ChiaveMovProvColumn), dt740_125.ChiaveMovProvColumn.ColumnName)
        End Get
        Set
            MyBase.SetField(MyBase.Item(dt740_125.ChiaveMovProvColumn), value, dt740_125.ChiaveMovProvColumn.ColumnName)
        End Set
    End Property

    Public Property AnnoRif() As String
        Get
            Return MyBase.GetFieldString(MyBase.Item(dt740_125.AnnoRifColumn), dt740_125.AnnoRifColumn.ColumnName)
        End Get
        Set
            MyBase.SetField(MyBase.Item(dt740_125.AnnoRifColumn), value, dt740_125.AnnoRifColumn.ColumnName)
        End Set
    End Property

    Public Property FlagEleDoc() As String
        Get
            Return MyBase.GetFieldString(MyBase.Item(dt740_125.FlagEleDocColumn), dt740_125.FlagEleDocColumn.ColumnName)
        End Get
        Set
            MyBase.SetField(MyBase.Item(dt740_125.FlagEleDocColumn), value, dt740_125.FlagEleDocColumn.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' A setter exists even though the column auto-increments, so a caller can overwrite the
    ''' generated number.
    ''' </summary>
    Public Property Sys_Identity() As Int32
        Get
            Return MyBase.GetFieldInt(MyBase.Item(dt740_125.Sys_IdentityColumn), dt740_125.Sys_IdentityColumn.ColumnName)
        End Get
        Set
            MyBase.SetField(MyBase.Item(dt740_125.Sys_IdentityColumn), value, dt740_125.Sys_IdentityColumn.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' Sys_ProcessId and Sys_UserNumber are two of the three primary-key parts. Changing either on
    ''' an attached row is subject to the unique constraint.
    ''' </summary>
    Public Property Sys_ProcessId() As Int32
        Get
            Return MyBase.GetFieldInt(MyBase.Item(dt740_125.Sys_ProcessIdColumn), dt740_125.Sys_ProcessIdColumn.ColumnName)
        End Get
        Set
            MyBase.SetField(MyBase.Item(dt740_125.Sys_ProcessIdColumn), value, dt740_125.Sys_ProcessIdColumn.ColumnName)
        End Set
    End Property

    Public Property Sys_UserNumber() As Int32
        Get
            Return MyBase.GetFieldInt(MyBase.Item(dt740_125.Sys_UserNumberColumn), dt740_125.Sys_UserNumberColumn.ColumnName)
        End Get
        Set
            MyBase.SetField(MyBase.Item(dt740_125.Sys_UserNumberColumn), value, dt740_125.Sys_UserNumberColumn.ColumnName)
        End Set
    End Property

End Class
#End Region

End Class
