' Typed ADO.NET DataSet holding one table, "740_301", whose rows carry a one-character FLAG, a
' three-character Codice that serves as primary key, a Descr and an auto-numbered Sys_Identity.
' The outer class owns the table and caches it in a field that InitClass fills for a fresh object
' and InitVars rebinds after deserialization or cloning. The table class caches its DataColumn
' objects the same way, and each row class reaches its values through those cached columns. Rows
' are made with New_740_301Row, added with Add_740_301Row and looked up by Codice with FindByKey.
Imports Bridator.Data
Imports Bridator.Framework
Imports Bridator.Framework.Base.Serv_DefBase
<System.Diagnostics.DebuggerStepThrough(), Serializable()> _
Public Class ds740_301
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region " Definizione Tabelle "
    ''' <summary>
    ''' Cached reference to the single table; it is Nothing if a deserialized schema held no table
    ''' of that name.
    ''' </summary>
    Private dt740_301 As _740_301DataTable
#End Region
#Region " Creatore "
    Public Sub New()
        InitClass()
    End Sub
    ''' <summary>
    ''' The table structure must exist before GetSerializationData loads the row data at the end, so
    ''' the stored schema string is applied first; if that string is Nothing, the standard layout
    ''' from InitClass is used instead.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim s As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If Not s Is Nothing Then
            Dim ds As New DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(s)))
            ' The typed table is created here with no columns; its columns arrive through the
            ' Merge below, which adds any schema element this DataSet lacks.
            If Not ds.Tables("740_301") Is Nothing Then Me.Tables.Add(New _740_301DataTable(ds.Tables("740_301")))
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Binds the cached table and column fields only after Merge has created the columns.
            InitVars()
        Else
            InitClass()
        End If
        Me.GetSerializationData(info, context)
    End Sub
    ''' <summary>
    ''' Rebinds the field to whatever table named "740_301" the collection now holds, then lets that
    ''' table rebind its column fields; when no such table exists the field stays Nothing and
    ''' nothing else is touched.
    ''' </summary>
    Friend Sub InitVars()
        dt740_301 = CType(Me.Tables("740_301"), _740_301DataTable)
        If Not dt740_301 Is Nothing Then dt740_301.InitVars()
    End Sub
    Private Sub InitClass()
        Me.DataSetName = "ds740_301"
        Me.EnforceConstraints = True
        dt740_301 = New _740_301DataTable
        Me.Tables.Add(dt740_301)
    End Sub
#End Region
#Region " Override "
    ''' <summary>
    ''' Returning False keeps the Tables and Relations collections out of property-based
    ''' serialization, so the content travels through the schema string and GetSerializationData
    ''' instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
#End Region
#Region " Get Tabella per Tipo "
    ''' <summary>
    ''' Linear scan comparing exact runtime types, so a subclass of objtype does not match; with no
    ''' match the function ends without a Return and yields Nothing.
    ''' </summary>
    Function GetTabellaByType(ByVal objtype As Type) As Framework.Base.Serv_DefBase.DataTableBase
        Dim dt As DataTable
        For Each dt In Me.Tables
            If Object.Equals(dt.GetType, objtype) Then Return dt
        Next
    End Function
#End Region
#Region " Proprieta delle Tabelle "
    Public ReadOnly Property _740_301() As _740_301DataTable
        Get
            Return Me.dt740_301
        End Get
    End Property
#End Region
#Region " Funzioni di Cloning "
    ''' <summary>
    ''' InitVars makes the copy's cached fields refer to the copy's own table, found by name, so its
    ''' table property returns that table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_301 = CType(MyBase.Clone, ds740_301)
        cln.InitVars()
        Return cln
    End Function
#End Region
#Region " Definizione delle DataTable class "
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_301DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements IEnumerable
#Region " Private Column objects. "
        Private dcFLAG As DataColumn
        Private dcCodice As DataColumn
        Private dcDescr As DataColumn
        Private dcSys_Identity As DataColumn
#End Region
#Region " Constructors "
        ''' <summary>
        ''' InitClass builds the columns and key before the base-class settings are assigned; both
        ''' constructors assign the same settings, so a table built either way carries identical
        ''' values for them.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_301")
            InitClass()
            nomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            ordineAggiornamento = 0
            programNs = "daltadex"
        End Sub
        ''' <summary>
        ''' Called by the DataSet's deserializing constructor: only the name is taken from table,
        ''' and the columns come later from the DataSet's Merge, after which InitVars binds the
        ''' column fields.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            nomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            ordineAggiornamento = 0
            programNs = "daltadex"
        End Sub
#End Region
#Region " Initializer "
        ''' <summary>
        ''' Looks columns up by name, so after a clone or merge the fields refer to this table's own
        ''' columns; a missing column leaves its field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Columns("FLAG")
            dcCodice = Columns("Codice")
            dcDescr = Columns("Descr")
            dcSys_Identity = Columns("Sys_Identity")
        End Sub
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' ADO.NET rejects a stored string longer than MaxLength, e.g. "AB" in FLAG fails.
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)
            dcCodice = New DataColumn("Codice", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodice.MaxLength = 3
            ' The "PK" extended property marks Codice and Descr for readers of the column
            ' metadata; the in-memory key is only Codice, set by the constraint below.
            dcCodice.ExtendedProperties.Add("PK", True)
            Columns.Add(dcCodice)
            dcDescr = New DataColumn("Descr", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDescr.MaxLength = 100
            dcDescr.ExtendedProperties.Add("PK", True)
            Columns.Add(dcDescr)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            ' Numbering starts at 1 and steps by 1, so three new rows in an empty table get 1, 2
            ' and 3 unless a value is set by hand.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            ' The True argument makes this constraint the primary key, which also forbids nulls in
            ' Codice; with constraints enforced, adding a second row with Codice "A01" while one
            ' exists throws, and FindByKey relies on this key.
            Constraints.Add(New UniqueConstraint("Uqc740_301", New DataColumn() {dcCodice}, True))
        End Sub
#End Region
#Region " Public Properties "
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property
        Public ReadOnly Property CodiceColumn() As DataColumn
            Get
                Return dcCodice
            End Get
        End Property
        Public ReadOnly Property DescrColumn() As DataColumn
            Get
                Return dcDescr
            End Get
        End Property
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' An index outside 0 to Count-1 throws from the Rows collection.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_301Row
            Get
                Return CType(Rows(index), _740_301Row)
            End Get
        End Property
#End Region
#Region " Public Methods "
        Public Overloads Overrides Function Clone() As DataTable
            Dim cln As _740_301DataTable = CType(MyBase.Clone, _740_301DataTable)
            cln.InitVars()
            Return cln
        End Function
        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder below, so the cast always succeeds; the row stays
        ''' detached until Add_740_301Row.
        ''' </summary>
        Public Function New_740_301Row() As _740_301Row
            Return CType(NewRow(), _740_301Row)
        End Function
        ''' <summary>
        ''' Rows.Remove takes the row out at once instead of marking it deleted, so it is not kept
        ''' as a pending deletion.
        ''' </summary>
        Public Sub Remove_740_301Row(ByVal row As _740_301Row)
            Rows.Remove(row)
        End Sub
        Public Sub Add_740_301Row(ByVal row As _740_301Row)
            Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Enumerates the underlying DataRow objects; each item needs a cast to _740_301Row to use
        ''' the typed properties.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
#End Region
#Region " Protected Methods "
        ''' <summary>
        ''' Makes every row created by this table a _740_301Row; GetRowType below reports the same
        ''' type to the base class.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _740_301Row(builder)
        End Function
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_301Row)
        End Function
#End Region
#Region " Funzioni ricerca per PK "
        ''' <summary>
        ''' Searches the primary key built in InitClass and returns Nothing when no row has that
        ''' Codice.
        ''' </summary>
        Public Function FindByKey(ByVal Codice As String) As _740_301Row
            Return CType(Rows.Find(New Object() {Codice}), _740_301Row)
        End Function
#End Region
    End Class
#End Region
#Region " Definizione delle DataRow class "
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_301Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
#Region " Private variables. "
        Private dt740_301 As _740_301DataTable
#End Region
#Region " Constructors "
        ''' <summary>
        ''' Caches the owning table so each property reaches its column objects without casting
        ''' Me.Table each time.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt740_301 = CType(Me.Table, _740_301DataTable)
        End Sub
#End Region
#Region " public Properties "
        ''' <summary>
        ''' Each property reads and writes through the base-class helpers using the table's cached
        ''' column, so it depends on those column fields having been bound by InitClass or InitVars.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(dt740_301.FLAGColumn)
            End Get
            Set(ByVal Value As String)
                Me.SetField(dt740_301.FLAGColumn, Value)
            End Set
        End Property
        Public Property Codice() As String
            Get
                Return Me.GetFieldString(dt740_301.CodiceColumn)
            End Get
            Set(ByVal Value As String)
                Me.SetField(dt740_301.CodiceColumn, Value)
            End Set
        End Property
        Public Property Descr() As String
            Get
                Return Me.GetFieldString(dt740_301.DescrColumn)
            End Get
            Set(ByVal Value As String)
                Me.SetField(dt740_301.DescrColumn, Value)
            End Set
        End Property
        Public Property Sys_Identity() As Int32
            Get
                Return Me.GetFieldInt(dt740_301.Sys_IdentityColumn)
            End Get
            Set(ByVal Value As Int32)
                Me.SetField(dt740_301.Sys_IdentityColumn, Value)
            End Set
        End Property
#End Region
    End Class
#End Region
End Class
