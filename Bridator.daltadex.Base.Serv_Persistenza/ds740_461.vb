' Defines a typed DataSet holding one table, "740_461", whose rows carry string codes,
' descriptions, two decimal amounts and system numbering fields. The outer dataset creates or
' rebuilds that table and keeps the field dt740_461 pointing at it; the nested table class creates
' the columns and keeps a field per column; the nested row class reads and writes each column
' through those column fields. Callers build rows with New_740_461Row, fill them, add them with
' Add_740_461Row and look them up with FindByKey. After any step that swaps the underlying table
' (deserialization, Clone), InitVars must run again so the cached fields match the live columns.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports System
Imports System.Collections
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' The dataset exposes its single table through the _740_461 property; the table is found by the
''' fixed name "740_461" in both InitClass and InitVars, so renaming it in one place breaks the
''' other.
''' </summary>
<Serializable(), _
 DebuggerStepThrough()> _
Public Class ds740_461
    Inherits DataSetBase
    'Tabelle
    Private dt740_461 As _740_461DataTable

    '''<summary>Inizializza la classe</summary>
    Public Sub New()
        MyBase.New()
        ' The default path always builds a fresh, empty table with all columns and the six-column
        ' primary key.
        InitClass()
    End Sub

    '''<summary>Speciale costruttore utilizzato nelle serializzazioni remote</summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()
        ' The schema travels as an XML string under the key "XmlSchema"; if it is missing, the
        ' schema-building branch is skipped and the default table is created instead.
        Dim _strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If Not _strSchema Is Nothing Then
            Dim _ds As New DataSet()
            ' The schema is read into a throwaway DataSet first, so its table definitions can be
            ' copied without loading any rows yet.
            _ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(_strSchema)))
            ' The typed table is built with the constructor that takes a DataTable, which copies
            ' only the name and creates no columns; the columns arrive from the schema in the
            ' Merge below.
            If Not _ds.Tables("740_461") Is Nothing Then Me.Tables.Add(New _740_461DataTable(_ds.Tables("740_461")))
            Me.DataSetName = _ds.DataSetName
            Me.EnforceConstraints = _ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add adds the schema's columns to the already
            ' registered typed table rather than creating a plain DataTable, because the name
            ' "740_461" already exists in Tables; passing False for preserveChanges means incoming
            ' values replace current ones.
            Me.Merge(_ds, False, System.Data.MissingSchemaAction.Add)
            ' Must follow the Merge: before it the typed table has no columns, so the column
            ' fields would all be bound to Nothing.
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        ' DataSet.GetSerializationData loads the serialized row data into the tables set up above,
        ' so the schema must be in place before this call.
        Me.GetSerializationData(info, context)
    End Sub

    '''<summary>Inizializza tutti i riferimenti alle tabelle nella classe</summary>
    Friend Overloads Sub InitVars()
        ' Tables("740_461") gives Nothing when the table is absent, and DirectCast passes Nothing
        ' through, which the next line guards; a table of another type under that name makes
        ' DirectCast throw InvalidCastException.
        dt740_461 = DirectCast(MyBase.Tables("740_461"), _740_461DataTable)
        ' Rebinds every column field of the table as well, so a rebuilt table exposes working
        ' column properties.
        If Not (Me.dt740_461 Is Nothing) Then Me.dt740_461.InitVars()
    End Sub

    '''<summary>Crea tutte le tabelle</summary>
    Private Sub InitClass()
        Me.DataSetName = "ds740_461"
        ' With constraints enforced, adding a row that repeats the six-column key defined in the
        ' table's InitClass, or leaves one of those columns null, throws at once.
        Me.EnforceConstraints = True
        dt740_461 = New _740_461DataTable()
        MyBase.Tables.Add(dt740_461)
    End Sub

    ''' <summary>
    ''' Reports that the Tables collection needs no property serialization, since both constructors
    ''' rebuild the table themselves.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same as ShouldSerializeTables, for relations; this dataset defines none.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Linear search over all tables comparing exact runtime types, so a subclass of objtype does
    ''' not match; returns the first match or Nothing when none matches, and the DirectCast throws
    ''' if the matching table does not derive from DataTableBase.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        For Each dtTemp As DataTable In MyBase.Tables
            If Object.Equals(dtTemp.GetType(), objtype) Then Return DirectCast(dtTemp, DataTableBase)
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field, not a fresh lookup, so it is only correct after InitClass or
    ''' InitVars has run on this instance.
    ''' </summary>
    Public ReadOnly Property _740_461() As _740_461DataTable
        Get
            Return Me.dt740_461
        End Get
    End Property

    ''' <summary>
    ''' DataSet.Clone copies the schema without rows; InitVars then binds dt740_461 to the clone's
    ''' own table instead of the source's.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_461 = CType(MyBase.Clone, ds740_461)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Typed table: each column is created once in InitClass or taken by name in InitVars and kept
    ''' in a field so row properties avoid name lookups.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _740_461DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Each field holds one column of this table and is read through its matching ...Column
        ''' property; they are Nothing until InitClass or InitVars runs.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcCodTrib As DataColumn
        Private dcDescrTrib As DataColumn
        Private dcDebito As DataColumn
        Private dcCredito As DataColumn
        Private dcRigo As DataColumn
        Private dcILIN_Dest As DataColumn
        Private dcIP_Dest As DataColumn
        Private dcVersato As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn


        ''' <summary>
        ''' Used when the dataset is built from scratch: creates all columns and the key before
        ''' setting the base-class properties.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_461")
            Me.InitClass()
            ' The base-class settings here are the same values as in the other constructor, so
            ' both ways of building the table carry identical database settings.
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Used during deserialization: only the name is taken from the given table, so this
        ''' instance starts with no columns and no constraints until a Merge and InitVars supply
        ''' them.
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
        ''' Looks up each column by name; a name absent from the table leaves its field Nothing, and
        ''' any row property using that column then fails.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcChiaveMov = MyBase.Columns("ChiaveMov")
            dcCodTrib = MyBase.Columns("CodTrib")
            dcDescrTrib = MyBase.Columns("DescrTrib")
            dcDebito = MyBase.Columns("Debito")
            dcCredito = MyBase.Columns("Credito")
            dcRigo = MyBase.Columns("Rigo")
            dcILIN_Dest = MyBase.Columns("ILIN_Dest")
            dcIP_Dest = MyBase.Columns("IP_Dest")
            dcVersato = MyBase.Columns("Versato")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            ' DataColumn.MaxLength makes the table reject longer strings with an
            ' ArgumentException, so FLAG accepts at most one character, DatVar six, OraVar four
            ' and so on below.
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
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
' The extended property "PK" is set on four columns only: ChiavePadreDic, ChiavePadreCustom,
' ChiaveCustom and ChiaveMov; Sys_NumArc and Sys_Identity are in the primary key below but carry
' no such tag.
dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveMov)
            dcCodTrib = New DataColumn("CodTrib", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodTrib.MaxLength = 4
            MyBase.Columns.Add(dcCodTrib)
            dcDescrTrib = New DataColumn("DescrTrib", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDescrTrib.MaxLength = 65
            MyBase.Columns.Add(dcDescrTrib)
            ' Decimal columns have no MaxLength; Debito and Credito accept null unless code
            ' elsewhere fills them.
            dcDebito = New DataColumn("Debito", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDebito)
            dcCredito = New DataColumn("Credito", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCredito)
            dcRigo = New DataColumn("Rigo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRigo.MaxLength = 12
            MyBase.Columns.Add(dcRigo)
            dcILIN_Dest = New DataColumn("ILIN_Dest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcILIN_Dest.MaxLength = 3
            MyBase.Columns.Add(dcILIN_Dest)
            dcIP_Dest = New DataColumn("IP_Dest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcIP_Dest.MaxLength = 3
            MyBase.Columns.Add(dcIP_Dest)
            dcVersato = New DataColumn("Versato", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVersato.MaxLength = 1
            MyBase.Columns.Add(dcVersato)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            ' Sys_Identity is an integer key column filled by the table itself when a new row is
            ' created.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            ' With seed 1 and step 1 the first row created by New_740_461Row gets 1, the next 2,
            ' the next 3, within this table instance.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            ' Sys_NumDic has no default and does not allow null, so it must be assigned before
            ' Add_740_461Row or the add throws NoNullAllowedException.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)
            ' The third argument True makes this constraint the table's primary key, which also
            ' forbids null in all six columns; FindByKey must pass values in exactly this column
            ' order, for example ("A", "B", "C", "D", "E", 1).
            Me.Constraints.Add(New UniqueConstraint("Uqc740_461", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
        End Sub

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

        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property CodTribColumn() As DataColumn
            Get
                Return dcCodTrib
            End Get
        End Property

        Public ReadOnly Property DescrTribColumn() As DataColumn
            Get
                Return dcDescrTrib
            End Get
        End Property

        Public ReadOnly Property DebitoColumn() As DataColumn
            Get
                Return dcDebito
            End Get
        End Property

        Public ReadOnly Property CreditoColumn() As DataColumn
            Get
                Return dcCredito
            End Get
        End Property

        Public ReadOnly Property RigoColumn() As DataColumn
            Get
                Return dcRigo
            End Get
        End Property

        Public ReadOnly Property ILIN_DestColumn() As DataColumn
            Get
                Return dcILIN_Dest
            End Get
        End Property

        Public ReadOnly Property IP_DestColumn() As DataColumn
            Get
                Return dcIP_Dest
            End Get
        End Property

        Public ReadOnly Property VersatoColumn() As DataColumn
            Get
                Return dcVersato
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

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
        ''' Casts the row at a zero-based position; an index outside 0 to Count - 1 throws from the
        ''' Rows collection.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_461Row
            Get
                Return DirectCast(Me.Rows(index), _740_461Row)
            End Get
        End Property

        ''' <summary>
        ''' Counts every row in the collection, including rows marked Deleted but not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cloned table carries the schema without rows; InitVars binds the clone's column
        ''' fields to its own columns rather than the source's.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_461DataTable = CType(MyBase.Clone, _740_461DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Creates a detached row with Sys_Identity already numbered; the row is not part of the
        ''' table until Add_740_461Row is called.
        ''' </summary>
        Public Function New_740_461Row() As _740_461Row
            Return CType(Me.NewRow, _740_461Row)
        End Function

        ''' <summary>
        ''' Rows.Remove detaches the row at once, the same as Delete followed by AcceptChanges, so
        ''' no deleted row stays in the table to be written back later.
        ''' </summary>
        Public Sub Remove_740_461Row(ByVal row As _740_461Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks MaxLength, non-null columns and the primary key, and throws if any fails,
        ''' leaving the row detached.
        ''' </summary>
        Public Sub Add_740_461Row(ByVal row As _740_461Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the Rows collection, so For Each yields _740_461Row objects typed as Object.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' DataTable calls this for every new row, which is why NewRow, Clone and loaded data all
        ''' produce _740_461Row instances.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_461Row(builder)
        End Function

        ''' <summary>
        ''' Tells DataTable which row class to use when it builds row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Type
            Return GetType(_740_461Row)
        End Function

        'Chiavi'
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_461Row
            ' Rows.Find uses the primary key set in InitClass; it returns Nothing when no row
            ' matches, and the narrowing from DataRow to _740_461Row is allowed because Option
            ' Strict is Off.
            Return Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc, Sys_Identity})
        End Function

    End Class

    ''' <summary>
    ''' Typed row: every property reads or writes one column through the column fields of the owning
    ''' table.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _740_461Row
        Inherits DataRowBase
        ''' <summary>
        ''' Cached owning table, so each property reaches its column without a cast on every access.
        ''' </summary>
        private dt740_461 as _740_461DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
                ' The row's table is set by the DataRowBuilder, so the cast here gives the typed
                ' table that created the row.
                Me.dt740_461 = CType(Me.Table, _740_461DataTable)

        End Sub

        Public Property FLAG() As String
            Get
                ' Each getter passes the raw stored value and the column name to the base-class
                ' helper, which produces the returned string.
                Return Me.GetFieldString(Me.Item(Me.dt740_461.FLAGColumn), Me.dt740_461.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Each setter passes the current stored value, the new value and the column name
                ' to the base-class SetField helper rather than assigning the column directly.
                Me.SetField(Me.Item(Me.dt740_461.FLAGColumn), Value, Me.dt740_461.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_461.DatVarColumn), Me.dt740_461.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt740_461.DatVarColumn), Value, Me.dt740_461.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_461.OraVarColumn), Me.dt740_461.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt740_461.OraVarColumn), Value, Me.dt740_461.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_461.FlagEditColumn), Me.dt740_461.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt740_461.FlagEditColumn), Value, Me.dt740_461.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_461.ChiavePadreDicColumn), Me.dt740_461.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt740_461.ChiavePadreDicColumn), Value, Me.dt740_461.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_461.ChiavePadreCustomColumn), Me.dt740_461.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt740_461.ChiavePadreCustomColumn), Value, Me.dt740_461.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_461.ChiaveCustomColumn), Me.dt740_461.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt740_461.ChiaveCustomColumn), Value, Me.dt740_461.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_461.ChiaveMovColumn), Me.dt740_461.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt740_461.ChiaveMovColumn), Value, Me.dt740_461.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property CodTrib() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_461.CodTribColumn), Me.dt740_461.CodTribColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt740_461.CodTribColumn), Value, Me.dt740_461.CodTribColumn.ColumnName)
            End Set
        End Property

        Public Property DescrTrib() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_461.DescrTribColumn), Me.dt740_461.DescrTribColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt740_461.DescrTribColumn), Value, Me.dt740_461.DescrTribColumn.ColumnName)
            End Set
        End Property

        Public Property Debito() As Decimal
            Get
                ' The parameterless getter always passes False as the last argument; the overload
                ' below lets the caller choose it.
                Return Me.GetFieldDec(Me.Item(Me.dt740_461.DebitoColumn), Me.dt740_461.DebitoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt740_461.DebitoColumn), Value, Me.dt740_461.DebitoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload of Debito passing the caller's bolNegative flag through to
        ''' GetFieldDec.
        ''' </summary>
        Public ReadOnly Property Debito(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_461.DebitoColumn), Me.dt740_461.DebitoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Credito() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_461.CreditoColumn), Me.dt740_461.CreditoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt740_461.CreditoColumn), Value, Me.dt740_461.CreditoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload of Credito passing the caller's bolNegative flag through to
        ''' GetFieldDec.
        ''' </summary>
        Public ReadOnly Property Credito(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_461.CreditoColumn), Me.dt740_461.CreditoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Rigo() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_461.RigoColumn), Me.dt740_461.RigoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt740_461.RigoColumn), Value, Me.dt740_461.RigoColumn.ColumnName)
            End Set
        End Property

        Public Property ILIN_Dest() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_461.ILIN_DestColumn), Me.dt740_461.ILIN_DestColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt740_461.ILIN_DestColumn), Value, Me.dt740_461.ILIN_DestColumn.ColumnName)
            End Set
        End Property

        Public Property IP_Dest() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_461.IP_DestColumn), Me.dt740_461.IP_DestColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt740_461.IP_DestColumn), Value, Me.dt740_461.IP_DestColumn.ColumnName)
            End Set
        End Property

        Public Property Versato() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_461.VersatoColumn), Me.dt740_461.VersatoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt740_461.VersatoColumn), Value, Me.dt740_461.VersatoColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_461.Sys_NumArcColumn), Me.dt740_461.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt740_461.Sys_NumArcColumn), Value, Me.dt740_461.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me.Item(Me.dt740_461.Sys_IdentityColumn), Me.dt740_461.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' Setting Sys_Identity replaces the number assigned by the auto-increment; a value
                ' already used by a row with the other five key columns equal breaks the primary
                ' key on add.
                Me.SetField(Me.Item(Me.dt740_461.Sys_IdentityColumn), Value, Me.dt740_461.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                ' Sys_NumDic is read through GetFieldInt like Sys_Identity, and the column forbids
                ' null once the row is in the table.
                Return Me.GetFieldInt(Me.Item(Me.dt740_461.Sys_NumDicColumn), Me.dt740_461.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me.Item(Me.dt740_461.Sys_NumDicColumn), Value, Me.dt740_461.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
