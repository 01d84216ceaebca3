''' <summary>
''' Defines a typed, serializable ADO.NET DataSet that holds one table named "740_107", along with
''' that table's typed table and row classes. The table's InitClass builds the columns, their length
''' limits, an auto-increment identity and a five-column primary-key constraint, and it caches each
''' column in a private dc field. Every typed column property and row accessor reads through those
''' fields. When the set is rebuilt from a serialized schema, the table starts with no columns,
''' Merge adds them, and InitVars must then rebind the fields by name; Clone relies on the same
''' rebinding. Rows reach their data through the base-class GetField and SetField helpers, keyed by
''' column and column name.
''' </summary>
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_107
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Fresh instance: InitClass builds the table and its schema entirely in code, so no InitVars
    ''' pass is needed here.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization path. If a stored XmlSchema string exists, it is read into a scratch DataSet
    ''' and an empty typed table with the same name is registered first, so Merge fills that typed
    ''' instance instead of adding a plain DataTable. InitVars binds the column fields only after
    ''' that. Without a schema the set builds itself from code instead. GetSerializationData runs
    ''' last in both cases, once the tables exist.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If strSchema IsNot Nothing Then
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' If the schema lacks this table name, the set is left without it, and InitVars then
            ' finds Nothing and binds no columns.
            If ds.Tables("740_107") IsNot Nothing Then
                Tables.Add(New _740_107DataTable(ds.Tables("740_107")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add copies the schema's columns into the empty typed table.
            ' InitVars must follow, because the typed constructor used above creates no columns of
            ' its own.
            Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Looks the table up by name and has it rebind its column fields; a missing table is tolerated
    ''' and leaves the field Nothing.
    ''' </summary>
    Friend Sub InitVars()
        dt740_107 = CType(Tables("740_107"), _740_107DataTable)
        If (Not (dt740_107) Is Nothing) Then
            dt740_107.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Builds the schema in code: a fixed set name, constraints enforced, and one typed table whose
    ''' own constructor creates all the columns.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds740_107"
        Me.EnforceConstraints = True
        dt740_107 = New _740_107DataTable
        Tables.Add(dt740_107)
    End Sub

    ''' <summary>
    ''' Returning False keeps Tables out of property-by-property serialization; the table is instead
    ''' recreated from the stored schema in the deserialization constructor.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Relations are likewise kept out of property serialization.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Scans the tables in order and compares each table's exact runtime type with objtype, so a
    ''' base or derived type does not match. For example, GetType(_740_107DataTable) returns the
    ''' single table here, while any other type returns Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim dtTable As DataTable
        For Each dtTable In Tables
            If Object.Equals(dtTable.GetType, objtype) Then
                Return CType(dtTable, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Typed table for "740_107". Its column properties, typed indexer, row factory and key lookup
    ''' all go through the dc fields, which are valid only after InitClass or InitVars has run.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_107DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Code-built table: InitClass creates every column and the key constraint before the
        ''' base-class settings below are assigned.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_107")
            InitClass()
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Schema-built table: only the name is taken from table and no columns are created here,
        ''' so the caller must merge the schema in and call InitVars before any column property is
        ''' used. The base settings match the other constructor, so both paths produce the same
        ''' values.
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
        ''' Rebinds each dc field by column name. A name absent from the current schema sets that
        ''' field to Nothing, and the matching column property or row accessor then fails when it is
        ''' used.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcCalcolo = MyBase.Columns("Calcolo")
            dcP32DatStip = MyBase.Columns("P32DatStip")
            dcP32SpesaMan = MyBase.Columns("P32SpesaMan")
            dcP32Spesa = MyBase.Columns("P32Spesa")
            dcP32Int = MyBase.Columns("P32Int")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' The order of Add calls sets the table's column order. String columns get a MaxLength,
        ''' which ADO.NET enforces on assignment: for example, DatVar holds at most 6 characters,
        ''' P32DatStip at most 8 and FLAG just 1.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The PK extended property marks the three key columns for any code that reads
            ' ExtendedProperties; on its own it creates no key in ADO.NET.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            dcCalcolo = New DataColumn("Calcolo", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalcolo)
            dcP32DatStip = New DataColumn("P32DatStip", GetType(String), Nothing, System.Data.MappingType.Element)
            dcP32DatStip.MaxLength = 8
            MyBase.Columns.Add(dcP32DatStip)
            dcP32SpesaMan = New DataColumn("P32SpesaMan", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP32SpesaMan)
            dcP32Spesa = New DataColumn("P32Spesa", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP32Spesa)
            dcP32Int = New DataColumn("P32Int", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcP32Int)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            ' Sys_Identity is filled automatically, starting at 1 and stepping by 1 for each new
            ' row of this table, so the first three new rows get 1, 2 and 3 unless a value is
            ' assigned.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            ' Sys_NumDic is required but has no default, so it must be set before the row is added
            ' while constraints are enforced.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)
            ' Passing True makes this constraint the table's primary key, which also makes its
            ' five columns non-null. It is what lets Rows.Find in FindByKey work, with values in
            ' this exact order. Because Sys_Identity is part of the key, two rows that share the
            ' other four values are still distinct, e.g. ("A","B","C","D",1) and
            ' ("A","B","C","D",2).
            Constraints.Add(New UniqueConstraint("Uqc740_107", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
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

        Public ReadOnly Property P32DatStipColumn() As DataColumn
            Get
                Return dcP32DatStip
            End Get
        End Property

        Public ReadOnly Property P32SpesaManColumn() As DataColumn
            Get
                Return dcP32SpesaMan
            End Get
        End Property

        Public ReadOnly Property P32SpesaColumn() As DataColumn
            Get
                Return dcP32Spesa
            End Get
        End Property

        Public ReadOnly Property P32IntColumn() As DataColumn
            Get
                Return dcP32Int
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

        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Count and this indexer read Rows directly, so an index outside 0 to Count-1 throws from
        ''' the Rows collection. The cast holds because NewRowFromBuilder creates only _740_107Row
        ''' instances.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_107Row
            Get
                Return CType(Rows(index), _740_107Row)
            End Get
        End Property

        ''' <summary>
        ''' The base clone carries the copied schema, and InitVars binds the clone's own dc fields,
        ''' by name, to the clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_107DataTable = CType(MyBase.Clone, _740_107DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the cast is valid. The row stays detached, and
        ''' outside the key check, until Add_740_107Row is called.
        ''' </summary>
        Public Function New_740_107Row() As _740_107Row
            Return CType(NewRow, _740_107Row)
        End Function

        Public Sub Remove_740_107Row(ByVal row As _740_107Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Rows.Add checks the primary key and non-null rules at this point when constraints are
        ''' enforced, so a duplicate key or an unset Sys_NumDic fails here.
        ''' </summary>
        Public Sub Add_740_107Row(ByVal row As _740_107Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the untyped Rows collection, so For Each yields DataRow objects that callers
        ''' cast to _740_107Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_107Row(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class to the base DataTable, which uses it wherever it creates row
        ''' arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_107Row)
        End Function

        ''' <summary>
        ''' Values must follow the key order ChiavePadreDic, ChiavePadreCustom, ChiaveCustom,
        ''' Sys_NumArc, Sys_Identity. Rows.Find returns Nothing when no row matches, and the cast
        ''' passes that Nothing through to the caller.
        ''' </summary>
        Public Shadows Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_107Row
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_107Row)
        End Function

        ''' <summary>
        ''' Cached column references set by InitClass or InitVars; rows read them through the column
        ''' properties on every field access.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalcolo As DataColumn
        Private dcP32DatStip As DataColumn
        Private dcP32SpesaMan As DataColumn
        Private dcP32Spesa As DataColumn
        Private dcP32Int As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

    End Class

    ''' <summary>
    ''' Typed row: each property takes its column from the owning table's cached field, reads the
    ''' value with the base GetField helper for its type, and writes it with SetField.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_107Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The owning table is cached once at construction; rows come only from the table's
        ''' NewRowFromBuilder, so this cast holds.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt740_107 = CType(MyBase.Table, _740_107DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_107.FLAGColumn), dt740_107.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dt740_107.FLAGColumn), value, dt740_107.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_107.DatVarColumn), dt740_107.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dt740_107.DatVarColumn), value, dt740_107.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_107.OraVarColumn), dt740_107.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dt740_107.OraVarColumn), value, dt740_107.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_107.FlagEditColumn), dt740_107.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dt740_107.FlagEditColumn), value, dt740_107.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_107.ChiavePadreDicColumn), dt740_107.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dt740_107.ChiavePadreDicColumn), value, dt740_107.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_107.ChiavePadreCustomColumn), dt740_107.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dt740_107.ChiavePadreCustomColumn), value, dt740_107.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_107.ChiaveCustomColumn), dt740_107.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dt740_107.ChiaveCustomColumn), value, dt740_107.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Calcolo() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_107.CalcoloColumn), dt740_107.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Only 0 and 1 pass: value.ToString must be a substring of "0|1", and no Short
                ' prints as "|", "0|", "|1" or "0|1". Any other value, e.g. 2 giving "2", shows a
                ' message box and leaves the stored value unchanged, with no error raised.
                If ("0|1".Contains(value.ToString) = False) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 740_107", value.ToString))
                Else
                    MyBase.SetField(MyBase.Item(dt740_107.CalcoloColumn), value, dt740_107.CalcoloColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property P32DatStip() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_107.P32DatStipColumn), dt740_107.P32DatStipColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dt740_107.P32DatStipColumn), value, dt740_107.P32DatStipColumn.ColumnName)
            End Set
        End Property

        Public Property P32SpesaMan() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_107.P32SpesaManColumn), dt740_107.P32SpesaManColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_107.P32SpesaManColumn), value, dt740_107.P32SpesaManColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overload that passes bolNegative on to the base GetFieldlong, while the parameterless
        ''' property reads the same column without it; P32Spesa and P32Int below follow the same
        ''' pattern.
        ''' </summary>
        Public ReadOnly Property P32SpesaMan(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_107.P32SpesaManColumn), dt740_107.P32SpesaManColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P32Spesa() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_107.P32SpesaColumn), dt740_107.P32SpesaColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_107.P32SpesaColumn), value, dt740_107.P32SpesaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P32Spesa(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_107.P32SpesaColumn), dt740_107.P32SpesaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P32Int() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_107.P32IntColumn), dt740_107.P32IntColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_107.P32IntColumn), value, dt740_107.P32IntColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P32Int(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_107.P32IntColumn), dt740_107.P32IntColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_107.Sys_NumArcColumn), dt740_107.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dt740_107.Sys_NumArcColumn), value, dt740_107.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Assigning Sys_Identity overrides the auto-increment value. Since the column is part of
        ''' the key, a duplicate combination is rejected when the row is added or, for a row already
        ''' attached, on this assignment.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(MyBase.Item(dt740_107.Sys_IdentityColumn), dt740_107.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                MyBase.SetField(MyBase.Item(dt740_107.Sys_IdentityColumn), value, dt740_107.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return MyBase.GetFieldInt(MyBase.Item(dt740_107.Sys_NumDicColumn), dt740_107.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                MyBase.SetField(MyBase.Item(dt740_107.Sys_NumDicColumn), value, dt740_107.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Set only in the constructor, so a row always reads through the table that created it.
        ''' </summary>
        Private dt740_107 As _740_107DataTable
    End Class

    ''' <summary>
    ''' Returns the typed table bound by InitClass or InitVars; it is Nothing if a deserialized
    ''' schema lacked the table.
    ''' </summary>
    Public ReadOnly Property _740_107() As _740_107DataTable
        Get
            Return dt740_107
        End Get
    End Property

    ''' <summary>
    ''' InitVars points the clone's dt740_107 field, and through it the table's column fields, at
    ''' the clone's own table and columns.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_107 = CType(MyBase.Clone, ds740_107)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Set by InitClass or InitVars and read by the _740_107 property.
    ''' </summary>
    Private dt740_107 As _740_107DataTable
End Class
