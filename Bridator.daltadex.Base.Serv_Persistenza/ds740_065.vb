Imports System.Runtime.Serialization
Imports System.IO
Imports System.Xml

Imports Bridator.Framework.Base.Serv_DefBase

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_065
  Inherits DataSetBase
  ''' <summary>
  ''' Cached reference to the typed table, set by InitClass or InitVars; it stays Nothing when a
  ''' deserialized schema has no table named 740_065, and the _740_065 property then returns
  ''' Nothing.
  ''' </summary>
  Private dt740_065 As _740_065DataTable

  ''' <summary>
  ''' Builds the schema fresh: InitClass creates the typed table with all its columns and the key
  ''' constraint.
  ''' </summary>
  Public Sub New()
    MyBase.New()
    Me.InitClass()
  End Sub

  ''' <summary>
  ''' Rebuilds the dataset from serialized data, taking the schema from an XML string rather than
  ''' from InitClass, so the table layout follows whatever schema was stored.
  ''' </summary>
  Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
    ' The schema string stored under "XmlSchema" decides the branch: Nothing falls back to
    ' building the default schema with InitClass.
    Dim StrSchema As String = info.GetValue("XmlSchema", GetType(String))
    If StrSchema IsNot Nothing Then
      Dim ds As DataSet = New DataSet()
      ds.ReadXmlSchema(New XmlTextReader(New StringReader(StrSchema)))
      ' Adding a bare typed table with the schema table's name first makes the Merge below fill
      ' this _740_065DataTable instead of creating a plain DataTable of the same name.
      If ds.Tables("740_065") IsNot Nothing Then
        ' This constructor adds no columns, so the table is still empty of columns here and gets
        ' them only from the Merge.
        MyBase.Tables.Add(New _740_065DataTable(ds.Tables("740_065")))
      End If
      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      ' MissingSchemaAction.Add copies the columns and constraints read from the schema into the
      ' typed table, since it lacks them all; preserveChanges False lets the incoming values win
      ' over existing ones.
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      ' InitVars has to run after the Merge, because only then do the columns it looks up by name
      ' exist.
      Me.InitVars()
    Else
      Me.InitClass()
    End If

    ' Row data is loaded from the serialization info after the tables are in place, so the values
    ' land in the typed table built above.
    MyBase.GetSerializationData(info, context)
  End Sub

  ''' <summary>
  ''' Rebinds dt740_065 to whatever table named 740_065 is in Tables and then lets the table rebind
  ''' its column fields. It is called after a Merge or a Clone, when the cached references would
  ''' otherwise not match the tables actually held.
  ''' </summary>
  Friend Sub InitVars()
    Me.dt740_065 = CType(MyBase.Tables("740_065"), _740_065DataTable)
    If Me.dt740_065 IsNot Nothing Then
      Me.dt740_065.InitVars()
    End If
  End Sub

  ''' <summary>
  ''' Builds the default schema: names the dataset, turns on constraint checking and adds one
  ''' freshly built typed table.
  ''' </summary>
  Private Sub InitClass()
    MyBase.DataSetName = "ds740_065"
    ' With EnforceConstraints True, the table's unique constraint is checked whenever a row is
    ' added or a key value is changed.
    MyBase.EnforceConstraints = True

    Me.dt740_065 = New _740_065DataTable()
    MyBase.Tables.Add(Me.dt740_065)
  End Sub

  ''' <summary>
  ''' Returning False keeps the Tables collection out of property-based serialization; the table is
  ''' recreated by InitClass or by the deserializing constructor instead.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Same as ShouldSerializeTables for Relations; this dataset defines no relations.
  ''' </summary>
  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Returns the first table whose runtime type equals objtype exactly, so a base type such as
  ''' DataTableBase matches nothing; Nothing when no table matches, for example
  ''' GetTabellaByType(GetType(_740_065DataTable)) yields the 740_065 table.
  ''' </summary>
  Public Overloads Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
    For Each dt As DataTable In MyBase.Tables
      If System.Object.Equals(dt.GetType, objtype) Then Return dt
    Next
    Return Nothing
  End Function

  ''' <summary>
  ''' Typed access to the dataset's only table; it is the same object held in Tables("740_065").
  ''' </summary>
  Public ReadOnly Property _740_065() As _740_065DataTable
    Get
      Return Me.dt740_065
    End Get
  End Property

  ''' <summary>
  ''' The base clone copies the schema but no rows; InitVars then points the clone's cached fields
  ''' at the clone's own table and columns.
  ''' </summary>
  Public Overrides Function Clone() As DataSet
    Dim cln As ds740_065 = CType(MyBase.Clone, ds740_065)
    cln.InitVars()
    Return cln
  End Function

  '''<summary>
  '''Represents the strongly named DataTable class.
  '''</summary>
  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _740_065DataTable
    Inherits DataTableBase
    Implements System.Collections.IEnumerable

    ''' <summary>
    ''' Column fields are set either by InitClass, which creates the columns, or by InitVars, which
    ''' looks them up by name; a field stays Nothing when a deserialized schema lacks that column.
    ''' </summary>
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

    ''' <summary>
    ''' Builds the table with its full column set and key constraint, then sets the same base-class
    ''' properties as the other constructor.
    ''' </summary>
    Friend Sub New()
      MyBase.New("740_065")
      Me.InitClass()
      ' Both constructors assign these five base properties with identical values; their meaning
      ' is defined by DataTableBase.
      Me.NomeDatabase = "BNSTUDIO-2025"
      Me.YearForDbUnico = "2025"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "daltadex"
    End Sub

    ''' <summary>
    ''' Takes only the name of the given table, not its columns or rows, so the new table has no
    ''' columns until a Merge adds them and InitVars binds the fields.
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
    ''' Looks each column up by name; Columns(name) gives Nothing for an absent column, and the
    ''' matching accessor property then returns Nothing too.
    ''' </summary>
    Friend Sub InitVars()
      Me.dcFLAG = MyBase.Columns("FLAG")

      Me.dcDatVar = MyBase.Columns("DatVar")

      Me.dcOraVar = MyBase.Columns("OraVar")

      Me.dcFlagEdit = MyBase.Columns("FlagEdit")

      Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")

      Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")

      Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")

      Me.dcKeyCodFis = MyBase.Columns("KeyCodFis")

      Me.dcCalc_M = MyBase.Columns("Calc_M")

      Me.dcM61c1 = MyBase.Columns("M61c1")

      Me.dcM61c2 = MyBase.Columns("M61c2")

      Me.dcM61c3 = MyBase.Columns("M61c3")

      Me.dcM61c5 = MyBase.Columns("M61c5")

      Me.dcM61c6 = MyBase.Columns("M61c6")

      Me.dcM61c7 = MyBase.Columns("M61c7")

      Me.dcStabileOrganiz = MyBase.Columns("StabileOrganiz")

      Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")

      Me.dcSys_Identity = MyBase.Columns("Sys_Identity")

      Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")

    End Sub

    ''' <summary>
    ''' Column order here is the order of Columns; the string columns get a MaxLength, so assigning
    ''' a longer string is rejected, for example "1234567" into DatVar, which allows 6 characters.
    ''' </summary>
    Private Sub InitClass()
      Me.dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, MappingType.Element)
      Me.dcFLAG.MaxLength = 1
      MyBase.Columns.Add(Me.dcFLAG)


      Me.dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, MappingType.Element)
      Me.dcDatVar.MaxLength = 6
      MyBase.Columns.Add(Me.dcDatVar)


      Me.dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, MappingType.Element)
      Me.dcOraVar.MaxLength = 4
      MyBase.Columns.Add(Me.dcOraVar)


      Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, MappingType.Element)
      Me.dcFlagEdit.MaxLength = 1
      MyBase.Columns.Add(Me.dcFlagEdit)


      Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, MappingType.Element)
      Me.dcChiavePadreDic.MaxLength = 4
      ' The "PK" extended property is set on ChiavePadreDic, ChiavePadreCustom, ChiaveCustom and
      ' KeyCodFis. The key constraint below, which is what Rows.Find uses, is made of
      ' ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc and Sys_Identity.
      Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcChiavePadreDic)


      Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, MappingType.Element)
      Me.dcChiavePadreCustom.MaxLength = 3
      Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcChiavePadreCustom)


      Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, MappingType.Element)
      Me.dcChiaveCustom.MaxLength = 3
      Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcChiaveCustom)


      Me.dcKeyCodFis = New DataColumn("KeyCodFis", GetType(String), Nothing, MappingType.Element)
      Me.dcKeyCodFis.MaxLength = 16
      Me.dcKeyCodFis.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcKeyCodFis)


      ' Calc_M is stored as Int16; its row setter accepts only 0 and 1.
      Me.dcCalc_M = New DataColumn("Calc_M", GetType(System.Int16), Nothing, MappingType.Element)
      MyBase.Columns.Add(Me.dcCalc_M)


      Me.dcM61c1 = New DataColumn("M61c1", GetType(String), Nothing, MappingType.Element)
      Me.dcM61c1.MaxLength = 16
      MyBase.Columns.Add(Me.dcM61c1)


      ' M61c2, M61c3, M61c6 and M61c7 are Int64 and M61c5 is Decimal; each of these has an extra
      ' read-only overload taking bolNegative.
      Me.dcM61c2 = New DataColumn("M61c2", GetType(System.Int64), Nothing, MappingType.Element)
      MyBase.Columns.Add(Me.dcM61c2)


      Me.dcM61c3 = New DataColumn("M61c3", GetType(System.Int64), Nothing, MappingType.Element)
      MyBase.Columns.Add(Me.dcM61c3)


      Me.dcM61c5 = New DataColumn("M61c5", GetType(System.Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(Me.dcM61c5)


      Me.dcM61c6 = New DataColumn("M61c6", GetType(System.Int64), Nothing, MappingType.Element)
      MyBase.Columns.Add(Me.dcM61c6)


      Me.dcM61c7 = New DataColumn("M61c7", GetType(System.Int64), Nothing, MappingType.Element)
      MyBase.Columns.Add(Me.dcM61c7)


      Me.dcStabileOrganiz = New DataColumn("StabileOrganiz", GetType(String), Nothing, MappingType.Element)
      Me.dcStabileOrganiz.MaxLength = 1
      MyBase.Columns.Add(Me.dcStabileOrganiz)


      Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, MappingType.Element)
      Me.dcSys_NumArc.MaxLength = 3
      MyBase.Columns.Add(Me.dcSys_NumArc)


      Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, MappingType.Element)
      ' Sys_Identity can't be null and numbers itself per table: the first row made by NewRow gets
      ' 1, the next 2, and so on, unless a value is assigned explicitly.
      Me.dcSys_Identity.AllowDBNull = False
      Me.dcSys_Identity.AutoIncrement = True
      Me.dcSys_Identity.AutoIncrementSeed = 1
      Me.dcSys_Identity.AutoIncrementStep = 1
      MyBase.Columns.Add(Me.dcSys_Identity)


      Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, MappingType.Element)
      ' Sys_NumDic can't be null and has no default, so it must be set before the row is added, or
      ' Rows.Add rejects the row.
      Me.dcSys_NumDic.AllowDBNull = False
      MyBase.Columns.Add(Me.dcSys_NumDic)


      ' The array bound 4 gives five elements, one per key column; their order is the order
      ' FindByKey must use for its key values.
      Dim pk0(4) As DataColumn
      pk0(0) = Me.dcChiavePadreDic
      pk0(1) = Me.dcChiavePadreCustom
      pk0(2) = Me.dcChiaveCustom
      pk0(3) = Me.dcSys_NumArc
      pk0(4) = Me.dcSys_Identity
      ' Passing True makes this unique constraint the table's primary key, which Rows.Find needs.
      ' Two rows may share any four of these five values but not all five.
      Me.Constraints.Add(New UniqueConstraint("Uqc740_065", pk0, True))

    End Sub

    ''' <summary>
    ''' Each column accessor returns the cached field set by InitClass or InitVars, without any name
    ''' lookup.
    ''' </summary>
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

    Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
      Get
        Return Me.dcChiavePadreDic
      End Get
    End Property

    Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
      Get
        Return Me.dcChiavePadreCustom
      End Get
    End Property

    Public ReadOnly Property ChiaveCustomColumn() As DataColumn
      Get
        Return Me.dcChiaveCustom
      End Get
    End Property

    Public ReadOnly Property KeyCodFisColumn() As DataColumn
      Get
        Return Me.dcKeyCodFis
      End Get
    End Property

    Public ReadOnly Property Calc_MColumn() As DataColumn
      Get
        Return Me.dcCalc_M
      End Get
    End Property

    Public ReadOnly Property M61c1Column() As DataColumn
      Get
        Return Me.dcM61c1
      End Get
    End Property

    Public ReadOnly Property M61c2Column() As DataColumn
      Get
        Return Me.dcM61c2
      End Get
    End Property

    Public ReadOnly Property M61c3Column() As DataColumn
      Get
        Return Me.dcM61c3
      End Get
    End Property

    Public ReadOnly Property M61c5Column() As DataColumn
      Get
        Return Me.dcM61c5
      End Get
    End Property

    Public ReadOnly Property M61c6Column() As DataColumn
      Get
        Return Me.dcM61c6
      End Get
    End Property

    Public ReadOnly Property M61c7Column() As DataColumn
      Get
        Return Me.dcM61c7
      End Get
    End Property

    Public ReadOnly Property StabileOrganizColumn() As DataColumn
      Get
        Return Me.dcStabileOrganiz
      End Get
    End Property

    Public ReadOnly Property Sys_NumArcColumn() As DataColumn
      Get
        Return Me.dcSys_NumArc
      End Get
    End Property

    Public ReadOnly Property Sys_IdentityColumn() As DataColumn
      Get
        Return Me.dcSys_Identity
      End Get
    End Property

    Public ReadOnly Property Sys_NumDicColumn() As DataColumn
      Get
        Return Me.dcSys_NumDic
      End Get
    End Property

    ''' <summary>
    ''' The number of rows in Rows, including rows marked Deleted that are not yet accepted.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
      Get
        Return Me.Rows.Count
      End Get
    End Property

    ''' <summary>
    ''' Casts the row at index; an index outside 0 to Count - 1 fails in Rows.
    ''' </summary>
    Public Default ReadOnly Property Item(ByVal index As Integer) As _740_065Row
      Get
        Return CType(Me.Rows(index), _740_065Row)
      End Get
    End Property

    ''' <summary>
    ''' Same pattern as the dataset's Clone: the base clone copies columns and constraints, and
    ''' InitVars rebinds the fields to the clone's columns.
    ''' </summary>
    Public Overrides Function Clone() As DataTable
      Dim cln As _740_065DataTable = CType(MyBase.Clone, _740_065DataTable)
      cln.InitVars()
      Return cln
    End Function

    ''' <summary>
    ''' NewRow goes through NewRowFromBuilder, so the cast always succeeds. The row is detached
    ''' until passed to Add_740_065Row, and Sys_Identity already holds its next auto-increment
    ''' value.
    ''' </summary>
    Public Function New_740_065Row() As _740_065Row
      Return CType(Me.NewRow, _740_065Row)
    End Function

    ''' <summary>
    ''' Rows.Remove takes the row out of the table immediately, rather than marking it Deleted.
    ''' </summary>
    Public Sub Remove_740_065Row(ByVal row As _740_065Row)
      Me.Rows.Remove(row)
    End Sub

    ''' <summary>
    ''' Adding checks the non-null columns and the five-column unique constraint, and fails if
    ''' either rule is broken.
    ''' </summary>
    Public Sub Add_740_065Row(ByVal row As _740_065Row)
      Me.Rows.Add(row)
    End Sub

    ''' <summary>
    ''' Enumerates the rows as Object, so callers cast each item to _740_065Row.
    ''' </summary>
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return Me.Rows.GetEnumerator
    End Function

    ''' <summary>
    ''' Every row the table itself creates, through NewRow, Load or Merge, is built here, which is
    ''' what makes the casts in Item and New_740_065Row valid.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As Data.DataRow
      Return New _740_065Row(builder)
    End Function

    ''' <summary>
    ''' Reports the row type, matching the type built by NewRowFromBuilder.
    ''' </summary>
    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_740_065Row)
    End Function

    ''' <summary>
    ''' Builds the key array in the constraint's column order and searches the primary key. For
    ''' example, FindByKey("A001", "X01", "Y01", "001", 3) matches only a row holding all five
    ''' values, and returns Nothing when no row does.
    ''' </summary>
    Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_065Row
      Dim keys(4) As Object
      keys(0) = ChiavePadreDic
      keys(1) = ChiavePadreCustom
      keys(2) = ChiaveCustom
      keys(3) = Sys_NumArc
      keys(4) = Sys_Identity
      Return CType(Me.Rows.Find(keys), _740_065Row)
    End Function

  End Class

  '''<summary>
  '''Represents strongly named DataRow class.
  '''</summary>
  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _740_065Row
    Inherits DataRowBase

    ''' <summary>
    ''' Cached typed table of this row, used by every property to reach its column object.
    ''' </summary>
    Private dt740_065 As _740_065DataTable

    ''' <summary>
    ''' A row belongs to the table whose builder created it, so this cast holds for the row's whole
    ''' life.
    ''' </summary>
    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      Me.dt740_065 = CType(Me.Table, _740_065DataTable)
    End Sub

    Public Property FLAG() As String
      Get
        ' Each getter writes theObject back to the column after the base call, but only when the
        ' base call changed it. Reading a property is then a column assignment only in that case,
        ' and whatever the base call leaves in theObject is what the row holds afterwards.
        Dim theObject As Object = Me(Me.dt740_065.FLAGColumn)
        Dim theResult As String = MyBase.GetFieldString(theObject, Me.dt740_065.FLAGColumn.ColumnName)
        If Not System.Object.Equals(theObject, Me(Me.dt740_065.FLAGColumn)) Then Me(Me.dt740_065.FLAGColumn) = theObject
        Return theResult
      End Get
      Set(ByVal Value As String)
        ' Unlike the getter, the setter always writes theObject back: the current value, the new
        ' Value and the column name go to SetField, and whatever SetField leaves in theObject
        ' becomes the column value.
        Dim theObject As Object = Me(Me.dt740_065.FLAGColumn)
        MyBase.SetField(theObject, Value, Me.dt740_065.FLAGColumn.ColumnName)
        Me(Me.dt740_065.FLAGColumn) = theObject
      End Set
    End Property

    Public Property DatVar() As String
      Get
        Dim theObject As Object = Me(Me.dt740_065.DatVarColumn)
        Dim theResult As String = MyBase.GetFieldString(theObject, Me.dt740_065.DatVarColumn.ColumnName)
        If Not System.Object.Equals(theObject, Me(Me.dt740_065.DatVarColumn)) Then Me(Me.dt740_065.DatVarColumn) = theObject
        Return theResult
      End Get
      Set(ByVal Value As String)
        Dim theObject As Object = Me(Me.dt740_065.DatVarColumn)
        MyBase.SetField(theObject, Value, Me.dt740_065.DatVarColumn.ColumnName)
        Me(Me.dt740_065.DatVarColumn) = theObject
      End Set
    End Property

    Public Property OraVar() As String
      Get
        Dim theObject As Object = Me(Me.dt740_065.OraVarColumn)
        Dim theResult As String = MyBase.GetFieldString(theObject, Me.dt740_065.OraVarColumn.ColumnName)
        If Not System.Object.Equals(theObject, Me(Me.dt740_065.OraVarColumn)) Then Me(Me.dt740_065.OraVarColumn) = theObject
        Return theResult
      End Get
      Set(ByVal Value As String)
        Dim theObject As Object = Me(Me.dt740_065.OraVarColumn)
        MyBase.SetField(theObject, Value, Me.dt740_065.OraVarColumn.ColumnName)
        Me(Me.dt740_065.OraVarColumn) = theObject
      End Set
    End Property

    Public Property FlagEdit() As String
      Get
        Dim theObject As Object = Me(Me.dt740_065.FlagEditColumn)
        Dim theResult As String = MyBase.GetFieldString(theObject, Me.dt740_065.FlagEditColumn.ColumnName)
        If Not System.Object.Equals(theObject, Me(Me.dt740_065.FlagEditColumn)) Then Me(Me.dt740_065.FlagEditColumn) = theObject
        Return theResult
      End Get
      Set(ByVal Value As String)
        Dim theObject As Object = Me(Me.dt740_065.FlagEditColumn)
        MyBase.SetField(theObject, Value, Me.dt740_065.FlagEditColumn.ColumnName)
        Me(Me.dt740_065.FlagEditColumn) = theObject
      End Set
    End Property

    Public Property ChiavePadreDic() As String
      Get
        Dim theObject As Object = Me(Me.dt740_065.ChiavePadreDicColumn)
        Dim theResult As String = MyBase.GetFieldString(theObject, Me.dt740_065.ChiavePadreDicColumn.ColumnName)
        If Not System.Object.Equals(theObject, Me(Me.dt740_065.ChiavePadreDicColumn)) Then Me(Me.dt740_065.ChiavePadreDicColumn) = theObject
        Return theResult
      End Get
      Set(ByVal Value As String)
        Dim theObject As Object = Me(Me.dt740_065.ChiavePadreDicColumn)
        MyBase.SetField(theObject, Value, Me.dt740_065.ChiavePadreDicColumn.ColumnName)
        Me(Me.dt740_065.ChiavePadreDicColumn) = theObject
      End Set
    End Property

    Public Property ChiavePadreCustom() As String
      Get
        Dim theObject As Object = Me(Me.dt740_065.ChiavePadreCustomColumn)
        Dim theResult As String = MyBase.GetFieldString(theObject, Me.dt740_065.ChiavePadreCustomColumn.ColumnName)
        If Not System.Object.Equals(theObject, Me(Me.dt740_065.ChiavePadreCustomColumn)) Then Me(Me.dt740_065.ChiavePadreCustomColumn) = theObject
        Return theResult
      End Get
      Set(ByVal Value As String)
        Dim theObject As Object = Me(Me.dt740_065.ChiavePadreCustomColumn)
        MyBase.SetField(theObject, Value, Me.dt740_065.ChiavePadreCustomColumn.ColumnName)
        Me(Me.dt740_065.ChiavePadreCustomColumn) = theObject
      End Set
    End Property

    Public Property ChiaveCustom() As String
      Get
        Dim theObject As Object = Me(Me.dt740_065.ChiaveCustomColumn)
        Dim theResult As String = MyBase.GetFieldString(theObject, Me.dt740_065.ChiaveCustomColumn.ColumnName)
        If Not System.Object.Equals(theObject, Me(Me.dt740_065.ChiaveCustomColumn)) Then Me(Me.dt740_065.ChiaveCustomColumn) = theObject
        Return theResult
      End Get
      Set(ByVal Value As String)
        Dim theObject As Object = Me(Me.dt740_065.ChiaveCustomColumn)
        MyBase.SetField(theObject, Value, Me.dt740_065.ChiaveCustomColumn.ColumnName)
        Me(Me.dt740_065.ChiaveCustomColumn) = theObject
      End Set
    End Property

    Public Property KeyCodFis() As String
      Get
        Dim theObject As Object = Me(Me.dt740_065.KeyCodFisColumn)
        Dim theResult As String = MyBase.GetFieldString(theObject, Me.dt740_065.KeyCodFisColumn.ColumnName)
        If Not System.Object.Equals(theObject, Me(Me.dt740_065.KeyCodFisColumn)) Then Me(Me.dt740_065.KeyCodFisColumn) = theObject
        Return theResult
      End Get
      Set(ByVal Value As String)
        Dim theObject As Object = Me(Me.dt740_065.KeyCodFisColumn)
        MyBase.SetField(theObject, Value, Me.dt740_065.KeyCodFisColumn.ColumnName)
        Me(Me.dt740_065.KeyCodFisColumn) = theObject
      End Set
    End Property

    Public Property Calc_M() As Short
      Get
        Dim theObject As Object = Me(Me.dt740_065.Calc_MColumn)
        Dim theResult As Short = MyBase.GetFieldShort(theObject, Me.dt740_065.Calc_MColumn.ColumnName)
        If Not System.Object.Equals(theObject, Me(Me.dt740_065.Calc_MColumn)) Then Me(Me.dt740_065.Calc_MColumn) = theObject
        Return theResult
      End Get
      Set(ByVal Value As Short)
        ' "0|1".Contains tests Value's digits as a substring, so only 0 and 1 pass. For example, 2
        ' gives "2", which is not found, so a message box is shown and the setter returns without
        ' touching the column.
        If Not "0|1".Contains(Value.ToString) Then MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_M della tabella 740_065", Value.ToString)) : Return
        Dim theObject As Object = Me(Me.dt740_065.Calc_MColumn)
        MyBase.SetField(theObject, Value, Me.dt740_065.Calc_MColumn.ColumnName)
        Me(Me.dt740_065.Calc_MColumn) = theObject
      End Set
    End Property

    Public Property M61c1() As String
      Get
        Dim theObject As Object = Me(Me.dt740_065.M61c1Column)
        Dim theResult As String = MyBase.GetFieldString(theObject, Me.dt740_065.M61c1Column.ColumnName)
        If Not System.Object.Equals(theObject, Me(Me.dt740_065.M61c1Column)) Then Me(Me.dt740_065.M61c1Column) = theObject
        Return theResult
      End Get
      Set(ByVal Value As String)
        Dim theObject As Object = Me(Me.dt740_065.M61c1Column)
        MyBase.SetField(theObject, Value, Me.dt740_065.M61c1Column.ColumnName)
        Me(Me.dt740_065.M61c1Column) = theObject
      End Set
    End Property

    Public Property M61c2() As Long
      Get
        Dim theObject As Object = Me(Me.dt740_065.M61c2Column)
        Dim theResult As Long = MyBase.GetFieldlong(theObject, Me.dt740_065.M61c2Column.ColumnName)
        If Not System.Object.Equals(theObject, Me(Me.dt740_065.M61c2Column)) Then Me(Me.dt740_065.M61c2Column) = theObject
        Return theResult
      End Get
      Set(ByVal Value As Long)
        Dim theObject As Object = Me(Me.dt740_065.M61c2Column)
        MyBase.SetField(theObject, Value, Me.dt740_065.M61c2Column.ColumnName)
        Me(Me.dt740_065.M61c2Column) = theObject
      End Set
    End Property

    ''' <summary>
    ''' Same as the parameterless getter, except bolNegative is handed to GetFieldlong, which alone
    ''' decides its effect on the result.
    ''' </summary>
    Public ReadOnly Property M61c2(ByVal bolNegative As Boolean) As Long
      Get
        Dim theObject As Object = Me(Me.dt740_065.M61c2Column)
        Dim theResult As Long = MyBase.GetFieldlong(theObject, Me.dt740_065.M61c2Column.ColumnName, bolNegative)
        If Not System.Object.Equals(theObject, Me(Me.dt740_065.M61c2Column)) Then Me(Me.dt740_065.M61c2Column) = theObject
        Return theResult
      End Get
    End Property

    Public Property M61c3() As Long
      Get
        Dim theObject As Object = Me(Me.dt740_065.M61c3Column)
        Dim theResult As Long = MyBase.GetFieldlong(theObject, Me.dt740_065.M61c3Column.ColumnName)
        If Not System.Object.Equals(theObject, Me(Me.dt740_065.M61c3Column)) Then Me(Me.dt740_065.M61c3Column) = theObject
        Return theResult
      End Get
      Set(ByVal Value As Long)
        Dim theObject As Object = Me(Me.dt740_065.M61c3Column)
        MyBase.SetField(theObject, Value, Me.dt740_065.M61c3Column.ColumnName)
        Me(Me.dt740_065.M61c3Column) = theObject
      End Set
    End Property

    ''' <summary>
    ''' Same pattern as M61c2(bolNegative), for the M61c3 column.
    ''' </summary>
    Public ReadOnly Property M61c3(ByVal bolNegative As Boolean) As Long
      Get
        Dim theObject As Object = Me(Me.dt740_065.M61c3Column)
        Dim theResult As Long = MyBase.GetFieldlong(theObject, Me.dt740_065.M61c3Column.ColumnName, bolNegative)
        If Not System.Object.Equals(theObject, Me(Me.dt740_065.M61c3Column)) Then Me(Me.dt740_065.M61c3Column) = theObject
        Return theResult
      End Get
    End Property

    Public Property M61c5() As Decimal
      Get
        Dim theObject As Object = Me(Me.dt740_065.M61c5Column)
        Dim theResult As Decimal = MyBase.GetFieldDec(theObject, Me.dt740_065.M61c5Column.ColumnName)
        If Not System.Object.Equals(theObject, Me(Me.dt740_065.M61c5Column)) Then Me(Me.dt740_065.M61c5Column) = theObject
        Return theResult
      End Get
      Set(ByVal Value As Decimal)
        Dim theObject As Object = Me(Me.dt740_065.M61c5Column)
        MyBase.SetField(theObject, Value, Me.dt740_065.M61c5Column.ColumnName)
        Me(Me.dt740_065.M61c5Column) = theObject
      End Set
    End Property

    ''' <summary>
    ''' Same pattern for the Decimal column M61c5, going through GetFieldDec with the bolNegative
    ''' flag.
    ''' </summary>
    Public ReadOnly Property M61c5(ByVal bolNegative As Boolean) As Decimal
      Get
        Dim theObject As Object = Me(Me.dt740_065.M61c5Column)
        Dim theResult As Decimal = MyBase.GetFieldDec(theObject, Me.dt740_065.M61c5Column.ColumnName, bolNegative)
        If Not System.Object.Equals(theObject, Me(Me.dt740_065.M61c5Column)) Then Me(Me.dt740_065.M61c5Column) = theObject
        Return theResult
      End Get
    End Property

    Public Property M61c6() As Long
      Get
        Dim theObject As Object = Me(Me.dt740_065.M61c6Column)
        Dim theResult As Long = MyBase.GetFieldlong(theObject, Me.dt740_065.M61c6Column.ColumnName)
        If Not System.Object.Equals(theObject, Me(Me.dt740_065.M61c6Column)) Then Me(Me.dt740_065.M61c6Column) = theObject
        Return theResult
      End Get
      Set(ByVal Value As Long)
        Dim theObject As Object = Me(Me.dt740_065.M61c6Column)
        MyBase.SetField(theObject, Value, Me.dt740_065.M61c6Column.ColumnName)
        Me(Me.dt740_065.M61c6Column) = theObject
      End Set
    End Property

    ''' <summary>
    ''' Same pattern as M61c2(bolNegative), for M61c6.
    ''' </summary>
    Public ReadOnly Property M61c6(ByVal bolNegative As Boolean) As Long
      Get
        Dim theObject As Object = Me(Me.dt740_065.M61c6Column)
        Dim theResult As Long = MyBase.GetFieldlong(theObject, Me.dt740_065.M61c6Column.ColumnName, bolNegative)
        If Not System.Object.Equals(theObject, Me(Me.dt740_065.M61c6Column)) Then Me(Me.dt740_065.M61c6Column) = theObject
        Return theResult
      End Get
    End Property

    Public Property M61c7() As Long
      Get
        Dim theObject As Object = Me(Me.dt740_065.M61c7Column)
        Dim theResult As Long = MyBase.GetFieldlong(theObject, Me.dt740_065.M61c7Column.ColumnName)
        If Not System.Object.Equals(theObject, Me(Me.dt740_065.M61c7Column)) Then Me(Me.dt740_065.M61c7Column) = theObject
        Return theResult
      End Get
      Set(ByVal Value As Long)
        Dim theObject As Object = Me(Me.dt740_065.M61c7Column)
        MyBase.SetField(theObject, Value, Me.dt740_065.M61c7Column.ColumnName)
        Me(Me.dt740_065.M61c7Column) = theObject
      End Set
    End Property

    ''' <summary>
    ''' Same pattern as M61c2(bolNegative), for M61c7.
    ''' </summary>
    Public ReadOnly Property M61c7(ByVal bolNegative As Boolean) As Long
      Get
        Dim theObject As Object = Me(Me.dt740_065.M61c7Column)
        Dim theResult As Long = MyBase.GetFieldlong(theObject, Me.dt740_065.M61c7Column.ColumnName, bolNegative)
        If Not System.Object.Equals(theObject, Me(Me.dt740_065.M61c7Column)) Then Me(Me.dt740_065.M61c7Column) = theObject
        Return theResult
      End Get
    End Property

    Public Property StabileOrganiz() As String
      Get
        Dim theObject As Object = Me(Me.dt740_065.StabileOrganizColumn)
        Dim theResult As String = MyBase.GetFieldString(theObject, Me.dt740_065.StabileOrganizColumn.ColumnName)
        If Not System.Object.Equals(theObject, Me(Me.dt740_065.StabileOrganizColumn)) Then Me(Me.dt740_065.StabileOrganizColumn) = theObject
        Return theResult
      End Get
      Set(ByVal Value As String)
        Dim theObject As Object = Me(Me.dt740_065.StabileOrganizColumn)
        MyBase.SetField(theObject, Value, Me.dt740_065.StabileOrganizColumn.ColumnName)
        Me(Me.dt740_065.StabileOrganizColumn) = theObject
      End Set
    End Property

    ''' <summary>
    ''' Sys_NumArc is the fourth key column, so changing it on a row already in the table is checked
    ''' by the unique constraint.
    ''' </summary>
    Public Property Sys_NumArc() As String
      Get
        Dim theObject As Object = Me(Me.dt740_065.Sys_NumArcColumn)
        Dim theResult As String = MyBase.GetFieldString(theObject, Me.dt740_065.Sys_NumArcColumn.ColumnName)
        If Not System.Object.Equals(theObject, Me(Me.dt740_065.Sys_NumArcColumn)) Then Me(Me.dt740_065.Sys_NumArcColumn) = theObject
        Return theResult
      End Get
      Set(ByVal Value As String)
        Dim theObject As Object = Me(Me.dt740_065.Sys_NumArcColumn)
        MyBase.SetField(theObject, Value, Me.dt740_065.Sys_NumArcColumn.ColumnName)
        Me(Me.dt740_065.Sys_NumArcColumn) = theObject
      End Set
    End Property

    Public Property Sys_Identity() As Integer
      Get
        Dim theObject As Object = Me(Me.dt740_065.Sys_IdentityColumn)
        Dim theResult As Integer = MyBase.GetFieldInt(theObject, Me.dt740_065.Sys_IdentityColumn.ColumnName)
        If Not System.Object.Equals(theObject, Me(Me.dt740_065.Sys_IdentityColumn)) Then Me(Me.dt740_065.Sys_IdentityColumn) = theObject
        Return theResult
      End Get
      Set(ByVal Value As Integer)
        ' Assigning Sys_Identity replaces the auto-increment value; the new value must still leave
        ' the five key values unique, or the constraint rejects it.
        Dim theObject As Object = Me(Me.dt740_065.Sys_IdentityColumn)
        MyBase.SetField(theObject, Value, Me.dt740_065.Sys_IdentityColumn.ColumnName)
        Me(Me.dt740_065.Sys_IdentityColumn) = theObject
      End Set
    End Property

    Public Property Sys_NumDic() As Integer
      Get
        Dim theObject As Object = Me(Me.dt740_065.Sys_NumDicColumn)
        Dim theResult As Integer = MyBase.GetFieldInt(theObject, Me.dt740_065.Sys_NumDicColumn.ColumnName)
        If Not System.Object.Equals(theObject, Me(Me.dt740_065.Sys_NumDicColumn)) Then Me(Me.dt740_065.Sys_NumDicColumn) = theObject
        Return theResult
      End Get
      Set(ByVal Value As Integer)
        ' Sys_NumDic is not part of the key, but it can't be null, so writing it here is how a new
        ' row meets that rule before it is added.
        Dim theObject As Object = Me(Me.dt740_065.Sys_NumDicColumn)
        MyBase.SetField(theObject, Value, Me.dt740_065.Sys_NumDicColumn.ColumnName)
        Me(Me.dt740_065.Sys_NumDicColumn) = theObject
      End Set
    End Property

  End Class
End Class
