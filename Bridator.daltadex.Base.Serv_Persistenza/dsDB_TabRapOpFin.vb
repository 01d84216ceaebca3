' Defines a typed DataSet that holds one table, DB_TabRapOpFin, with six columns and a unique,
' primary-key Codice, plus a row class with typed properties. A new set builds its schema in
' InitClass. A deserialized set rebuilds the schema from an XML string, merges the data, then
' calls InitVars. InitVars also runs after every Clone, so the cached column and table fields
' always point at the instance's own objects. Row properties read and write cells through the
' cached columns, passing the column name to the base-class field helpers.
Imports System.Runtime.Serialization
Imports System.Xml

Imports Bridator.Framework.Base.Serv_DefBase

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class dsDB_TabRapOpFin
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the single table. InitClass or InitVars sets it, and it stays Nothing if
    ''' the deserialized schema had no DB_TabRapOpFin table.
    ''' </summary>
    Private dtDB_TabRapOpFin As _DB_TabRapOpFinDataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. When an XmlSchema string is present, it parses the schema into
    ''' a scratch DataSet, wraps the matching table, copies the name and constraint flag, and merges
    ''' the data. Otherwise it builds the default schema. GetSerializationData runs last in both
    ''' cases.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()
        Dim schema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not schema Is Nothing Then
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(schema)))
            If Not ds.Tables("DB_TabRapOpFin") Is Nothing Then
                ' This uses the table-copy constructor, which creates no columns, so the columns
                ' arrive through the Merge below.
                Me.Tables.Add(New _DB_TabRapOpFinDataTable(ds.Tables("DB_TabRapOpFin")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets the merge add the columns and constraints that the
            ' empty wrapped table lacks. InitVars must follow so the cached column fields find
            ' them.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Re-reads the cached table and column references by name. If the table exists but is not the
    ''' typed table class, the CType throws.
    ''' </summary>
    Friend Sub InitVars()
        dtDB_TabRapOpFin = CType(Me.Tables("DB_TabRapOpFin"), _DB_TabRapOpFinDataTable)
        If (Not dtDB_TabRapOpFin Is Nothing) Then
            dtDB_TabRapOpFin.InitVars()
        End If
    End Sub

    Private Sub InitClass()

        Me.DataSetName = "dsDB_TabRapOpFin"
        ' With constraints enforced, a duplicate Codice is rejected as soon as the row is added.
        Me.EnforceConstraints = True

        dtDB_TabRapOpFin = New _DB_TabRapOpFinDataTable()
        Me.Tables.Add(dtDB_TabRapOpFin)

    End Sub

    ''' <summary>
    ''' Returning False from these two overrides keeps Tables and Relations out of designer
    ''' serialization.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function


    ''' <summary>
    ''' Matches only the exact runtime type, not subclasses, and returns Nothing when no table
    ''' matches. In this set only _DB_TabRapOpFinDataTable can match.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim tbCurr As DataTable
        For Each tbCurr In Me.Tables
            If Object.Equals(tbCurr.GetType, objtype) Then
                Return CType(tbCurr, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _DB_TabRapOpFin() As _DB_TabRapOpFinDataTable
        Get
            Return Me.dtDB_TabRapOpFin
        End Get
    End Property

    Public Overrides Function Clone() As DataSet

        Dim cln As dsDB_TabRapOpFin = CType(MyBase.Clone, dsDB_TabRapOpFin)
        ' The clone's cached field must point at the clone's own table, not at the source's table.
        cln.InitVars()
        Return cln

    End Function



    <System.Diagnostics.DebuggerStepThrough()>
    Public Class _DB_TabRapOpFinDataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column references filled by InitClass for a new table, or by InitVars after a merge or
        ''' clone. The row properties depend on them.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcCodice As DataColumn
        Private dcDescr As DataColumn
        Private dcManuale As DataColumn
        Private dcDataVar As DataColumn
        Private dcSys_Identity As DataColumn

        Friend Sub New()
            MyBase.New("DB_TabRapOpFin")
            Me.InitClass()
            ' These base-class settings are the same in both constructors.
            Me.NomeDatabase = "BNSTUDIO"
            Me.YearForDbUnico = "0000"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        Friend Sub New(ByVal table As DataTable)
            ' Only the name is taken from the source table. Columns are added later by the DataSet
            ' merge, then bound by InitVars.
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO"
            Me.YearForDbUnico = "0000"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        Friend Sub InitVars()

            dcFLAG = Me.Columns("FLAG")
            dcCodice = Me.Columns("Codice")
            dcDescr = Me.Columns("Descr")
            dcManuale = Me.Columns("Manuale")
            dcDataVar = Me.Columns("DataVar")
            dcSys_Identity = Me.Columns("Sys_Identity")

        End Sub

        Private Sub InitClass()

            ' FLAG 
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ADO.NET rejects a string longer than MaxLength with an exception, so FLAG takes one
            ' character, Codice two, Descr sixty, Manuale one and DataVar eight.
            dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)

            ' Codice 
            dcCodice = New DataColumn("Codice", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodice.MaxLength = 2
            Me.Columns.Add(dcCodice)

            ' Descr 
            dcDescr = New DataColumn("Descr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDescr.MaxLength = 60
            Me.Columns.Add(dcDescr)

            ' Manuale 
            dcManuale = New DataColumn("Manuale", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcManuale.MaxLength = 1
            Me.Columns.Add(dcManuale)

            ' DataVar 
            dcDataVar = New DataColumn("DataVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' The variation date is kept as an eight-character string, not a date type.
            dcDataVar.MaxLength = 8
            Me.Columns.Add(dcDataVar)

            ' Sys_Identity
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            ' Rows created in this table get 1, 2, 3 and so on. Each NewRow call takes the next
            ' value, even if the row is never added.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)


            ' The True argument makes Codice the primary key, which Rows.Find in FindByKey
            ' requires. Adding a second row with the same Codice raises a ConstraintException
            ' while constraints are enforced.
            Me.Constraints.Add(New UniqueConstraint("UqcDB_TabRapOpFin", New DataColumn() {dcCodice}, True))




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
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast succeeds because NewRowFromBuilder always creates typed rows. An index outside
        ''' 0 to Count minus 1 throws.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _DB_TabRapOpFinRow
            Get
                Return CType(Me.Rows(index), _DB_TabRapOpFinRow)
            End Get
        End Property


        Public Overrides Function Clone() As DataTable
            ' Rebinds the column fields to the cloned table's own columns.
            Dim cln As _DB_TabRapOpFinDataTable = CType(MyBase.Clone, _DB_TabRapOpFinDataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_DB_TabRapOpFinRow() As _DB_TabRapOpFinRow
            ' Returns a detached row with its Sys_Identity already assigned. It only becomes part
            ' of the table after Add_DB_TabRapOpFinRow.
            Return CType(Me.NewRow, _DB_TabRapOpFinRow)
        End Function

        Public Sub Remove_DB_TabRapOpFinRow(ByVal row As _DB_TabRapOpFinRow)
            ' The row is taken out of the collection rather than marked deleted, so an update
            ' adapter does not see it as a deletion.
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_DB_TabRapOpFinRow(ByVal row As _DB_TabRapOpFinRow)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' This override and GetRowType together make the table produce _DB_TabRapOpFinRow
            ' instances, both for NewRow and when loading or merging.
            Return New _DB_TabRapOpFinRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_DB_TabRapOpFinRow)
        End Function

        Public Function FindByKey(ByVal Codice As String) As _DB_TabRapOpFinRow
            ' Searches by the Codice primary key and returns Nothing when no row has that code.
            Return CType(Me.Rows.Find(New Object() {Codice}), _DB_TabRapOpFinRow)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()>
    Public Class _DB_TabRapOpFinRow
        Inherits DataRowBase

        Private dtDB_TabRapOpFin As _DB_TabRapOpFinDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning typed table so each property can reach its column without a
            ' lookup.
            Me.dtDB_TabRapOpFin = CType(Me.Table, _DB_TabRapOpFinDataTable)
        End Sub

        Public Property FLAG() As String
            Get
                ' Every property follows this pattern: it reads the cell through the cached
                ' column, then passes the value and the column name to the base-class helper for
                ' conversion.
                Return Me.GetFieldString(Me(Me.dtDB_TabRapOpFin.FLAGColumn), Me.dtDB_TabRapOpFin.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtDB_TabRapOpFin.FLAGColumn), Value, Me.dtDB_TabRapOpFin.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property Codice() As String
            Get
                Return Me.GetFieldString(Me(Me.dtDB_TabRapOpFin.CodiceColumn), Me.dtDB_TabRapOpFin.CodiceColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtDB_TabRapOpFin.CodiceColumn), Value, Me.dtDB_TabRapOpFin.CodiceColumn.ColumnName)
            End Set
        End Property

        Public Property Descr() As String
            Get
                Return Me.GetFieldString(Me(Me.dtDB_TabRapOpFin.DescrColumn), Me.dtDB_TabRapOpFin.DescrColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtDB_TabRapOpFin.DescrColumn), Value, Me.dtDB_TabRapOpFin.DescrColumn.ColumnName)
            End Set
        End Property

        Public Property Manuale() As String
            Get
                Return Me.GetFieldString(Me(Me.dtDB_TabRapOpFin.ManualeColumn), Me.dtDB_TabRapOpFin.ManualeColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtDB_TabRapOpFin.ManualeColumn), Value, Me.dtDB_TabRapOpFin.ManualeColumn.ColumnName)
            End Set
        End Property

        Public Property DataVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dtDB_TabRapOpFin.DataVarColumn), Me.dtDB_TabRapOpFin.DataVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtDB_TabRapOpFin.DataVarColumn), Value, Me.dtDB_TabRapOpFin.DataVarColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dtDB_TabRapOpFin.Sys_IdentityColumn), Me.dtDB_TabRapOpFin.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(Me.dtDB_TabRapOpFin.Sys_IdentityColumn), Value, Me.dtDB_TabRapOpFin.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
