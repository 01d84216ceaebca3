' Defines a typed DataSet around one table, 740_209, whose rows expose strongly typed properties
' over seventeen columns. The table is built either directly by InitClass or, on deserialization,
' from an XML schema carried in the serialization data. In either case the cached table field and
' the table's cached column fields must be bound, by InitClass or by name in InitVars. The row
' properties read and write every cell through those bound column fields, passing the cell and its
' column name to the DataRowBase helpers. Any path that rebuilds the tables without InitClass,
' such as deserialization or Clone, must call InitVars before the typed accessors are used, or
' those accessors return Nothing or fail.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Collections
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Serializable, with the protected constructor below as the deserialization path; the table is
''' also cached in dt740_209 so the typed property needs no name lookup.
''' </summary>
<Serializable(),
 DebuggerStepThrough()>
Public Class ds740_209
  Inherits DataSetBase

  ''' <summary>
  ''' Set by InitClass or InitVars and returned by the _740_209 property, so it must be re-bound
  ''' whenever Tables is rebuilt.
  ''' </summary>
  Private dt740_209 As _740_209DataTable

  ''' <summary>
  ''' Builds the schema from scratch: the DataSet name, constraint enforcement and the table with
  ''' all its columns.
  ''' </summary>
  Sub New()
    MyBase.New()
    InitClass()
  End Sub

  ''' <summary>
  ''' Deserialization constructor: when the data holds an XmlSchema string, the tables come from
  ''' that schema instead of InitClass, so the result has the same shape as what was serialized.
  ''' </summary>
  Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
    MyBase.New()
    Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
    If (Not strSchema Is Nothing) Then
      Dim ds As DataSet = New DataSet()
      ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
      ' The typed table is added first with only its name. Merge below then supplies the columns
      ' from the schema, because the DataTable-taking constructor copies nothing but the name.
      If (Not ds.Tables("740_209") Is Nothing) Then Tables.Add(New _740_209DataTable(ds.Tables("740_209")))
      DataSetName = ds.DataSetName
      EnforceConstraints = ds.EnforceConstraints
      ' preserveChanges is False, and MissingSchemaAction.Add adds any columns, tables or
      ' constraints that the schema has and this DataSet lacks.
      Merge(ds, False, MissingSchemaAction.Add)
      ' Re-binds the cached fields to the merged table and columns; without this the typed
      ' properties would return Nothing.
      InitVars()
    Else
      InitClass()
    End If
    ' Runs in both branches, after the schema exists, so the serialized row data has tables to
    ' load into.
    GetSerializationData(info, context)
  End Sub

  ''' <summary>
  ''' If no table has that name the field becomes Nothing and the column binding is skipped, so the
  ''' _740_209 property then returns Nothing.
  ''' </summary>
  Friend Sub InitVars()
    dt740_209 = CType(Tables("740_209"), _740_209DataTable)
    If (Not dt740_209 Is Nothing) Then dt740_209.InitVars()
  End Sub

  Private Sub InitClass()
    DataSetName = "ds740_209"
    ' With EnforceConstraints True, the table's unique key is checked as rows are added or their
    ' key values changed.
    EnforceConstraints = True

    dt740_209 = New _740_209DataTable()
    Tables.Add(dt740_209)
  End Sub

  ''' <summary>
  ''' Returning False from this and ShouldSerializeRelations tells designers and serializers that
  ''' consult these methods not to persist the Tables and Relations collections as properties; the
  ''' schema built by the class recreates them.
  ''' </summary>
  Protected Overloads Overrides Function ShouldSerializeTables() As Boolean
    Return (False)
  End Function

  Protected Overloads Overrides Function ShouldSerializeRelations() As Boolean
    Return (False)
  End Function

  ''' <summary>
  ''' Returns the first table whose run-time type is exactly objtype; a derived type does not match,
  ''' because Is compares type identity. Returns Nothing when no table matches. The match is
  ''' converted to DataTableBase at run time, which Option Strict Off allows.
  ''' </summary>
  Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
    Dim dt As DataTable
    For Each dt In Tables
      If (dt.GetType Is objtype) Then
        Return dt
      End If
    Next
    Return Nothing
  End Function

  Public ReadOnly Property _740_209() As _740_209DataTable
    Get
      Return dt740_209
    End Get
  End Property

  ''' <summary>
  ''' The base clone yields a new ds740_209 with the copied schema; InitVars then re-binds dt740_209
  ''' by name so the typed property returns the clone's own table.
  ''' </summary>
  Public Overrides Function Clone() As DataSet
    Dim cln As ds740_209 = CType(MyBase.Clone, ds740_209)
    cln.InitVars()
    Return cln
  End Function

  ''' <summary>
  ''' Typed table; implementing IEnumerable lets For Each run over the table itself and get its
  ''' rows.
  ''' </summary>
  <DebuggerStepThrough()>
  Public Class _740_209DataTable
    Inherits DataTableBase
    Implements IEnumerable

    ''' <summary>
    ''' Column fields are filled by InitClass on creation or by InitVars after a schema-driven
    ''' build, and the Column properties below return them.
    ''' </summary>
    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiavePadreDic As DataColumn
    Private dcChiavePadreCustom As DataColumn
    Private dcChiaveFiglioCustom As DataColumn
    Private dcChiaveFiglioMov As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcChiaveMov As DataColumn
    Private dcTR_Descr As DataColumn
    Private dcTR_ValAtt As DataColumn
    Private dcTR_ValPass As DataColumn
    Private dcTR_NumMod As DataColumn
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn

    ''' <summary>
    ''' Creates the full column schema through InitClass, then sets the DataTableBase properties.
    ''' </summary>
    Friend Sub New()
      MyBase.New("740_209")
      InitClass()
      NomeDatabase = "BNSTUDIO-2025"
      YearForDbUnico = "2025"
      Schema = ""
      OrdineAggiornamento = 0
      ProgramNs = "daltadex"
    End Sub

    ''' <summary>
    ''' Takes only the name of the given table and skips InitClass, so the table starts with no
    ''' columns and every column field stays Nothing until columns are added and InitVars runs. It
    ''' sets the same DataTableBase properties as the other constructor.
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
      MyBase.New(table.TableName)
      NomeDatabase = "BNSTUDIO-2025"
      YearForDbUnico = "2025"
      Schema = ""
      OrdineAggiornamento = 0
      ProgramNs = "daltadex"
    End Sub

    ''' <summary>
    ''' Binds each field by column name. A name missing from the current columns leaves that field
    ''' Nothing, and the matching row property then fails when used.
    ''' </summary>
    Friend Sub InitVars()
      dcFLAG = Columns("FLAG")
      dcDatVar = Columns("DatVar")
      dcOraVar = Columns("OraVar")
      dcFlagEdit = Columns("FlagEdit")
      dcChiavePadreDic = Columns("ChiavePadreDic")
      dcChiavePadreCustom = Columns("ChiavePadreCustom")
      dcChiaveFiglioCustom = Columns("ChiaveFiglioCustom")
      dcChiaveFiglioMov = Columns("ChiaveFiglioMov")
      dcChiaveCustom = Columns("ChiaveCustom")
      dcChiaveMov = Columns("ChiaveMov")
      dcTR_Descr = Columns("TR_Descr")
      dcTR_ValAtt = Columns("TR_ValAtt")
      dcTR_ValPass = Columns("TR_ValPass")
      dcTR_NumMod = Columns("TR_NumMod")
      dcSys_NumArc = Columns("Sys_NumArc")
      dcSys_Identity = Columns("Sys_Identity")
      dcSys_NumDic = Columns("Sys_NumDic")
    End Sub

    ''' <summary>
    ''' The order in which columns are added here is the order of Columns and therefore of each
    ''' row's ItemArray.
    ''' </summary>
    Private Sub InitClass()

      'Campo FLAG
      dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, MappingType.Element)
      ' DataColumn enforces MaxLength when a value is assigned: setting FLAG to a two-character
      ' string such as "AB" throws instead of truncating.
      dcFLAG.MaxLength = 1
      Columns.Add(dcFLAG)

      'Campo DatVar
      dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, MappingType.Element)
      dcDatVar.MaxLength = 6
      Columns.Add(dcDatVar)

      'Campo OraVar
      dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, MappingType.Element)
      dcOraVar.MaxLength = 4
      Columns.Add(dcOraVar)

      'Campo FlagEdit
      dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, MappingType.Element)
      dcFlagEdit.MaxLength = 1
      Columns.Add(dcFlagEdit)

      'Campo ChiavePadreDic
      dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, MappingType.Element)
      dcChiavePadreDic.MaxLength = 4
      ' The PK extended property is only metadata for code that reads ExtendedProperties; the key
      ' itself is set by the UniqueConstraint at the end of this method.
      dcChiavePadreDic.ExtendedProperties.Add("PK", True)
      Columns.Add(dcChiavePadreDic)

      'Campo ChiavePadreCustom
      dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, MappingType.Element)
      dcChiavePadreCustom.MaxLength = 3
      dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
      Columns.Add(dcChiavePadreCustom)

      'Campo ChiaveFiglioCustom
      dcChiaveFiglioCustom = New DataColumn("ChiaveFiglioCustom", GetType(String), Nothing, MappingType.Element)
      dcChiaveFiglioCustom.MaxLength = 3
      dcChiaveFiglioCustom.ExtendedProperties.Add("PK", True)
      Columns.Add(dcChiaveFiglioCustom)

      'Campo ChiaveFiglioMov
      dcChiaveFiglioMov = New DataColumn("ChiaveFiglioMov", GetType(String), Nothing, MappingType.Element)
      dcChiaveFiglioMov.MaxLength = 4
      dcChiaveFiglioMov.ExtendedProperties.Add("PK", True)
      Columns.Add(dcChiaveFiglioMov)

      'Campo ChiaveCustom
      dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, MappingType.Element)
      dcChiaveCustom.MaxLength = 3
      dcChiaveCustom.ExtendedProperties.Add("PK", True)
      Columns.Add(dcChiaveCustom)

      'Campo ChiaveMov
      dcChiaveMov = New DataColumn("ChiaveMov", GetType(String), Nothing, MappingType.Element)
      dcChiaveMov.MaxLength = 4
      dcChiaveMov.ExtendedProperties.Add("PK", True)
      Columns.Add(dcChiaveMov)

      'Campo TR_Descr
      dcTR_Descr = New DataColumn("TR_Descr", GetType(String), Nothing, MappingType.Element)
      dcTR_Descr.MaxLength = 40
      Columns.Add(dcTR_Descr)

      'Campo TR_ValAtt
      dcTR_ValAtt = New DataColumn("TR_ValAtt", GetType(Long), Nothing, MappingType.Element)
      Columns.Add(dcTR_ValAtt)

      'Campo TR_ValPass
      dcTR_ValPass = New DataColumn("TR_ValPass", GetType(Long), Nothing, MappingType.Element)
      Columns.Add(dcTR_ValPass)

      'Campo TR_NumMod
      dcTR_NumMod = New DataColumn("TR_NumMod", GetType(Short), Nothing, MappingType.Element)
      ' TR_NumMod is Short, so it can only hold values from -32768 to 32767.
      Columns.Add(dcTR_NumMod)

      'Campo Sys_NumArc
      dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, MappingType.Element)
      dcSys_NumArc.MaxLength = 3
      Columns.Add(dcSys_NumArc)

      'Campo Sys_Identity
      dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, MappingType.Element)
      ' NewRow fills this column at creation: the first row made gets 1 and the next gets 2. A row
      ' that is created but never added still uses up its number.
      dcSys_Identity.AllowDBNull = False
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1
      Columns.Add(dcSys_Identity)

      'Campo Sys_NumDic
      dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, MappingType.Element)
      ' Sys_NumDic has no default and rejects DBNull, so it must be set before the row is added,
      ' or Rows.Add throws.
      dcSys_NumDic.AllowDBNull = False
      Columns.Add(dcSys_NumDic)

      ' Seven columns form the key, and FindByKey takes its arguments in this same order.
      Dim UqcKey0() As DataColumn = {
        dcChiavePadreDic,
        dcChiavePadreCustom,
        dcChiaveFiglioCustom,
        dcChiaveFiglioMov,
        dcChiaveCustom,
        dcChiaveMov,
        dcSys_NumArc
      }
      ' The True flag makes this the table's primary key. That makes the key columns reject DBNull
      ' and lets Rows.Find work, and a second row with the same seven values is rejected while
      ' constraints are enforced.
      Constraints.Add(New UniqueConstraint("Uqc740_209", UqcKey0, True))
    End Sub

    Public ReadOnly Property FLAGColumn() As DataColumn
      Get
        Return (dcFLAG)
      End Get
    End Property

    Public ReadOnly Property DatVarColumn() As DataColumn
      Get
        Return (dcDatVar)
      End Get
    End Property

    Public ReadOnly Property OraVarColumn() As DataColumn
      Get
        Return (dcOraVar)
      End Get
    End Property

    Public ReadOnly Property FlagEditColumn() As DataColumn
      Get
        Return (dcFlagEdit)
      End Get
    End Property

    Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
      Get
        Return (dcChiavePadreDic)
      End Get
    End Property

    Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
      Get
        Return (dcChiavePadreCustom)
      End Get
    End Property

    Public ReadOnly Property ChiaveFiglioCustomColumn() As DataColumn
      Get
        Return (dcChiaveFiglioCustom)
      End Get
    End Property

    Public ReadOnly Property ChiaveFiglioMovColumn() As DataColumn
      Get
        Return (dcChiaveFiglioMov)
      End Get
    End Property

    Public ReadOnly Property ChiaveCustomColumn() As DataColumn
      Get
        Return (dcChiaveCustom)
      End Get
    End Property

    Public ReadOnly Property ChiaveMovColumn() As DataColumn
      Get
        Return (dcChiaveMov)
      End Get
    End Property

    Public ReadOnly Property TR_DescrColumn() As DataColumn
      Get
        Return (dcTR_Descr)
      End Get
    End Property

    Public ReadOnly Property TR_ValAttColumn() As DataColumn
      Get
        Return (dcTR_ValAtt)
      End Get
    End Property

    Public ReadOnly Property TR_ValPassColumn() As DataColumn
      Get
        Return (dcTR_ValPass)
      End Get
    End Property

    Public ReadOnly Property TR_NumModColumn() As DataColumn
      Get
        Return (dcTR_NumMod)
      End Get
    End Property

    Public ReadOnly Property Sys_NumArcColumn() As DataColumn
      Get
        Return (dcSys_NumArc)
      End Get
    End Property

    Public ReadOnly Property Sys_IdentityColumn() As DataColumn
      Get
        Return (dcSys_Identity)
      End Get
    End Property

    Public ReadOnly Property Sys_NumDicColumn() As DataColumn
      Get
        Return (dcSys_NumDic)
      End Get
    End Property

    ''' <summary>
    ''' Counts every entry in Rows, including rows marked Deleted whose deletion has not been
    ''' accepted yet.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
      Get
        Return (Rows.Count)
      End Get
    End Property

    ''' <summary>
    ''' Indexes Rows by position and casts the result to the typed row; an index outside 0 to
    ''' Count-1 throws.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal index As Integer) As _740_209Row
      Get
        Return (CType(Rows(index), _740_209Row))
      End Get
    End Property

    ''' <summary>
    ''' The base clone builds a fresh table of this type with copied columns; InitVars re-binds the
    ''' column fields to those copies by name.
    ''' </summary>
    Public Overrides Function Clone() As DataTable
      Dim cln As _740_209DataTable = CType(MyBase.Clone, _740_209DataTable)
      cln.InitVars()
      Return cln
    End Function

    ''' <summary>
    ''' NewRow goes through NewRowFromBuilder, so the result is already typed. It stays detached
    ''' until Add_740_209Row is called, although its Sys_Identity is already assigned.
    ''' </summary>
    Public Function New_740_209Row() As _740_209Row
      Return (CType(NewRow, _740_209Row))
    End Function

    ''' <summary>
    ''' Rows.Remove takes the row out and accepts the change, so the row does not appear as deleted
    ''' in later change tracking. Calling Delete on the row instead marks it Deleted.
    ''' </summary>
    Public Sub Remove_740_209Row(ByVal row As _740_209Row)
      Rows.Remove(row)
    End Sub

    ''' <summary>
    ''' This is where the non-null columns and the seven-column key are checked, with an exception
    ''' on a violation. The row must have been created by this table.
    ''' </summary>
    Public Sub Add_740_209Row(ByVal row As _740_209Row)
      Rows.Add(row)
    End Sub

    ''' <summary>
    ''' Yields rows typed as Object; each one can be cast to _740_209Row.
    ''' </summary>
    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
      Return (Rows.GetEnumerator)
    End Function

    ''' <summary>
    ''' The DataTable calls this whenever it creates a row, so every row in this table is a
    ''' _740_209Row.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return (New _740_209Row(builder))
    End Function

    ''' <summary>
    ''' Tells the DataTable which row type to use when it builds typed row arrays.
    ''' </summary>
    Protected Overrides Function GetRowType() As System.Type
      Return (GetType(_740_209Row))
    End Function

    ''' <summary>
    ''' Looks up the primary key with values in constraint order and returns Nothing when no row
    ''' matches. For example, FindByKey(a, b, c, d, e, f, g) finds only the row whose ChiavePadreDic
    ''' through Sys_NumArc equal those seven strings in that order.
    ''' </summary>
    Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveFiglioCustom As String, ByVal ChiaveFiglioMov As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_209Row
      Return (CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveFiglioCustom, ChiaveFiglioMov, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_209Row))
    End Function

  End Class

  ''' <summary>
  ''' Typed row; each property passes the cell value and its column name to the DataRowBase helpers.
  ''' </summary>
  <DebuggerStepThrough()>
  Public Class _740_209Row
    Inherits DataRowBase

    ''' <summary>
    ''' Taken from the owning table when the row is built; every accessor reads its column through
    ''' this field, so the table's column fields must already be bound.
    ''' </summary>
    Private dt740_209 As _740_209DataTable

    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      dt740_209 = CType(Table, _740_209DataTable)
    End Sub

    Public Property FLAG() As String
      Get
        'EXTENSIONS-BEGIN-GET|4
        Return Me.GetFieldString(Me(dt740_209.FLAGColumn), dt740_209.FLAGColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        'EXTENSIONS-BEGIN-SET|4
        Me.SetField(Me(dt740_209.FLAGColumn), Value, dt740_209.FLAGColumn.ColumnName)
      End Set
    End Property

    Public Property DatVar() As String
      Get
        'EXTENSIONS-BEGIN-GET|4
        Return Me.GetFieldString(Me(dt740_209.DatVarColumn), dt740_209.DatVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        'EXTENSIONS-BEGIN-SET|4
        Me.SetField(Me(dt740_209.DatVarColumn), Value, dt740_209.DatVarColumn.ColumnName)
      End Set
    End Property

    Public Property OraVar() As String
      Get
        'EXTENSIONS-BEGIN-GET|4
        Return Me.GetFieldString(Me(dt740_209.OraVarColumn), dt740_209.OraVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        'EXTENSIONS-BEGIN-SET|4
        Me.SetField(Me(dt740_209.OraVarColumn), Value, dt740_209.OraVarColumn.ColumnName)
      End Set
    End Property

    Public Property FlagEdit() As String
      Get
        'EXTENSIONS-BEGIN-GET|4
        Return Me.GetFieldString(Me(dt740_209.FlagEditColumn), dt740_209.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        'EXTENSIONS-BEGIN-SET|4
        Me.SetField(Me(dt740_209.FlagEditColumn), Value, dt740_209.FlagEditColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Part of the primary key, so changing it on a row already in the table re-checks the unique
    ''' key and throws on a duplicate.
    ''' </summary>
    Public Property ChiavePadreDic() As String
      Get
        'EXTENSIONS-BEGIN-GET|4
        Return Me.GetFieldString(Me(dt740_209.ChiavePadreDicColumn), dt740_209.ChiavePadreDicColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        'EXTENSIONS-BEGIN-SET|4
        Me.SetField(Me(dt740_209.ChiavePadreDicColumn), Value, dt740_209.ChiavePadreDicColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreCustom() As String
      Get
        'EXTENSIONS-BEGIN-GET|4
        Return Me.GetFieldString(Me(dt740_209.ChiavePadreCustomColumn), dt740_209.ChiavePadreCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        'EXTENSIONS-BEGIN-SET|4
        Me.SetField(Me(dt740_209.ChiavePadreCustomColumn), Value, dt740_209.ChiavePadreCustomColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveFiglioCustom() As String
      Get
        'EXTENSIONS-BEGIN-GET|4
        Return Me.GetFieldString(Me(dt740_209.ChiaveFiglioCustomColumn), dt740_209.ChiaveFiglioCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        'EXTENSIONS-BEGIN-SET|4
        Me.SetField(Me(dt740_209.ChiaveFiglioCustomColumn), Value, dt740_209.ChiaveFiglioCustomColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveFiglioMov() As String
      Get
        'EXTENSIONS-BEGIN-GET|4
        Return Me.GetFieldString(Me(dt740_209.ChiaveFiglioMovColumn), dt740_209.ChiaveFiglioMovColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        'EXTENSIONS-BEGIN-SET|4
        Me.SetField(Me(dt740_209.ChiaveFiglioMovColumn), Value, dt740_209.ChiaveFiglioMovColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveCustom() As String
      Get
        'EXTENSIONS-BEGIN-GET|4
        Return Me.GetFieldString(Me(dt740_209.ChiaveCustomColumn), dt740_209.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        'EXTENSIONS-BEGIN-SET|4
        Me.SetField(Me(dt740_209.ChiaveCustomColumn), Value, dt740_209.ChiaveCustomColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveMov() As String
      Get
        'EXTENSIONS-BEGIN-GET|4
        Return Me.GetFieldString(Me(dt740_209.ChiaveMovColumn), dt740_209.ChiaveMovColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        'EXTENSIONS-BEGIN-SET|4
        Me.SetField(Me(dt740_209.ChiaveMovColumn), Value, dt740_209.ChiaveMovColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The column limits TR_Descr to 40 characters, so a longer value is rejected on assignment.
    ''' </summary>
    Public Property TR_Descr() As String
      Get
        'EXTENSIONS-BEGIN-GET|4
        Return Me.GetFieldString(Me(dt740_209.TR_DescrColumn), dt740_209.TR_DescrColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        'EXTENSIONS-BEGIN-SET|4
        Me.SetField(Me(dt740_209.TR_DescrColumn), Value, dt740_209.TR_DescrColumn.ColumnName)
      End Set
    End Property

    Public Property TR_ValAtt() As Long
      Get
        'EXTENSIONS-BEGIN-GET|4
        Return Me.GetFieldlong(Me(dt740_209.TR_ValAttColumn), dt740_209.TR_ValAttColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        'EXTENSIONS-BEGIN-SET|4
        Me.SetField(Me(dt740_209.TR_ValAttColumn), Value, dt740_209.TR_ValAttColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Read-only overload: passes bolNegative unchanged to GetFieldlong along with the column name.
    ''' Writes go through the TR_ValAtt property that takes no argument.
    ''' </summary>
    Public ReadOnly Property TR_ValAtt(ByVal bolNegative As Boolean) As Long
      Get
        'EXTENSIONS-BEGIN-GET|4
        Dim NomeColonnaLocal As String = dt740_209.TR_ValAttColumn.ColumnName
        Return Me.GetFieldlong(Me(dt740_209.TR_ValAttColumn), NomeColonnaLocal, bolNegative)
      End Get
    End Property

    Public Property TR_ValPass() As Long
      Get
        'EXTENSIONS-BEGIN-GET|4
        Return Me.GetFieldlong(Me(dt740_209.TR_ValPassColumn), dt740_209.TR_ValPassColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        'EXTENSIONS-BEGIN-SET|4
        Me.SetField(Me(dt740_209.TR_ValPassColumn), Value, dt740_209.TR_ValPassColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Same pattern as the TR_ValAtt overload, applied to TR_ValPass.
    ''' </summary>
    Public ReadOnly Property TR_ValPass(ByVal bolNegative As Boolean) As Long
      Get
        'EXTENSIONS-BEGIN-GET|4
        Dim NomeColonnaLocal As String = dt740_209.TR_ValPassColumn.ColumnName
        Return Me.GetFieldlong(Me(dt740_209.TR_ValPassColumn), NomeColonnaLocal, bolNegative)
      End Get
    End Property

    Public Property TR_NumMod() As Short
      Get
        'EXTENSIONS-BEGIN-GET|4
        Return Me.GetFieldShort(Me(dt740_209.TR_NumModColumn), dt740_209.TR_NumModColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        'EXTENSIONS-BEGIN-SET|4
        Me.SetField(Me(dt740_209.TR_NumModColumn), Value, dt740_209.TR_NumModColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Sys_NumArc is the last of the seven key columns, so changing it on a row already in the
    ''' table can collide with another row's key.
    ''' </summary>
    Public Property Sys_NumArc() As String
      Get
        'EXTENSIONS-BEGIN-GET|4
        Return Me.GetFieldString(Me(dt740_209.Sys_NumArcColumn), dt740_209.Sys_NumArcColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        'EXTENSIONS-BEGIN-SET|4
        Me.SetField(Me(dt740_209.Sys_NumArcColumn), Value, dt740_209.Sys_NumArcColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Writing Sys_Identity replaces the value that AutoIncrement assigned. Duplicates are not
    ''' blocked, because this column is not in the unique key.
    ''' </summary>
    Public Property Sys_Identity() As Integer
      Get
        'EXTENSIONS-BEGIN-GET|4
        Return Me.GetFieldInt(Me(dt740_209.Sys_IdentityColumn), dt740_209.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        'EXTENSIONS-BEGIN-SET|4
        Me.SetField(Me(dt740_209.Sys_IdentityColumn), Value, dt740_209.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Must hold a value before the row is added, because the column rejects DBNull.
    ''' </summary>
    Public Property Sys_NumDic() As Integer
      Get
        'EXTENSIONS-BEGIN-GET|4
        Return Me.GetFieldInt(Me(dt740_209.Sys_NumDicColumn), dt740_209.Sys_NumDicColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        'EXTENSIONS-BEGIN-SET|4
        Me.SetField(Me(dt740_209.Sys_NumDicColumn), Value, dt740_209.Sys_NumDicColumn.ColumnName)
      End Set
    End Property

  End Class

End Class
