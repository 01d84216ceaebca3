' Defines a typed ADO.NET dataset with one table, DB_TabPartPol, together with its typed table and
' typed row classes. A new dataset builds the six columns itself and makes Codice the primary key.
' A deserialized one rebuilds its schema from a serialized XML schema string and then binds its
' column fields by name. Callers get typed access either through the _DB_TabPartPol property or
' through GetTabellaByType, and look rows up with FindByKey. After any schema copy
' (deserialization or Clone), InitVars must run again, because the typed fields still point at the
' old instances.
Option Explicit On
Option Strict On

Imports System
Imports System.Xml

Imports Bridator.Framework.Base.Serv_DefBase

#Region " DataSet "
<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class dsDB_TabPartPol
    Inherits DataSetBase

#Region "Data tables definition"
    Private dtDB_TabPartPol As _DB_TabPartPolDataTable
#End Region

    Public Sub New()
        Call InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor: the schema must be in place before GetSerializationData runs,
    ''' so that the serialized rows have columns to load into.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, _
                      ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim objXsd As String = CType(info.GetValue("XmlSchema", GetType(String)), String)

        If objXsd IsNot Nothing Then
            Dim ds As New DataSet

            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(objXsd)))

            ' The typed table is created empty and only takes its name here; Merge below adds the
            ' columns from the schema to it by matching that name.
            If ds.Tables("DB_TabPartPol") IsNot Nothing Then Tables.Add(New _DB_TabPartPolDataTable(ds.Tables("DB_TabPartPol")))

            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints
            Merge(ds, False, System.Data.MissingSchemaAction.Add)

            ' InitVars must come after Merge, otherwise the column lookups by name find nothing
            ' and the fields stay Nothing.
            Call InitVars()
        Else
            ' With no XmlSchema entry, the schema is built from scratch, exactly as in the
            ' parameterless constructor.
            Call InitClass()
        End If

        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Binds the typed field to whatever table named DB_TabPartPol the collection now holds; if
    ''' there is no such table, the field stays Nothing.
    ''' </summary>
    Friend Sub InitVars()
        dtDB_TabPartPol = CType(Tables("DB_TabPartPol"), _DB_TabPartPolDataTable)

        If dtDB_TabPartPol IsNot Nothing Then dtDB_TabPartPol.InitVars()
    End Sub

    Private Sub InitClass()
        DataSetName = "dsDB_TabPartPol"
        EnforceConstraints = True

        dtDB_TabPartPol = New _DB_TabPartPolDataTable()
        Tables.Add(dtDB_TabPartPol)
    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection out of property serialization; the
    ''' deserialization constructor rebuilds the tables from the XmlSchema entry instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Matches on the exact runtime type, so a subclass of objtype does not match; returns Nothing
    ''' if no table matches.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Tables
            If dt.GetType().Equals(objtype) Then
                Return CType(dt, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _DB_TabPartPol() As _DB_TabPartPolDataTable
        Get
            Return dtDB_TabPartPol
        End Get
    End Property

    ''' <summary>
    ''' The copy must rebind its own typed field; otherwise its _DB_TabPartPol would not refer to
    ''' the table in the copy.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As dsDB_TabPartPol = CType(MyBase.Clone, dsDB_TabPartPol)
        cln.InitVars()
        Return cln
    End Function

#Region " TABELLA _DB_TabPartPol "
    ''' <summary>
    ''' Typed table that holds column references and provides typed row creation, indexing and
    ''' primary-key lookup.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _DB_TabPartPolDataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

#Region "Colonne della tabella"
        Private dcFLAG As DataColumn

        Private dcCodice As DataColumn

        Private dcDescr As DataColumn

        Private dcManuale As DataColumn

        Private dcDataVar As DataColumn

        Private dcSys_Identity As DataColumn

#End Region

        ''' <summary>
        ''' The schema is built here; the other constructor leaves the column set empty for Merge to
        ''' fill.
        ''' </summary>
        Friend Sub New()
            MyBase.New("DB_TabPartPol")
            InitClass()
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Only the name is taken from the given table; its columns are not copied here.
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
        ''' Looks columns up by name. A column that is absent leaves its field Nothing, and the row
        ''' properties that read it then fail.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")

            dcCodice = MyBase.Columns("Codice")

            dcDescr = MyBase.Columns("Descr")

            dcManuale = MyBase.Columns("Manuale")

            dcDataVar = MyBase.Columns("DataVar")

            dcSys_Identity = MyBase.Columns("Sys_Identity")
        End Sub

        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)

            dcCodice = New DataColumn("Codice", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodice.MaxLength = 3
            MyBase.Columns.Add(dcCodice)

            dcDescr = New DataColumn("Descr", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDescr.MaxLength = 50
            MyBase.Columns.Add(dcDescr)

            dcManuale = New DataColumn("Manuale", GetType(String), Nothing, System.Data.MappingType.Element)
            dcManuale.MaxLength = 1
            MyBase.Columns.Add(dcManuale)

            dcDataVar = New DataColumn("DataVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDataVar.MaxLength = 8
            MyBase.Columns.Add(dcDataVar)

            ' Seed and step of 1 give the first added row the value 1, the next one 2, and so on;
            ' a value assigned through the setter overrides this.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)

            ' The True argument makes Codice the primary key, which Rows.Find in FindByKey needs.
            ' A second row with the same Codice, for example "A12" twice, is refused while
            ' constraints are enforced, and Codice cannot be null.
            MyBase.Constraints.Add(New UniqueConstraint("UqcDB_TabPartPol", New DataColumn() {dcCodice}, True))

        End Sub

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

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        ''' <summary>
        ''' Counts every row in the collection, including rows marked Deleted that have not yet been
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' An index outside 0 to Count - 1 throws; the cast works because NewRowFromBuilder creates
        ''' every row as the typed class.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _DB_TabPartPolRow
            Get
                Return CType(MyBase.Rows(index), _DB_TabPartPolRow)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim cln As _DB_TabPartPolDataTable = CType(MyBase.Clone(), _DB_TabPartPolDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The row is created detached and gets its autoincrement value now; it joins the table
        ''' only through Add_DB_TabPartPolRow.
        ''' </summary>
        Public Function New_DB_TabPartPolRow() As _DB_TabPartPolRow
            Return CType(MyBase.NewRow, _DB_TabPartPolRow)
        End Function


        ''' <summary>
        ''' Removes the row from the collection outright, rather than marking it Deleted as
        ''' DataRow.Delete would.
        ''' </summary>
        Public Sub Remove_DB_TabPartPolRow(ByVal row As _DB_TabPartPolRow)
            MyBase.Rows.Remove(row)
        End Sub

        Public Sub Add_DB_TabPartPolRow(ByVal row As _DB_TabPartPolRow)
            MyBase.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Yields the rows as plain DataRow objects; callers cast each one to _DB_TabPartPolRow.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' NewRow calls this, so every row created by the table is the typed row class.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _DB_TabPartPolRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_DB_TabPartPolRow)
        End Function

        ''' <summary>
        ''' Searches on the Codice primary key and returns Nothing if no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal Codice As String) As _DB_TabPartPolRow
            Return CType(MyBase.Rows.Find(New Object() {Codice}), _DB_TabPartPolRow)
        End Function
    End Class
#End Region

#Region " RIGHE della tabella _DB_TabPartPol"
    ''' <summary>
    ''' Typed row that exposes each column as a property by going through the column references of
    ''' its owning table.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _DB_TabPartPolRow
        Inherits DataRowBase

        Private dtDB_TabPartPol As _DB_TabPartPolDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)

            ' Caches the typed table once; every property reads its column through it, so the
            ' table's InitVars or InitClass must already have bound the columns.
            Me.dtDB_TabPartPol = CType(Me.Table, _DB_TabPartPolDataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return GetFieldString(dtDB_TabPartPol.FLAGColumn)
            End Get
            Set(ByVal Value As String)
                SetField(dtDB_TabPartPol.FLAGColumn, Value)
            End Set
        End Property

        Public Property Codice() As String
            Get
                Return GetFieldString(dtDB_TabPartPol.CodiceColumn)
            End Get
            Set(ByVal Value As String)
                SetField(dtDB_TabPartPol.CodiceColumn, Value)
            End Set
        End Property

        Public Property Descr() As String
            Get
                Return GetFieldString(dtDB_TabPartPol.DescrColumn)
            End Get
            Set(ByVal Value As String)
                SetField(dtDB_TabPartPol.DescrColumn, Value)
            End Set
        End Property

        Public Property Manuale() As String
            Get
                Return GetFieldString(dtDB_TabPartPol.ManualeColumn)
            End Get
            Set(ByVal Value As String)
                SetField(dtDB_TabPartPol.ManualeColumn, Value)
            End Set
        End Property

        Public Property DataVar() As String
            Get
                Return GetFieldString(dtDB_TabPartPol.DataVarColumn)
            End Get
            Set(ByVal Value As String)
                SetField(dtDB_TabPartPol.DataVarColumn, Value)
            End Set
        End Property

        ''' <summary>
        ''' Reads the value through GetFieldInt, unlike the other properties, which read through
        ''' GetFieldString.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(dtDB_TabPartPol.Sys_IdentityColumn)
            End Get
            Set(ByVal Value As Integer)
                SetField(dtDB_TabPartPol.Sys_IdentityColumn, Value)
            End Set
        End Property

    End Class
#End Region

End Class
#End Region
