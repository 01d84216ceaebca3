' Defines a typed DataSet with one table, "740_639", and a strongly typed row class, built on the
' framework's DataSetBase, DataTableBase and DataRowBase. A new instance builds its schema in
' InitClass. The deserialization constructor instead rebuilds the schema from the serialized
' "XmlSchema" entry, merges it in, and calls InitVars to re-point the cached table and column
' fields. Row properties read and write through base-class helpers, passing the current cell value
' and the column name. Both Clone overrides call InitVars afterwards, so the cached fields point
' at the copy's own table and columns rather than the original's.
Option Explicit On
Option Strict On
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_639
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    ''' <summary>
    ''' Cached reference to the single table, so the _740_639 property avoids a lookup by name;
    ''' InitClass and InitVars must keep it in step with Me.Tables.
    ''' </summary>
    Private dt740_639 As _740_639DataTable

    Public Sub New()
        ' A fresh instance gets its full schema here, including the five-column primary key that
        ' FindByKey depends on.
        InitClass()
    End Sub

    Protected Sub New(ByVal info As _
        System.Runtime.Serialization.SerializationInfo, ByVal context _
        As System.Runtime.Serialization.StreamingContext)

        ' The schema arrives as an XML string under the "XmlSchema" key; the row data is read
        ' separately by GetSerializationData at the end.
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
        ' When the entry holds Nothing, the instance falls back to building its schema in code,
        ' the same as the parameterless constructor.
        If Not (strSchema Is Nothing) Then
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If Not (ds.Tables("740_639") Is Nothing) Then
                ' The wrapper is created with only the table name and no columns, since its
                ' DataTable constructor skips InitClass; the columns arrive through the Merge
                ' below.
                Me.Tables.Add(New _740_639DataTable(ds.Tables("740_639")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add copies the tables and columns read from the XML into this
            ' instance; False means existing changes are not preserved against incoming ones.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must run after Merge so that Tables("740_639") and its columns exist; calling it
            ' earlier would leave the cached fields Nothing.
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        ' Runs last so the serialized rows load into a schema that is already complete.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Re-binds the cached table, then its column fields. It tolerates a missing table by leaving
    ''' dt740_639 Nothing, which the _740_639 property then returns.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt740_639 = CType(Me.Tables("740_639"), _740_639DataTable)
        If Not dt740_639 Is Nothing Then Me.dt740_639.InitVars()
    End Sub

    Private Sub InitClass()

        ' The DataSet name and constraint enforcement are set before the table is added, so the
        ' unique constraint is checked from the first row on.
        Me.DataSetName = "ds740_639"
        Me.EnforceConstraints = True

        dt740_639 = New _740_639DataTable()
        Me.Tables.Add(dt740_639)

    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False tells DataSet serialization to skip writing the Tables collection as its
        ' own property.
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Scans Tables in order and returns the first table whose runtime type equals objtype exactly.
    ''' A subclass does not match. Returns Nothing when no table matches. The matched table must
    ''' derive from DataTableBase, or the cast throws.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim dt As DataTable
        For Each dt In Me.Tables
            If Object.Equals(dt.GetType, objtype) Then
                Return CType(dt, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function


    Public ReadOnly Property _740_639() As _740_639DataTable
        Get
            Return dt740_639
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim datasetClone As ds740_639
        ' MyBase.Clone copies the schema, not the rows. The result is cast back to this class so
        ' its private cache can be refreshed.
        datasetClone = CType(MyBase.Clone(), ds740_639)
        datasetClone.InitVars()
        Return datasetClone
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_639DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each column field is set twice: by InitClass when the table defines its own schema, or
        ''' by InitVars when the columns came from elsewhere, such as Merge or Clone.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcC17BenefitBase As DataColumn
        Private dcC17FiglFiscCarico As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        Friend Sub New()
            ' Passes the fixed table name. The outer DataSet looks the table up by this exact name
            ' in InitVars and the deserialization constructor.
            MyBase.New("740_639")
            Me.InitClass()
            ' These metadata values are also set in the other constructor, so both construction
            ' paths carry the same settings.
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Used on the deserialization path. It takes only the name from the given table, and its
        ''' columns are added later by the DataSet's Merge.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub


        Friend Sub InitVars()
            ' Looks up each column by name. A name missing from Columns leaves its field Nothing,
            ' and the matching row property would then fail when used.
            Me.dcFLAG = Me.Columns("FLAG")
            Me.dcDatVar = Me.Columns("DatVar")
            Me.dcOraVar = Me.Columns("OraVar")
            Me.dcFlagEdit = Me.Columns("FlagEdit")
            Me.dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = Me.Columns("ChiaveCustom")
            Me.dcC17BenefitBase = Me.Columns("C17BenefitBase")
            Me.dcC17FiglFiscCarico = Me.Columns("C17FiglFiscCarico")
            Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
            Me.dcSys_Identity = Me.Columns("Sys_Identity")
            Me.dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()

            Me.dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, MappingType.Element)
            ' MaxLength is enforced by DataColumn on assignment, so a value longer than one
            ' character is rejected here rather than at the database.
            Me.dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)

            Me.dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)

            Me.dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)

            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)

            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property is only a marker for code that reads ExtendedProperties.
            ' The key actually enforced in memory is the constraint at the end of InitClass, which
            ' also includes Sys_NumArc and Sys_Identity.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreDic)

            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreCustom)

            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)

            ' Long-typed columns allow DBNull. The row getters below pass a bolNegative flag to
            ' the base helper when reading them.
            Me.dcC17BenefitBase = New DataColumn("C17BenefitBase", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcC17BenefitBase)

            Me.dcC17FiglFiscCarico = New DataColumn("C17FiglFiscCarico", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcC17FiglFiscCarico)

            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)

            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, MappingType.Element)
            ' Each new row gets a generated value from the seed and step. For example, the first
            ' row added to an empty table gets 1 and the second gets 2, which keeps the composite
            ' key distinct for otherwise equal keys.
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)

            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, MappingType.Element)
            ' Not nullable and without a default, so a row added without setting Sys_NumDic is
            ' rejected by Rows.Add.
            Me.dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(dcSys_NumDic)

            ' The True argument makes these five columns the table's primary key, in this order.
            ' Rows.Find in FindByKey needs this key and expects its values in the same order.
            Me.Constraints.Add(New UniqueConstraint("Uqc740_639", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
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

        Public ReadOnly Property C17BenefitBaseColumn() As DataColumn
            Get
                Return Me.dcC17BenefitBase
            End Get
        End Property

        Public ReadOnly Property C17FiglFiscCaricoColumn() As DataColumn
            Get
                Return Me.dcC17FiglFiscCarico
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

        Public ReadOnly Property Count() As Integer
            Get
                ' Counts all rows in Rows, including rows marked Deleted but not yet accepted.
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_639Row
            Get
                ' Zero-based. An index outside 0 to Count minus 1 throws, and the cast works
                ' because NewRowFromBuilder always creates _740_639Row.
                Return CType(Me.Rows(index), _740_639Row)
            End Get
        End Property

        Public Overloads Overrides Function Clone() As DataTable
            Dim tableClone As _740_639DataTable
            ' The base clone copies the columns but not this class's cached fields, so InitVars
            ' re-binds them to the clone's columns.
            tableClone = CType(MyBase.Clone(), _740_639DataTable)
            tableClone.InitVars()
            Return tableClone
        End Function

        Public Function New_740_639Row() As _740_639Row
            ' The row is detached until Add_740_639Row is called. Required columns such as
            ' Sys_NumDic must be set before adding it.
            Return CType(Me.NewRow(), _740_639Row)
        End Function

        Public Sub Remove_740_639Row(ByVal row As _740_639Row)
            ' Rows.Remove detaches the row at once, rather than marking it Deleted as
            ' DataRow.Delete does.
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_740_639Row(ByVal row As _740_639Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Yields the rows as DataRow objects from the Rows collection, so callers cast each
            ' item to _740_639Row.
            Return Me.Rows.GetEnumerator()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Every row this table creates goes through here, which is what makes the casts to
            ' _740_639Row in this class valid.
            Return New _740_639Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_639Row)
        End Function


        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_639Row
            ' Values must follow the key order: ChiavePadreDic, ChiavePadreCustom, ChiaveCustom,
            ' Sys_NumArc, Sys_Identity. For example, ("A001","B01","C01","001",1) matches only the
            ' row holding exactly those five values. Returns Nothing when no row matches.
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_639Row)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
Public Class _740_639Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The owning table is cached once from Me.Table, so every property reaches its column
        ''' object without a lookup or cast.
        ''' </summary>
        Private dt740_639 As _740_639DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The builder has already attached the row to its table, so Me.Table is set here and
            ' the cast succeeds for rows built through NewRowFromBuilder.
            Me.dt740_639 = CType(Me.Table, _740_639DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                ' Me(column) gives the current cell value, possibly DBNull, and the base helper
                ' turns it into a String. The column name is passed along with the value.
                Return MyBase.GetFieldString(Me(dt740_639.FLAGColumn), dt740_639.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The assignment goes through the base SetField helper rather than writing the
                ' cell directly, so its handling applies to every column in the same way.
                MyBase.SetField(Me(dt740_639.FLAGColumn), Value, dt740_639.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_639.DatVarColumn), dt740_639.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_639.DatVarColumn), Value, dt740_639.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_639.OraVarColumn), dt740_639.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_639.OraVarColumn), Value, dt740_639.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_639.FlagEditColumn), dt740_639.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_639.FlagEditColumn), Value, dt740_639.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_639.ChiavePadreDicColumn), dt740_639.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_639.ChiavePadreDicColumn), Value, dt740_639.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_639.ChiavePadreCustomColumn), dt740_639.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_639.ChiavePadreCustomColumn), Value, dt740_639.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_639.ChiaveCustomColumn), dt740_639.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_639.ChiaveCustomColumn), Value, dt740_639.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property C17BenefitBase() As Long
            Get
                ' The parameterless getter always passes False for bolNegative. The indexed
                ' overload below lets callers pass their own value.
                Return MyBase.GetFieldlong(Me(dt740_639.C17BenefitBaseColumn), dt740_639.C17BenefitBaseColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_639.C17BenefitBaseColumn), Value, dt740_639.C17BenefitBaseColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C17BenefitBase(ByVal bolNegative As Boolean) As Long
            Get
                ' Same cell as the parameterless property, differing only in the bolNegative value
                ' passed to GetFieldlong.
                Return MyBase.GetFieldlong(Me(dt740_639.C17BenefitBaseColumn), dt740_639.C17BenefitBaseColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C17FiglFiscCarico() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_639.C17FiglFiscCaricoColumn), dt740_639.C17FiglFiscCaricoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_639.C17FiglFiscCaricoColumn), Value, dt740_639.C17FiglFiscCaricoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C17FiglFiscCarico(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_639.C17FiglFiscCaricoColumn), dt740_639.C17FiglFiscCaricoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_639.Sys_NumArcColumn), dt740_639.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_639.Sys_NumArcColumn), Value, dt740_639.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_Identity() As Integer
            Get
                ' Reads the value generated by the auto-increment column. Assigning it by hand can
                ' collide with a later generated value and break the unique key.
                Return MyBase.GetFieldInt(Me(dt740_639.Sys_IdentityColumn), dt740_639.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(Me(dt740_639.Sys_IdentityColumn), Value, dt740_639.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_NumDic() As Integer
            Get
                ' Required by the table. Reading goes through GetFieldInt, and setting it before
                ' Add_740_639Row avoids the rejection on add.
                Return MyBase.GetFieldInt(Me(dt740_639.Sys_NumDicColumn), dt740_639.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(Me(dt740_639.Sys_NumDicColumn), Value, dt740_639.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
