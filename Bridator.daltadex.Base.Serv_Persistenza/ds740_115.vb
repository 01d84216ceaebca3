' Defines a typed DataSet that holds one table, "740_115", whose nested typed table declares
' twenty columns with a composite primary key, and whose typed row exposes each column as a
' property. A new set runs InitClass, which builds the typed table; that table's own InitClass
' creates its columns and constraint. The deserialization constructor instead rebuilds the table
' from an XML schema string and then calls InitVars to point the cached table and column fields at
' the objects now in the collections. Any code that replaces tables or columns, as Clone does,
' must call InitVars afterwards, or the cached fields and every row property that reads them go
' stale. Row getters pass each cell through DataRowBase's GetField* helpers, and row setters pass
' each cell through SetField, before writing it back.
Option Strict Off
Option Explicit On

Imports System.IO
Imports System.Data
Imports System.Xml
Imports System.Runtime.Serialization
Imports Bridator.Framework.Base.Serv_DefBase

  
<Serializable(),  _
 DebuggerStepThrough()>  _
Public Class ds740_115
  Inherits DataSetBase
  
  ''' <summary>
  ''' Cached reference to the typed table, read by the _740_115 property. It stays Nothing when the
  ''' deserialized schema has no table named "740_115", and InitVars must refresh it whenever the
  ''' Tables collection changes.
  ''' </summary>
  Private dt740_115 As _740_115DataTable
  
  Public Sub New()
    MyBase.New ()
    
    InitClass()
  End Sub 
  
  ''' <summary>
  ''' Rebuilds the set during deserialization: the schema comes from the "XmlSchema" entry, and the
  ''' row data is loaded afterwards by GetSerializationData.
  ''' </summary>
  Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
    MyBase.New()

    Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

    ' When no schema string was serialized, the set falls back to the same layout a new instance
    ' gets, built by InitClass.
    If Not (strSchema Is Nothing) Then
      Dim ds As DataSet = New DataSet()
      ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
      
      If Not (ds.Tables("740_115") Is Nothing) Then
			' The typed table is added before the Merge, so Merge fills this instance rather than
			' creating a plain DataTable with the same name. This constructor overload adds no
			' columns, so the columns come from the schema when Merge runs with
			' MissingSchemaAction.Add.
			tables.Add(New _740_115DataTable(ds.Tables("740_115")))

      End If
       
      Me.DataSetName = ds.DataSetName
      ' EnforceConstraints is copied from the schema set before merging, so the merged constraints
      ' are checked the same way they were in the serialized set.
      Me.EnforceConstraints = ds.EnforceConstraints
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      ' InitVars runs after Merge because the column fields can only be bound once the merged
      ' columns exist.
      Me.InitVars()
    Else
      InitClass()
    End If

    ' Loads the serialized data into the tables now in place, so it has to come after both the
    ' schema branch and the InitClass branch.
    Me.GetSerializationData(info, context)
  End Sub   
  
  ''' <summary>
  ''' Rebinds the cached table and, through the table's InitVars, its column fields by name. If
  ''' "740_115" is missing, the CType of Nothing leaves dt740_115 Nothing and the nested call is
  ''' skipped.
  ''' </summary>
  Friend Sub InitVars()
    dt740_115 = CType(Tables("740_115"), _740_115DataTable)
    
    If Not (dt740_115 Is Nothing) Then
      dt740_115.InitVars()
    End If
  End Sub
  
  ''' <summary>
  ''' Builds the default layout: the set name, constraint checking switched on, and one typed table
  ''' with its full column list.
  ''' </summary>
  Private Sub InitClass()
    Me.DataSetName = "ds740_115"
    Me.EnforceConstraints = true
    
    dt740_115 = New _740_115DataTable
    Tables.Add(dt740_115)
  End Sub
  
  ''' <summary>
  ''' Returning False keeps the Tables collection from being persisted as a property; the table is
  ''' recreated by InitClass or from the schema string instead.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function
  
  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function
  
  ''' <summary>
  ''' Returns the first table whose runtime type equals objtype exactly, so a table of a derived
  ''' type does not match. Returns Nothing when no table matches, including when the set has no
  ''' tables.
  ''' </summary>
  Public Function GetTabellaByType(objtype As System.Type) As DataTableBase
    
    Dim dt As DataTable
    For Each dt In Tables
      If Equals(dt.GetType(), objtype) Then
        Return CType(dt, DataTableBase)
      End If
    Next 
    
    Return Nothing
  End Function
  
  Public ReadOnly Property _740_115() As _740_115DataTable
    Get
      Return Me.dt740_115
    End Get
  End Property
  
  ''' <summary>
  ''' The base clone yields a new ds740_115 whose table is a copy. InitVars rebinds dt740_115 to the
  ''' clone's own table; without it, the field could refer to a table that is not in the clone's
  ''' collection.
  ''' </summary>
  Public overrides Function Clone() As System.Data.DataSet
     Dim ds As ds740_115 = CType(MyBase.Clone(), ds740_115)

     ds.InitVars()

     Return ds
  End Function

  ''' <summary>
  ''' Typed table: it defines the column layout and the five-column primary key, and it creates,
  ''' finds, adds and removes rows as _740_115Row instances.
  ''' </summary>
  <DebuggerStepThrough()>  _
  Public Class _740_115DataTable
    Inherits DataTableBase
    Implements IEnumerable
    
    ''' <summary>
    ''' Cached column references used by the row properties. InitClass sets them when it creates the
    ''' columns, and InitVars sets them by name lookup when the columns come from elsewhere.
    ''' </summary>
    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiavePadre As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcChiaveMov As DataColumn
    Private dcNumOrdine As DataColumn
    Private dcModNumero As DataColumn
    Private dcDataEstr As DataColumn
    Private dcSerie As DataColumn
    Private dcNumEstr As DataColumn
    Private dcSottNum As DataColumn
    Private dcCodComUffReg As DataColumn
    Private dcCodIdContr As DataColumn
    Private dcBarr30GG As DataColumn
    Private dcAnnoPresEstr As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_ProcessId As DataColumn
    Private dcSys_UserNumber As DataColumn
    
    Friend Sub New()
      ' The table name "740_115" must match the name the outer set uses in InitVars and in the
      ' deserialization constructor, or those lookups return Nothing.
      MyBase.New("740_115")
	  InitClass
      ' The same five DataTableBase settings are repeated in the other constructor, so a change
      ' here must be made there too.
      Me.NomeDatabase = "BNSTUDIO-2025"
      Me.YearForDbUnico = "2025"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "daltadex"
    End Sub

    ''' <summary>
    ''' Creates the table with the given name only: no columns are created here, and none are copied
    ''' from the table argument. The caller must supply the columns, as the deserialization Merge
    ''' does, and then call InitVars.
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
    ''' DataColumnCollection returns Nothing for a name it does not hold, so a column missing from a
    ''' merged schema leaves its field Nothing. The matching row property then fails when it reads
    ''' ColumnName.
    ''' </summary>
    Friend Sub InitVars()
      dcFLAG = MyBase.Columns("FLAG")
      dcDatVar = MyBase.Columns("DatVar")
      dcOraVar = MyBase.Columns("OraVar")
      dcFlagEdit = MyBase.Columns("FlagEdit")
      dcChiavePadre = MyBase.Columns("ChiavePadre")
      dcChiaveCustom = MyBase.Columns("ChiaveCustom")
      dcChiaveMov = MyBase.Columns("ChiaveMov")
      dcNumOrdine = MyBase.Columns("NumOrdine")
      dcModNumero = MyBase.Columns("ModNumero")
      dcDataEstr = MyBase.Columns("DataEstr")
      dcSerie = MyBase.Columns("Serie")
      dcNumEstr = MyBase.Columns("NumEstr")
      dcSottNum = MyBase.Columns("SottNum")
      dcCodComUffReg = MyBase.Columns("CodComUffReg")
      dcCodIdContr = MyBase.Columns("CodIdContr")
      dcBarr30GG = MyBase.Columns("Barr30GG")
      dcAnnoPresEstr = MyBase.Columns("AnnoPresEstr")
      dcSys_Identity = MyBase.Columns("Sys_Identity")
      dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
      dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
    End Sub


    ''' <summary>
    ''' Creates the columns in a fixed order and then the composite key. MaxLength on string columns
    ''' is enforced when a value is stored, so storing "AB" in FLAG (MaxLength 1) raises an
    ''' ArgumentException.
    ''' </summary>
    Private Sub InitClass()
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
      
      dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiavePadre.MaxLength = 4
      ' The "PK" extended property only tags the column for code that reads ExtendedProperties;
      ' the table's actual key is the five-column constraint added at the end of InitClass.
      dcChiavePadre.ExtendedProperties.Add("PK", true)
      MyBase.Columns.Add(dcChiavePadre)
      
      dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiaveCustom.MaxLength = 3
      dcChiaveCustom.ExtendedProperties.Add("PK", true)
      MyBase.Columns.Add(dcChiaveCustom)
      
      dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiaveMov.MaxLength = 4
      dcChiaveMov.ExtendedProperties.Add("PK", true)
      MyBase.Columns.Add(dcChiaveMov)
      
      ' The two Int16 columns have no MaxLength; their range is that of Int16, -32768 to 32767.
      dcNumOrdine = New DataColumn("NumOrdine", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcNumOrdine)
      
      dcModNumero = New DataColumn("ModNumero", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcModNumero)
      
      dcDataEstr = New DataColumn("DataEstr", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcDataEstr.MaxLength = 8
      MyBase.Columns.Add(dcDataEstr)
      
      dcSerie = New DataColumn("Serie", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcSerie.MaxLength = 2
      MyBase.Columns.Add(dcSerie)
      
      dcNumEstr = New DataColumn("NumEstr", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcNumEstr.MaxLength = 9
      MyBase.Columns.Add(dcNumEstr)
      
      dcSottNum = New DataColumn("SottNum", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcSottNum.MaxLength = 3
      MyBase.Columns.Add(dcSottNum)
      
      dcCodComUffReg = New DataColumn("CodComUffReg", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCodComUffReg.MaxLength = 3
      MyBase.Columns.Add(dcCodComUffReg)
      
      dcCodIdContr = New DataColumn("CodIdContr", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCodIdContr.MaxLength = 17
      MyBase.Columns.Add(dcCodIdContr)
      
      dcBarr30GG = New DataColumn("Barr30GG", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcBarr30GG.MaxLength = 1
      MyBase.Columns.Add(dcBarr30GG)
      
      dcAnnoPresEstr = New DataColumn("AnnoPresEstr", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcAnnoPresEstr.MaxLength = 4
      MyBase.Columns.Add(dcAnnoPresEstr)
      
      ' Sys_Identity is numbered by the table itself. The first row created gets 1, the next gets
      ' 2, and so on. The column is not part of the key, and AllowDBNull False rejects a Nothing
      ' value.
      dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      dcSys_Identity.AllowDBNull = false
      dcSys_Identity.AutoIncrement = true
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1
      MyBase.Columns.Add(dcSys_Identity)
      
      ' Sys_ProcessId and Sys_UserNumber set no AllowDBNull here, but as primary key columns they
      ' become non-nullable once the constraint below is added.
      dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcSys_ProcessId)
      
      dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcSys_UserNumber)
      ' A UniqueConstraint with isPrimaryKey True also becomes the table's PrimaryKey, which is
      ' what Rows.Find in FindByKey depends on. Because the key includes both Sys_ columns, two
      ' rows with the same ChiavePadre, ChiaveCustom and ChiaveMov are allowed when their
      ' Sys_ProcessId or Sys_UserNumber differ. A full five-way duplicate raises a
      ' ConstraintException while constraints are enforced.
      MyBase.Constraints.Add(New UniqueConstraint("Uqc740_115", New DataColumn() {dcChiavePadre,dcChiaveCustom,dcChiaveMov,dcSys_ProcessId,dcSys_UserNumber}, true))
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

    Public ReadOnly Property ChiavePadreColumn() As DataColumn
      Get
        Return dcChiavePadre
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

    Public ReadOnly Property NumOrdineColumn() As DataColumn
      Get
        Return dcNumOrdine
      End Get
    End Property

    Public ReadOnly Property ModNumeroColumn() As DataColumn
      Get
        Return dcModNumero
      End Get
    End Property

    Public ReadOnly Property DataEstrColumn() As DataColumn
      Get
        Return dcDataEstr
      End Get
    End Property

    Public ReadOnly Property SerieColumn() As DataColumn
      Get
        Return dcSerie
      End Get
    End Property

    Public ReadOnly Property NumEstrColumn() As DataColumn
      Get
        Return dcNumEstr
      End Get
    End Property

    Public ReadOnly Property SottNumColumn() As DataColumn
      Get
        Return dcSottNum
      End Get
    End Property

    Public ReadOnly Property CodComUffRegColumn() As DataColumn
      Get
        Return dcCodComUffReg
      End Get
    End Property

    Public ReadOnly Property CodIdContrColumn() As DataColumn
      Get
        Return dcCodIdContr
      End Get
    End Property

    Public ReadOnly Property Barr30GGColumn() As DataColumn
      Get
        Return dcBarr30GG
      End Get
    End Property

    Public ReadOnly Property AnnoPresEstrColumn() As DataColumn
      Get
        Return dcAnnoPresEstr
      End Get
    End Property

    Public ReadOnly Property Sys_IdentityColumn() As DataColumn
      Get
        Return dcSys_Identity
      End Get
    End Property

    Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
      Get
        Return dcSys_ProcessId
      End Get
    End Property

    Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
      Get
        Return dcSys_UserNumber
      End Get
    End Property

    ''' <summary>
    ''' Rows.Count also counts rows that are marked Deleted but not yet accepted, so Count and Item
    ''' can reach rows whose fields can no longer be read.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
      Get
        Return MyBase.Rows.Count
      End Get
    End Property
    
    Public Default ReadOnly Property Item(ByVal index As Integer) As _740_115Row
      Get
        Return CType(Rows(index), _740_115Row)
      End Get
    End Property

    ''' <summary>
    ''' Rebinds the cloned table's column fields to the clone's own columns; without InitVars, the
    ''' row properties of the clone would go through fields that refer to columns of another table.
    ''' </summary>
    Public overrides Function Clone() As System.Data.DataTable
       Dim dt As _740_115DataTable = CType(MyBase.Clone(), _740_115DataTable)

       dt.InitVars()

       Return dt
    End Function
    
    ''' <summary>
    ''' The row comes from NewRowFromBuilder, so the cast holds. It is detached, and already carries
    ''' its next Sys_Identity value, until Add_740_115Row attaches it.
    ''' </summary>
    Public Function New_740_115Row() As _740_115Row
      Return CType(Me.NewRow, _740_115Row)
    End Function
    
    ''' <summary>
    ''' Rows.Remove takes the row out at once instead of leaving it marked Deleted, so the removal
    ''' is not kept as a pending deletion in the table's change tracking.
    ''' </summary>
    Public Sub Remove_740_115Row(ByVal row As _740_115Row)
      Rows.Remove(row)
    End Sub
    
    ''' <summary>
    ''' Adding checks the row against the key constraint; a duplicate of all five key values throws,
    ''' and the row is not added.
    ''' </summary>
    Public Sub Add_740_115Row(ByVal row As _740_115Row)
      Rows.Add(row)
    End Sub
    
    ''' <summary>
    ''' Enumerates Rows directly, so the items are _740_115Row instances and include rows marked
    ''' Deleted.
    ''' </summary>
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements IEnumerable.GetEnumerator
      Return Rows.GetEnumerator
    End Function
  
    ''' <summary>
    ''' Together with GetRowType, makes every row the table creates a _740_115Row, which the casts
    ''' in Item, New_740_115Row and FindByKey rely on.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New _740_115Row(builder)
    End Function
    
	Protected Overrides Function GetRowType() As System.Type
		Return GetType(_740_115Row)
	End Function
  
	''' <summary>
	''' The arguments must follow the key order set in InitClass: ChiavePadre, ChiaveCustom,
	''' ChiaveMov, Sys_ProcessId, Sys_UserNumber. Returns Nothing when no row has that key.
	''' </summary>
	Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_ProcessId As Int32, ByVal Sys_UserNumber As Int32) As _740_115Row
		 Return CType(MyBase.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}), _740_115Row)
	End Function
  End Class


  ''' <summary>
  ''' Typed row: each property reads or writes one column of its table, through that table's cached
  ''' DataColumn fields.
  ''' </summary>
  <DebuggerStepThrough()>  _
  Public Class _740_115Row
    Inherits DataRowBase
    
    Private dt740_115 As _740_115DataTable

    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
    
      ' The table is cached once, at construction; the cast succeeds because rows are created only
      ' through the typed table's NewRowFromBuilder.
      dt740_115 = CType(Me.Table, _740_115DataTable)
	End Sub
    
    Public Property FLAG() As String
      Get
        Dim col As DataColumn = dt740_115.FLAGColumn          
        Dim val As Object = Me(col)
        ' After GetFieldString the value is written back to the column only if it no longer
        ' matches the cell. A plain read therefore raises no column change events and leaves an
        ' Unchanged row Unchanged. The same pattern repeats in every getter below.
        Dim res As String = MyBase.GetFieldString(val, dt740_115.FLAGColumn.ColumnName)
        If Not Object.Equals(Me(col), val) Then Me(col) = val
        Return res
      End Get

      Set
        Dim col As DataColumn = dt740_115.FLAGColumn          
        Dim val As Object = Me(col)
        ' Whatever val holds after SetField returns is stored, and the next line is the only write
        ' to the row. Unlike the getters, setters write every time, so MaxLength and the key
        ' constraint are checked at this point.
        Call MyBase.SetField(val, value, dt740_115.FLAGColumn.ColumnName)
        Me(col) = val
      End Set
    End Property

    Public Property DatVar() As String
      Get
        Dim col As DataColumn = dt740_115.DatVarColumn          
        Dim val As Object = Me(col)
        Dim res As String = MyBase.GetFieldString(val, dt740_115.DatVarColumn.ColumnName)
        If Not Object.Equals(Me(col), val) Then Me(col) = val
        Return res
      End Get

      Set
        Dim col As DataColumn = dt740_115.DatVarColumn          
        Dim val As Object = Me(col)
        Call MyBase.SetField(val, value, dt740_115.DatVarColumn.ColumnName)
        Me(col) = val
      End Set
    End Property

    Public Property OraVar() As String
      Get
        Dim col As DataColumn = dt740_115.OraVarColumn          
        Dim val As Object = Me(col)
        Dim res As String = MyBase.GetFieldString(val, dt740_115.OraVarColumn.ColumnName)
        If Not Object.Equals(Me(col), val) Then Me(col) = val
        Return res
      End Get

      Set
        Dim col As DataColumn = dt740_115.OraVarColumn          
        Dim val As Object = Me(col)
        Call MyBase.SetField(val, value, dt740_115.OraVarColumn.ColumnName)
        Me(col) = val
      End Set
    End Property

    Public Property FlagEdit() As String
      Get
        Dim col As DataColumn = dt740_115.FlagEditColumn          
        Dim val As Object = Me(col)
        Dim res As String = MyBase.GetFieldString(val, dt740_115.FlagEditColumn.ColumnName)
        If Not Object.Equals(Me(col), val) Then Me(col) = val
        Return res
      End Get

      Set
        Dim col As DataColumn = dt740_115.FlagEditColumn          
        Dim val As Object = Me(col)
        Call MyBase.SetField(val, value, dt740_115.FlagEditColumn.ColumnName)
        Me(col) = val
      End Set
    End Property

    ''' <summary>
    ''' ChiavePadre, ChiaveCustom and ChiaveMov are key columns: setting one on an attached row is
    ''' checked against the five-column key, and a duplicate raises a ConstraintException while
    ''' constraints are enforced.
    ''' </summary>
    Public Property ChiavePadre() As String
      Get
        Dim col As DataColumn = dt740_115.ChiavePadreColumn          
        Dim val As Object = Me(col)
        Dim res As String = MyBase.GetFieldString(val, dt740_115.ChiavePadreColumn.ColumnName)
        If Not Object.Equals(Me(col), val) Then Me(col) = val
        Return res
      End Get

      Set
        Dim col As DataColumn = dt740_115.ChiavePadreColumn          
        Dim val As Object = Me(col)
        Call MyBase.SetField(val, value, dt740_115.ChiavePadreColumn.ColumnName)
        Me(col) = val
      End Set
    End Property

    Public Property ChiaveCustom() As String
      Get
        Dim col As DataColumn = dt740_115.ChiaveCustomColumn          
        Dim val As Object = Me(col)
        Dim res As String = MyBase.GetFieldString(val, dt740_115.ChiaveCustomColumn.ColumnName)
        If Not Object.Equals(Me(col), val) Then Me(col) = val
        Return res
      End Get

      Set
        Dim col As DataColumn = dt740_115.ChiaveCustomColumn          
        Dim val As Object = Me(col)
        Call MyBase.SetField(val, value, dt740_115.ChiaveCustomColumn.ColumnName)
        Me(col) = val
      End Set
    End Property

    Public Property ChiaveMov() As String
      Get
        Dim col As DataColumn = dt740_115.ChiaveMovColumn          
        Dim val As Object = Me(col)
        Dim res As String = MyBase.GetFieldString(val, dt740_115.ChiaveMovColumn.ColumnName)
        If Not Object.Equals(Me(col), val) Then Me(col) = val
        Return res
      End Get

      Set
        Dim col As DataColumn = dt740_115.ChiaveMovColumn          
        Dim val As Object = Me(col)
        Call MyBase.SetField(val, value, dt740_115.ChiaveMovColumn.ColumnName)
        Me(col) = val
      End Set
    End Property

    ''' <summary>
    ''' NumOrdine and ModNumero use GetFieldShort, so their getters return Int16 rather than String;
    ''' the write-back on mismatch works as in the string getters.
    ''' </summary>
    Public Property NumOrdine() As Int16
      Get
        Dim col As DataColumn = dt740_115.NumOrdineColumn          
        Dim val As Object = Me(col)
        Dim res As Int16 = MyBase.GetFieldShort(val, dt740_115.NumOrdineColumn.ColumnName)
        If Not Object.Equals(Me(col), val) Then Me(col) = val
        Return res
      End Get

      Set
        Dim col As DataColumn = dt740_115.NumOrdineColumn          
        Dim val As Object = Me(col)
        Call MyBase.SetField(val, value, dt740_115.NumOrdineColumn.ColumnName)
        Me(col) = val
      End Set
    End Property

    Public Property ModNumero() As Int16
      Get
        Dim col As DataColumn = dt740_115.ModNumeroColumn          
        Dim val As Object = Me(col)
        Dim res As Int16 = MyBase.GetFieldShort(val, dt740_115.ModNumeroColumn.ColumnName)
        If Not Object.Equals(Me(col), val) Then Me(col) = val
        Return res
      End Get

      Set
        Dim col As DataColumn = dt740_115.ModNumeroColumn          
        Dim val As Object = Me(col)
        Call MyBase.SetField(val, value, dt740_115.ModNumeroColumn.ColumnName)
        Me(col) = val
      End Set
    End Property

    Public Property DataEstr() As String
      Get
        Dim col As DataColumn = dt740_115.DataEstrColumn          
        Dim val As Object = Me(col)
        Dim res As String = MyBase.GetFieldString(val, dt740_115.DataEstrColumn.ColumnName)
        If Not Object.Equals(Me(col), val) Then Me(col) = val
        Return res
      End Get

      Set
        Dim col As DataColumn = dt740_115.DataEstrColumn          
        Dim val As Object = Me(col)
        Call MyBase.SetField(val, value, dt740_115.DataEstrColumn.ColumnName)
        Me(col) = val
      End Set
    End Property

    Public Property Serie() As String
      Get
        Dim col As DataColumn = dt740_115.SerieColumn          
        Dim val As Object = Me(col)
        Dim res As String = MyBase.GetFieldString(val, dt740_115.SerieColumn.ColumnName)
        If Not Object.Equals(Me(col), val) Then Me(col) = val
        Return res
      End Get

      Set
        Dim col As DataColumn = dt740_115.SerieColumn          
        Dim val As Object = Me(col)
        Call MyBase.SetField(val, value, dt740_115.SerieColumn.ColumnName)
        Me(col) = val
      End Set
    End Property

    Public Property NumEstr() As String
      Get
        Dim col As DataColumn = dt740_115.NumEstrColumn          
        Dim val As Object = Me(col)
        Dim res As String = MyBase.GetFieldString(val, dt740_115.NumEstrColumn.ColumnName)
        If Not Object.Equals(Me(col), val) Then Me(col) = val
        Return res
      End Get

      Set
        Dim col As DataColumn = dt740_115.NumEstrColumn          
        Dim val As Object = Me(col)
        Call MyBase.SetField(val, value, dt740_115.NumEstrColumn.ColumnName)
        Me(col) = val
      End Set
    End Property

    Public Property SottNum() As String
      Get
        Dim col As DataColumn = dt740_115.SottNumColumn          
        Dim val As Object = Me(col)
        Dim res As String = MyBase.GetFieldString(val, dt740_115.SottNumColumn.ColumnName)
        If Not Object.Equals(Me(col), val) Then Me(col) = val
        Return res
      End Get

      Set
        Dim col As DataColumn = dt740_115.SottNumColumn          
        Dim val As Object = Me(col)
        Call MyBase.SetField(val, value, dt740_115.SottNumColumn.ColumnName)
        Me(col) = val
      End Set
    End Property

    Public Property CodComUffReg() As String
      Get
        Dim col As DataColumn = dt740_115.CodComUffRegColumn          
        Dim val As Object = Me(col)
        Dim res As String = MyBase.GetFieldString(val, dt740_115.CodComUffRegColumn.ColumnName)
        If Not Object.Equals(Me(col), val) Then Me(col) = val
        Return res
      End Get

      Set
        Dim col As DataColumn = dt740_115.CodComUffRegColumn          
        Dim val As Object = Me(col)
        Call MyBase.SetField(val, value, dt740_115.CodComUffRegColumn.ColumnName)
        Me(col) = val
      End Set
    End Property

    Public Property CodIdContr() As String
      Get
        Dim col As DataColumn = dt740_115.CodIdContrColumn          
        Dim val As Object = Me(col)
        Dim res As String = MyBase.GetFieldString(val, dt740_115.CodIdContrColumn.ColumnName)
        If Not Object.Equals(Me(col), val) Then Me(col) = val
        Return res
      End Get

      Set
        Dim col As DataColumn = dt740_115.CodIdContrColumn          
        Dim val As Object = Me(col)
        Call MyBase.SetField(val, value, dt740_115.CodIdContrColumn.ColumnName)
        Me(col) = val
      End Set
    End Property

    Public Property Barr30GG() As String
      Get
        Dim col As DataColumn = dt740_115.Barr30GGColumn          
        Dim val As Object = Me(col)
        Dim res As String = MyBase.GetFieldString(val, dt740_115.Barr30GGColumn.ColumnName)
        If Not Object.Equals(Me(col), val) Then Me(col) = val
        Return res
      End Get

      Set
        Dim col As DataColumn = dt740_115.Barr30GGColumn          
        Dim val As Object = Me(col)
        Call MyBase.SetField(val, value, dt740_115.Barr30GGColumn.ColumnName)
        Me(col) = val
      End Set
    End Property

    Public Property AnnoPresEstr() As String
      Get
        Dim col As DataColumn = dt740_115.AnnoPresEstrColumn          
        Dim val As Object = Me(col)
        Dim res As String = MyBase.GetFieldString(val, dt740_115.AnnoPresEstrColumn.ColumnName)
        If Not Object.Equals(Me(col), val) Then Me(col) = val
        Return res
      End Get

      Set
        Dim col As DataColumn = dt740_115.AnnoPresEstrColumn          
        Dim val As Object = Me(col)
        Call MyBase.SetField(val, value, dt740_115.AnnoPresEstrColumn.ColumnName)
        Me(col) = val
      End Set
    End Property

    ''' <summary>
    ''' Sys_Identity has a setter even though the table auto-numbers it, so an assigned value
    ''' replaces the generated one.
    ''' </summary>
    Public Property Sys_Identity() As Int32
      Get
        Dim col As DataColumn = dt740_115.Sys_IdentityColumn          
        Dim val As Object = Me(col)
        Dim res As Int32 = MyBase.GetFieldInt(val, dt740_115.Sys_IdentityColumn.ColumnName)
        If Not Object.Equals(Me(col), val) Then Me(col) = val
        Return res
      End Get

      Set
        Dim col As DataColumn = dt740_115.Sys_IdentityColumn          
        Dim val As Object = Me(col)
        Call MyBase.SetField(val, value, dt740_115.Sys_IdentityColumn.ColumnName)
        Me(col) = val
      End Set
    End Property

    ''' <summary>
    ''' Sys_ProcessId and Sys_UserNumber complete the row's key; FindByKey must be given the same
    ''' values these properties hold to find the row.
    ''' </summary>
    Public Property Sys_ProcessId() As Int32
      Get
        Dim col As DataColumn = dt740_115.Sys_ProcessIdColumn          
        Dim val As Object = Me(col)
        Dim res As Int32 = MyBase.GetFieldInt(val, dt740_115.Sys_ProcessIdColumn.ColumnName)
        If Not Object.Equals(Me(col), val) Then Me(col) = val
        Return res
      End Get

      Set
        Dim col As DataColumn = dt740_115.Sys_ProcessIdColumn          
        Dim val As Object = Me(col)
        Call MyBase.SetField(val, value, dt740_115.Sys_ProcessIdColumn.ColumnName)
        Me(col) = val
      End Set
    End Property

    Public Property Sys_UserNumber() As Int32
      Get
        Dim col As DataColumn = dt740_115.Sys_UserNumberColumn          
        Dim val As Object = Me(col)
        Dim res As Int32 = MyBase.GetFieldInt(val, dt740_115.Sys_UserNumberColumn.ColumnName)
        If Not Object.Equals(Me(col), val) Then Me(col) = val
        Return res
      End Get

      Set
        ' Changing Sys_UserNumber on an attached row changes its key, so it can collide with
        ' another row that shares the other four key values.
        Dim col As DataColumn = dt740_115.Sys_UserNumberColumn          
        Dim val As Object = Me(col)
        Call MyBase.SetField(val, value, dt740_115.Sys_UserNumberColumn.ColumnName)
        Me(col) = val
      End Set
    End Property

  End Class
  
End Class
