' Defines a typed DataSet holding one table of letter entries. Each entry has a one-character
' flag, a file name, a description, an auto-numbered identity, and process and user numbers. The
' outer set creates or rebuilds the table, the nested table class builds the columns and key, and
' the nested row class reads and writes fields through column references cached by the table.
' Those cached column fields are filled either when the columns are created or later by InitVars.
' Any path that rebuilds the table from a schema must therefore call InitVars before rows are
' read.
Option Strict Off
Option Explicit On

Imports System.Data
Imports System.Runtime.Serialization
Imports System.IO
Imports System.Collections.Generic
Imports System.Data.SqlClient
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase
<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_075
  Inherits DataSetBase

  Private dt740_075 As _740_075DataTable

  Public Sub New()
    MyBase.New()

    Call InitClass()

  End Sub

  ''' <summary>
  ''' When the serialized data carries an XML schema, the table is added empty and gets its columns
  ''' only from the Merge with MissingSchemaAction.Add. Only after that can InitVars bind the typed
  ''' fields. Without a schema, the default table is built as in the parameterless constructor.
  ''' Either way GetSerializationData runs last, loading the serialized rows onto the finished
  ''' table.
  ''' </summary>
  Protected Sub New(info As SerializationInfo, context As StreamingContext)
    MyBase.New()
    Dim strSchema As String = info.GetValue("XmlSchema", GetType(String))
    If Not (strSchema Is Nothing) Then
      Dim ds As New DataSet()
      ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
      ' The table is looked up by name, so a schema lacking "740_075" leaves the set without the
      ' typed table, and InitVars then leaves dt740_075 as Nothing.
      If Not (ds.Tables("740_075") Is Nothing) Then
        Me.Tables.Add(New _740_075DataTable(ds.Tables("740_075")))
      End If
      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      Call InitVars()
    Else
      Call InitClass()
    End If

    GetSerializationData(info, context)

  End Sub

  Friend Sub InitVars()
    dt740_075 = CType(Me.Tables("740_075"), _740_075DataTable)
    If Not (dt740_075 Is Nothing) Then dt740_075.InitVars()
  End Sub

  Private Sub InitClass()
    Me.DataSetName = "ds740_075"
    Me.EnforceConstraints = True

    dt740_075 = New _740_075DataTable()
    Me.Tables.Add(dt740_075)
  End Sub

  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Matches on the exact runtime type, so a subclass of the requested type does not match, and
  ''' Nothing is returned when no table matches. For example, passing GetType(_740_075DataTable)
  ''' returns the single table this set holds.
  ''' </summary>
  Public Function GetTabellaByType(objtype As System.Type) As DataTableBase
    Dim table As DataTable
    For Each table In Me.Tables
      If Object.Equals(table.GetType, objtype) Then
        Return CType(table, DataTableBase)
      End If
    Next table
    Return Nothing
  End Function


  Public ReadOnly Property _740_075() As _740_075DataTable
    Get
      Return dt740_075
    End Get
  End Property


  ''' <summary>
  ''' MyBase.Clone copies the structure without rows. InitVars then points the clone's typed field
  ''' at the clone's own table, found by name.
  ''' </summary>
  Public Overrides Function Clone() As DataSet
    Dim cln As ds740_075 = CType(MyBase.Clone, ds740_075)
    Call cln.InitVars()
    Return cln
  End Function


  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _740_075DataTable
    Inherits DataTableBase
    Implements System.Collections.IEnumerable

    Private dcFLAG As DataColumn
    Private dcNomeFileLettera As DataColumn
    Private dcDescrizioneLettera As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_ProcessId As DataColumn
    Private dcSys_UserNumber As DataColumn

    Friend Sub New()
      MyBase.New("740_075")
      Call InitClass()
      NomeDatabase = "TELROTRO-2025"
      YearForDbUnico = "2025"
      Schema = ""
      OrdineAggiornamento = 0
      ProgramNs = "daltadex"
    End Sub

    ''' <summary>
    ''' Unlike the parameterless constructor, this one creates no columns. They arrive later through
    ''' Merge and are bound by InitVars.
    ''' </summary>
    Friend Sub New(table As DataTable)
      MyBase.New(table.TableName)
      NomeDatabase = "TELROTRO-2025"
      YearForDbUnico = "2025"
      Schema = ""
      OrdineAggiornamento = 0
      ProgramNs = "daltadex"
    End Sub

    ''' <summary>
    ''' Looks columns up by name, so a column missing from the schema leaves its field Nothing and
    ''' the matching row property fails on use.
    ''' </summary>
    Friend Sub InitVars()
      dcFLAG = MyBase.Columns("FLAG")
      dcNomeFileLettera = MyBase.Columns("NomeFileLettera")
      dcDescrizioneLettera = MyBase.Columns("DescrizioneLettera")
      dcSys_Identity = MyBase.Columns("Sys_Identity")
      dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
      dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
    End Sub

    Private Sub InitClass()
      ' With MaxLength 1, assigning a string longer than one character to FLAG makes the column
      ' raise an error.
      dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
      dcFLAG.MaxLength = 1
      MyBase.Columns.Add(dcFLAG)
      dcNomeFileLettera = New DataColumn("NomeFileLettera", GetType(String), Nothing, System.Data.MappingType.Element)
      dcNomeFileLettera.MaxLength = 50
      ' The "PK" extended property is only metadata. The key used by FindByKey comes from the
      ' unique constraint at the end of InitClass, which does not include DescrizioneLettera.
      dcNomeFileLettera.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcNomeFileLettera)
      dcDescrizioneLettera = New DataColumn("DescrizioneLettera", GetType(String), Nothing, System.Data.MappingType.Element)
      dcDescrizioneLettera.MaxLength = 50
      dcDescrizioneLettera.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcDescrizioneLettera)
      dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
      dcSys_Identity.AllowDBNull = False
      ' With seed 1 and step 1, the first row created gets 1, the next gets 2, and so on. The
      ' value is assigned when the row is created, not when it is added.
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1
      MyBase.Columns.Add(dcSys_Identity)
      dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(Integer), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcSys_ProcessId)
      dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(Integer), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcSys_UserNumber)
      ' Passing True makes this constraint the table's primary key over file name, process id and
      ' user number. With EnforceConstraints on, adding a second row ("a.doc", 7, 3) when that
      ' triple already exists raises a ConstraintException. The same file name under another user
      ' number is allowed.
      Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_075", New DataColumn() {dcNomeFileLettera, dcSys_ProcessId, dcSys_UserNumber}, True))
    End Sub


    Public ReadOnly Property FLAGColumn As DataColumn
      Get
        Return dcFLAG
      End Get
    End Property

    Public ReadOnly Property NomeFileLetteraColumn As DataColumn
      Get
        Return dcNomeFileLettera
      End Get
    End Property

    Public ReadOnly Property DescrizioneLetteraColumn As DataColumn
      Get
        Return dcDescrizioneLettera
      End Get
    End Property

    Public ReadOnly Property Sys_IdentityColumn As DataColumn
      Get
        Return dcSys_Identity
      End Get
    End Property

    Public ReadOnly Property Sys_ProcessIdColumn As DataColumn
      Get
        Return dcSys_ProcessId
      End Get
    End Property

    Public ReadOnly Property Sys_UserNumberColumn As DataColumn
      Get
        Return dcSys_UserNumber
      End Get
    End Property


    Public ReadOnly Property Count As Integer
      Get
        Return MyBase.Rows.Count
      End Get
    End Property

    ''' <summary>
    ''' The index runs from 0 to Count - 1. The cast holds because NewRowFromBuilder makes every row
    ''' a _740_075Row.
    ''' </summary>
    Public Default ReadOnly Property Item(index As Integer) As _740_075Row
      Get
        Return CType(MyBase.Rows(index), _740_075Row)
      End Get
    End Property

    Public Overrides Function Clone() As DataTable
      Dim cln As _740_075DataTable = CType(MyBase.Clone, _740_075DataTable)
      Call cln.InitVars()
      Return cln
    End Function


    ''' <summary>
    ''' The row comes back detached, with its defaults and identity already set. It joins the table,
    ''' and faces the key check, only through Add_740_075Row.
    ''' </summary>
    Public Function New_740_075Row() As _740_075Row
      Return CType(NewRow, _740_075Row)
    End Function


    Public Sub Remove_740_075Row(row As _740_075Row)
      Me.Rows.Remove(row)
    End Sub

    Public Sub Add_740_075Row(row As _740_075Row)
      Me.Rows.Add(row)
    End Sub

    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return MyBase.Rows.GetEnumerator
    End Function

    ''' <summary>
    ''' NewRow calls this, so every row created through this table is typed.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(builder As DataRowBuilder) As DataRow
      Return New _740_075Row(builder)
    End Function

    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_740_075Row)
    End Function


    ''' <summary>
    ''' Values must be given in key column order, and Nothing is returned when no row matches. For
    ''' example, FindByKey("a.doc", 7, 3) finds the row with that file name, process id 7 and user
    ''' number 3.
    ''' </summary>
    Public Function FindByKey(NomeFileLettera As String, Sys_ProcessId As Integer, Sys_UserNumber As Integer) As _740_075Row
      Return CType(MyBase.Rows.Find(New Object() {NomeFileLettera, Sys_ProcessId, Sys_UserNumber}), _740_075Row)
    End Function

  End Class


  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _740_075Row
    Inherits DataRowBase
    Private dt740_075 As _740_075DataTable

    ''' <summary>
    ''' Caches the owning table so each property can reach its column without a cast on every
    ''' access.
    ''' </summary>
    Friend Sub New(rb As DataRowBuilder)
      MyBase.New(rb)
      dt740_075 = CType(Table, _740_075DataTable)
    End Sub


    ''' <summary>
    ''' Each property passes the current cell value and the column name to the base class helpers,
    ''' which do the actual reading and writing.
    ''' </summary>
    Public Property FLAG As String
      Get
        Return GetFieldString(Me(dt740_075.FLAGColumn), dt740_075.FLAGColumn.ColumnName)
      End Get
      Set(value As String)
        SetField(Me(dt740_075.FLAGColumn), value, dt740_075.FLAGColumn.ColumnName)
      End Set
    End Property

    Public Property NomeFileLettera As String
      Get
        Return GetFieldString(Me(dt740_075.NomeFileLetteraColumn), dt740_075.NomeFileLetteraColumn.ColumnName)
      End Get
      Set(value As String)
        SetField(Me(dt740_075.NomeFileLetteraColumn), value, dt740_075.NomeFileLetteraColumn.ColumnName)
      End Set
    End Property

    Public Property DescrizioneLettera As String
      Get
        Return GetFieldString(Me(dt740_075.DescrizioneLetteraColumn), dt740_075.DescrizioneLetteraColumn.ColumnName)
      End Get
      Set(value As String)
        SetField(Me(dt740_075.DescrizioneLetteraColumn), value, dt740_075.DescrizioneLetteraColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_Identity As Integer
      Get
        Return GetFieldInt(Me(dt740_075.Sys_IdentityColumn), dt740_075.Sys_IdentityColumn.ColumnName)
      End Get
      Set(value As Integer)
        SetField(Me(dt740_075.Sys_IdentityColumn), value, dt740_075.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_ProcessId As Integer
      Get
        Return GetFieldInt(Me(dt740_075.Sys_ProcessIdColumn), dt740_075.Sys_ProcessIdColumn.ColumnName)
      End Get
      Set(value As Integer)
        SetField(Me(dt740_075.Sys_ProcessIdColumn), value, dt740_075.Sys_ProcessIdColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_UserNumber As Integer
      Get
        Return GetFieldInt(Me(dt740_075.Sys_UserNumberColumn), dt740_075.Sys_UserNumberColumn.ColumnName)
      End Get
      Set(value As Integer)
        SetField(Me(dt740_075.Sys_UserNumberColumn), value, dt740_075.Sys_UserNumberColumn.ColumnName)
      End Set
    End Property

  End Class

End Class
