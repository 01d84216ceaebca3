Imports System.Runtime.Serialization
Imports System.Xml

''' <summary>
''' Typed set of table 740_027, one row a declaration: _Fronte creates it for every new declaration.
''' </summary>
<Serializable()> _
Public Partial Class ds740_027
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Holds the typed table that the _740_027 property returns. InitClass sets it for a new set,
    ''' and InitVars sets it again by name after deserialization or Clone, leaving it Nothing when
    ''' no "740_027" table exists.
    ''' </summary>
    Private dt740_027 As _740_027DataTable

    Public Sub New()
        Call InitClass()
    End Sub

    ''' <summary>
    ''' Without an "XmlSchema" entry the fixed schema from InitClass is used. With one, the schema
    ''' is read into a scratch DataSet whose content is then merged into this set.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim xs As String = info.GetValue("XmlSchema", GetType(System.String))
        If Not (xs Is Nothing) Then
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(xs)))
            ' The typed table is added first, built by the constructor that takes only the name
            ' and adds no columns. Merge then finds "740_027" already here and fills this typed
            ' instance rather than adding a plain DataTable.
            If Not (ds.Tables("740_027") Is Nothing) Then Tables.Add(New _740_027DataTable(ds.Tables("740_027")))
            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets Merge add the columns that the typed table, added
            ' empty, still lacks.
            Me.Merge(ds, False, Data.MissingSchemaAction.Add)
            ' InitVars must follow Merge, since the columns exist only from then on; called
            ' earlier, it would leave every column field Nothing.
            InitVars()
        Else
            InitClass()
        End If
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' The set's field is bound before the table's column fields, because the second step needs the
    ''' first. With no "740_027" table the nested call is skipped.
    ''' </summary>
    Friend Sub InitVars()
        dt740_027 = CType(Tables("740_027"), _740_027DataTable)
        If Not (dt740_027 Is Nothing) Then dt740_027.InitVars()
    End Sub

    Private Sub InitClass()
        DataSetName = "ds740_027"
        ' With this True, the unique key and the AllowDBNull rule on Sys_NumDic are checked as
        ' each row is added.
        EnforceConstraints = True
        dt740_027 = New _740_027DataTable()
        Tables.Add(dt740_027)
    End Sub

    Public ReadOnly Property _740_027() As _740_027DataTable
        Get
            Return dt740_027
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        ' The copy has the schema and no rows. InitVars points the copy's field at the copy's own
        ' table, so its property never returns this set's table.
        Dim cln As ds740_027 = CType(MyBase.Clone(), ds740_027)
        cln.InitVars()
        Return cln
    End Function

    Partial Public Class _740_027DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_NumDic As DataColumn

        Friend Sub New()
            MyBase.New("740_027")
            InitClass()
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Unlike the parameterless constructor, this one skips InitClass and keeps only the table
        ''' name, so the columns must come afterwards, as from the Merge in the serialization
        ''' constructor. Both constructors assign the same five base properties.
        ''' </summary>
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim cln As _740_027DataTable = CType(MyBase.Clone, _740_027DataTable)
            Call cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New _740_027DataTable()
        End Function

        Public Function New_740_027Row() As _740_027Row
            ' The cast holds because NewRowFromBuilder makes every row a _740_027Row. The row
            ' stays detached until Add_740_027Row, and Sys_NumDic needs a value before then, since
            ' it rejects DBNull and has no default.
            Return CType(Me.NewRow, _740_027Row)
        End Function

        Public Sub Add_740_027Row(ByVal row As _740_027Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _740_027Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_027Row)
        End Function

        Friend Sub InitVars()
            ' Lookup is by name, so a name the table lacks leaves its field Nothing; the row
            ' properties depend on all four fields being set.
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 4
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadre)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiaveCustom)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(Me.dcSys_NumDic)
            ' True makes the three columns the primary key, which bars DBNull in them.
            ' "A001"/"X01"/"001" twice is refused, while "A001"/"X01"/"002" is accepted.
            ' Sys_NumDic stays outside the key.
            Me.Constraints.Add(New UniqueConstraint("Uqc740_027", New DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcSys_NumArc}, True))
        End Sub

    End Class

    Partial Public Class _740_027Row
        Inherits DataRowBase

        Private dt740_027 As _740_027DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The table is taken once here, and every property below reaches its column through
            ' this reference.
            Me.dt740_027 = CType(Me.Table, _740_027DataTable)
        End Sub

        Public Property ChiavePadre() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_027.ChiavePadreColumn), Me.dt740_027.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt740_027.ChiavePadreColumn), value, Me.dt740_027.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_027.ChiaveCustomColumn), Me.dt740_027.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt740_027.ChiaveCustomColumn), value, Me.dt740_027.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_027.Sys_NumArcColumn), Me.dt740_027.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt740_027.Sys_NumArcColumn), value, Me.dt740_027.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dt740_027.Sys_NumDicColumn), Me.dt740_027.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                MyBase.SetField(Me(Me.dt740_027.Sys_NumDicColumn), value, Me.dt740_027.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
