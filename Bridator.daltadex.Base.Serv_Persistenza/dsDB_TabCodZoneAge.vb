' A typed DataSet holding one table with five length-capped string columns and an
' auto-incrementing integer identity, keyed uniquely by Codice. A fresh instance builds its layout
' through InitClass. The serialization constructor instead rebuilds the table from an XML schema
' string and then calls InitVars. The dataset caches its table, the table caches its DataColumn
' objects, and each row caches its owning table. So after deserialization or Clone, InitVars must
' run before any column accessor or row property is used.
Option Strict Off
Option Explicit On

Imports System.Data.SqlTypes
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Serialization
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(),  _
 DebuggerStepThrough()>  _
Public Class dsDB_TabCodZoneAge
    Inherits DataSetBase
	
	''' <summary>
	''' Cached typed table, set by InitClass or InitVars and returned by the _DB_TabCodZoneAge
	''' property; it is Nothing if the table was never created or bound.
	''' </summary>
	Private dtDB_TabCodZoneAge As _DB_TabCodZoneAgeDataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization path: the "XmlSchema" entry, when present, decides whether the layout comes
    ''' from the stream or from InitClass.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        If (Not strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))

            If (Not ds.Tables("DB_TabCodZoneAge") Is Nothing) Then
                ' The table built here has only a name and no columns; its columns arrive through
                ' the Merge below.
                Tables.Add(New _DB_TabCodZoneAgeDataTable(ds.Tables("DB_TabCodZoneAge")))
            End If

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With MissingSchemaAction.Add the merge copies the schema's columns into the empty
            ' typed table, so this must come before InitVars, which looks the columns up by name.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            ' No schema was stored, so the default layout is built instead.
            InitClass()
        End If

        MyBase.GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Rebinds cached fields to tables that already exist. If the table is absent the field stays
    ''' Nothing; if a table by that name is not the typed class, the cast throws.
    ''' </summary>
    Friend Sub InitVars()
        dtDB_TabCodZoneAge = CType(Me.Tables("DB_TabCodZoneAge"), _DB_TabCodZoneAgeDataTable)

        If (Not dtDB_TabCodZoneAge Is Nothing) Then
            dtDB_TabCodZoneAge.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "dsDB_TabCodZoneAge"
        ' Keeps the unique constraint on Codice active, so adding a duplicate code fails at once.
        Me.EnforceConstraints = True
        dtDB_TabCodZoneAge = New _DB_TabCodZoneAgeDataTable
        Tables.Add(dtDB_TabCodZoneAge)

    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables property from being persisted on its own; the constructors
    ''' rebuild the table themselves.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Matches by exact runtime type, so a subclass of objtype does not match; returns the first
    ''' match, or Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Me.Tables
            If (dt.GetType().Equals(objtype)) Then
                Return CType(dt, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _DB_TabCodZoneAge() As _DB_TabCodZoneAgeDataTable
        Get
            Return dtDB_TabCodZoneAge
        End Get
    End Property

    ''' <summary>
    ''' The base clone copies structure but leaves the copy's cached field unset, hence InitVars on
    ''' the copy.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As dsDB_TabCodZoneAge = CType(MyBase.Clone, dsDB_TabCodZoneAge)
        cln.InitVars()
        Return cln
    End Function

    <DebuggerStepThrough()>
    Public Class _DB_TabCodZoneAgeDataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Column references cached for the row properties, filled by InitClass for a new table or
        ''' by InitVars after a merge or clone.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcCodice As DataColumn
        Private dcDescr As DataColumn
        Private dcManuale As DataColumn
        Private dcDataVar As DataColumn
        Private dcSys_Identity As DataColumn

        Friend Sub New()
            MyBase.New("DB_TabCodZoneAge")
            InitClass()

            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Takes only the source table's name and adds no columns; the caller must supply the
        ''' columns before calling InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        Friend Sub InitVars()
            ' Columns(name) yields Nothing for a missing column, leaving the matching field
            ' Nothing.
            dcFLAG = Me.Columns("FLAG")
            dcCodice = Me.Columns("Codice")
            dcDescr = Me.Columns("Descr")
            dcManuale = Me.Columns("Manuale")
            dcDataVar = Me.Columns("DataVar")
            dcSys_Identity = Me.Columns("Sys_Identity")
        End Sub

        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength is checked on assignment: with Codice capped at 2, assigning "ABC" throws
            ' instead of truncating.
            dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)

            dcCodice = New DataColumn("Codice", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodice.MaxLength = 2
            Me.Columns.Add(dcCodice)

            dcDescr = New DataColumn("Descr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDescr.MaxLength = 60
            Me.Columns.Add(dcDescr)

            dcManuale = New DataColumn("Manuale", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcManuale.MaxLength = 1
            Me.Columns.Add(dcManuale)

            dcDataVar = New DataColumn("DataVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDataVar.MaxLength = 8
            Me.Columns.Add(dcDataVar)

            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, _
                                System.Data.MappingType.Element)
            ' Rows get identities 1, 2, 3 in insertion order from seed 1 and step 1, and the value
            ' can never be null.
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)

            ' Passing True also makes Codice the table's primary key, which FindByKey relies on.
            Me.Constraints.Add(New UniqueConstraint("UqcDB_TabCodZoneAge", New DataColumn() {dcCodice}, True))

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

        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at index; an out-of-range index throws.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _DB_TabCodZoneAgeRow
            Get
                Return CType(Rows(index), _DB_TabCodZoneAgeRow)
            End Get
        End Property

        ''' <summary>
        ''' Same rebinding as the dataset Clone, because the copy's column fields start empty.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _DB_TabCodZoneAgeDataTable = CType(MyBase.Clone, _DB_TabCodZoneAgeDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The new row is detached; it is not part of the table until passed to
        ''' Add_DB_TabCodZoneAgeRow.
        ''' </summary>
        Public Function New_DB_TabCodZoneAgeRow() As _DB_TabCodZoneAgeRow
            Return CType(NewRow, _DB_TabCodZoneAgeRow)
        End Function

        Public Sub Remove_DB_TabCodZoneAgeRow(ByVal row As _DB_TabCodZoneAgeRow)
            Rows.Remove(row)
        End Sub

        Public Sub Add_DB_TabCodZoneAgeRow(ByVal row As _DB_TabCodZoneAgeRow)
            ' Adding enforces the Codice constraint and assigns the next Sys_Identity value.
            Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements IEnumerable.GetEnumerator
            Return Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' Makes NewRow and row loading produce the typed row class, so the cast in Item and
        ''' FindByKey holds.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _DB_TabCodZoneAgeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_DB_TabCodZoneAgeRow)
        End Function

        Public Function FindByKey(ByVal Codice As System.String) As _DB_TabCodZoneAgeRow
            ' Looks up the primary key built from Codice and returns Nothing when no row has that
            ' code.
            Return CType(Rows.Find(New Object() {Codice}), _DB_TabCodZoneAgeRow)
        End Function


    End Class

    <DebuggerStepThrough()> _
    Public Class _DB_TabCodZoneAgeRow
        Inherits DataRowBase

        ''' <summary>
        ''' Owning table, cached at construction so each property can reach its DataColumn.
        ''' </summary>
        Private dtDB_TabCodZoneAge As _DB_TabCodZoneAgeDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dtDB_TabCodZoneAge = CType(MyBase.Table, _DB_TabCodZoneAgeDataTable)
        End Sub

        Public Property FLAG() As System.String
            Get
                ' Each property goes through the cached table's column reference, so the table's
                ' InitVars or InitClass must have run first. The current cell value and the column
                ' name are handed to the inherited helpers.
                Return GetFieldString(Me.Item(dtDB_TabCodZoneAge.FLAGColumn), dtDB_TabCodZoneAge.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                SetField(Me.Item(dtDB_TabCodZoneAge.FLAGColumn), value, dtDB_TabCodZoneAge.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property Codice() As System.String
            Get
                Return GetFieldString(Me.Item(dtDB_TabCodZoneAge.CodiceColumn), dtDB_TabCodZoneAge.CodiceColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                SetField(Me.Item(dtDB_TabCodZoneAge.CodiceColumn), value, dtDB_TabCodZoneAge.CodiceColumn.ColumnName)
            End Set
        End Property

        Public Property Descr() As System.String
            Get
                Return GetFieldString(Me.Item(dtDB_TabCodZoneAge.DescrColumn), dtDB_TabCodZoneAge.DescrColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                SetField(Me.Item(dtDB_TabCodZoneAge.DescrColumn), value, dtDB_TabCodZoneAge.DescrColumn.ColumnName)
            End Set
        End Property

        Public Property Manuale() As System.String
            Get
                Return GetFieldString(Me.Item(dtDB_TabCodZoneAge.ManualeColumn), dtDB_TabCodZoneAge.ManualeColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                SetField(Me.Item(dtDB_TabCodZoneAge.ManualeColumn), value, dtDB_TabCodZoneAge.ManualeColumn.ColumnName)
            End Set
        End Property

        Public Property DataVar() As System.String
            Get
                Return GetFieldString(Me.Item(dtDB_TabCodZoneAge.DataVarColumn), dtDB_TabCodZoneAge.DataVarColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                SetField(Me.Item(dtDB_TabCodZoneAge.DataVarColumn), value, dtDB_TabCodZoneAge.DataVarColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As System.Int32
            Get
                ' Read through the integer helper, unlike the other properties, which use the
                ' string helper.
                Return GetFieldInt(Me.Item(dtDB_TabCodZoneAge.Sys_IdentityColumn), dtDB_TabCodZoneAge.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int32)
                ' Assigning here overrides the auto-increment value the table gave the row.
                SetField(Me.Item(dtDB_TabCodZoneAge.Sys_IdentityColumn), value, dtDB_TabCodZoneAge.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

    End Class


End Class
