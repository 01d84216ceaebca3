''' <summary>
''' Defines a typed DataSet with one table, "740_361", whose rows expose each column as a typed
''' property that reads and writes through the base row's conversion helpers. The DataSet builds its
''' table in InitClass when created new, or rebuilds it from an XML schema string when deserialized.
''' In both cases the private field dt740_361 must point at the live table, set by InitClass or
''' InitVars, before the _740_361 property is used. The nested table class declares fifteen columns
''' with a five-column primary key and binds its column fields by name in InitVars, and the nested
''' row class caches its owning table and reaches every cell through those fields.
''' </summary>
<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
  Public Class ds740_361
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached reference to the table in Tables, returned by the _740_361 property. It stays Nothing
    ''' after deserialization when the schema had no "740_361" table, because InitVars then finds
    ''' nothing to cast.
    ''' </summary>
    Private dt740_361 As _740_361DataTable

    Public Sub New()
      ' A fresh instance builds its schema in code rather than reading it, so the table and all
      ' its columns exist as soon as the constructor returns.
      InitClass()
    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
      ' The schema comes back as a string under the "XmlSchema" entry. When the entry holds no
      ' string, the Else branch falls back to the schema built in code.
      Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
      If strSchema IsNot Nothing Then
        Dim ds As New DataSet()
        ' ReadXmlSchema loads structure only, so ds carries tables, columns and constraints but no
        ' rows.
        ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
        ' The typed table is added first so that the Merge below joins the schema into this typed
        ' instance instead of adding a plain DataTable under the same name.
        If ds.Tables("740_361") IsNot Nothing Then
          Tables.Add(New _740_361DataTable(ds.Tables("740_361")))
        End If
        Me.DataSetName = ds.DataSetName
        Me.EnforceConstraints = ds.EnforceConstraints
        ' With MissingSchemaAction.Add, every column or table in the schema that the typed table
        ' lacks is added to this DataSet. Since ds has no rows, only structure is merged.
        Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
        ' Rebinds dt740_361 and the table's column fields to the objects now in Tables, because
        ' those fields were not set along this branch.
        InitVars()
      Else
        InitClass()
      End If
      ' Called last in both branches, so it always runs with the table already in Tables.
      GetSerializationData(info, context)
    End Sub

    Friend Overloads Sub InitVars()
      ' CType returns Nothing when no table has that name, and the If guard on the next line then
      ' skips binding the columns.
      Me.dt740_361 = CType(Me.Tables("740_361"), _740_361DataTable)
      If Me.dt740_361 IsNot Nothing Then Me.dt740_361.InitVars()
    End Sub

    Private Sub InitClass()
      ' Constraints are checked from the start, so the table's unique key and its non-null columns
      ' are enforced on every Add.
      Me.DataSetName = "ds740_361"
      Me.EnforceConstraints = True
      Me.dt740_361 = New _740_361DataTable()
      Me.Tables.Add(dt740_361)
    End Sub

    '*** metodo di utilita' da usare solo nei casi di utilizzo di parametro DataType.Dataset
    '*** perche' non consente la propagazione corretta dei dataset tipizzati
    '*** per DataType.DataTable e' altresi' corretto
    Protected Overrides Function ShouldSerializeTables() As Boolean
      ' Returning False keeps the Tables collection out of property-based serialization, so
      ' consumers get the typed table only from the constructors above.
      Return False
    End Function

    '*** metodo di utilita' da usare solo nei casi di utilizzo di parametro DataType.Dataset
    '*** perche' non consente la propagazione corretta dei dataset tipizzati
    '*** per DataType.DataTable e' altresi' corretto
    Protected Overrides Function ShouldSerializeRelations() As Boolean
      ' Relations are likewise never written out, which fits this DataSet because it defines no
      ' relations of its own.
      Return False
    End Function

    ''' <summary>
    ''' Matches only the exact runtime type through Type.Equals, so passing a base or derived type
    ''' finds nothing. Returns Nothing when no table matches or the DataSet holds no tables.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
      Dim dt As DataTable
      For Each dt In Me.Tables
        If dt.GetType.Equals(objtype) Then
          Return CType(dt, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
        End If
      Next
      Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field and performs no lookup, so it is only as current as the last
    ''' InitClass or InitVars call.
    ''' </summary>
    Public ReadOnly Property _740_361() As _740_361DataTable
      Get
        Return Me.dt740_361
      End Get
    End Property

    Public Overrides Function Clone() As DataSet
      ' The base Clone copies the schema into a new ds740_361 whose field does not yet refer to
      ' the copied table.
      Dim cln As ds740_361 = DirectCast(MyBase.Clone, ds740_361)
      ' Re-points the clone's field at its own copied table, so the clone's _740_361 property
      ' never returns the source's table.
      cln.InitVars()
      Return cln
    End Function


    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_361DataTable
      Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
      Implements System.Collections.IEnumerable

      ''' <summary>
      ''' Each field caches one column of this table. Row properties read them on every access, so
      ''' all of them must be set, by InitClass or by InitVars, before any row property is used.
      ''' </summary>
      Private dcFLAG As DataColumn
      Private dcDatVar As DataColumn
      Private dcOraVar As DataColumn
      Private dcFlagEdit As DataColumn
      Private dcChiavePadreDic As DataColumn
      Private dcChiavePadreCustom As DataColumn
      Private dcChiaveCustom As DataColumn
      Private dcCalc_T As DataColumn
      Private dcT12CostoAff As DataColumn
      Private dcT12Bar As DataColumn
      Private dcT12c3 As DataColumn
      Private dcT12c4 As DataColumn
      Private dcSys_NumArc As DataColumn
      Private dcSys_Identity As DataColumn
      Private dcSys_NumDic As DataColumn

      ''' <summary>
      ''' Builds a complete table, with its columns and key, and then sets the base's
      ''' database-targeting properties. The deserializing constructor of ds740_361 uses the other
      ''' constructor instead.
      ''' </summary>
      Friend Sub New()
        MyBase.New("740_361")
        InitClass()
        Me.NomeDatabase = "BNSTUDIO-2025"
        Me.YearForDbUnico = "2025"
        Me.Schema = ""
        Me.OrdineAggiornamento = 0
        Me.ProgramNs = "daltadex"
      End Sub

      ''' <summary>
      ''' Copies only the name of the given table and sets the same base properties as the
      ''' parameterless constructor. Columns come from the Merge performed by the caller, after
      ''' which InitVars binds the fields.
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
        ' Columns(name) returns Nothing for a missing column, so a schema lacking a column leaves
        ' its field Nothing, and the row property for that column fails when read.
        Me.dcFLAG = MyBase.Columns("FLAG")
        Me.dcDatVar = MyBase.Columns("DatVar")
        Me.dcOraVar = MyBase.Columns("OraVar")
        Me.dcFlagEdit = MyBase.Columns("FlagEdit")
        Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
        Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
        Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
        Me.dcCalc_T = MyBase.Columns("Calc_T")
        Me.dcT12CostoAff = MyBase.Columns("T12CostoAff")
        Me.dcT12Bar = MyBase.Columns("T12Bar")
        Me.dcT12c3 = MyBase.Columns("T12c3")
        Me.dcT12c4 = MyBase.Columns("T12c4")
        Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
        Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
        Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
      End Sub

      Private Sub InitClass()
        Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
        ' MaxLength is enforced when a value is stored: assigning "AB" to FLAG raises an
        ' ArgumentException because the limit is one character. The same applies to every string
        ' column below with its own limit.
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

        Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcChiavePadreDic.MaxLength = 4
        ' The "PK" extended property marks only the three Chiave columns. The real primary key,
        ' declared at the end of this method, spans five columns.
        Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
        MyBase.Columns.Add(Me.dcChiavePadreDic)

        Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcChiavePadreCustom.MaxLength = 3
        Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
        MyBase.Columns.Add(Me.dcChiavePadreCustom)

        Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcChiaveCustom.MaxLength = 3
        Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
        MyBase.Columns.Add(Me.dcChiaveCustom)

        ' Calc_T and T12CostoAff are Int16 columns, so values outside the Int16 range cannot be
        ' stored in them.
        Me.dcCalc_T = New DataColumn("Calc_T", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcCalc_T)
        Me.dcT12CostoAff = New DataColumn("T12CostoAff", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcT12CostoAff)
        Me.dcT12Bar = New DataColumn("T12Bar", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcT12Bar.MaxLength = 1
        MyBase.Columns.Add(Me.dcT12Bar)
        Me.dcT12c3 = New DataColumn("T12c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcT12c3)
        Me.dcT12c4 = New DataColumn("T12c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcT12c4)
        Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcSys_NumArc.MaxLength = 3
        MyBase.Columns.Add(Me.dcSys_NumArc)
        Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
        Me.dcSys_Identity.AllowDBNull = False
        ' Rows added without an explicit value are numbered 1, 2, 3 and so on within this table,
        ' which keeps Sys_Identity distinct among new rows.
        Me.dcSys_Identity.AutoIncrement = True
        Me.dcSys_Identity.AutoIncrementSeed = 1
        Me.dcSys_Identity.AutoIncrementStep = 1
        MyBase.Columns.Add(Me.dcSys_Identity)
        Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
        ' Sys_NumDic has no default and no auto-increment, so a row added without setting it is
        ' rejected while it still holds DBNull.
        Me.dcSys_NumDic.AllowDBNull = False
        MyBase.Columns.Add(Me.dcSys_NumDic)
        ' The True argument makes this the primary key, so these five columns reject nulls and
        ' FindByKey searches on them. Two rows clash only when all five values are equal.
        Me.Constraints.Add(New UniqueConstraint("Uqc740_361", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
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

      Public ReadOnly Property Calc_TColumn() As DataColumn
        Get
          Return Me.dcCalc_T
        End Get
      End Property

      Public ReadOnly Property T12CostoAffColumn() As DataColumn
        Get
          Return Me.dcT12CostoAff
        End Get
      End Property

      Public ReadOnly Property T12BarColumn() As DataColumn
        Get
          Return Me.dcT12Bar
        End Get
      End Property

      Public ReadOnly Property T12c3Column() As DataColumn
        Get
          Return Me.dcT12c3
        End Get
      End Property

      Public ReadOnly Property T12c4Column() As DataColumn
        Get
          Return Me.dcT12c4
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
      ''' Counts every row in the collection, including rows marked Deleted that have not yet been
      ''' accepted.
      ''' </summary>
      Public ReadOnly Property Count() As Integer
        Get
          Return MyBase.Rows.Count
        End Get
      End Property

      ''' <summary>
      ''' Casts the row at that position to the typed row. An index outside 0 to Count - 1 raises an
      ''' exception.
      ''' </summary>
      Public Overloads ReadOnly Property Item(ByVal index As Integer) As _740_361Row
        Get
          Return CType(MyBase.Rows(index), _740_361Row)
        End Get
      End Property

      ''' <summary>
      ''' The cloned table's fields still point at this table's columns until InitVars rebinds them
      ''' by name.
      ''' </summary>
      Public Overrides Function Clone() As DataTable
        Dim cln As _740_361DataTable = CType(MyBase.Clone, _740_361DataTable)
        cln.InitVars()
        Return cln
      End Function

      ''' <summary>
      ''' Goes through NewRowFromBuilder, so the result is a _740_361Row. It stays detached until it
      ''' is passed to Add_740_361Row.
      ''' </summary>
      Public Function New_740_361Row() As _740_361Row
        Return CType(MyBase.NewRow, _740_361Row)
      End Function

      ''' <summary>
      ''' Rows.Remove takes the row out of the collection at once rather than marking it Deleted.
      ''' </summary>
      Public Sub Remove_740_361Row(ByVal row As _740_361Row)
        MyBase.Rows.Remove(row)
      End Sub

      ''' <summary>
      ''' Adding checks the primary key and the non-null columns, so a duplicate five-part key or an
      ''' unset Sys_NumDic makes the call throw.
      ''' </summary>
      Public Overloads Sub Add_740_361Row(ByVal row As _740_361Row)
        MyBase.Rows.Add(row)
      End Sub

      ''' <summary>
      ''' Enumerates the untyped DataRow objects in Rows, so For Each callers must cast each item to
      ''' _740_361Row.
      ''' </summary>
      Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
        Return MyBase.Rows.GetEnumerator()
      End Function

      Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
        ' Every row the table creates, through NewRow, cloning or loading, comes through here and
        ' is therefore a _740_361Row.
        Return New _740_361Row(builder)
      End Function

      Protected Overrides Function GetRowType() As System.Type
        Return GetType(_740_361Row)
      End Function

      ''' <summary>
      ''' Values must follow the key's column order. Returns Nothing when no row matches all five
      ''' values.
      ''' </summary>
      Public Overloads Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal Sys_NumArc As System.String, ByVal Sys_Identity As System.Int32) As _740_361Row
        Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_361Row)
      End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_361Row
      Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

      ''' <summary>
      ''' The owning table, cached once so each property can reach its column field without casting
      ''' Table again.
      ''' </summary>
      Private dt740_361 As _740_361DataTable

      Friend Sub New(ByVal rb As DataRowBuilder)
        MyBase.New(rb)
        ' A row built for any other table class makes this cast fail, so _740_361Row only works
        ' inside _740_361DataTable.
        Me.dt740_361 = CType(MyBase.Table, _740_361DataTable)
      End Sub

      Public Property FLAG() As String
        Get
          ' The raw cell is read as an Object, so a DBNull value reaches GetFieldString
          ' unconverted and that helper chooses the string returned.
          Dim column As DataColumn = Me.dt740_361.FLAGColumn, _
          objCampo As Object = MyBase.Item(column), _
          retVal As String = GetFieldString(objCampo, Me.dt740_361.FLAGColumn.ColumnName)
          ' The getter assigns the value back into the row only when it differs from the cell, so
          ' a plain read skips the row's assignment path and raises no ColumnChanging or
          ' ColumnChanged. Every getter below does the same.
          If Not Object.Equals(MyBase.Item(column), objCampo) Then MyBase.Item(column) = objCampo
          Return retVal
        End Get
        Set(ByVal Value As String)
          Dim column As DataColumn = Me.dt740_361.FLAGColumn, _
          objCampo As Object = MyBase.Item(column)
          ' The column receives objCampo as it stands after SetField, never Value directly, so
          ' SetField has to update objCampo for the new value to be stored. Every setter below has the
          ' same shape.
          MyBase.SetField(objCampo, Value, Me.dt740_361.FLAGColumn.ColumnName)
          MyBase.Item(column) = objCampo
        End Set
      End Property

      Public Property DatVar() As String
        Get
          Dim column As DataColumn = Me.dt740_361.DatVarColumn, _
          objCampo As Object = MyBase.Item(column), _
          retVal As String = GetFieldString(objCampo, Me.dt740_361.DatVarColumn.ColumnName)
          If Not Object.Equals(MyBase.Item(column), objCampo) Then MyBase.Item(column) = objCampo
          Return retVal
        End Get
        Set(ByVal Value As String)
          Dim column As DataColumn = Me.dt740_361.DatVarColumn, _
          objCampo As Object = MyBase.Item(column)
          MyBase.SetField(objCampo, Value, Me.dt740_361.DatVarColumn.ColumnName)
          MyBase.Item(column) = objCampo
        End Set
      End Property
      Public Property OraVar() As String
        Get
          Dim column As DataColumn = Me.dt740_361.OraVarColumn, _
          objCampo As Object = MyBase.Item(column), _
          retVal As String = GetFieldString(objCampo, Me.dt740_361.OraVarColumn.ColumnName)
          If Not Object.Equals(MyBase.Item(column), objCampo) Then MyBase.Item(column) = objCampo
          Return retVal
        End Get
        Set(ByVal Value As String)
          Dim column As DataColumn = Me.dt740_361.OraVarColumn, _
          objCampo As Object = MyBase.Item(column)
          MyBase.SetField(objCampo, Value, Me.dt740_361.OraVarColumn.ColumnName)
          MyBase.Item(column) = objCampo
        End Set
      End Property
      Public Property FlagEdit() As String
        Get
          Dim column As DataColumn = Me.dt740_361.FlagEditColumn, _
          objCampo As Object = MyBase.Item(column), _
          retVal As String = GetFieldString(objCampo, Me.dt740_361.FlagEditColumn.ColumnName)
          If Not Object.Equals(MyBase.Item(column), objCampo) Then MyBase.Item(column) = objCampo
          Return retVal
        End Get
        Set(ByVal Value As String)
          Dim column As DataColumn = Me.dt740_361.FlagEditColumn, _
          objCampo As Object = MyBase.Item(column)
          MyBase.SetField(objCampo, Value, Me.dt740_361.FlagEditColumn.ColumnName)
          MyBase.Item(column) = objCampo
        End Set
      End Property

      Public Property ChiavePadreDic() As String
        Get
          Dim column As DataColumn = Me.dt740_361.ChiavePadreDicColumn, _
          objCampo As Object = MyBase.Item(column), _
          retVal As String = GetFieldString(objCampo, Me.dt740_361.ChiavePadreDicColumn.ColumnName)
          If Not Object.Equals(MyBase.Item(column), objCampo) Then MyBase.Item(column) = objCampo
          Return retVal
        End Get
        Set(ByVal Value As String)
          Dim column As DataColumn = Me.dt740_361.ChiavePadreDicColumn, _
          objCampo As Object = MyBase.Item(column)
          MyBase.SetField(objCampo, Value, Me.dt740_361.ChiavePadreDicColumn.ColumnName)
          MyBase.Item(column) = objCampo
        End Set
      End Property

      Public Property ChiavePadreCustom() As String
        Get
          Dim column As DataColumn = Me.dt740_361.ChiavePadreCustomColumn, _
          objCampo As Object = MyBase.Item(column), _
          retVal As String = GetFieldString(objCampo, Me.dt740_361.ChiavePadreCustomColumn.ColumnName)
          If Not Object.Equals(MyBase.Item(column), objCampo) Then MyBase.Item(column) = objCampo
          Return retVal
        End Get
        Set(ByVal Value As String)
          Dim column As DataColumn = Me.dt740_361.ChiavePadreCustomColumn, _
          objCampo As Object = MyBase.Item(column)
          MyBase.SetField(objCampo, Value, Me.dt740_361.ChiavePadreCustomColumn.ColumnName)
          MyBase.Item(column) = objCampo
        End Set
      End Property

      Public Property ChiaveCustom() As String
        Get
          Dim column As DataColumn = Me.dt740_361.ChiaveCustomColumn, _
          objCampo As Object = MyBase.Item(column), _
          retVal As String = GetFieldString(objCampo, Me.dt740_361.ChiaveCustomColumn.ColumnName)
          If Not Object.Equals(MyBase.Item(column), objCampo) Then MyBase.Item(column) = objCampo
          Return retVal
        End Get
        Set(ByVal Value As String)
          Dim column As DataColumn = Me.dt740_361.ChiaveCustomColumn, _
          objCampo As Object = MyBase.Item(column)
          MyBase.SetField(objCampo, Value, Me.dt740_361.ChiaveCustomColumn.ColumnName)
          MyBase.Item(column) = objCampo
        End Set
      End Property
      Public Property Calc_T() As Int16
        Get
          Dim column As DataColumn = Me.dt740_361.Calc_TColumn, _
          objCampo As Object = MyBase.Item(column), _
          retVal As Int16 = GetFieldShort(objCampo, Me.dt740_361.Calc_TColumn.ColumnName)
          If Not Object.Equals(MyBase.Item(column), objCampo) Then MyBase.Item(column) = objCampo
          Return retVal
        End Get
        Set(ByVal Value As Int16)
          Dim column As DataColumn = Me.dt740_361.Calc_TColumn, _
          objCampo As Object = MyBase.Item(column)
          MyBase.SetField(objCampo, Value, Me.dt740_361.Calc_TColumn.ColumnName)
          MyBase.Item(column) = objCampo
        End Set
      End Property
      Public Property T12CostoAff() As Int16
        Get
          Dim column As DataColumn = Me.dt740_361.T12CostoAffColumn
          Dim objCampo As Object = MyBase.Item(column)
          Dim retVal As Int16 = GetFieldShort(objCampo, Me.dt740_361.T12CostoAffColumn.ColumnName)
          If Not Object.Equals(MyBase.Item(column), objCampo) Then MyBase.Item(column) = objCampo
          Return retVal
        End Get
        Set(ByVal Value As Int16)
          ' Value.ToString is searched for inside "0|1|2|3". Value 2 gives "2", which is found, so
          ' the value is stored. Value 5 gives "5", which is not found, and Value 12 gives "12",
          ' which is not found either. Only 0 through 3 pass.
          If "0|1|2|3".Contains(Value.ToString) = False Then
            ' On a rejected value the setter shows a message and leaves without touching the cell,
            ' so the old value stays and the caller receives no exception.
            MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna T12CostoAff della tabella 740_361", Value.ToString))
            Exit Property
          End If
          Dim column As DataColumn = Me.dt740_361.T12CostoAffColumn
          Dim objCampo As Object = MyBase.Item(column)
          MyBase.SetField(objCampo, Value, Me.dt740_361.T12CostoAffColumn.ColumnName)
          MyBase.Item(column) = objCampo
        End Set
      End Property

      Public Property T12Bar() As String
        Get
          Dim column As DataColumn = Me.dt740_361.T12BarColumn, _
          objCampo As Object = MyBase.Item(column), _
          retVal As String = GetFieldString(objCampo, Me.dt740_361.T12BarColumn.ColumnName)
          If Not Object.Equals(MyBase.Item(column), objCampo) Then MyBase.Item(column) = objCampo
          Return retVal
        End Get
        Set(ByVal Value As String)
          Dim column As DataColumn = Me.dt740_361.T12BarColumn, _
          objCampo As Object = MyBase.Item(column)
          MyBase.SetField(objCampo, Value, Me.dt740_361.T12BarColumn.ColumnName)
          MyBase.Item(column) = objCampo
        End Set
      End Property
      ''' <summary>
      ''' This parameterless form passes False to GetFieldlong, the same as calling T12c3(False).
      ''' </summary>
      Public Overloads Property T12c3() As Int64
        Get
          Dim column As DataColumn = Me.dt740_361.T12c3Column, _
           objCampo As Object = MyBase.Item(column), _
           retVal As Int64 = GetFieldlong(objCampo, Me.dt740_361.T12c3Column.ColumnName, False)
          If Not Object.Equals(MyBase.Item(column), objCampo) Then MyBase.Item(column) = objCampo
          Return retVal
        End Get
        Set(ByVal Value As Int64)
          Dim column As DataColumn = Me.dt740_361.T12c3Column, _
           objCampo As Object = MyBase.Item(column)
          MyBase.SetField(objCampo, Value, Me.dt740_361.T12c3Column.ColumnName)
          MyBase.Item(column) = objCampo
        End Set
      End Property

      ''' <summary>
      ''' Read-only overload that forwards bolNegative to GetFieldlong. Writes go only through the
      ''' parameterless property.
      ''' </summary>
      Public ReadOnly Overloads Property T12c3(ByVal bolNegative As Boolean) As Int64
        Get
          Dim column As DataColumn = Me.dt740_361.T12c3Column, _
           objCampo As Object = MyBase.Item(column), _
           retVal As Int64 = GetFieldlong(objCampo, Me.dt740_361.T12c3Column.ColumnName, bolNegative)
          If Not Object.Equals(MyBase.Item(column), objCampo) Then MyBase.Item(column) = objCampo
          Return retVal
        End Get
      End Property

      ''' <summary>
      ''' Same as the T12c3 overload, but reading the T12c4 column.
      ''' </summary>
      Public ReadOnly Property T12c4(ByVal bolNegative As Boolean) As Int64
        Get
          Dim column As DataColumn = Me.dt740_361.T12c4Column, _
           objCampo As Object = MyBase.Item(column), _
           retVal As Int64 = GetFieldlong(objCampo, Me.dt740_361.T12c4Column.ColumnName, bolNegative)
          If Not Object.Equals(MyBase.Item(column), objCampo) Then MyBase.Item(column) = objCampo
          Return retVal
        End Get
      End Property


      ''' <summary>
      ''' The parameterless form reads with False for the GetFieldlong flag and is the only way to
      ''' write T12c4.
      ''' </summary>
      Public Property T12c4() As Int64
        Get
          Dim column As DataColumn = Me.dt740_361.T12c4Column, _
          objCampo As Object = MyBase.Item(column), _
          retVal As Int64 = GetFieldlong(objCampo, Me.dt740_361.T12c4Column.ColumnName, False)
          If Not Object.Equals(MyBase.Item(column), objCampo) Then MyBase.Item(column) = objCampo
          Return retVal
        End Get
        Set(ByVal Value As Int64)
          Dim column As DataColumn = Me.dt740_361.T12c4Column, _
          objCampo As Object = MyBase.Item(column)
          MyBase.SetField(objCampo, Value, Me.dt740_361.T12c4Column.ColumnName)
          MyBase.Item(column) = objCampo
        End Set
      End Property
      Public Property Sys_NumArc() As String
        Get
          Dim column As DataColumn = Me.dt740_361.Sys_NumArcColumn, _
          objCampo As Object = MyBase.Item(column), _
          retVal As String = GetFieldString(objCampo, Me.dt740_361.Sys_NumArcColumn.ColumnName)
          If Not Object.Equals(MyBase.Item(column), objCampo) Then MyBase.Item(column) = objCampo
          Return retVal
        End Get
        Set(ByVal Value As String)
          Dim column As DataColumn = Me.dt740_361.Sys_NumArcColumn, _
          objCampo As Object = MyBase.Item(column)
          MyBase.SetField(objCampo, Value, Me.dt740_361.Sys_NumArcColumn.ColumnName)
          MyBase.Item(column) = objCampo
        End Set
      End Property

      ''' <summary>
      ''' Sys_Identity is normally filled by auto-increment. Setting it by hand changes part of the
      ''' primary key, so a value that makes all five key columns equal those of another row is
      ''' rejected.
      ''' </summary>
      Public Property Sys_Identity() As Integer
        Get
          Dim column As DataColumn = Me.dt740_361.Sys_IdentityColumn, _
           objCampo As Object = MyBase.Item(column), _
           retVal As Integer = GetFieldint(objCampo, Me.dt740_361.Sys_IdentityColumn.ColumnName)
          If Not Object.Equals(MyBase.Item(column), objCampo) Then MyBase.Item(column) = objCampo
          Return retVal
        End Get
        Set(ByVal Value As Integer)
          Dim column As DataColumn = Me.dt740_361.Sys_IdentityColumn, _
           objCampo As Object = MyBase.Item(column)
          MyBase.SetField(objCampo, Value, Me.dt740_361.Sys_IdentityColumn.ColumnName)
          MyBase.Item(column) = objCampo
        End Set
      End Property
      ''' <summary>
      ''' Since the column disallows DBNull, callers must set this property on each new row before
      ''' adding it to the table.
      ''' </summary>
      Public Property Sys_NumDic() As Integer
        Get
          Dim column As DataColumn = Me.dt740_361.Sys_NumDicColumn, _
           objCampo As Object = MyBase.Item(column), _
           retVal As Integer = GetFieldint(objCampo, Me.dt740_361.Sys_NumDicColumn.ColumnName)
          If Not Object.Equals(MyBase.Item(column), objCampo) Then MyBase.Item(column) = objCampo
          Return retVal
        End Get
        Set(ByVal Value As Integer)
          Dim column As DataColumn = Me.dt740_361.Sys_NumDicColumn, _
           objCampo As Object = MyBase.Item(column)
          MyBase.SetField(objCampo, Value, Me.dt740_361.Sys_NumDicColumn.ColumnName)
          MyBase.Item(column) = objCampo
        End Set
      End Property
    End Class

  End Class
