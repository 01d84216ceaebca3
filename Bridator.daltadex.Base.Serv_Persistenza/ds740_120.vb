' Defines a typed DataSet holding one table named 740_120, together with the typed table and row
' classes for it. The dataset gets its table in one of two ways: InitClass builds it with fourteen
' columns and a five-column primary key, or the serialization constructor rebuilds it from an XML
' schema string and then re-binds its cached fields through InitVars. The table overrides row
' creation so that every row it holds is a _740_120Row. Each row property reads or writes a cell
' through a column field cached on the owning table, so those column fields must be bound before
' any row is used.
Imports Bridator.Framework.Base.Serv_DefBase


'''<summary>
'''Represent a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(), _
 Global.System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_120
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached reference to the dataset's only table. It is set by InitClass or InitVars and is
    ''' Nothing if a deserialized schema had no 740_120 table.
    ''' </summary>
    Private dt740_120 As _740_120DataTable

#Region "Costruttori"
    ''' <summary>
    ''' Parameterless construction always builds the table from code, never from a schema.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization path. Only the implicit parameterless base constructor runs, so the table
    ''' must be rebuilt here before GetSerializationData can load anything into it.
    ''' </summary>
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)

        ' When the XmlSchema entry is absent, the else branch builds the standard table via
        ' InitClass instead.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' The wrapper is created through the table-copying constructor, which takes only the
            ' name and adds no columns. Its columns arrive with the Merge below.
            If (Not ds.Tables("740_120") Is Nothing) Then
                Me.Tables.Add(New _740_120DataTable(ds.Tables("740_120")))
            End If
            ' These settings are copied from the schema's dataset, so a schema with constraints
            ' disabled keeps them disabled here.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets the merge add the schema's columns to the empty wrapper
            ' table that shares its name. With preserveChanges False, the incoming state wins.
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            ' The column fields are still Nothing after the merge, because the wrapper never ran
            ' InitClass. InitVars looks them up by name.
            Me.InitVars()
        Else
            Me.InitClass()
        End If

        ' Runs after the tables exist in both branches, so serialized data can be matched to them.
        Me.GetSerializationData(info, context)
    End Sub
    ''' <summary>
    ''' Re-binds the cached table field and then the table's column fields by name. Call it after
    ''' any operation that replaces the Tables contents, such as Merge or Clone.
    ''' </summary>
    Friend Sub InitVars()
        dt740_120 = CType(MyBase.Tables("740_120"), _740_120DataTable)
        ' With no 740_120 table present, the field stays Nothing and the column binding is
        ' skipped.
        If (Not dt740_120 Is Nothing) Then dt740_120.InitVars()
    End Sub

    ''' <summary>
    ''' Sets EnforceConstraints to True so that the table's unique constraint rejects duplicate keys
    ''' when rows are added.
    ''' </summary>
    Private Sub InitClass()
        MyBase.DataSetName = "ds740_120"
        MyBase.EnforceConstraints = True

        ' The table constructor runs its own InitClass, so the columns and key already exist
        ' before the table is added here.
        dt740_120 = New _740_120DataTable
        MyBase.Tables.Add(dt740_120)
    End Sub
#End Region

    ''' <summary>
    ''' Tells the DataSet serialization machinery not to write the Tables collection separately. The
    ''' tables are always recreated by InitClass or from the XmlSchema entry.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Relations are not serialized separately either. InitClass defines no relations.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type equals objtype exactly. A table of a derived type
    ''' does not match, and the method returns Nothing when nothing matches.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim dt As Data.DataTable
        For Each dt In MyBase.Tables
            ' Uses Is on Type objects, so this is an identity comparison of types, not an
            ' assignability test.
            If dt.GetType Is objtype Then
                Return dt
            End If
        Next
        Return Nothing
    End Function

#Region "Propriet Tabelle"
    Public ReadOnly Property _740_120() As _740_120DataTable
        Get
            Return Me.dt740_120
        End Get
    End Property
#End Region

    ''' <summary>
    ''' The base clone copies the schema into a new ds740_120. InitVars then points the copy's
    ''' cached fields at the tables in its own Tables collection rather than at leftovers.
    ''' </summary>
    Public Overloads Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ds740_120 = CType(MyBase.Clone, ds740_120)
        cln.InitVars()
        Return cln
    End Function

#Region "DataTable"
    ''' <summary>
    ''' Typed table for 740_120. The column fields below are the only route the row properties have
    ''' to their cells.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_120DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

#Region "Colonne"
        ''' <summary>
        ''' The fourteen column fields are assigned either by InitClass, which creates the columns,
        ''' or by InitVars, which finds existing columns by name.
        ''' </summary>
        Private dcFLAG As Global.System.Data.DataColumn
        Private dcChiavePadre As Global.System.Data.DataColumn
        Private dcChiaveCustom As Global.System.Data.DataColumn
        Private dcChiaveMov As Global.System.Data.DataColumn
        Private dcParent As Global.System.Data.DataColumn
        Private dcCodFis As Global.System.Data.DataColumn
        Private dcNumMes As Global.System.Data.DataColumn
        Private dcDetraz As Global.System.Data.DataColumn
        Private dcFlagDetr As Global.System.Data.DataColumn
        Private dcAffidamento As Global.System.Data.DataColumn
        Private dcNumMesMarMax As Global.System.Data.DataColumn
        Private dcSys_Identity As Global.System.Data.DataColumn
        Private dcSys_ProcessId As Global.System.Data.DataColumn
        Private dcSys_UserNumber As Global.System.Data.DataColumn
#End Region

#Region "Costruttori"
        ''' <summary>
        ''' Builds a complete table: InitClass creates the columns and key before the base-class
        ''' properties are set.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_120")
            Me.InitClass()
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub
        ''' <summary>
        ''' Takes only the name of the given table. The caller must add columns afterwards, as the
        ''' dataset's Merge does, and then call InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub
        ''' <summary>
        ''' A column missing from the table leaves its field Nothing, and any row property using
        ''' that field will then fail.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
            Me.dcParent = MyBase.Columns("Parent")
            Me.dcCodFis = MyBase.Columns("CodFis")
            Me.dcNumMes = MyBase.Columns("NumMes")
            Me.dcDetraz = MyBase.Columns("Detraz")
            Me.dcFlagDetr = MyBase.Columns("FlagDetr")
            Me.dcAffidamento = MyBase.Columns("Affidamento")
            Me.dcNumMesMarMax = MyBase.Columns("NumMesMarMax")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
            Me.dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
        End Sub
        ''' <summary>
        ''' Column order and names here define the schema that FindByKey and the row properties rely
        ''' on.
        ''' </summary>
        Private Sub InitClass()
            Me.dcFLAG = New Global.System.Data.DataColumn("FLAG", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            ' MaxLength limits string length, so a FLAG value longer than one character is
            ' rejected when assigned.
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcChiavePadre = New Global.System.Data.DataColumn("ChiavePadre", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 4
            ' The PK extended property is set only on ChiavePadre, ChiaveCustom and ChiaveMov. The
            ' actual primary key declared below also includes Sys_ProcessId and Sys_UserNumber.
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadre)
            Me.dcChiaveCustom = New Global.System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcChiaveMov = New Global.System.Data.DataColumn("ChiaveMov", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveMov)
            Me.dcParent = New Global.System.Data.DataColumn("Parent", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcParent.MaxLength = 2
            MyBase.Columns.Add(Me.dcParent)
            Me.dcCodFis = New Global.System.Data.DataColumn("CodFis", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodFis.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFis)
            ' NumMes and NumMesMarMax are Int16, so values outside -32768..32767 cannot be stored.
            Me.dcNumMes = New Global.System.Data.DataColumn("NumMes", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumMes)
            Me.dcDetraz = New Global.System.Data.DataColumn("Detraz", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcDetraz)
            Me.dcFlagDetr = New Global.System.Data.DataColumn("FlagDetr", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFlagDetr.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagDetr)
            Me.dcAffidamento = New Global.System.Data.DataColumn("Affidamento", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcAffidamento.MaxLength = 1
            MyBase.Columns.Add(Me.dcAffidamento)
            Me.dcNumMesMarMax = New Global.System.Data.DataColumn("NumMesMarMax", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumMesMarMax)
            ' Sys_Identity is the only column marked non-nullable explicitly.
            Me.dcSys_Identity = New Global.System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            ' With seed 1 and step 1, rows get 1, 2, 3 and so on in creation order within one
            ' table instance.
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_ProcessId = New Global.System.Data.DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSys_ProcessId)
            Me.dcSys_UserNumber = New Global.System.Data.DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSys_UserNumber)
            ' The final True makes this unique constraint the table's primary key over the five
            ' columns in this order. That makes them non-nullable and is what Rows.Find in
            ' FindByKey searches. Adding a second row with the same five values raises a
            ' constraint error while constraints are enforced.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_120", New System.Data.DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_ProcessId, Me.dcSys_UserNumber}, True))
        End Sub
#End Region

#Region "Propriet Colonne"
        Public ReadOnly Property FLAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property
        Public ReadOnly Property ChiavePadreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property
        Public ReadOnly Property ChiaveCustomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
        Public ReadOnly Property ChiaveMovColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiaveMov
            End Get
        End Property
        Public ReadOnly Property ParentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcParent
            End Get
        End Property
        Public ReadOnly Property CodFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodFis
            End Get
        End Property
        Public ReadOnly Property NumMesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMes
            End Get
        End Property
        Public ReadOnly Property DetrazColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDetraz
            End Get
        End Property
        Public ReadOnly Property FlagDetrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagDetr
            End Get
        End Property
        Public ReadOnly Property AffidamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAffidamento
            End Get
        End Property
        Public ReadOnly Property NumMesMarMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMesMarMax
            End Get
        End Property
        Public ReadOnly Property Sys_IdentityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        Public ReadOnly Property Sys_ProcessIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_ProcessId
            End Get
        End Property
        Public ReadOnly Property Sys_UserNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_UserNumber
            End Get
        End Property

#End Region

        ''' <summary>
        ''' Equivalent to Rows.Count, so it counts rows in any row state that are still in the
        ''' collection.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast always succeeds because NewRowFromBuilder makes every row a _740_120Row. An
        ''' index outside 0..Count-1 throws from Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_120Row
            Get
                Return CType(Me.Rows(index), _740_120Row)
            End Get
        End Property

        ''' <summary>
        ''' Like the dataset's Clone, this re-binds the copy's column fields, which would otherwise
        ''' still refer to this table's columns.
        ''' </summary>
        Public Overloads Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _740_120DataTable = CType(MyBase.Clone, _740_120DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The new row is detached and is not part of Rows until it is passed to Add_740_120Row.
        ''' </summary>
        Public Function New_740_120Row() As _740_120Row
            Return CType(Me.NewRow, _740_120Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely instead of marking it Deleted,
        ''' so no pending delete remains for it.
        ''' </summary>
        Public Sub Remove_740_120Row(ByVal row As _740_120Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the primary-key constraint, so a duplicate of the five key values fails
        ''' here.
        ''' </summary>
        Public Sub Add_740_120Row(ByVal row As _740_120Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the current Rows collection. Each item is a _740_120Row typed as Object.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function


        ''' <summary>
        ''' Every row the table creates, whether by NewRow, load or merge, goes through here, which
        ''' is what makes the typed casts elsewhere valid.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_120Row(builder)
        End Function

        ''' <summary>
        ''' Reports the row class, so that arrays of rows created by DataTable use the typed row.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_120Row)
        End Function

        ''' <summary>
        ''' Arguments must follow the primary-key column order set in InitClass. When no row
        ''' matches, Find returns Nothing, and so does this method.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _740_120Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}), _740_120Row)
        End Function

    End Class

#End Region

#Region "DataRow"
    ''' <summary>
    ''' Typed row for 740_120. Each property goes through the owning table's cached column fields
    ''' and the base class field helpers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_120Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Cached in the constructor, so properties avoid casting Table on every access.
        ''' </summary>
        Private dt740_120 As _740_120DataTable

        ''' <summary>
        ''' The builder has already tied the row to its table, so Table here is the
        ''' _740_120DataTable that created it.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_120 = CType(Me.Table, _740_120DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_120.FLAGColumn)

            End Get
            Set(ByVal Value As String)
                ' Writes through the cached column, so the FLAG column's MaxLength of 1 applies to
                ' the value.
                Me.SetField(Of String)(Me.dt740_120.FLAGColumn, Value)
            End Set
        End Property
        Public Property ChiavePadre() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_120.ChiavePadreColumn)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me.dt740_120.ChiavePadreColumn, Value)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_120.ChiaveCustomColumn)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me.dt740_120.ChiaveCustomColumn, Value)
            End Set
        End Property
        Public Property ChiaveMov() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_120.ChiaveMovColumn)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me.dt740_120.ChiaveMovColumn, Value)
            End Set
        End Property
        Public Property Parent() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_120.ParentColumn)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me.dt740_120.ParentColumn, Value)
            End Set
        End Property
        Public Property CodFis() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_120.CodFisColumn)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me.dt740_120.CodFisColumn, Value)
            End Set
        End Property
        ''' <summary>
        ''' The Int16 type matches the column created in InitClass. A mismatch with a deserialized
        ''' column type would surface in these helpers.
        ''' </summary>
        Public Property NumMes() As System.Int16
            Get
                Return Me.GetFieldShort(Me.dt740_120.NumMesColumn)
            End Get
            Set(ByVal Value As System.Int16)
                Me.SetField(Of System.Int16)(Me.dt740_120.NumMesColumn, Value)
            End Set
        End Property
        Public Property Detraz() As System.Decimal
            Get
                Return Me.GetFieldDec(Me.dt740_120.DetrazColumn)
            End Get
            Set(ByVal Value As System.Decimal)
                Me.SetField(Of System.Decimal)(Me.dt740_120.DetrazColumn, Value)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload of Detraz that passes bolNegative on to GetFieldDec. What that flag
        ''' changes is decided by GetFieldDec.
        ''' </summary>
        <Global.System.Runtime.CompilerServices.IndexerName("Detraz")> _
        Public ReadOnly Property Detraz(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return Me.GetFieldDec(Me.dt740_120.DetrazColumn, bolNegative)
            End Get
        End Property
        Public Property FlagDetr() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_120.FlagDetrColumn)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me.dt740_120.FlagDetrColumn, Value)
            End Set
        End Property
        Public Property Affidamento() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_120.AffidamentoColumn)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me.dt740_120.AffidamentoColumn, Value)
            End Set
        End Property
        Public Property NumMesMarMax() As System.Int16
            Get
                Return Me.GetFieldShort(Me.dt740_120.NumMesMarMaxColumn)
            End Get
            Set(ByVal Value As System.Int16)
                Me.SetField(Of System.Int16)(Me.dt740_120.NumMesMarMaxColumn, Value)
            End Set
        End Property
        ''' <summary>
        ''' The auto-increment setting supplies a value for new rows, but the setter still allows
        ''' overwriting it.
        ''' </summary>
        Public Property Sys_Identity() As System.Int32
            Get
                Return Me.GetFieldInt(Me.dt740_120.Sys_IdentityColumn)
            End Get
            Set(ByVal Value As System.Int32)
                Me.SetField(Of System.Int32)(Me.dt740_120.Sys_IdentityColumn, Value)
            End Set
        End Property
        ''' <summary>
        ''' Sys_ProcessId and Sys_UserNumber belong to the primary key, so changing them on an
        ''' attached row must not duplicate another row's key.
        ''' </summary>
        Public Property Sys_ProcessId() As System.Int32
            Get
                Return Me.GetFieldInt(Me.dt740_120.Sys_ProcessIdColumn)
            End Get
            Set(ByVal Value As System.Int32)
                Me.SetField(Of System.Int32)(Me.dt740_120.Sys_ProcessIdColumn, Value)
            End Set
        End Property
        Public Property Sys_UserNumber() As System.Int32
            Get
                Return Me.GetFieldInt(Me.dt740_120.Sys_UserNumberColumn)
            End Get
            Set(ByVal Value As System.Int32)
                Me.SetField(Of System.Int32)(Me.dt740_120.Sys_UserNumberColumn, Value)
            End Set
        End Property

    End Class

#End Region

End Class
