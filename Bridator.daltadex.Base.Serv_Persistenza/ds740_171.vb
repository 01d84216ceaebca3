' Defines a typed DataSet that holds a single table named "740_171", with a typed table class and
' a typed row class nested inside it. The outer class creates or rebuilds the table and keeps a
' cached reference to it. The table class defines the columns, keeps cached references to them,
' and makes the row class the row type it creates. Each row reads and writes its fields through
' those cached columns. After a clone or a deserialization, InitVars must run to reattach the
' cached references to the new table and columns.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_171
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Public Sub New()
        MyBase.New()
        Call InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. When a stored schema is present, the table is rebuilt from that
    ''' schema, not from InitClass. Without a stored schema, it falls back to the default layout.
    ''' </summary>
    Protected Sub New(info As System.Runtime.Serialization.SerializationInfo, context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        Dim XmlSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)

        If (XmlSchema IsNot Nothing) Then
            Dim ds As Data.DataSet = New Data.DataSet
            Call ds.ReadXmlSchema(New Xml.XmlTextReader(New IO.StringReader(XmlSchema)))
            ' The wrapping table copies only the name, so it starts with no columns. The Merge
            ' below adds them from the schema, and only after that can InitVars find the columns
            ' by name.
            If (ds.Tables("740_171")) IsNot Nothing Then
                MyBase.Tables.Add(New _740_171DataTable(ds.Tables("740_171")))
            End If

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Data.MissingSchemaAction.Add)
            ' Rebinds the cached table and column references to the objects just created by the
            ' merge.
            Call InitVars()
        Else
            Call InitClass()
        End If
        MyBase.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Looks up the table by name rather than creating it. If the table is absent, the field is
    ''' left Nothing and the column references are not touched.
    ''' </summary>
    Friend Sub InitVars()
        dt740_171 = CType(MyBase.Tables("740_171"), _740_171DataTable)
        If (Not dt740_171 Is Nothing) Then
            Call dt740_171.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        MyBase.DataSetName = "ds740_171"
        MyBase.EnforceConstraints = True

        dt740_171 = New _740_171DataTable()
        MyBase.Tables.Add(dt740_171)
    End Sub
    ''' <summary>
    ''' Both return False so that the DataSet does not persist its Tables and Relations properties
    ''' itself.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    ''' <summary>
    ''' Matches on exact runtime type, so a subclass of objtype does not match. With only this one
    ''' table, GetType(_740_171DataTable) returns it and any other type returns Nothing.
    ''' </summary>
    Public Function GetTabellaByType(objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim dt As Data.DataTable

        For Each dt In MyBase.Tables
            If Object.Equals(dt.GetType(), objtype) Then
                Return CType(dt, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function
    Private dt740_171 As _740_171DataTable
    Public ReadOnly Property _740_171() As _740_171DataTable
        Get
            Return dt740_171
        End Get
    End Property
    Public Overrides Function Clone() As Data.DataSet
        ' The base clone returns a new instance of the same type. InitVars then points the clone's
        ' cached field at its own table, not at the original's.
        Dim cln As ds740_171 = CType(MyBase.Clone, ds740_171)
        Call cln.InitVars()
        Return cln
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_171DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Builds the columns through InitClass and sets the base-class properties to fixed values
        ''' for database, year, schema, update order and namespace.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_171")

            Call InitClass()
            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Used by the deserialization path. It sets the same base values but creates no columns,
        ''' because those come later from the merged schema.
        ''' </summary>
        Friend Sub New(table As Data.DataTable)
            MyBase.New(table.TableName)
            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"

        End Sub

        ''' <summary>
        ''' Re-reads each column by name from the collection. A name that is missing leaves its
        ''' field Nothing, and the matching accessor property then returns Nothing.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcCodDoc = MyBase.Columns("CodDoc")
            dcTipoDoc = MyBase.Columns("TipoDoc")
            dcCodRigoP = MyBase.Columns("CodRigoP")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
        End Sub

        Private Sub InitClass()
            ' MaxLength makes the DataTable reject longer strings. For example, assigning "AB" to
            ' FLAG fails because its limit is 1.
            dcFLAG = New Data.DataColumn("FLAG", GetType(System.String), Nothing, Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcDatVar = New Data.DataColumn("DatVar", GetType(System.String), Nothing, Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            dcOraVar = New Data.DataColumn("OraVar", GetType(System.String), Nothing, Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            dcFlagEdit = New Data.DataColumn("FlagEdit", GetType(System.String), Nothing, Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            dcCodDoc = New Data.DataColumn("CodDoc", GetType(System.String), Nothing, Data.MappingType.Element)
            dcCodDoc.MaxLength = 3
            ' Marks CodDoc, TipoDoc and CodRigoP with a "PK" extended property. Only CodDoc is
            ' used in the unique constraint below.
            dcCodDoc.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcCodDoc)
            dcTipoDoc = New Data.DataColumn("TipoDoc", GetType(System.String), Nothing, Data.MappingType.Element)
            dcTipoDoc.MaxLength = 70
            dcTipoDoc.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcTipoDoc)
            dcCodRigoP = New Data.DataColumn("CodRigoP", GetType(System.String), Nothing, Data.MappingType.Element)
            dcCodRigoP.MaxLength = 5
            dcCodRigoP.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcCodRigoP)
            dcSys_Identity = New Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            ' Generates identity values starting at 1 and rising by 1, so successive new rows get
            ' 1, 2, 3 and so on.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            ' Passing True makes this constraint the table's primary key. CodDoc is therefore the
            ' only column that Rows.Find searches, and duplicate CodDoc values are rejected.
            Me.Constraints.Add(New Data.UniqueConstraint("Uqc740_171", New System.Data.DataColumn() {dcCodDoc}, True))

        End Sub
        Private dcFLAG As Data.DataColumn
        Public ReadOnly Property FLAGColumn() As Data.DataColumn
            Get
                Return dcFLAG
            End Get
        End Property
        Private dcDatVar As Data.DataColumn
        Public ReadOnly Property DatVarColumn() As Data.DataColumn
            Get
                Return dcDatVar
            End Get
        End Property
        Private dcOraVar As Data.DataColumn
        Public ReadOnly Property OraVarColumn() As Data.DataColumn
            Get
                Return dcOraVar
            End Get
        End Property
        Private dcFlagEdit As Data.DataColumn
        Public ReadOnly Property FlagEditColumn() As Data.DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property
        Private dcCodDoc As Data.DataColumn
        Public ReadOnly Property CodDocColumn() As Data.DataColumn
            Get
                Return dcCodDoc
            End Get
        End Property
        Private dcTipoDoc As Data.DataColumn
        Public ReadOnly Property TipoDocColumn() As Data.DataColumn
            Get
                Return dcTipoDoc
            End Get
        End Property
        Private dcCodRigoP As Data.DataColumn
        Public ReadOnly Property CodRigoPColumn() As Data.DataColumn
            Get
                Return dcCodRigoP
            End Get
        End Property
        Private dcSys_Identity As Data.DataColumn
        Public ReadOnly Property Sys_IdentityColumn() As Data.DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the stored row to the typed row. An index outside 0 to Count-1 throws from the row
        ''' collection.
        ''' </summary>
        Public Default ReadOnly Property Item(index As Integer) As _740_171Row
            Get
                Return CType(MyBase.Rows(index), _740_171Row)
            End Get
        End Property

        Public Overrides Function Clone() As Data.DataTable
            ' Same rebinding as the DataSet clone: the clone's column fields are reset from its
            ' own column collection.
            Dim cln As _740_171DataTable = CType(MyBase.Clone, _740_171DataTable)
            Call cln.InitVars()
            Return cln
        End Function

        Public Function New_740_171Row() As _740_171Row
            ' NewRow goes through NewRowFromBuilder, so the cast succeeds. The row stays detached
            ' until it is passed to Add_740_171Row.
            Return CType(MyBase.NewRow, _740_171Row)
        End Function

        Public Sub Remove_740_171Row(row As _740_171Row)
            ' Rows.Remove takes the row out of the collection entirely, rather than marking it as
            ' deleted.
            MyBase.Rows.Remove(row)
        End Sub

        Public Sub Add_740_171Row(row As _740_171Row)
            MyBase.Rows.Add(row)
        End Sub
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates the underlying rows. Each one is a _740_171Row, because the table creates
            ' its rows as that type.
            Return MyBase.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' Makes every row created by this table a _740_171Row. The casts in Item, New_740_171Row
        ''' and FindByKey rely on this.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(builder As Data.DataRowBuilder) As Data.DataRow
            Return New _740_171Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_171Row)
        End Function

        ''' <summary>
        ''' Searches the primary key, which is CodDoc alone. It returns Nothing when no row has that
        ''' code.
        ''' </summary>
        Public Function FindByKey(CodDoc As String) As _740_171Row
            Return CType(MyBase.Rows.Find(New Object() {CodDoc}), _740_171Row)
        End Function
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_171Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        ''' <summary>
        ''' The owning table, cached once at construction so that each property can reach its column
        ''' without casting Me.Table again.
        ''' </summary>
        Private dt740_171 As _740_171DataTable

        Friend Sub New(rb As Data.DataRowBuilder)
            MyBase.New(rb)
            dt740_171 = CType(Me.Table, _740_171DataTable)
        End Sub

        ''' <summary>
        ''' Each property reads and writes through the base helpers, passing the column cached on
        ''' the owning table. InitVars must therefore have run on that table, or the column is
        ''' Nothing.
        ''' </summary>
        Public Property FLAG() As System.String
            Get
                Return MyBase.GetFieldString(dt740_171.FLAGColumn)
            End Get
            Set(Value As System.String)
                MyBase.SetField(dt740_171.FLAGColumn, Value)
            End Set
        End Property
        Public Property DatVar() As System.String
            Get
                Return MyBase.GetFieldString(dt740_171.DatVarColumn)
            End Get
            Set(Value As System.String)
                MyBase.SetField(dt740_171.DatVarColumn, Value)
            End Set
        End Property
        Public Property OraVar() As System.String
            Get
                Return MyBase.GetFieldString(dt740_171.OraVarColumn)
            End Get
            Set(Value As System.String)
                MyBase.SetField(dt740_171.OraVarColumn, Value)
            End Set
        End Property
        Public Property FlagEdit() As System.String
            Get
                Return MyBase.GetFieldString(dt740_171.FlagEditColumn)
            End Get
            Set(Value As System.String)
                MyBase.SetField(dt740_171.FlagEditColumn, Value)
            End Set
        End Property
        Public Property CodDoc() As System.String
            Get
                Return MyBase.GetFieldString(dt740_171.CodDocColumn)
            End Get
            Set(Value As System.String)
                MyBase.SetField(dt740_171.CodDocColumn, Value)
            End Set
        End Property
        Public Property TipoDoc() As System.String
            Get
                Return MyBase.GetFieldString(dt740_171.TipoDocColumn)
            End Get
            Set(Value As System.String)
                MyBase.SetField(dt740_171.TipoDocColumn, Value)
            End Set
        End Property
        Public Property CodRigoP() As System.String
            Get
                Return MyBase.GetFieldString(dt740_171.CodRigoPColumn)
            End Get
            Set(Value As System.String)
                MyBase.SetField(dt740_171.CodRigoPColumn, Value)
            End Set
        End Property
        ''' <summary>
        ''' Int32 accessor for the auto-increment column, which cannot be null.
        ''' </summary>
        Public Property Sys_Identity() As System.Int32
            Get
                Return MyBase.GetFieldInt(dt740_171.Sys_IdentityColumn)
            End Get
            Set(Value As System.Int32)
                MyBase.SetField(dt740_171.Sys_IdentityColumn, Value)
            End Set
        End Property
    End Class
End Class
