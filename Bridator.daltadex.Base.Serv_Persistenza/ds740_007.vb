' Defines a typed in-memory DataSet holding one table, "740_007", made of short string columns
' plus an auto-incremented integer, with CodEsito as its unique primary key. A new instance builds
' the table and its columns through InitClass. A deserialized instance rebuilds the table from the
' XML schema stored in the serialization data, then rebinds the cached column fields through
' InitVars. The nested row class reads and writes every field through the base row's
' GetFieldString, GetFieldInt and SetField helpers, using the column object its table caches.
' Clone on both the set and the table calls InitVars on the copy, so the copy's cached column
' fields are looked up again by name.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_007
	Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the typed table, set by InitClass or InitVars; it stays Nothing when a
    ''' deserialized schema has no "740_007" table.
    ''' </summary>
    Private dt740_007 As _740_007DataTable
	
	Public Sub New()
    MyBase.New()
    InitClass()
  End Sub
	
	''' <summary>
	''' The typed table is added before Merge so that Merge, which matches tables by name, fills
	''' that table instead of creating a plain DataTable. MissingSchemaAction.Add lets Merge create
	''' the columns, because the wrapping constructor copies only the name. InitVars must run after
	''' Merge, since the columns exist only then.
	''' </summary>
	Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
    MyBase.New()
    Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
    If strSchema Is Nothing = False Then
      Dim tmpDs As New DataSet()
      tmpDs.ReadXmlSchema(New Xml.XmlTextReader(New IO.StringReader(strSchema)))
      If Not (tmpDs.Tables("740_007") Is Nothing) Then
        Me.Tables.Add(New _740_007DataTable(tmpDs.Tables("740_007")))
      End If
      Me.DataSetName = tmpDs.DataSetName
      Me.EnforceConstraints = tmpDs.EnforceConstraints
      Me.Merge(tmpDs, False, System.Data.MissingSchemaAction.Add)
      Me.InitVars()
    Else
      ' Without a stored schema, the set falls back to building a fresh table as a new instance
      ' would.
      Me.InitClass()
    End If
    ' Loads the serialized data into the tables that now exist.
    Me.GetSerializationData(info, context)
  End Sub
	
	''' <summary>
	''' Looks up the table and its columns by name; the Nothing check covers a schema without the
	''' table.
	''' </summary>
	Friend Sub InitVars()
    dt740_007 = CType(Me.Tables("740_007"), _740_007DataTable)
    If dt740_007 Is Nothing = False Then
      dt740_007.InitVars()
    End If
  End Sub
	
	Private Sub InitClass()
    Me.DataSetName = "ds740_007"
    ' Turns constraint checking on, so the unique key on CodEsito is enforced as rows are added.
    Me.EnforceConstraints = True
    
	  dt740_007 = New _740_007DataTable()
    Me.Tables.Add(dt740_007)
    

  End Sub
	
	''' <summary>
	''' Returning False here and in ShouldSerializeRelations keeps Tables and Relations from being
	''' serialized as separate properties.
	''' </summary>
	Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function
	
	Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function
	

  ''' <summary>
  ''' Matches the exact runtime type, not subclasses, and returns Nothing when no table matches. For
  ''' example, GetType(_740_007DataTable) returns the cached table. The cast throws if the matching
  ''' table does not derive from DataTableBase.
  ''' </summary>
  Public Overloads Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
    Dim objtable As DataTable
    For Each objtable In Me.Tables
      If System.Object.Equals(objtable.GetType, objtype) = True Then
        Return CType(objtable, DataTableBase)
      End If
    Next
    Return Nothing
  End Function
	
  Public ReadOnly Property _740_007() As _740_007DataTable
    Get
      Return dt740_007
    End Get
  End Property
	
	Public Overrides Function Clone() As System.Data.DataSet
    Dim cln As ds740_007 = CType(MyBase.Clone, ds740_007)
    cln.InitVars()
    Return cln
  End Function
	

  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _740_007DataTable
      Inherits DataTableBase
        Implements System.Collections.IEnumerable
		
    ''' <summary>
    ''' Column references used by the typed accessors. They are filled by InitClass for a new table
    ''' and by InitVars for a rebuilt or cloned one; with the wrapping constructor they stay Nothing
    ''' until InitVars runs.
    ''' </summary>
    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcCodEsito As DataColumn
    Private dcDescrEsito As DataColumn
    Private dcManuale As DataColumn
    Private dcDataVar As DataColumn
    Private dcSys_Identity As DataColumn
		
    Friend Sub New()
      MyBase.New("740_007")
      Me.InitClass()
      NomeDatabase = "TELROTRO-2025"
      YearForDbUnico = "2025"
      Schema = ""
      OrdineAggiornamento = 0
      ProgramNs = "daltadex"
    End Sub
		
    ''' <summary>
    ''' Deliberately skips InitClass: the columns come later from Merge, so InitVars must be called
    ''' before the column properties are used.
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
      MyBase.New(table.TableName)
      NomeDatabase = "TELROTRO-2025"
      YearForDbUnico = "2025"
      Schema = ""
      OrdineAggiornamento = 0
      ProgramNs = "daltadex"
    End Sub
		
    Friend Sub InitVars()
      dcFLAG = MyBase.Columns("FLAG")
      dcDatVar = MyBase.Columns("DatVar")
      dcOraVar = MyBase.Columns("OraVar")
      dcFlagEdit = MyBase.Columns("FlagEdit")
      dcCodEsito = MyBase.Columns("CodEsito")
      dcDescrEsito = MyBase.Columns("DescrEsito")
      dcManuale = MyBase.Columns("Manuale")
      dcDataVar = MyBase.Columns("DataVar")
      dcSys_Identity = MyBase.Columns("Sys_Identity")
    End Sub
		
    Private Sub InitClass()
      ' Each string column gets a MaxLength, and assigning a longer value raises an error. For
      ' example, a seven-character DatVar exceeds its limit of 6, and OraVar takes at most 4
      ' characters.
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
      dcCodEsito = New DataColumn("CodEsito", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCodEsito.MaxLength = 3
      ' The PK extended property is only a marker on the column; uniqueness itself comes from the
      ' constraint added at the end of InitClass.
      dcCodEsito.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcCodEsito)
      dcDescrEsito = New DataColumn("DescrEsito", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcDescrEsito.MaxLength = 9
      MyBase.Columns.Add(dcDescrEsito)
      dcManuale = New DataColumn("Manuale", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcManuale.MaxLength = 1
      MyBase.Columns.Add(dcManuale)
      dcDataVar = New DataColumn("DataVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcDataVar.MaxLength = 8
      MyBase.Columns.Add(dcDataVar)
      ' A non-null counter numbered 1, 2, 3, … as rows are added, whatever value the caller sets.
      dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      dcSys_Identity.AllowDBNull = False
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1
      MyBase.Columns.Add(dcSys_Identity)
      ' The final True makes CodEsito the table's primary key, which Rows.Find in FindByKey relies
      ' on. A second row with the same CodEsito fails when it is added.
      MyBase.Constraints.Add(New UniqueConstraint("Uqc740_007", New DataColumn() {Me.dcCodEsito}, True))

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
		
    Public ReadOnly Property CodEsitoColumn() As DataColumn
      Get
        Return dcCodEsito
      End Get
    End Property
		
    Public ReadOnly Property DescrEsitoColumn() As DataColumn
      Get
        Return dcDescrEsito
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
    ''' Casts the row at the position. An index outside 0 to Count−1 throws, and a row that is not a
    ''' _740_007Row would fail the cast.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal index As Integer) As _740_007Row
      Get
        Return CType(Me.Rows(index), _740_007Row)
      End Get
    End Property
		
    Public Overrides Function Clone() As DataTable
      Dim cln As _740_007DataTable = CType(MyBase.Clone, _740_007DataTable)
      cln.InitVars()
      Return cln
    End Function
		
    ''' <summary>
    ''' NewRow goes through NewRowFromBuilder, so the result is typed. It stays detached from the
    ''' table until Add_740_007Row is called.
    ''' </summary>
    Public Function New_740_007Row() As _740_007Row
      Return CType(Me.NewRow, _740_007Row)
    End Function
		
    Public Sub Remove_740_007Row(ByVal row As _740_007Row)
      Me.Rows.Remove(row)
    End Sub
		
    Public Sub Add_740_007Row(ByVal row As _740_007Row)
      Me.Rows.Add(row)
    End Sub
		
    ''' <summary>
    ''' Yields the rows as DataRow objects, so callers iterating with For Each must cast to
    ''' _740_007Row for the typed properties.
    ''' </summary>
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return Me.Rows.GetEnumerator
    End Function
		
    ''' <summary>
    ''' This override and GetRowType make every row the table creates a _740_007Row, which Item and
    ''' FindByKey cast to.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New _740_007Row(builder)
    End Function
		
    Protected Overrides Function GetRowType() As Type
      Return GetType(_740_007Row)
    End Function
		
    ''' <summary>
    ''' Searches the primary key set up in InitClass and returns Nothing when no row has that
    ''' CodEsito.
    ''' </summary>
    Public Function FindByKey(ByVal CodEsito As String) As _740_007Row
      Return CType(Me.Rows.Find(New Object() {CodEsito}), _740_007Row)
    End Function
		
  End Class
	

  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _740_007Row
      Inherits DataRowBase
		
    ''' <summary>
    ''' Owning table captured once at construction; each property goes through it to reach its
    ''' column object.
    ''' </summary>
    Private dt740_007 As _740_007DataTable
		
    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      Me.dt740_007 = CType(Me.Table, _740_007DataTable)
    End Sub
		

    ''' <summary>
    ''' Each property hands the base helper the current cell value and the column name. Getters use
    ''' GetFieldString, or GetFieldInt for Sys_Identity, and setters use SetField.
    ''' </summary>
    Public Property FLAG() As String
      Get
        Return MyBase.GetFieldString(Me(dt740_007.FLAGColumn), dt740_007.FLAGColumn.ColumnName)
      End Get
      Set(value As String)
        MyBase.SetField(Me(dt740_007.FLAGColumn), value, dt740_007.FLAGColumn.ColumnName)
      End Set
    End Property
    Public Property DatVar() As String
      Get
        Return MyBase.GetFieldString(Me(dt740_007.DatVarColumn), dt740_007.DatVarColumn.ColumnName)
      End Get
      Set(value As String)
        MyBase.SetField(Me(dt740_007.DatVarColumn), value, dt740_007.DatVarColumn.ColumnName)
      End Set
    End Property
    Public Property OraVar() As String
      Get
        Return MyBase.GetFieldString(Me(dt740_007.OraVarColumn), dt740_007.OraVarColumn.ColumnName)
      End Get
      Set(value As String)
        MyBase.SetField(Me(dt740_007.OraVarColumn), value, dt740_007.OraVarColumn.ColumnName)
      End Set
    End Property
    Public Property FlagEdit() As String
      Get
        Return MyBase.GetFieldString(Me(dt740_007.FlagEditColumn), dt740_007.FlagEditColumn.ColumnName)
      End Get
      Set(value As String)
        MyBase.SetField(Me(dt740_007.FlagEditColumn), value, dt740_007.FlagEditColumn.ColumnName)
      End Set
    End Property
    Public Property CodEsito() As String
      Get
        Return MyBase.GetFieldString(Me(dt740_007.CodEsitoColumn), dt740_007.CodEsitoColumn.ColumnName)
      End Get
      Set(value As String)
        MyBase.SetField(Me(dt740_007.CodEsitoColumn), value, dt740_007.CodEsitoColumn.ColumnName)
      End Set
    End Property
    Public Property DescrEsito() As String
      Get
        Return MyBase.GetFieldString(Me(dt740_007.DescrEsitoColumn), dt740_007.DescrEsitoColumn.ColumnName)
      End Get
      Set(value As String)
        MyBase.SetField(Me(dt740_007.DescrEsitoColumn), value, dt740_007.DescrEsitoColumn.ColumnName)
      End Set
    End Property
    Public Property Manuale() As String
      Get
        Return MyBase.GetFieldString(Me(dt740_007.ManualeColumn), dt740_007.ManualeColumn.ColumnName)
      End Get
      Set(value As String)
        MyBase.SetField(Me(dt740_007.ManualeColumn), value, dt740_007.ManualeColumn.ColumnName)
      End Set
    End Property
    Public Property DataVar() As String
      Get
        Return MyBase.GetFieldString(Me(dt740_007.DataVarColumn), dt740_007.DataVarColumn.ColumnName)
      End Get
      Set(value As String)
        MyBase.SetField(Me(dt740_007.DataVarColumn), value, dt740_007.DataVarColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' The setter goes through SetField like the others, but the auto-increment column assigns
    ''' values itself when rows are added.
    ''' </summary>
    Public Property Sys_Identity() As Integer
      Get
        Return MyBase.GetFieldInt(Me(dt740_007.Sys_IdentityColumn), dt740_007.Sys_IdentityColumn.ColumnName)
      End Get
      Set(value As Integer)
        MyBase.SetField(Me(dt740_007.Sys_IdentityColumn), value, dt740_007.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

  End Class
	
End Class
