' Defines a typed ADO.NET DataSet that holds a single table named 740_650, along with that table's
' typed DataTable and DataRow classes. The DataSet builds the table, and the table defines
' seventeen columns and a five-column primary key. The row class exposes one property per column
' and sends every read and write through DataRowBase helper methods. Any path that produces tables
' without running InitClass, namely deserialization or Clone, must then call InitVars so that the
' cached table and column fields point at that instance's own objects. Rows are created with
' New_740_650Row, added with Add_740_650Row and looked up with FindByKey.
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_650
    Inherits DataSetBase
    ''' <summary>
    ''' Cached typed reference to the 740_650 table, returned by the _740_650 property. InitClass or
    ''' InitVars sets it, and it is Nothing when the DataSet holds no table of that name.
    ''' </summary>
    Private dt740_650 As _740_650DataTable


    ''' <summary>
    ''' Builds the schema from scratch through InitClass, so a new instance always starts with one
    ''' empty 740_650 table.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.InitClass()
    End Sub

    ''' <summary>
    ''' Rebuilds the DataSet from serialized state. When a schema string is stored, the typed table
    ''' is reconstructed from it; otherwise the schema is built fresh by InitClass.
    ''' </summary>
    Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
        ' A "XmlSchema" entry missing from info makes GetValue throw, so the Nothing test below
        ' only separates a stored null from a stored schema.
        Dim strSchema As String = info.GetValue("XmlSchema", GetType(System.String))
        If strSchema IsNot Nothing Then
            ' This temporary DataSet is used only to parse the schema; its structure is then
            ' copied into this instance by the Merge below.
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If ds.Tables("740_650") IsNot Nothing Then
                ' The table constructor here copies only the name and creates no columns. The
                ' columns arrive through the Merge, which matches tables by name.
                MyBase.Tables.Add(New _740_650DataTable(ds.Tables("740_650")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add makes the merge add every column of the parsed table to the
            ' typed table of the same name. Passing False for preserveChanges lets incoming values
            ' overwrite current ones.
            Me.Merge(ds, False, Data.MissingSchemaAction.Add)
            ' Must run after the merge, because only then do the columns exist for InitVars to
            ' bind the fields to.
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        ' Loads the serialized row data into the tables set up above, so it has to come after the
        ' schema work in both branches.
        Me.GetSerializationData(info, context)
    End Sub


    ''' <summary>
    ''' Rebinds the cached table field by name and then has the table rebind its own column fields.
    ''' If no table named 740_650 exists, the field becomes Nothing and the column step is skipped.
    ''' </summary>
    Friend Sub InitVars()
        dt740_650 = CType(Me.Tables("740_650"), _740_650DataTable)
        If Not dt740_650 Is Nothing Then
            dt740_650.InitVars()
        End If
    End Sub


    ''' <summary>
    ''' Creates the schema for a fresh instance: one typed table whose constructor already adds all
    ''' columns and the key constraint.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds740_650"
        ' With constraints enforced, adding a row that duplicates the five-column key throws
        ' immediately instead of being accepted.
        Me.EnforceConstraints = True
        dt740_650 = New _740_650DataTable
        MyBase.Tables.Add(dt740_650)
    End Sub

    ''' <summary>
    ''' Returning False here and in ShouldSerializeRelations keeps design-time serialization from
    ''' persisting Tables and Relations, which InitClass recreates anyway.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function


    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type is exactly objtype, or Nothing if no table
    ''' matches. A table of a derived type does not match.
    ''' </summary>
    Public Overloads Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim Tabella As Data.DataTable
        For Each Tabella In Me.Tables
            ' Compares Type objects for equality, so passing a base class such as DataTableBase
            ' finds nothing unless a table's type is exactly that class.
            If Equals(Tabella.GetType(), objtype) Then
                Return CType(Tabella, DataTableBase)
            End If
        Next
        Return Nothing
    End Function


    ''' <summary>
    ''' Gives typed access to the single table; its value is only as current as the last InitClass
    ''' or InitVars call.
    ''' </summary>
    Public ReadOnly Property _740_650() As _740_650DataTable
        Get
            Return dt740_650
        End Get
    End Property


    ''' <summary>
    ''' The base Clone copies the schema into a new instance, then InitVars points the clone's
    ''' cached field at the clone's own table so this property on the copy does not return a stale
    ''' reference.
    ''' </summary>
    Public Overrides Function Clone() As Data.DataSet
        Dim cln As ds740_650 = CType(MyBase.Clone(), ds740_650)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_650DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Column references cached for fast typed access; InitClass creates them and InitVars
        ''' rebinds them by column name after cloning or merging.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalcolo As DataColumn
        Private dcP14DataLeasing As DataColumn
        Private dcP14Anni As DataColumn
        Private dcP14ImportoMan As DataColumn
        Private dcP14Importo As DataColumn
        Private dcP14PrezzoMan As DataColumn
        Private dcP14Prezzo As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Builds a complete table: InitClass adds the columns and the key, then the constructor
        ''' sets the base-class properties.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_650")
            Me.InitClass()
            ' These base-class properties are set the same way in both constructors, so a table
            ' created from serialization carries the same values as one built directly.
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Takes only the source table's name and adds no columns. The caller must supply them
        ''' afterwards, as the DataSet's deserialization constructor does with Merge, and then call
        ''' InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Looks each column up by name. A name missing from the table leaves that field Nothing,
        ''' and the matching Column property and row property will then fail when used.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadreDic = Columns("ChiavePadreDic")
            dcChiavePadreCustom = Columns("ChiavePadreCustom")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcCalcolo = Columns("Calcolo")
            dcP14DataLeasing = Columns("P14DataLeasing")
            dcP14Anni = Columns("P14Anni")
            dcP14ImportoMan = Columns("P14ImportoMan")
            dcP14Importo = Columns("P14Importo")
            dcP14PrezzoMan = Columns("P14PrezzoMan")
            dcP14Prezzo = Columns("P14Prezzo")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Defines the columns in order, their lengths and nullability, and finally the unique key
        ''' that also serves as the primary key.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength limits string length. For example, a value of two characters assigned to
            ' FLAG is rejected with an exception instead of being truncated. DatVar allows 6,
            ' OraVar 4, and P14DataLeasing 8.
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
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' Flags this column through ExtendedProperties with "PK" = True. ChiavePadreCustom and
            ' ChiaveCustom carry the same flag, but Sys_NumArc and Sys_Identity, which are also in
            ' the key below, do not.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            ' The Int16 and Int64 columns have no MaxLength, since that limit applies only to
            ' string columns.
            dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalcolo)
            dcP14DataLeasing = New DataColumn("P14DataLeasing", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcP14DataLeasing.MaxLength = 8
            MyBase.Columns.Add(dcP14DataLeasing)
            dcP14Anni = New DataColumn("P14Anni", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP14Anni)
            ' The four P14 amount and price columns are stored as Int64, and the row exposes each
            ' through a normal property and a read-only overload that takes bolNegative.
            dcP14ImportoMan = New DataColumn("P14ImportoMan", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP14ImportoMan)
            dcP14Importo = New DataColumn("P14Importo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP14Importo)
            dcP14PrezzoMan = New DataColumn("P14PrezzoMan", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP14PrezzoMan)
            dcP14Prezzo = New DataColumn("P14Prezzo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP14Prezzo)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' AllowDBNull is False and the column auto-increments from seed 1 by step 1, so rows
            ' added without an explicit value get 1, 2, 3 and so on. This keeps the key unique
            ' even when the other four key columns repeat.
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' AllowDBNull is False and there is no default value, so a row must be given
            ' Sys_NumDic before it is added or the add throws.
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)
            ' The last argument True makes this five-column unique constraint the table's
            ' PrimaryKey. Rows.Find in FindByKey depends on this, and it expects values in this
            ' exact column order.
            Constraints.Add(New UniqueConstraint("Uqc740_650", New DataColumn() _
                                         {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
        End Sub

        ''' <summary>
        ''' Each of these read-only properties returns its cached column. The row class reads them
        ''' on every property access, so they must be bound first.
        ''' </summary>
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

        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return dcCalcolo
            End Get
        End Property

        Public ReadOnly Property P14DataLeasingColumn() As DataColumn
            Get
                Return dcP14DataLeasing
            End Get
        End Property

        Public ReadOnly Property P14AnniColumn() As DataColumn
            Get
                Return dcP14Anni
            End Get
        End Property

        Public ReadOnly Property P14ImportoManColumn() As DataColumn
            Get
                Return dcP14ImportoMan
            End Get
        End Property

        Public ReadOnly Property P14ImportoColumn() As DataColumn
            Get
                Return dcP14Importo
            End Get
        End Property

        Public ReadOnly Property P14PrezzoManColumn() As DataColumn
            Get
                Return dcP14PrezzoMan
            End Get
        End Property

        Public ReadOnly Property P14PrezzoColumn() As DataColumn
            Get
                Return dcP14Prezzo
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


        ''' <summary>
        ''' Counts every row in the Rows collection, including rows still marked Deleted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property


        ''' <summary>
        ''' Casts the row at the given position to the typed row. An index outside 0 to Count-1
        ''' throws from the Rows collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_650Row
            Get
                Return CType(MyBase.Rows(index), _740_650Row)
            End Get
        End Property

        ''' <summary>
        ''' Like the DataSet Clone, this rebinds the column fields to the copied columns, without
        ''' which the clone's Column properties would return the original table's columns.
        ''' </summary>
        Public Overrides Function Clone() As Data.DataTable
            Dim cln As _740_650DataTable = CType(MyBase.Clone(), _740_650DataTable)
            cln.InitVars()
            Return cln
        End Function


        ''' <summary>
        ''' The row comes back typed because NewRow goes through NewRowFromBuilder below. It stays
        ''' detached until it is passed to Add_740_650Row, so it is not counted and not checked
        ''' against the key yet.
        ''' </summary>
        Public Function New_740_650Row() As _740_650Row
            Return CType(NewRow(), _740_650Row)
        End Function


        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely rather than marking it Deleted,
        ''' so no deletion is recorded for it.
        ''' </summary>
        Public Sub Remove_740_650Row(ByVal row As _740_650Row)
            MyBase.Rows.Remove(row)
        End Sub


        ''' <summary>
        ''' Adding runs the constraint checks: Sys_NumDic must be set, and the five key values must
        ''' not already exist, or the add throws.
        ''' </summary>
        Public Sub Add_740_650Row(ByVal row As _740_650Row)
            MyBase.Rows.Add(row)
        End Sub


        ''' <summary>
        ''' Enumerates the raw Rows collection. Each item is a DataRow that can be cast to
        ''' _740_650Row because every row is built by NewRowFromBuilder.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function


        ''' <summary>
        ''' ADO.NET calls this whenever it builds a row for this table, whether through NewRow,
        ''' loading or merging, so every row in the table is a _740_650Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _740_650Row(builder)
        End Function


        ''' <summary>
        ''' Lets ADO.NET create arrays of the typed row class, for example for Select results.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_650Row)
        End Function


        ''' <summary>
        ''' Looks up a row by its full primary key and returns Nothing when no row matches. For
        ''' example, with ("A1","B","C","001",3), only the row holding all five of those values in
        ''' the same order is returned.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal Sys_NumArc As System.String, ByVal Sys_Identity As System.Int32) As _740_650Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_650Row)
        End Function

    End Class

    ''' <summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_650Row
        Inherits DataRowBase

        ''' <summary>
        ''' Typed reference to the owning table, used by every property to reach its cached column.
        ''' </summary>
        Private dt740_650 As _740_650DataTable

        ''' <summary>
        ''' Caches the owning table at construction time, because each property needs the typed
        ''' Column accessors rather than untyped name lookups.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt740_650 = CType(MyBase.Table, _740_650DataTable)
        End Sub

        ''' <summary>
        ''' Every property follows one pattern: read the stored object, pass it through a
        ''' DataRowBase helper together with the column name, then assign the local back to the
        ''' column.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Dim objValue1 As System.Object = Me(dt740_650.FLAGColumn)
                ' The stored object and the column name go to GetFieldString, which produces the
                ' returned string.
                Dim ret As System.String = Me.GetFieldString(Of System.Object)(objValue1, dt740_650.FLAGColumn.ColumnName)
                ' Writes the local back into the row after the helper call, so whatever value the
                ' local holds at this point becomes the stored column value.
                Me(dt740_650.FLAGColumn) = objValue1
                Return ret
            End Get
            Set(ByVal value As String)
                ' The setter hands the current stored value, the new value and the column name to
                ' SetField, then stores whatever the local holds afterwards.
                Dim objValue2 As System.Object = Me(dt740_650.FLAGColumn)
                Me.SetField(Of System.String)(objValue2, value, dt740_650.FLAGColumn.ColumnName)
                ' The write here is checked against the column's MaxLength, and the key constraint
                ' is checked for key columns of a row that is already added.
                Me(dt740_650.FLAGColumn) = objValue2
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Dim objValue1 As System.Object = Me(dt740_650.DatVarColumn)
                Dim ret As System.String = Me.GetFieldString(Of System.Object)(objValue1, dt740_650.DatVarColumn.ColumnName)
                Me(dt740_650.DatVarColumn) = objValue1
                Return ret
            End Get
            Set(ByVal value As String)
                Dim objValue2 As System.Object = Me(dt740_650.DatVarColumn)
                Me.SetField(Of System.String)(objValue2, value, dt740_650.DatVarColumn.ColumnName)
                Me(dt740_650.DatVarColumn) = objValue2
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Dim objValue1 As System.Object = Me(dt740_650.OraVarColumn)
                Dim ret As System.String = Me.GetFieldString(Of System.Object)(objValue1, dt740_650.OraVarColumn.ColumnName)
                Me(dt740_650.OraVarColumn) = objValue1
                Return ret
            End Get
            Set(ByVal value As String)
                Dim objValue2 As System.Object = Me(dt740_650.OraVarColumn)
                Me.SetField(Of System.String)(objValue2, value, dt740_650.OraVarColumn.ColumnName)
                Me(dt740_650.OraVarColumn) = objValue2
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Dim objValue1 As System.Object = Me(dt740_650.FlagEditColumn)
                Dim ret As System.String = Me.GetFieldString(Of System.Object)(objValue1, dt740_650.FlagEditColumn.ColumnName)
                Me(dt740_650.FlagEditColumn) = objValue1
                Return ret
            End Get
            Set(ByVal value As String)
                Dim objValue2 As System.Object = Me(dt740_650.FlagEditColumn)
                Me.SetField(Of System.String)(objValue2, value, dt740_650.FlagEditColumn.ColumnName)
                Me(dt740_650.FlagEditColumn) = objValue2
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Dim objValue1 As System.Object = Me(dt740_650.ChiavePadreDicColumn)
                Dim ret As System.String = Me.GetFieldString(Of System.Object)(objValue1, dt740_650.ChiavePadreDicColumn.ColumnName)
                Me(dt740_650.ChiavePadreDicColumn) = objValue1
                Return ret
            End Get
            Set(ByVal value As String)
                Dim objValue2 As System.Object = Me(dt740_650.ChiavePadreDicColumn)
                Me.SetField(Of System.String)(objValue2, value, dt740_650.ChiavePadreDicColumn.ColumnName)
                Me(dt740_650.ChiavePadreDicColumn) = objValue2
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Dim objValue1 As System.Object = Me(dt740_650.ChiavePadreCustomColumn)
                Dim ret As System.String = Me.GetFieldString(Of System.Object)(objValue1, dt740_650.ChiavePadreCustomColumn.ColumnName)
                Me(dt740_650.ChiavePadreCustomColumn) = objValue1
                Return ret
            End Get
            Set(ByVal value As String)
                Dim objValue2 As System.Object = Me(dt740_650.ChiavePadreCustomColumn)
                Me.SetField(Of System.String)(objValue2, value, dt740_650.ChiavePadreCustomColumn.ColumnName)
                Me(dt740_650.ChiavePadreCustomColumn) = objValue2
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Dim objValue1 As System.Object = Me(dt740_650.ChiaveCustomColumn)
                Dim ret As System.String = Me.GetFieldString(Of System.Object)(objValue1, dt740_650.ChiaveCustomColumn.ColumnName)
                Me(dt740_650.ChiaveCustomColumn) = objValue1
                Return ret
            End Get
            Set(ByVal value As String)
                Dim objValue2 As System.Object = Me(dt740_650.ChiaveCustomColumn)
                Me.SetField(Of System.String)(objValue2, value, dt740_650.ChiaveCustomColumn.ColumnName)
                Me(dt740_650.ChiaveCustomColumn) = objValue2
            End Set
        End Property

        ''' <summary>
        ''' Int16 columns go through GetFieldShort instead of GetFieldString, but follow the same
        ''' read-then-write-back pattern.
        ''' </summary>
        Public Property Calcolo() As System.Int16
            Get
                Dim objValue1 As System.Object = Me(dt740_650.CalcoloColumn)
                Dim ret As System.Int16 = Me.GetFieldShort(Of System.Object)(objValue1, dt740_650.CalcoloColumn.ColumnName)
                Me(dt740_650.CalcoloColumn) = objValue1
                Return ret
            End Get
            Set(ByVal value As Int16)
                Dim objValue2 As System.Object = Me(dt740_650.CalcoloColumn)
                Me.SetField(Of System.Int16)(objValue2, value, dt740_650.CalcoloColumn.ColumnName)
                Me(dt740_650.CalcoloColumn) = objValue2
            End Set
        End Property

        Public Property P14DataLeasing() As String
            Get
                Dim objValue1 As System.Object = Me(dt740_650.P14DataLeasingColumn)
                Dim ret As System.String = Me.GetFieldString(Of System.Object)(objValue1, dt740_650.P14DataLeasingColumn.ColumnName)
                Me(dt740_650.P14DataLeasingColumn) = objValue1
                Return ret
            End Get
            Set(ByVal value As String)
                Dim objValue2 As System.Object = Me(dt740_650.P14DataLeasingColumn)
                Me.SetField(Of System.String)(objValue2, value, dt740_650.P14DataLeasingColumn.ColumnName)
                Me(dt740_650.P14DataLeasingColumn) = objValue2
            End Set
        End Property

        Public Property P14Anni() As System.Int16
            Get
                Dim objValue1 As System.Object = Me(dt740_650.P14AnniColumn)
                Dim ret As System.Int16 = Me.GetFieldShort(Of System.Object)(objValue1, dt740_650.P14AnniColumn.ColumnName)
                Me(dt740_650.P14AnniColumn) = objValue1
                Return ret
            End Get
            Set(ByVal value As Int16)
                ' The value's decimal text must appear inside "0|5|6|7|8|9". Because an Int16 only
                ' prints digits and a minus sign, this accepts exactly 0, 5, 6, 7, 8 and 9. For
                ' example, 7 passes, while 10 gives "10", which is not found, and -5 gives "-5",
                ' which is also not found.
                If Not "0|5|6|7|8|9".Contains(value.ToString()) Then
                    ' A rejected value brings up a message box and leaves the column unchanged,
                    ' because the property exits before SetField runs.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P14Anni della tabella 740_650", value.ToString))
                    Exit Property
                End If
                Dim objValue2 As System.Object = Me(dt740_650.P14AnniColumn)
                Me.SetField(Of System.Int16)(objValue2, value, dt740_650.P14AnniColumn.ColumnName)
                Me(dt740_650.P14AnniColumn) = objValue2
            End Set
        End Property

        Public Property P14ImportoMan() As System.Int64
            Get
                Dim objValue1 As System.Object = Me(dt740_650.P14ImportoManColumn)
                ' The parameterless getter always passes False as the third argument of
                ' GetFieldlong. The overload below lets the caller choose it.
                Dim ret As System.Int64 = Me.GetFieldlong(Of System.Object)(objValue1, dt740_650.P14ImportoManColumn.ColumnName, False)
                Me(dt740_650.P14ImportoManColumn) = objValue1
                Return ret
            End Get
            Set(ByVal value As Int64)
                Dim objValue2 As System.Object = Me(dt740_650.P14ImportoManColumn)
                Me.SetField(Of System.Int64)(objValue2, value, dt740_650.P14ImportoManColumn.ColumnName)
                Me(dt740_650.P14ImportoManColumn) = objValue2
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload that passes the caller's bolNegative to GetFieldlong and otherwise
        ''' matches the plain getter, including the write-back to the column.
        ''' </summary>
        Public ReadOnly Property P14ImportoMan(ByVal bolNegative As Boolean) As System.Int64
            Get
                Dim objValue1 As System.Object = Me(dt740_650.P14ImportoManColumn)
                Dim ret As System.Int64 = Me.GetFieldlong(Of System.Object)(objValue1, dt740_650.P14ImportoManColumn.ColumnName, bolNegative)
                Me(dt740_650.P14ImportoManColumn) = objValue1
                Return ret
            End Get
        End Property

        Public Property P14Importo() As System.Int64
            Get
                Dim objValue1 As System.Object = Me(dt740_650.P14ImportoColumn)
                Dim ret As System.Int64 = Me.GetFieldlong(Of System.Object)(objValue1, dt740_650.P14ImportoColumn.ColumnName, False)
                Me(dt740_650.P14ImportoColumn) = objValue1
                Return ret
            End Get
            Set(ByVal value As Int64)
                Dim objValue2 As System.Object = Me(dt740_650.P14ImportoColumn)
                Me.SetField(Of System.Int64)(objValue2, value, dt740_650.P14ImportoColumn.ColumnName)
                Me(dt740_650.P14ImportoColumn) = objValue2
            End Set
        End Property

        ''' <summary>
        ''' Same overload pattern applied to P14Importo.
        ''' </summary>
        Public ReadOnly Property P14Importo(ByVal bolNegative As Boolean) As System.Int64
            Get
                Dim objValue1 As System.Object = Me(dt740_650.P14ImportoColumn)
                Dim ret As System.Int64 = Me.GetFieldlong(Of System.Object)(objValue1, dt740_650.P14ImportoColumn.ColumnName, bolNegative)
                Me(dt740_650.P14ImportoColumn) = objValue1
                Return ret
            End Get
        End Property

        Public Property P14PrezzoMan() As System.Int64
            Get
                Dim objValue1 As System.Object = Me(dt740_650.P14PrezzoManColumn)
                Dim ret As System.Int64 = Me.GetFieldlong(Of System.Object)(objValue1, dt740_650.P14PrezzoManColumn.ColumnName, False)
                Me(dt740_650.P14PrezzoManColumn) = objValue1
                Return ret
            End Get
            Set(ByVal value As Int64)
                Dim objValue2 As System.Object = Me(dt740_650.P14PrezzoManColumn)
                Me.SetField(Of System.Int64)(objValue2, value, dt740_650.P14PrezzoManColumn.ColumnName)
                Me(dt740_650.P14PrezzoManColumn) = objValue2
            End Set
        End Property

        ''' <summary>
        ''' Same overload pattern applied to P14PrezzoMan.
        ''' </summary>
        Public ReadOnly Property P14PrezzoMan(ByVal bolNegative As Boolean) As System.Int64
            Get
                Dim objValue1 As System.Object = Me(dt740_650.P14PrezzoManColumn)
                Dim ret As System.Int64 = Me.GetFieldlong(Of System.Object)(objValue1, dt740_650.P14PrezzoManColumn.ColumnName, bolNegative)
                Me(dt740_650.P14PrezzoManColumn) = objValue1
                Return ret
            End Get
        End Property

        Public Property P14Prezzo() As System.Int64
            Get
                Dim objValue1 As System.Object = Me(dt740_650.P14PrezzoColumn)
                Dim ret As System.Int64 = Me.GetFieldlong(Of System.Object)(objValue1, dt740_650.P14PrezzoColumn.ColumnName, False)
                Me(dt740_650.P14PrezzoColumn) = objValue1
                Return ret
            End Get
            Set(ByVal value As Int64)
                Dim objValue2 As System.Object = Me(dt740_650.P14PrezzoColumn)
                Me.SetField(Of System.Int64)(objValue2, value, dt740_650.P14PrezzoColumn.ColumnName)
                Me(dt740_650.P14PrezzoColumn) = objValue2
            End Set
        End Property

        ''' <summary>
        ''' Same overload pattern applied to P14Prezzo.
        ''' </summary>
        Public ReadOnly Property P14Prezzo(ByVal bolNegative As Boolean) As System.Int64
            Get
                Dim objValue1 As System.Object = Me(dt740_650.P14PrezzoColumn)
                Dim ret As System.Int64 = Me.GetFieldlong(Of System.Object)(objValue1, dt740_650.P14PrezzoColumn.ColumnName, bolNegative)
                Me(dt740_650.P14PrezzoColumn) = objValue1
                Return ret
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumArc is part of the primary key, so changing it on an added row must not duplicate
        ''' another row's five key values.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Dim objValue1 As System.Object = Me(dt740_650.Sys_NumArcColumn)
                Dim ret As System.String = Me.GetFieldString(Of System.Object)(objValue1, dt740_650.Sys_NumArcColumn.ColumnName)
                Me(dt740_650.Sys_NumArcColumn) = objValue1
                Return ret
            End Get
            Set(ByVal value As String)
                Dim objValue2 As System.Object = Me(dt740_650.Sys_NumArcColumn)
                Me.SetField(Of System.String)(objValue2, value, dt740_650.Sys_NumArcColumn.ColumnName)
                Me(dt740_650.Sys_NumArcColumn) = objValue2
            End Set
        End Property

        ''' <summary>
        ''' Setting this overrides the auto-increment value. Because the column is in the key, a
        ''' value another row already uses with the same other key values makes the write throw.
        ''' </summary>
        Public Property Sys_Identity() As System.Int32
            Get
                Dim objValue1 As System.Object = Me(dt740_650.Sys_IdentityColumn)
                Dim ret As System.Int32 = Me.GetFieldInt(Of System.Object)(objValue1, dt740_650.Sys_IdentityColumn.ColumnName)
                Me(dt740_650.Sys_IdentityColumn) = objValue1
                Return ret
            End Get
            Set(ByVal value As Int32)
                Dim objValue2 As System.Object = Me(dt740_650.Sys_IdentityColumn)
                Me.SetField(Of System.Int32)(objValue2, value, dt740_650.Sys_IdentityColumn.ColumnName)
                Me(dt740_650.Sys_IdentityColumn) = objValue2
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumDic does not allow DBNull, so it has to be set on new rows before Add_740_650Row.
        ''' This property is the typed way to do that.
        ''' </summary>
        Public Property Sys_NumDic() As System.Int32
            Get
                Dim objValue1 As System.Object = Me(dt740_650.Sys_NumDicColumn)
                Dim ret As System.Int32 = Me.GetFieldInt(Of System.Object)(objValue1, dt740_650.Sys_NumDicColumn.ColumnName)
                Me(dt740_650.Sys_NumDicColumn) = objValue1
                Return ret
            End Get
            Set(ByVal value As Int32)
                Dim objValue2 As System.Object = Me(dt740_650.Sys_NumDicColumn)
                Me.SetField(Of System.Int32)(objValue2, value, dt740_650.Sys_NumDicColumn.ColumnName)
                Me(dt740_650.Sys_NumDicColumn) = objValue2
            End Set
        End Property

    End Class

End Class
