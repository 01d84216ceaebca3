' Defines a typed ADO.NET DataSet holding a single table named "740_665", together with its typed
' table and typed row classes. The outer dataset either creates that table in code or, when
' deserialized, rebuilds it from an embedded XML schema, and it keeps a field pointing at the
' table. The table class builds nineteen columns and a five-column primary-key unique constraint,
' and exposes each column through a property. The row class reads and writes those columns through
' helper methods inherited from DataRowBase. Each way of producing an instance (construction,
' deserialization, Clone) ends by binding the cached table and column fields, since the typed
' properties return only those fields.
Option Strict Off
Option Explicit On

Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' DebuggerStepThrough makes the debugger step over the code of this class and its nested classes
''' instead of stopping inside it.
''' </summary>
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
 Public Class ds740_665 : Inherits DataSetBase


#Region " Declarations "
  ''' <summary>
  ''' Typed reference to the "740_665" table inside Tables. InitClass or InitVars sets it, and it
  ''' stays Nothing if no table of that name exists after deserialization.
  ''' </summary>
  Private dt740_665 As _740_665DataTable
#End Region

#Region "Classe DataSet DataSet740_665"
  ''' <summary>
  ''' Builds the schema from code through InitClass, so a new instance already holds the table with
  ''' its columns and key constraint and can take rows at once.
  ''' </summary>
  Public Sub New()
    MyBase.New()

    InitClass()

  End Sub

  ''' <summary>
  ''' Deserialization constructor: the shape of the dataset comes either from the serialized schema
  ''' string or from code, and the row data is read afterwards.
  ''' </summary>
  Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
    MyBase.new()
    Dim strSchema As String

    ' The presence of the schema string decides the path. When it is present, the table shape
    ' comes from it; when it is absent, the shape is built exactly as in the public constructor.
    strSchema = CType(info.GetValue("XmlSchema", GetType(String)), String)
    If Not (strSchema Is Nothing) Then
      Dim ds As DataSet = New DataSet
      ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
      ' The typed table is created from the name alone, and that constructor adds no columns. The
      ' columns reach it in the Merge below, matched by table name, with MissingSchemaAction.Add
      ' creating them.
      If Not (ds.Tables("740_665") Is Nothing) Then Me.Tables.Add(New _740_665DataTable(ds.Tables("740_665")))

      DataSetName = ds.DataSetName
      EnforceConstraints = ds.EnforceConstraints
      ' Merge with preserveChanges False copies the parsed schema into this dataset. It must run
      ' before InitVars, which looks the table and its columns up by name.
      Merge(ds, False, System.Data.MissingSchemaAction.Add)
      InitVars()
    Else
      InitClass()
    End If
    ' Row data is read only after the tables and columns exist, so the serialized rows have
    ' columns to land in.
    GetSerializationData(info, context)
  End Sub

  ''' <summary>
  ''' Rebinds the cached table field by name, then lets the table rebind its column fields. If no
  ''' table named "740_665" exists, the field stays Nothing and the _740_665 property returns
  ''' Nothing.
  ''' </summary>
  Friend Sub InitVars()
    dt740_665 = CType(Tables("740_665"), _740_665DataTable)
    If Not dt740_665 Is Nothing Then dt740_665.InitVars()
  End Sub

  Private Sub InitClass()
    DataSetName = "ds740_665"
    ' With constraints enforced, the unique key built by the table's InitClass is checked whenever
    ' a row is added or a key value changes, and a duplicate raises ConstraintException.
    EnforceConstraints = True

    dt740_665 = New _740_665DataTable : Tables.Add(dt740_665)
  End Sub

  ''' <summary>
  ''' Returning False keeps the Tables collection from being serialized as a property in its own
  ''' right; the table shape travels through the schema read back in the protected constructor.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Matches on the exact runtime type with Is, so a table of a derived or base type is not
  ''' returned. Scanning stops at the first match, and the result is Nothing when no table matches;
  ''' passing GetType(_740_665DataTable) returns the table created by InitClass.
  ''' </summary>
  Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
    For Each dt As DataTable In Me.Tables
      If dt.GetType Is objtype Then Return CType(dt, DataTableBase)
    Next
    Return Nothing
  End Function

  Public ReadOnly Property _740_665() As _740_665DataTable
    Get
      Return dt740_665
    End Get
  End Property

  ''' <summary>
  ''' The base Clone copies structure, not this class's field. InitVars rebinds dt740_665 to the
  ''' copy's own "740_665" table, so the clone's property does not point at a table outside its
  ''' Tables collection.
  ''' </summary>
  Public Overrides Function Clone() As DataSet
    Dim obj As ds740_665 : obj = (CType(MyBase.Clone, ds740_665))
    obj.InitVars()
    Return obj
  End Function

#End Region

#Region "Classe TableDataTable _740_665DataTable"
  ''' <summary>
  ''' Implementing IEnumerable lets callers use For Each directly on the table. The items come from
  ''' Rows and are _740_665Row instances.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _740_665DataTable : Inherits DataTableBase : Implements System.Collections.IEnumerable

#Region " Dichiarazione colonne "
    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiavePadreDic As DataColumn
    Private dcChiavePadreCustom As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcKeyCodFis As DataColumn
    Private dcCalc_M As DataColumn
    Private dcM61c1 As DataColumn
    Private dcM61c2 As DataColumn
    Private dcM61c3 As DataColumn
    Private dcM61c5 As DataColumn
    Private dcM61c6 As DataColumn
    Private dcM61c7 As DataColumn
    Private dcStabileOrganiz As DataColumn
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn

#End Region
    ''' <summary>
    ''' Builds the columns first, then assigns five base-class properties. Both constructors set the
    ''' same values.
    ''' </summary>
    Friend Sub New()
      MyBase.New("740_665")
      InitClass()
      Me.NomeDatabase = "BNSTUDIO-2025"
      Me.YearForDbUnico = "2025"
      Me.Schema = ""

      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "daltadex"
    End Sub
    ''' <summary>
    ''' Used during deserialization. Only the name is taken from the passed table, not its columns,
    ''' so InitVars has to run after the columns have been merged in.
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
      MyBase.new(table.TableName)
      Me.NomeDatabase = "BNSTUDIO-2025"
      Me.YearForDbUnico = "2025"
      Me.Schema = ""

      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "daltadex"
    End Sub


    ''' <summary>
    ''' Looks each column up by name. DataColumnCollection returns Nothing for an unknown name, so a
    ''' column missing from a loaded schema leaves its field and its Column property Nothing.
    ''' </summary>
    Friend Sub InitVars()
      dcFLAG = Columns("FLAG")
      dcDatVar = Columns("DatVar")
      dcOraVar = Columns("OraVar")
      dcFlagEdit = Columns("FlagEdit")
      dcChiavePadreDic = Columns("ChiavePadreDic")
      dcChiavePadreCustom = Columns("ChiavePadreCustom")
      dcChiaveCustom = Columns("ChiaveCustom")
      dcKeyCodFis = Columns("KeyCodFis")
      dcCalc_M = Columns("Calc_M")
      dcM61c1 = Columns("M61c1")
      dcM61c2 = Columns("M61c2")
      dcM61c3 = Columns("M61c3")
      dcM61c5 = Columns("M61c5")
      dcM61c6 = Columns("M61c6")
      dcM61c7 = Columns("M61c7")
      dcStabileOrganiz = Columns("StabileOrganiz")
      dcSys_NumArc = Columns("Sys_NumArc")
      dcSys_Identity = Columns("Sys_Identity")
      dcSys_NumDic = Columns("Sys_NumDic")
    End Sub
    Private Sub InitClass()
      ' String columns get a MaxLength, so assigning a longer value throws ArgumentException; for
      ' example, two characters into FLAG, whose limit is 1.
      dcFLAG = New DataColumn("FLAG", Type.GetType("System.String"), Nothing, MappingType.Element)
      dcFLAG.MaxLength = 1
      Columns.Add(dcFLAG)

      dcDatVar = New DataColumn("DatVar", Type.GetType("System.String"), Nothing, MappingType.Element)
      dcDatVar.MaxLength = 6
      Columns.Add(dcDatVar)

      dcOraVar = New DataColumn("OraVar", Type.GetType("System.String"), Nothing, MappingType.Element)
      dcOraVar.MaxLength = 4
      Columns.Add(dcOraVar)

      dcFlagEdit = New DataColumn("FlagEdit", Type.GetType("System.String"), Nothing, MappingType.Element)
      dcFlagEdit.MaxLength = 1
      Columns.Add(dcFlagEdit)

      dcChiavePadreDic = New DataColumn("ChiavePadreDic", Type.GetType("System.String"), Nothing, MappingType.Element)
      dcChiavePadreDic.MaxLength = 4
      ' The "PK" extended property is metadata and does not by itself create a key; the constraint
      ' at the end of this method does. KeyCodFis carries the tag even though it is not among that
      ' constraint's columns.
      dcChiavePadreDic.ExtendedProperties.Add("PK", True)
      Columns.Add(dcChiavePadreDic)

      dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", Type.GetType("System.String"), Nothing, MappingType.Element)
      dcChiavePadreCustom.MaxLength = 3
      dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
      Columns.Add(dcChiavePadreCustom)

      dcChiaveCustom = New DataColumn("ChiaveCustom", Type.GetType("System.String"), Nothing, MappingType.Element)
      dcChiaveCustom.MaxLength = 3
      dcChiaveCustom.ExtendedProperties.Add("PK", True)
      Columns.Add(dcChiaveCustom)

      dcKeyCodFis = New DataColumn("KeyCodFis", Type.GetType("System.String"), Nothing, MappingType.Element)
      dcKeyCodFis.MaxLength = 16
      dcKeyCodFis.ExtendedProperties.Add("PK", True)
      Columns.Add(dcKeyCodFis)

      ' Calc_M is Int16, matching the Short row property. M61c2, M61c3, M61c6 and M61c7 are Int64
      ' and M61c5 is Decimal, so each row property type must stay in step with its column type.
      dcCalc_M = New DataColumn("Calc_M", Type.GetType("System.Int16"), Nothing, MappingType.Element)
      Columns.Add(dcCalc_M)

      dcM61c1 = New DataColumn("M61c1", Type.GetType("System.String"), Nothing, MappingType.Element)
      dcM61c1.MaxLength = 16
      Columns.Add(dcM61c1)

      dcM61c2 = New DataColumn("M61c2", Type.GetType("System.Int64"), Nothing, MappingType.Element)
      Columns.Add(dcM61c2)

      dcM61c3 = New DataColumn("M61c3", Type.GetType("System.Int64"), Nothing, MappingType.Element)
      Columns.Add(dcM61c3)

      dcM61c5 = New DataColumn("M61c5", Type.GetType("System.Decimal"), Nothing, MappingType.Element)
      Columns.Add(dcM61c5)

      dcM61c6 = New DataColumn("M61c6", Type.GetType("System.Int64"), Nothing, MappingType.Element)
      Columns.Add(dcM61c6)

      dcM61c7 = New DataColumn("M61c7", Type.GetType("System.Int64"), Nothing, MappingType.Element)
      Columns.Add(dcM61c7)

      dcStabileOrganiz = New DataColumn("StabileOrganiz", Type.GetType("System.String"), Nothing, MappingType.Element)
      dcStabileOrganiz.MaxLength = 1
      Columns.Add(dcStabileOrganiz)

      dcSys_NumArc = New DataColumn("Sys_NumArc", Type.GetType("System.String"), Nothing, MappingType.Element)
      dcSys_NumArc.MaxLength = 3
      Columns.Add(dcSys_NumArc)

      ' Sys_Identity is filled automatically. With seed 1 and step 1, the first new row gets 1 and
      ' the next gets 2, giving each row a distinct value in the key even when the other four key
      ' columns repeat.
      dcSys_Identity = New DataColumn("Sys_Identity", Type.GetType("System.Int32"), Nothing, MappingType.Element)
      dcSys_Identity.AllowDBNull = False
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1
      Columns.Add(dcSys_Identity)

      ' Sys_NumDic rejects DBNull and has neither a default nor auto-increment. A row must have it
      ' set before Add_740_665Row, otherwise adding throws NoNullAllowedException.
      dcSys_NumDic = New DataColumn("Sys_NumDic", Type.GetType("System.Int32"), Nothing, MappingType.Element)
      dcSys_NumDic.AllowDBNull = False
      Columns.Add(dcSys_NumDic)

      ' Passing True makes this constraint the table's primary key, which is what lets Rows.Find
      ' in FindByKey work. Uniqueness applies to the five-column combination, so rows may share
      ' any four of the values.
      Constraints.Add( _
        New UniqueConstraint("Uqc740_665", _
          New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))

    End Sub


#Region "Proprieta"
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
    Public ReadOnly Property KeyCodFisColumn() As DataColumn
      Get
        Return dcKeyCodFis
      End Get
    End Property
    Public ReadOnly Property Calc_MColumn() As DataColumn
      Get
        Return dcCalc_M
      End Get
    End Property
    Public ReadOnly Property M61c1Column() As DataColumn
      Get
        Return dcM61c1
      End Get
    End Property
    Public ReadOnly Property M61c2Column() As DataColumn
      Get
        Return dcM61c2
      End Get
    End Property
    Public ReadOnly Property M61c3Column() As DataColumn
      Get
        Return dcM61c3
      End Get
    End Property
    Public ReadOnly Property M61c5Column() As DataColumn
      Get
        Return dcM61c5
      End Get
    End Property
    Public ReadOnly Property M61c6Column() As DataColumn
      Get
        Return dcM61c6
      End Get
    End Property
    Public ReadOnly Property M61c7Column() As DataColumn
      Get
        Return dcM61c7
      End Get
    End Property
    Public ReadOnly Property StabileOrganizColumn() As DataColumn
      Get
        Return dcStabileOrganiz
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


#End Region
    ''' <summary>
    ''' Mirrors Rows.Count, which includes rows marked Deleted until changes are accepted.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
      Get
        Return Me.Rows.Count
      End Get
    End Property
    ''' <summary>
    ''' Default property, so table(i) returns the typed row. The cast holds because
    ''' NewRowFromBuilder creates only _740_665Row instances, and an index outside 0 to Count-1
    ''' throws from Rows.
    ''' </summary>
    Public Default ReadOnly Property Item(ByVal index As Integer) As _740_665Row
      Get
        Return CType(Rows(index), _740_665Row)
      End Get
    End Property

    ''' <summary>
    ''' As with the dataset, the base Clone leaves the column fields unbound for the copy, so
    ''' InitVars reattaches them to the copy's own columns.
    ''' </summary>
    Public Overloads Overrides Function Clone() As DataTable
      Dim obj As _740_665DataTable
      obj = CType(MyBase.Clone(), _740_665DataTable)
      obj.InitVars()
      Return obj
    End Function
    ''' <summary>
    ''' The row is created detached, with Sys_Identity already assigned by the auto-increment. It
    ''' joins the table only through Add_740_665Row.
    ''' </summary>
    Public Function New_740_665Row() As _740_665Row
      Return CType(Me.NewRow, _740_665Row)
    End Function
    ''' <summary>
    ''' Rows.Remove drops the row outright instead of marking it Deleted, so the removal does not
    ''' remain as a pending change the way DataRow.Delete would.
    ''' </summary>
    Public Sub Remove_740_665Row(ByVal row As _740_665Row)
      Me.Rows.Remove(row)
    End Sub
    ''' <summary>
    ''' Rows.Add checks the unique key and the non-null columns, and throws on a duplicate key
    ''' combination or a missing Sys_NumDic.
    ''' </summary>
    Public Sub Add_740_665Row(ByVal row As _740_665Row)
      Rows.Add(row)
    End Sub
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return Rows.GetEnumerator
    End Function
    ''' <summary>
    ''' DataTable calls this for every new row, which is why every row in the table is a _740_665Row
    ''' and the cast in Item succeeds.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow

      Return New _740_665Row(builder)

    End Function

    ''' <summary>
    ''' Tells DataTable which row class to use when it creates typed row arrays, keeping that
    ''' consistent with NewRowFromBuilder.
    ''' </summary>
    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_740_665Row)
    End Function

    ''' <summary>
    ''' Values must follow the constraint's column order. Rows.Find compares them with the primary
    ''' key and returns Nothing when no row matches; FindByKey(a, b, c, d, 3) finds only the row
    ''' whose Sys_Identity is 3 and whose other four key values equal a, b, c and d.
    ''' </summary>
    Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_665Row
      Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_665Row)
    End Function

  End Class
#End Region

#Region "Riga "
  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _740_665Row : Inherits DataRowBase

#Region " Declarations "
    ''' <summary>
    ''' Cached owner table, so each property reaches its column objects without casting Table on
    ''' every access.
    ''' </summary>
    Private dt740_665 As _740_665DataTable
#End Region

    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      ' The DataRowBuilder has already attached the row to its table here, so Table can be cast to
      ' the typed table inside the constructor.
      dt740_665 = CType(Table, _740_665DataTable)

    End Sub

#Region "Proprieta"

    Public Property FLAG() As String
      Get
        ' VB names are case-insensitive, so FlagColumn resolves to FLAGColumn. The current cell
        ' value and the column name are both handed to the base helper that produces the result.
        Return GetFieldString(Me(dt740_665.FlagColumn), dt740_665.FlagColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt740_665.FlagColumn), Value, dt740_665.FlagColumn.ColumnName)
      End Set
    End Property

    Public Property DatVar() As String
      Get
        Return GetFieldString(Me(dt740_665.DatVarColumn), dt740_665.DatVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt740_665.DatVarColumn), Value, dt740_665.DatVarColumn.ColumnName)
      End Set
    End Property

    Public Property OraVar() As String
      Get
        Return GetFieldString(Me(dt740_665.OraVarColumn), dt740_665.OraVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt740_665.OraVarColumn), Value, dt740_665.OraVarColumn.ColumnName)
      End Set
    End Property

    Public Property FlagEdit() As String
      Get
        Return GetFieldString(Me(dt740_665.FlagEditColumn), dt740_665.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt740_665.FlagEditColumn), Value, dt740_665.FlagEditColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreDic() As String
      Get
        Return GetFieldString(Me(dt740_665.ChiavePadreDicColumn), dt740_665.ChiavePadreDicColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt740_665.ChiavePadreDicColumn), Value, dt740_665.ChiavePadreDicColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreCustom() As String
      Get
        Return GetFieldString(Me(dt740_665.ChiavePadreCustomColumn), dt740_665.ChiavePadreCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt740_665.ChiavePadreCustomColumn), Value, dt740_665.ChiavePadreCustomColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveCustom() As String
      Get
        Return GetFieldString(Me(dt740_665.ChiaveCustomColumn), dt740_665.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt740_665.ChiaveCustomColumn), Value, dt740_665.ChiaveCustomColumn.ColumnName)
      End Set
    End Property

    Public Property KeyCodFis() As String
      Get
        Return GetFieldString(Me(dt740_665.KeyCodFisColumn), dt740_665.KeyCodFisColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt740_665.KeyCodFisColumn), Value, dt740_665.KeyCodFisColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Short matches the Int16 column; GetFieldShort receives the raw cell value, and the setter
    ''' passes the Short through SetField.
    ''' </summary>
    Public Property Calc_M() As Short
      Get
        Return GetFieldShort(Me(dt740_665.Calc_MColumn), dt740_665.Calc_MColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        SetField(Me(dt740_665.Calc_MColumn), Value, dt740_665.Calc_MColumn.ColumnName)
      End Set
    End Property

    Public Property M61c1() As String
      Get
        Return GetFieldString(Me(dt740_665.M61c1Column), dt740_665.M61c1Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt740_665.M61c1Column), Value, dt740_665.M61c1Column.ColumnName)
      End Set
    End Property

    Public Property M61c2() As Long
      Get
        Return GetFieldlong(Me(dt740_665.M61c2Column), dt740_665.M61c2Column.ColumnName)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt740_665.M61c2Column), Value, dt740_665.M61c2Column.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Read-only overload, chosen by passing a Boolean. The flag goes straight to GetFieldlong, and
    ''' writes must go through the parameterless M61c2.
    ''' </summary>
    Public ReadOnly Property M61c2(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_665.M61c2Column), dt740_665.M61c2Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property M61c3() As Long
      Get
        Return GetFieldlong(Me(dt740_665.M61c3Column), dt740_665.M61c3Column.ColumnName)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt740_665.M61c3Column), Value, dt740_665.M61c3Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property M61c3(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_665.M61c3Column), dt740_665.M61c3Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property M61c5() As Decimal
      Get
        Return GetFieldDec(Me(dt740_665.M61c5Column), dt740_665.M61c5Column.ColumnName)
      End Get
      Set(ByVal Value As Decimal)
        SetField(Me(dt740_665.M61c5Column), Value, dt740_665.M61c5Column.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Same pattern as the Long overloads, but through GetFieldDec to match the Decimal column
    ''' type.
    ''' </summary>
    Public ReadOnly Property M61c5(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt740_665.M61c5Column), dt740_665.M61c5Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property M61c6() As Long
      Get
        Return GetFieldlong(Me(dt740_665.M61c6Column), dt740_665.M61c6Column.ColumnName)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt740_665.M61c6Column), Value, dt740_665.M61c6Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property M61c6(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_665.M61c6Column), dt740_665.M61c6Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property M61c7() As Long
      Get
        Return GetFieldlong(Me(dt740_665.M61c7Column), dt740_665.M61c7Column.ColumnName)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt740_665.M61c7Column), Value, dt740_665.M61c7Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property M61c7(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt740_665.M61c7Column), dt740_665.M61c7Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property StabileOrganiz() As String
      Get
        Return GetFieldString(Me(dt740_665.StabileOrganizColumn), dt740_665.StabileOrganizColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt740_665.StabileOrganizColumn), Value, dt740_665.StabileOrganizColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_NumArc() As String
      Get
        Return GetFieldString(Me(dt740_665.Sys_NumArcColumn), dt740_665.Sys_NumArcColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt740_665.Sys_NumArcColumn), Value, dt740_665.Sys_NumArcColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Setting Sys_Identity overrides the auto-increment value and changes part of the primary key,
    ''' so for a row already in the table the new combination must still be unique or the assignment
    ''' throws.
    ''' </summary>
    Public Property Sys_Identity() As Integer
      Get
        Return GetFieldInt(Me(dt740_665.Sys_IdentityColumn), dt740_665.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        SetField(Me(dt740_665.Sys_IdentityColumn), Value, dt740_665.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Must be set before the row is added, because the column rejects DBNull and supplies no value
    ''' of its own.
    ''' </summary>
    Public Property Sys_NumDic() As Integer
      Get
        Return GetFieldInt(Me(dt740_665.Sys_NumDicColumn), dt740_665.Sys_NumDicColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        SetField(Me(dt740_665.Sys_NumDicColumn), Value, dt740_665.Sys_NumDicColumn.ColumnName)
      End Set
    End Property


#End Region

  End Class
#End Region

End Class
