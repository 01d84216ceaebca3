' Typed ADO.NET DataSet for a single table, "DB_TabCodCreImp", with nine data columns plus an
' auto-numbered Sys_Identity, keyed by the two-character Chiave column. A new instance builds the
' table and its columns through InitClass. A deserialized instance instead rebuilds them from a
' stored XML schema, merges that schema in, and binds cached references through InitVars before
' the row data is loaded. The table class keeps one DataColumn field per column, the row class
' reads and writes values through those fields, and FindByKey locates a row by Chiave through the
' primary key that InitClass declares.
Imports Bridator.Data
Imports Bridator.Framework
Imports Bridator.Framework.Base.Serv_DefBase
<System.Diagnostics.DebuggerStepThrough(), Serializable()> _
Public Class dsDB_TabCodCreImp
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region " Definizione Tabelle "
    ''' <summary>
    ''' Table reference handed out by the _DB_TabCodCreImp property; it is Nothing whenever the
    ''' deserialized schema holds no table of that name.
    ''' </summary>
    Private dtDB_TabCodCreImp As _DB_TabCodCreImpDataTable
#End Region
#Region " Creatore "
    ''' <summary>
    ''' A plain New builds the full layout at once, so the table property is usable immediately.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub
    ''' <summary>
    ''' Rebuilds state in a fixed order: schema first, then cached references, then the rows through
    ''' GetSerializationData, which needs the columns to exist already. A Nothing schema string
    ''' falls back to the default layout of InitClass.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim s As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If Not s Is Nothing Then
            Dim ds As New DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(s)))
            ' The typed wrapper takes only the table name and starts with no columns; the Merge
            ' below fills in the columns because MissingSchemaAction.Add adds whatever this
            ' DataSet lacks.
            If Not ds.Tables("DB_TabCodCreImp") Is Nothing Then Me.Tables.Add(New _DB_TabCodCreImpDataTable(ds.Tables("DB_TabCodCreImp")))
            Me.DataSetName = ds.DataSetName
            ' Taken from the schema, so a stored value of False turns off constraint checks,
            ' including the Chiave key, for this instance.
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must follow Merge, since before it the column lookups in the table's InitVars would
            ' find nothing.
            InitVars()
        Else
            InitClass()
        End If
        Me.GetSerializationData(info, context)
    End Sub
    ''' <summary>
    ''' Only reassigns references by name and never creates tables or columns, so it can run again
    ''' after any change to the Tables collection.
    ''' </summary>
    Friend Sub InitVars()
        dtDB_TabCodCreImp = CType(Me.Tables("DB_TabCodCreImp"), _DB_TabCodCreImpDataTable)
        If Not dtDB_TabCodCreImp Is Nothing Then dtDB_TabCodCreImp.InitVars()
    End Sub
    ''' <summary>
    ''' Name and enforcement are set before the table is added; the table builds its own columns and
    ''' key in its constructor.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "dsDB_TabCodCreImp"
        Me.EnforceConstraints = True
        dtDB_TabCodCreImp = New _DB_TabCodCreImpDataTable
        Me.Tables.Add(dtDB_TabCodCreImp)
    End Sub
#End Region
#Region " Override "
    ''' <summary>
    ''' Both overrides return False so Tables and Relations are not written as properties; the
    ''' content is carried by the schema string and serialization data handled in the constructor
    ''' above.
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
    ''' Returns the first table whose runtime type equals objtype exactly; derived types are not
    ''' matched, and when nothing matches the function falls through and returns Nothing.
    ''' </summary>
    Function GetTabellaByType(ByVal objtype As Type) As Framework.Base.Serv_DefBase.DataTableBase
        Dim dt As DataTable
        For Each dt In Me.Tables
            If Object.Equals(dt.GetType, objtype) Then Return dt
        Next
    End Function
#End Region
#Region " Proprieta delle Tabelle "
    Public ReadOnly Property _DB_TabCodCreImp() As _DB_TabCodCreImpDataTable
        Get
            Return Me.dtDB_TabCodCreImp
        End Get
    End Property
#End Region
#Region " Funzioni di Cloning "
    ''' <summary>
    ''' InitVars rebinds the copy's cached table and column fields by name, so they refer to the
    ''' copy's own table and not to this instance's.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As dsDB_TabCodCreImp = CType(MyBase.Clone, dsDB_TabCodCreImp)
        cln.InitVars()
        Return cln
    End Function
#End Region
#Region " Definizione delle DataTable class "
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _DB_TabCodCreImpDataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements IEnumerable
#Region " Private Column objects. "
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiave As DataColumn
        Private dcDescr As DataColumn
        Private dcManuale As DataColumn
        Private dcDataVar As DataColumn
        Private dcSezione As DataColumn
        Private dcSys_Identity As DataColumn
#End Region
#Region " Constructors "
        ''' <summary>
        ''' Columns and key are built first, then the base-class settings shared with the other
        ''' constructor.
        ''' </summary>
        Friend Sub New()
            MyBase.New("DB_TabCodCreImp")
            InitClass()
            nomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            ordineAggiornamento = 0
            programNs = "daltadex"
        End Sub
        ''' <summary>
        ''' Copies only TableName from table; no columns are created here, so the column fields stay
        ''' Nothing until the owning DataSet has merged the schema and called InitVars.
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
        ''' Each lookup by name returns Nothing if the column is absent, leaving that field unset
        ''' rather than throwing.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiave = Columns("Chiave")
            dcDescr = Columns("Descr")
            dcManuale = Columns("Manuale")
            dcDataVar = Columns("DataVar")
            dcSezione = Columns("Sezione")
            dcSys_Identity = Columns("Sys_Identity")
        End Sub
        Private Sub InitClass()
            ' FLAG, FlagEdit and Manuale each accept at most one character; ADO.NET rejects a
            ' longer string when it is stored.
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)
            ' DatVar, OraVar and DataVar are plain strings capped at 6, 4 and 8 characters;
            ' nothing checks their content beyond length, so "1234567" fails in DatVar while any
            ' six characters pass.
            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)
            ' Chiave holds at most two characters and is the only key column; Descr carries no
            ' "PK" marker and is capped at 60 characters.
            dcChiave = New DataColumn("Chiave", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiave.MaxLength = 2
            Columns.Add(dcChiave)
            dcDescr = New DataColumn("Descr", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDescr.MaxLength = 60
            Columns.Add(dcDescr)
            dcManuale = New DataColumn("Manuale", GetType(String), Nothing, System.Data.MappingType.Element)
            dcManuale.MaxLength = 1
            Columns.Add(dcManuale)
            dcDataVar = New DataColumn("DataVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDataVar.MaxLength = 8
            Columns.Add(dcDataVar)
            ' Sezione is a nullable 16-bit integer with no length cap; through the Int16 property
            ' only values from -32768 to 32767 can reach it.
            dcSezione = New DataColumn("Sezione", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSezione)
            ' Not nullable and numbered from 1 in steps of 1: an empty table receiving two new
            ' rows gives them 1 and 2 when the value is not set by hand.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            ' Declaring the unique constraint as primary key makes Chiave non-nullable and unique;
            ' a second row with Chiave "01" while one exists throws on Add when constraints are
            ' enforced, and Rows.Find in FindByKey depends on this key.
            Constraints.Add(New UniqueConstraint("UqcDB_TabCodCreImp", New DataColumn() {dcChiave}, True))
        End Sub
#End Region
#Region " Public Properties "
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
        Public ReadOnly Property ChiaveColumn() As DataColumn
            Get
                Return dcChiave
            End Get
        End Property
        Public ReadOnly Property DescrColumn() As DataColumn
            Get
                Return dcDescr
            End Get
        End Property
        Public ReadOnly Property ManualeColumn() As DataColumn
            Get
                Return dcManuale
            End Get
        End Property
        Public ReadOnly Property DataVarColumn() As DataColumn
            Get
                Return dcDataVar
            End Get
        End Property
        Public ReadOnly Property SezioneColumn() As DataColumn
            Get
                Return dcSezione
            End Get
        End Property
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property
        ''' <summary>
        ''' Counts every row in Rows, including rows marked deleted but not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' The cast cannot fail, because every row of this table is created through
        ''' NewRowFromBuilder.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _DB_TabCodCreImpRow
            Get
                Return CType(Rows(index), _DB_TabCodCreImpRow)
            End Get
        End Property
#End Region
#Region " Public Methods "
        ''' <summary>
        ''' InitVars makes the copy's column fields refer to the copy's own columns, found by name.
        ''' </summary>
        Public Overloads Overrides Function Clone() As DataTable
            Dim cln As _DB_TabCodCreImpDataTable = CType(MyBase.Clone, _DB_TabCodCreImpDataTable)
            cln.InitVars()
            Return cln
        End Function
        ''' <summary>
        ''' NewRow builds the row through NewRowFromBuilder and assigns the next Sys_Identity; the
        ''' row stays detached and unchecked against the key until Add_DB_TabCodCreImpRow.
        ''' </summary>
        Public Function New_DB_TabCodCreImpRow() As _DB_TabCodCreImpRow
            Return CType(NewRow(), _DB_TabCodCreImpRow)
        End Function
        ''' <summary>
        ''' Removes the row outright rather than marking it Deleted, so the removal does not appear
        ''' among the table's pending changes.
        ''' </summary>
        Public Sub Remove_DB_TabCodCreImpRow(ByVal row As _DB_TabCodCreImpRow)
            Rows.Remove(row)
        End Sub
        ''' <summary>
        ''' The key and null checks run here: a row with Chiave left Nothing, or duplicating an
        ''' existing value, is refused.
        ''' </summary>
        Public Sub Add_DB_TabCodCreImpRow(ByVal row As _DB_TabCodCreImpRow)
            Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Yields untyped DataRow items from Rows, so For Each callers cast each one to
        ''' _DB_TabCodCreImpRow.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
#End Region
#Region " Protected Methods "
        ''' <summary>
        ''' The base class calls this hook whenever it creates a row, which makes every row of this
        ''' table a _DB_TabCodCreImpRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _DB_TabCodCreImpRow(builder)
        End Function
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_DB_TabCodCreImpRow)
        End Function
#End Region
#Region " Funzioni ricerca per PK "
        ''' <summary>
        ''' Uses the primary key declared in InitClass and returns Nothing when no row matches; if
        ''' the table has no primary key, Rows.Find throws instead.
        ''' </summary>
        Public Function FindByKey(ByVal Chiave As String) As _DB_TabCodCreImpRow
            Return CType(Rows.Find(New Object() {Chiave}), _DB_TabCodCreImpRow)
        End Function
#End Region
    End Class
#End Region
#Region " Definizione delle DataRow class "
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _DB_TabCodCreImpRow
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
#Region " Private variables. "
        Private dtDB_TabCodCreImp As _DB_TabCodCreImpDataTable
#End Region
#Region " Constructors "
        ''' <summary>
        ''' Keeps a typed reference to the owner so the properties below can use its column fields
        ''' directly.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dtDB_TabCodCreImp = CType(Me.Table, _DB_TabCodCreImpDataTable)
        End Sub
#End Region
#Region " public Properties "
        ''' <summary>
        ''' Every property pairs a Get through a base-class reader with a Set through SetField on
        ''' the table's cached column, so each depends on those column fields being bound.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(dtDB_TabCodCreImp.FLAGColumn)
            End Get
            Set(ByVal Value As String)
                Me.SetField(dtDB_TabCodCreImp.FLAGColumn, Value)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(dtDB_TabCodCreImp.DatVarColumn)
            End Get
            Set(ByVal Value As String)
                Me.SetField(dtDB_TabCodCreImp.DatVarColumn, Value)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(dtDB_TabCodCreImp.OraVarColumn)
            End Get
            Set(ByVal Value As String)
                Me.SetField(dtDB_TabCodCreImp.OraVarColumn, Value)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(dtDB_TabCodCreImp.FlagEditColumn)
            End Get
            Set(ByVal Value As String)
                Me.SetField(dtDB_TabCodCreImp.FlagEditColumn, Value)
            End Set
        End Property
        Public Property Chiave() As String
            Get
                Return Me.GetFieldString(dtDB_TabCodCreImp.ChiaveColumn)
            End Get
            Set(ByVal Value As String)
                Me.SetField(dtDB_TabCodCreImp.ChiaveColumn, Value)
            End Set
        End Property
        Public Property Descr() As String
            Get
                Return Me.GetFieldString(dtDB_TabCodCreImp.DescrColumn)
            End Get
            Set(ByVal Value As String)
                Me.SetField(dtDB_TabCodCreImp.DescrColumn, Value)
            End Set
        End Property
        Public Property Manuale() As String
            Get
                Return Me.GetFieldString(dtDB_TabCodCreImp.ManualeColumn)
            End Get
            Set(ByVal Value As String)
                Me.SetField(dtDB_TabCodCreImp.ManualeColumn, Value)
            End Set
        End Property
        Public Property DataVar() As String
            Get
                Return Me.GetFieldString(dtDB_TabCodCreImp.DataVarColumn)
            End Get
            Set(ByVal Value As String)
                Me.SetField(dtDB_TabCodCreImp.DataVarColumn, Value)
            End Set
        End Property
        ''' <summary>
        ''' GetFieldShort matches the Int16 type given to this column in InitClass.
        ''' </summary>
        Public Property Sezione() As Int16
            Get
                Return Me.GetFieldShort(dtDB_TabCodCreImp.SezioneColumn)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(dtDB_TabCodCreImp.SezioneColumn, Value)
            End Set
        End Property
        ''' <summary>
        ''' Normally filled by auto-numbering; setting it by hand replaces the generated number for
        ''' that row.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return Me.GetFieldInt(dtDB_TabCodCreImp.Sys_IdentityColumn)
            End Get
            Set(ByVal Value As Int32)
                Me.SetField(dtDB_TabCodCreImp.Sys_IdentityColumn, Value)
            End Set
        End Property
#End Region
    End Class
#End Region
End Class
