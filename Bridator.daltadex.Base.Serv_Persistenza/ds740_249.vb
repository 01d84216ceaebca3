''' <summary>
''' Defines a typed DataSet holding one table named "740_249", with a nested table class that builds
''' its columns, length limits, an auto-increment identity column and a five-column unique key, and
''' a nested row class that exposes each column as a typed property. Column objects are cached in
''' fields on the table and looked up again by name in InitVars. This rebinding must run whenever
''' the table is built some other way than InitClass: after deserialization, after Clone, or after
''' the schema-only wrapper constructor. Row properties read and write through helper methods
''' inherited from the base row class, passing the column's value and name.
''' </summary>
<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_249
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    ''' <summary>
    ''' Builds the schema from scratch. InitClass both creates the table and stores it in dt740_249,
    ''' so no InitVars call is needed on this path.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub
    ''' <summary>
    ''' Deserialization constructor. When the serialized info carries an "XmlSchema" string, the
    ''' schema is rebuilt into a scratch DataSet, the "740_249" table is wrapped in the typed class
    ''' and the data is merged in. Without that string the default schema is created instead. Either
    ''' way, the base class's GetSerializationData runs last.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The wrapper constructor copies only the table name and settings, not the columns.
            ' The columns arrive through the Merge below, because MissingSchemaAction.Add lets
            ' Merge create every column the typed table lacks.
            If Not (ds.Tables("740_249") Is Nothing) Then
                Me.Tables.Add(New _740_249DataTable(ds.Tables("740_249")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The second argument is preserveChanges False, so the incoming values are taken as
            ' they arrive from the scratch DataSet. Any table other than "740_249" is also added
            ' by MissingSchemaAction.Add, but it is not wrapped in a typed class.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must follow Merge: before it the typed table has no columns, so every cached column
            ' field would come back as Nothing.
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        Me.GetSerializationData(info, context)
    End Sub
    ''' <summary>
    ''' Rebinds the cached table by name. If no table named "740_249" exists, the field becomes
    ''' Nothing and the table-level rebinding is skipped, so the _740_249 property then returns
    ''' Nothing.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt740_249 = CType(Me.Tables("740_249"), _740_249DataTable)
        If Not (Me.dt740_249 Is Nothing) Then
            Me.dt740_249.InitVars()
        End If
    End Sub
    Private Sub InitClass()
        Me.DataSetName = "ds740_249"
        ' With constraints enforced, the unique key and the non-null columns are checked as rows
        ' are added or changed.
        Me.EnforceConstraints = True
        Me.dt740_249 = New _740_249DataTable()
        Me.Tables.Add(Me.dt740_249)
    End Sub
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    ''' <summary>
    ''' Matches the exact runtime type through Equals, so a table whose type only derives from
    ''' objtype is not returned. The first match is returned, or Nothing if no table matches. For
    ''' example, passing GetType(_740_249DataTable) returns the single typed table.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        For Each itm As DataTable In Me.Tables
            If itm.GetType.Equals(objtype) Then
                Return CType(itm, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function
    Dim dt740_249 As _740_249DataTable
    ReadOnly Property _740_249() As _740_249DataTable
        Get
            Return Me.dt740_249
        End Get
    End Property
    ''' <summary>
    ''' The base Clone copies structure but no rows. InitVars then points the clone's cached field
    ''' at the clone's own table, so its _740_249 property does not reach into the original.
    ''' </summary>
    Overrides Function Clone() As DataSet
        Dim clnds As ds740_249 = CType(MyBase.Clone, ds740_249)
        clnds.InitVars()
        Return clnds
    End Function
    ''' <summary>
    ''' Typed table holding the columns of "740_249". The fields declared below cache each
    ''' DataColumn so that row properties avoid a name lookup on every access.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_249DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        ''' <summary>
        ''' InitClass runs before the settings below, so the columns exist as soon as the
        ''' constructor returns.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_249")
            InitClass()
            ' Both constructors assign the same five settings. A change to one constructor must be
            ' copied to the other, or tables built by deserialization will differ from those built
            ' fresh.
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"

        End Sub
        ''' <summary>
        ''' Creates no columns. The caller must add them, as the deserialization constructor does
        ''' through Merge, and then call InitVars before any column property or row property is
        ''' used.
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
        ''' Looks each column up by name. A column that is absent leaves its field as Nothing, and
        ''' the row property that uses it then fails when it is accessed.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcCalcolo = MyBase.Columns("Calcolo")
            Me.dcCodZES = MyBase.Columns("CodZES")
            Me.dcPerImp = MyBase.Columns("PerImp")
            Me.dcReddito = MyBase.Columns("Reddito")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub
        Private Sub InitClass()
            ' MaxLength is enforced on string values: a value longer than the limit is rejected
            ' with an ArgumentException when it is assigned. For example, DatVar accepts six
            ' characters but not seven.
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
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
            ' The "PK" extended property marks the key columns for code that reads it. Only the
            ' three key columns carry it, although the unique constraint below spans five columns.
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
            ' Calcolo is stored as Int16, so values outside -32768 to 32767 cannot be stored.
            Me.dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcolo)
            Me.dcCodZES = New DataColumn("CodZES", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodZES.MaxLength = 2
            MyBase.Columns.Add(Me.dcCodZES)
            Me.dcPerImp = New DataColumn("PerImp", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcPerImp.MaxLength = 2
            MyBase.Columns.Add(Me.dcPerImp)
            ' Reddito is stored as Int64. Its row property has a second, read-only form that takes
            ' a flag.
            Me.dcReddito = New DataColumn("Reddito", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcReddito)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            ' In a fresh table, auto-increment with seed 1 and step 1 gives new rows 1, 2, 3 and
            ' so on. This keeps the five-column key distinct even when the other four key values
            ' repeat.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic has no default and no auto-increment. While constraints are enforced,
            ' adding a row without setting it fails with a NoNullAllowedException.
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)
            ' The final True makes these five columns the table's PrimaryKey, which Rows.Find in
            ' FindByKey requires. Their order here fixes the order of the values FindByKey passes.
            Me.Constraints.Add(New UniqueConstraint("Uqc740_249", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
        End Sub
        Dim dcFLAG As DataColumn
        ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property
        Dim dcDatVar As DataColumn
        ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property
        Dim dcOraVar As DataColumn
        ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property
        Dim dcFlagEdit As DataColumn
        ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
        Dim dcChiavePadreDic As DataColumn
        ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property
        Dim dcChiavePadreCustom As DataColumn
        ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property
        Dim dcChiaveCustom As DataColumn
        ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
        Dim dcCalcolo As DataColumn
        ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return Me.dcCalcolo
            End Get
        End Property
        Dim dcCodZES As DataColumn
        ReadOnly Property CodZESColumn() As DataColumn
            Get
                Return Me.dcCodZES
            End Get
        End Property
        Dim dcPerImp As DataColumn
        ReadOnly Property PerImpColumn() As DataColumn
            Get
                Return Me.dcPerImp
            End Get
        End Property
        Dim dcReddito As DataColumn
        ReadOnly Property RedditoColumn() As DataColumn
            Get
                Return Me.dcReddito
            End Get
        End Property
        Dim dcSys_NumArc As DataColumn
        ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property
        Dim dcSys_Identity As DataColumn
        ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        Dim dcSys_NumDic As DataColumn
        ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property
        ''' <summary>
        ''' Rows.Count also counts rows marked Deleted but not yet accepted.
        ''' </summary>
        ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Casts the row at the given position. An index outside 0 to Count-1 throws.
        ''' </summary>
        Default ReadOnly Property Item(ByVal index As Integer) As _740_249Row
            Get
                Return CType(Me.Rows(index), _740_249Row)
            End Get
        End Property
        ''' <summary>
        ''' Same reasoning as the DataSet's Clone: without InitVars, the copy's cached columns would
        ''' still point at the original table's columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim clnsh As _740_249DataTable = CType(MyBase.Clone, _740_249DataTable)
            clnsh.InitVars()
            Return clnsh
        End Function
        ''' <summary>
        ''' Returns a detached row of the typed class, built through NewRowFromBuilder. It joins the
        ''' table only when passed to Add_740_249Row.
        ''' </summary>
        Public Function New_740_249Row() As _740_249Row
            Return CType(Me.NewRow, _740_249Row)
        End Function
        ''' <summary>
        ''' Rows.Remove takes the row out entirely instead of marking it Deleted, so GetChanges will
        ''' not list it afterwards.
        ''' </summary>
        Public Sub Remove_740_249Row(ByVal row As _740_249Row)
            Me.Rows.Remove(row)
        End Sub
        ''' <summary>
        ''' Adding the row checks the unique key and the non-null columns, so a duplicate key or an
        ''' unset Sys_NumDic is rejected here.
        ''' </summary>
        Public Sub Add_740_249Row(ByVal row As _740_249Row)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Enumerates the Rows collection directly. Items come back as Object, and rows marked
        ''' Deleted are included.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        ''' <summary>
        ''' Ensures that every row the table creates is a _740_249Row, which the casts in Item,
        ''' New_740_249Row and FindByKey rely on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_249Row(builder)
        End Function
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_249Row)
        End Function
        ''' <summary>
        ''' The values must follow the constraint's column order. For example, FindByKey(a, b, c, d,
        ''' 5) finds the row whose five key columns hold those values, or returns Nothing if no row
        ''' matches.
        ''' </summary>
        Overloads Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal Sys_NumArc As System.String, ByVal Sys_Identity As System.Int32) As _740_249Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_249Row)
        End Function
    End Class
    ''' <summary>
    ''' Typed row giving a property for each column. Each property reads and writes through the base
    ''' class helpers, passing the current value and the column name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_249Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        Private dt740_249 As _740_249DataTable
        ''' <summary>
        ''' Caches the owning table so that properties can reach its column objects. A row therefore
        ''' depends on that table's InitVars having run.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_249 = CType(MyBase.Table, _740_249DataTable)
        End Sub
        Property FLAG() As String
            Get
                ' The value is read with MyBase.Item on the column, and the column name is passed
                ' along to the helper.
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_249.FLAGColumn), Me.dt740_249.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_249.FLAGColumn), Value, Me.dt740_249.FLAGColumn.ColumnName)
            End Set
        End Property
        Property DatVar() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_249.DatVarColumn), Me.dt740_249.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_249.DatVarColumn), Value, Me.dt740_249.DatVarColumn.ColumnName)
            End Set
        End Property
        Property OraVar() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_249.OraVarColumn), Me.dt740_249.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_249.OraVarColumn), Value, Me.dt740_249.OraVarColumn.ColumnName)
            End Set
        End Property
        Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_249.FlagEditColumn), Me.dt740_249.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_249.FlagEditColumn), Value, Me.dt740_249.FlagEditColumn.ColumnName)
            End Set
        End Property
        Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_249.ChiavePadreDicColumn), Me.dt740_249.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_249.ChiavePadreDicColumn), Value, Me.dt740_249.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_249.ChiavePadreCustomColumn), Me.dt740_249.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_249.ChiavePadreCustomColumn), Value, Me.dt740_249.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_249.ChiaveCustomColumn), Me.dt740_249.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_249.ChiaveCustomColumn), Value, Me.dt740_249.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Property Calcolo() As Int16
            Get
                ' Calcolo reads through GetFieldShort to match its Int16 storage. The setter
                ' writes through the generic SetField using the same type.
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_249.CalcoloColumn), Me.dt740_249.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                MyBase.SetField(Of Int16)(MyBase.Item(Me.dt740_249.CalcoloColumn), Value, Me.dt740_249.CalcoloColumn.ColumnName)
            End Set
        End Property
        Property CodZES() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_249.CodZESColumn), Me.dt740_249.CodZESColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_249.CodZESColumn), Value, Me.dt740_249.CodZESColumn.ColumnName)
            End Set
        End Property
        Property PerImp() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_249.PerImpColumn), Me.dt740_249.PerImpColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_249.PerImpColumn), Value, Me.dt740_249.PerImpColumn.ColumnName)
            End Set
        End Property
        Property Reddito() As Int64
            Get
                ' The plain Reddito property always passes False as the helper's third argument.
                ' Use the overload below to pass a different value.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_249.RedditoColumn), Me.dt740_249.RedditoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Of Int64)(MyBase.Item(Me.dt740_249.RedditoColumn), Value, Me.dt740_249.RedditoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload that hands bolNegative straight to GetFieldlong. This is the only
        ''' difference from the plain Reddito property.
        ''' </summary>
        Public ReadOnly Property Reddito(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_249.RedditoColumn), Me.dt740_249.RedditoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_249.Sys_NumArcColumn), Me.dt740_249.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_249.Sys_NumArcColumn), Value, Me.dt740_249.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        Property Sys_Identity() As Int32
            Get
                ' Sys_Identity is normally filled in by auto-increment. Its setter can still
                ' overwrite the value, and the unique key then applies to the new value.
                Return MyBase.GetFieldInt(MyBase.Item(Me.dt740_249.Sys_IdentityColumn), Me.dt740_249.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                MyBase.SetField(Of Int32)(MyBase.Item(Me.dt740_249.Sys_IdentityColumn), Value, Me.dt740_249.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        Property Sys_NumDic() As Int32
            Get
                Return MyBase.GetFieldInt(MyBase.Item(Me.dt740_249.Sys_NumDicColumn), Me.dt740_249.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                ' Sys_NumDic has no automatic value, so this setter is the usual way to satisfy
                ' its non-null rule before the row is added.
                MyBase.SetField(Of Int32)(MyBase.Item(Me.dt740_249.Sys_NumDicColumn), Value, Me.dt740_249.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
