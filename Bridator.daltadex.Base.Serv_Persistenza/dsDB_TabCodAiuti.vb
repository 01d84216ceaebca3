' Defines a typed DataSet that holds one table, DB_TabCodAiuti, with a typed DataTable class and a
' typed DataRow class nested inside it. The dataset is built in one of two ways. A fresh build
' runs InitClass, which creates the table and its columns. A deserialized build gets the table's
' shape from an XML schema stored in the serialization data. In both cases the InitVars methods
' must run afterwards, so the cached table and column fields match what the collections actually
' hold. Rows read and write their fields through the column objects the table exposes, and the
' table looks rows up by their Codice key.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports Bridator.Framework.Base.Serv_DefBase


<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class dsDB_TabCodAiuti
    Inherits DataSetBase
''' <summary>
''' Cached reference to the single table, kept in step with Tables by InitClass and InitVars.
''' </summary>
Private dtDB_TabCodAiuti As _DB_TabCodAiutiDataTable

Public Sub New()
    MyBase.New()
    InitClass()
End Sub

''' <summary>
''' Deserialization constructor: the table's shape comes from the schema string stored under
''' "XmlSchema", and the row data is read afterwards by GetSerializationData.
''' </summary>
Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
    ' Read the XML .xsd      
     Dim Schema As String = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
    ' If the XML .xsd is not null, read it in
    If (Not (Schema) Is Nothing) Then
        Dim ds As New DataSet()
        ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(Schema)))
        If (Not (ds.Tables("DB_TabCodAiuti")) Is Nothing) Then
            ' The table built from an existing DataTable has no columns yet; the Merge below
            ' brings them in from the schema.
            Me.Tables.Add(New _DB_TabCodAiutiDataTable(ds.Tables("DB_TabCodAiuti")))
        End If
        Me.DataSetName = ds.DataSetName
        Me.EnforceConstraints = ds.EnforceConstraints
        ' MissingSchemaAction.Add lets the merge create any columns and tables the empty typed
        ' table lacks.
        Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
        ' Binds the cached fields only after the merge, because the columns exist only from that
        ' point.
        InitVars()
    Else
        ' Without a schema, falls back to the same setup as the public constructor.
        InitClass()
    End If
    Me.GetSerializationData(info, context)
End Sub

Friend Sub InitVars()
    ' Columns and Tables lookups by name return Nothing when the item is absent, so the field can
    ' end up Nothing and is checked before use.
    Me.dtDB_TabCodAiuti = CType(Me.Tables("DB_TabCodAiuti"), _DB_TabCodAiutiDataTable)
    If Not Me.dtDB_TabCodAiuti Is Nothing Then
        Me.dtDB_TabCodAiuti.InitVars()
    End If
End Sub

Private Sub InitClass()
    Me.DataSetName = "dsDB_TabCodAiuti"
    Me.EnforceConstraints = True
    Me.dtDB_TabCodAiuti = New _DB_TabCodAiutiDataTable()
    Me.Tables.Add(Me.dtDB_TabCodAiuti)
End Sub

''' <summary>
''' Returning False leaves the Tables and Relations out of property serialization; the schema
''' travels instead.
''' </summary>
Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
End Function

Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
End Function

''' <summary>
''' Compares exact runtime types, so a table whose class derives from objtype does not match.
''' Returns Nothing when no table matches.
''' </summary>
Public Function GetTabellaByType(objtype As Type) As DataTableBase
    For Each tab As DataTable In Me.Tables
        If Equals(tab.[GetType](), objtype) Then
            Return CType(tab, DataTableBase)
        End If
    Next
    Return Nothing
End Function

Public ReadOnly Property _DB_TabCodAiuti As _DB_TabCodAiutiDataTable
    Get
        Return Me.dtDB_TabCodAiuti
    End Get
End Property

Public Overrides Function Clone() As System.Data.DataSet
    ' The base Clone gives a new instance of this class; InitVars points the cached field at the
    ' table the clone actually holds.
    Dim cln As dsDB_TabCodAiuti = CType(MyBase.Clone, dsDB_TabCodAiuti)
    cln.InitVars()
    Return cln
End Function

<System.Diagnostics.DebuggerStepThrough()>  _
Public Class _DB_TabCodAiutiDataTable
    Inherits DataTableBase
    Implements System.Collections.IEnumerable

    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcCodice As DataColumn
    Private dcDescr As DataColumn
    Private dcNorma As DataColumn
    Private dcManuale As DataColumn
    Private dcDataVar As DataColumn
    Private dcSys_Identity As DataColumn

''' <summary>
''' Builds the columns first and then sets the same database properties that the other constructor
''' sets, so both paths carry identical settings.
''' </summary>
Friend Sub New()
    MyBase.New("DB_TabCodAiuti")
    InitClass()
    Me.NomeDatabase = "TELROTRO-2025"
    Me.YearForDbUnico  = "2025"
    Me.Schema = ""
    Me.OrdineAggiornamento = 0
    Me.ProgramNs = "daltadex"
End Sub

''' <summary>
''' Takes only the name of the given table; columns are added later by the dataset's Merge, followed
''' by InitVars.
''' </summary>
Friend Sub New(ByVal table As DataTable)
    MyBase.New(table.TableName)
    Me.NomeDatabase = "TELROTRO-2025"
    Me.YearForDbUnico  = "2025"
    Me.Schema = ""
    Me.OrdineAggiornamento = 0
    Me.ProgramNs = "daltadex"
End Sub
  
''' <summary>
''' Rebinds each column field by name after the columns were created elsewhere (merge or clone); a
''' name that is absent leaves its field Nothing.
''' </summary>
Friend Sub InitVars()
    Me.dcFLAG = MyBase.Columns("FLAG")
    Me.dcDatVar = MyBase.Columns("DatVar")
    Me.dcOraVar = MyBase.Columns("OraVar")
    Me.dcFlagEdit = MyBase.Columns("FlagEdit")
    Me.dcCodice = MyBase.Columns("Codice")
    Me.dcDescr = MyBase.Columns("Descr")
    Me.dcNorma = MyBase.Columns("Norma")
    Me.dcManuale = MyBase.Columns("Manuale")
    Me.dcDataVar = MyBase.Columns("DataVar")
    Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
End Sub

Private Sub InitClass()
    Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
    ' MaxLength makes the column reject longer strings: for example, "ABCD" assigned to Codice
    ' (limit 3) raises an error.
    Me.dcFLAG.MaxLength = 1
    MyBase.Columns.Add(Me.dcFLAG)
    Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
    Me.dcDatVar.MaxLength = 6
    MyBase.Columns.Add(Me.dcDatVar)
    Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
    Me.dcOraVar.MaxLength = 4
    MyBase.Columns.Add(Me.dcOraVar)
    Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
    Me.dcFlagEdit.MaxLength = 1
    MyBase.Columns.Add(Me.dcFlagEdit)
    Me.dcCodice = New DataColumn("Codice", GetType(System.String), Nothing, System.Data.MappingType.Element)
    Me.dcCodice.MaxLength = 3
    MyBase.Columns.Add(Me.dcCodice)
    Me.dcDescr = New DataColumn("Descr", GetType(System.String), Nothing, System.Data.MappingType.Element)
    Me.dcDescr.MaxLength = 60
    MyBase.Columns.Add(Me.dcDescr)
    Me.dcNorma = New DataColumn("Norma", GetType(System.String), Nothing, System.Data.MappingType.Element)
    Me.dcNorma.MaxLength = 40
    MyBase.Columns.Add(Me.dcNorma)
    Me.dcManuale = New DataColumn("Manuale", GetType(System.String), Nothing, System.Data.MappingType.Element)
    Me.dcManuale.MaxLength = 1
    MyBase.Columns.Add(Me.dcManuale)
    Me.dcDataVar = New DataColumn("DataVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
    Me.dcDataVar.MaxLength = 8
    MyBase.Columns.Add(Me.dcDataVar)
    Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
    Me.dcSys_Identity.AllowDBNull = False
    ' AutoIncrement with seed 1 and step 1 gives new rows 1, 2, 3 and so on, so the value need not
    ' be set by hand.
    Me.dcSys_Identity.AutoIncrement = True
    Me.dcSys_Identity.AutoIncrementSeed = 1
    Me.dcSys_Identity.AutoIncrementStep = 1
    MyBase.Columns.Add(Me.dcSys_Identity)
    Dim pk As DataColumn() = {Me.dcCodice}
    ' The True argument makes Codice the table's primary key, so duplicate codes are rejected
    ' while constraints are enforced, and FindByKey can use Rows.Find.
    Me.Constraints.Add(New System.Data.UniqueConstraint("UqcDB_TabCodAiuti", pk, True))
End Sub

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

Public ReadOnly Property CodiceColumn() As DataColumn
    Get
        Return Me.dcCodice
    End Get
End Property

Public ReadOnly Property DescrColumn() As DataColumn
    Get
        Return Me.dcDescr
    End Get
End Property

Public ReadOnly Property NormaColumn() As DataColumn
    Get
        Return Me.dcNorma
    End Get
End Property

Public ReadOnly Property ManualeColumn() As DataColumn
    Get
        Return Me.dcManuale
    End Get
End Property

Public ReadOnly Property DataVarColumn() As DataColumn
    Get
        Return Me.dcDataVar
    End Get
End Property

Public ReadOnly Property Sys_IdentityColumn() As DataColumn
    Get
        Return Me.dcSys_Identity
    End Get
End Property

''' <summary>
''' Shadows the base Count and returns the number of rows in the collection.
''' </summary>
Public Overloads ReadOnly Property Count() As Integer
    Get
        Return MyBase.Rows.Count
    End Get
End Property

''' <summary>
''' Casts the row at the given position to the typed row; an index outside 0 to Count-1 raises an
''' error from the rows collection.
''' </summary>
Public Overloads Default ReadOnly Property Item(ByVal index As Integer) As _DB_TabCodAiutiRow
    Get
        Return CType(MyBase.Rows(index), _DB_TabCodAiutiRow)
    End Get
End Property

Public Overrides Function Clone() As System.Data.DataTable
    Dim cln As _DB_TabCodAiutiDataTable = CType(MyBase.Clone, _DB_TabCodAiutiDataTable)
    cln.InitVars()
    Return cln
End Function

Public Function New_DB_TabCodAiutiRow() As _DB_TabCodAiutiRow
    ' NewRow returns a typed row because NewRowFromBuilder is overridden; the row stays detached
    ' until Add_DB_TabCodAiutiRow is called.
    Return CType(Me.NewRow, _DB_TabCodAiutiRow)
End Function

Public Sub Remove_DB_TabCodAiutiRow(ByVal row As _DB_TabCodAiutiRow)
    ' Takes the row out of the collection rather than marking it deleted.
    MyBase.Rows.Remove(row)
End Sub

Public Sub Add_DB_TabCodAiutiRow(ByVal row As _DB_TabCodAiutiRow)
    MyBase.Rows.Add(row)
End Sub

Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
    ' Enumerates the rows themselves, so a For Each over the table yields DataRow objects that can
    ' be cast to the typed row.
    Return Me.Rows.GetEnumerator()
End Function

Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
    ' Overriding this is what makes every row created by the table a _DB_TabCodAiutiRow.
    Return New _DB_TabCodAiutiRow(builder)
End Function

Protected Overrides Function GetRowType() As System.Type
    Return GetType(_DB_TabCodAiutiRow)
End Function

Public Function FindByKey(ByVal Codice As String) As _DB_TabCodAiutiRow
    ' Looks up the primary key set in InitClass; returns Nothing when no row has that code.
    Return CType(MyBase.Rows.Find(New Object() {Codice}), _DB_TabCodAiutiRow)
End Function

End Class

<System.Diagnostics.DebuggerStepThrough()>  _
Public Class _DB_TabCodAiutiRow
    Inherits DataRowBase

    ''' <summary>
    ''' The owning table, cached so each property can reach its column object.
    ''' </summary>
    Private dtDB_TabCodAiuti As _DB_TabCodAiutiDataTable

Friend Sub New(ByVal rb As DataRowBuilder)
    MyBase.New(rb)
    ' Me.Table is already set by the builder, so the cast gives the table that is creating this
    ' row.
    Me.dtDB_TabCodAiuti = CType(Me.Table, _DB_TabCodAiutiDataTable)
End Sub

Public Property FLAG() As String
    Get
        ' Each accessor passes the column's current value and its name to the base helpers, which
        ' do the reading and writing.
        Return MyBase.GetFieldString(MyBase.Item(dtDB_TabCodAiuti.FLAGColumn), dtDB_TabCodAiuti.FLAGColumn.ColumnName)
    End Get
    Set
        MyBase.SetField(MyBase.Item(dtDB_TabCodAiuti.FLAGColumn), Value, dtDB_TabCodAiuti.FLAGColumn.ColumnName)
    End Set
End Property

Public Property DatVar() As String
    Get
        Return MyBase.GetFieldString(MyBase.Item(dtDB_TabCodAiuti.DatVarColumn), dtDB_TabCodAiuti.DatVarColumn.ColumnName)
    End Get
    Set
        MyBase.SetField(MyBase.Item(dtDB_TabCodAiuti.DatVarColumn), Value, dtDB_TabCodAiuti.DatVarColumn.ColumnName)
    End Set
End Property

Public Property OraVar() As String
    Get
        Return MyBase.GetFieldString(MyBase.Item(dtDB_TabCodAiuti.OraVarColumn), dtDB_TabCodAiuti.OraVarColumn.ColumnName)
    End Get
    Set
        MyBase.SetField(MyBase.Item(dtDB_TabCodAiuti.OraVarColumn), Value, dtDB_TabCodAiuti.OraVarColumn.ColumnName)
    End Set
End Property

Public Property FlagEdit() As String
    Get
        Return MyBase.GetFieldString(MyBase.Item(dtDB_TabCodAiuti.FlagEditColumn), dtDB_TabCodAiuti.FlagEditColumn.ColumnName)
    End Get
    Set
        MyBase.SetField(MyBase.Item(dtDB_TabCodAiuti.FlagEditColumn), Value, dtDB_TabCodAiuti.FlagEditColumn.ColumnName)
    End Set
End Property

Public Property Codice() As String
    Get
        Return MyBase.GetFieldString(MyBase.Item(dtDB_TabCodAiuti.CodiceColumn), dtDB_TabCodAiuti.CodiceColumn.ColumnName)
    End Get
    Set
        MyBase.SetField(MyBase.Item(dtDB_TabCodAiuti.CodiceColumn), Value, dtDB_TabCodAiuti.CodiceColumn.ColumnName)
    End Set
End Property

Public Property Descr() As String
    Get
        Return MyBase.GetFieldString(MyBase.Item(dtDB_TabCodAiuti.DescrColumn), dtDB_TabCodAiuti.DescrColumn.ColumnName)
    End Get
    Set
        MyBase.SetField(MyBase.Item(dtDB_TabCodAiuti.DescrColumn), Value, dtDB_TabCodAiuti.DescrColumn.ColumnName)
    End Set
End Property

Public Property Norma() As String
    Get
        Return MyBase.GetFieldString(MyBase.Item(dtDB_TabCodAiuti.NormaColumn), dtDB_TabCodAiuti.NormaColumn.ColumnName)
    End Get
    Set
        MyBase.SetField(MyBase.Item(dtDB_TabCodAiuti.NormaColumn), Value, dtDB_TabCodAiuti.NormaColumn.ColumnName)
    End Set
End Property

Public Property Manuale() As String
    Get
        Return MyBase.GetFieldString(MyBase.Item(dtDB_TabCodAiuti.ManualeColumn), dtDB_TabCodAiuti.ManualeColumn.ColumnName)
    End Get
    Set
        MyBase.SetField(MyBase.Item(dtDB_TabCodAiuti.ManualeColumn), Value, dtDB_TabCodAiuti.ManualeColumn.ColumnName)
    End Set
End Property

Public Property DataVar() As String
    Get
        Return MyBase.GetFieldString(MyBase.Item(dtDB_TabCodAiuti.DataVarColumn), dtDB_TabCodAiuti.DataVarColumn.ColumnName)
    End Get
    Set
        MyBase.SetField(MyBase.Item(dtDB_TabCodAiuti.DataVarColumn), Value, dtDB_TabCodAiuti.DataVarColumn.ColumnName)
    End Set
End Property

Public Property Sys_Identity() As Integer
    Get
        ' Uses the integer helper because this is the only Int32 column; all the others are
        ' strings.
        Return MyBase.GetFieldInt(MyBase.Item(dtDB_TabCodAiuti.Sys_IdentityColumn), dtDB_TabCodAiuti.Sys_IdentityColumn.ColumnName)
    End Get
    Set
        MyBase.SetField(MyBase.Item(dtDB_TabCodAiuti.Sys_IdentityColumn), Value, dtDB_TabCodAiuti.Sys_IdentityColumn.ColumnName)
    End Set
End Property

End Class

End Class
