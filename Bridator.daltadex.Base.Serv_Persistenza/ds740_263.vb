' Defines a typed DataSet with one table, "740_263", whose rows expose each column as a typed
' property. The DataSet builds that table from code or restores it from a serialized schema, and
' it keeps a cached reference to the table in a field. That field, and the table's own cached
' column fields, must be rebound through InitVars whenever the Tables or Columns contents are
' rebuilt, as happens in deserialization and in Clone. Rows cache their owning table so that each
' property getter and setter can reach its matching column object.
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Serializable lets the DataSet go through runtime serialization, which the protected constructor
''' reads back. DebuggerStepThrough makes the debugger step over every member of the class.
''' </summary>
<Serializable(), DebuggerStepThrough()> _
Public Class ds740_263
    Inherits DataSetBase

#Region " Costructors "

    ''' <summary>
    ''' Builds the schema from code through InitClass instead of from a serialized schema.
    ''' </summary>
    Public Sub New()

        MyBase.New()

        InitClass()

    End Sub

    ''' <summary>
    ''' Deserialization constructor. The serialized state carries the schema as an XML string under
    ''' "XmlSchema". The schema is rebuilt first and the row data is loaded last, because rows can
    ''' only be read into tables whose columns already exist.
    ''' </summary>
    Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)

        Dim strSchema As String
        Dim dsSchema As DataSet

        'Get the XML Schema
        strSchema = CType(info.GetValue("XmlSchema", GetType(String)), String)

        If Not strSchema Is Nothing Then

            'Create a DataSet and populate its schema from the retrieved schema        
            dsSchema = New DataSet
            ' A throwaway DataSet parses the schema so that its table definitions can then be
            ' copied onto this typed instance.
            dsSchema.ReadXmlSchema(New Xml.XmlTextReader(New IO.StringReader(strSchema)))

            'Populate the DataTables
            If dsSchema.Tables("740_263") IsNot Nothing Then _
                Tables.Add(New _740_263DataTable(dsSchema.Tables("740_263")))

            'Set Dataset properties
            DataSetName = dsSchema.DataSetName
            ' Copying EnforceConstraints from the serialized schema keeps the sender's setting
            ' instead of this class's code default of True.
            EnforceConstraints = dsSchema.EnforceConstraints

            ' The typed table added just above takes only the table name from its source, so this
            ' Merge with MissingSchemaAction.Add is what gives it columns and constraints. Any
            ' other tables in the schema are added as plain DataTables.
            Merge(dsSchema, False, Data.MissingSchemaAction.Add)

            'Initialize the DataTable References
            InitVars()

        Else

            ' When no schema was serialized, the code-built schema is used, so
            ' GetSerializationData still has columns to fill.
            InitClass()

        End If

        ' Loads the serialized row data into the tables prepared above. It has to come after the
        ' schema steps.
        GetSerializationData(info, context)

    End Sub

#End Region

#Region " Friend method "

    ''' <summary>
    ''' Rebinds the cached table field to whatever table named "740_263" is now in Tables, then lets
    ''' that table rebind its own column fields. Without this, the _740_263 property would return a
    ''' stale reference or Nothing after the Tables contents change.
    ''' </summary>
    Friend Sub InitVars()

        dt740_263 = CType(Tables("740_263"), _740_263DataTable)
        ' If no table has that name, the field stays Nothing and _740_263 returns Nothing. If such
        ' a table exists but is a plain DataTable, the CType above throws InvalidCastException.
        If Not dt740_263 Is Nothing Then dt740_263.InitVars()

    End Sub

#End Region

#Region " Private method "

    ''' <summary>
    ''' Code-built schema: names the DataSet and turns constraint checking on, so the table's unique
    ''' key rejects duplicate rows. It then adds one fresh typed table and caches it in the field.
    ''' </summary>
    Private Sub InitClass()

        DataSetName = "ds740_263"
        EnforceConstraints = True

        dt740_263 = New _740_263DataTable
        Tables.Add(dt740_263)

    End Sub

    ''' <summary>
    ''' Returning False from both ShouldSerialize overrides keeps the Tables and Relations
    ''' properties out of property-based serialization. The typed table is rebuilt by the
    ''' constructors instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Looks up a table by exact runtime type. Type.Equals does not match subclasses, so passing a
    ''' base type such as DataTableBase finds nothing. It returns the first match in Tables order,
    ''' or Nothing when no table matches.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase

        Dim dt As DataTable
        For Each dt In Tables
            ' If objtype is a table type not derived from DataTableBase, a match makes this cast
            ' throw InvalidCastException.
            If dt.GetType().Equals(objtype) Then Return CType(dt, DataTableBase)
        Next
        Return Nothing

    End Function

#End Region

#Region " DataTables "

    ''' <summary>
    ''' Set only by InitClass or InitVars, so it is as current as the last of those calls.
    ''' </summary>
    Private dt740_263 As _740_263DataTable

    Public ReadOnly Property _740_263() As _740_263DataTable
        Get
            Return dt740_263
        End Get
    End Property

#End Region

#Region " Clone "

    ''' <summary>
    ''' The base Clone gives a new instance of this type carrying the schema but no rows. InitVars
    ''' then points the clone's cached field and column fields at the clone's own table and columns.
    ''' </summary>
    Public Overrides Function Clone() As DataSet

        Dim objDs As ds740_263 = CType(MyBase.Clone(), ds740_263)

        objDs.InitVars()

        Return objDs

    End Function

#End Region

#Region " DataTable definition "

    ''' <summary>
    ''' Typed table. Its column fields are filled either by InitClass, which creates a new schema,
    ''' or by InitVars, which binds to an existing schema. The rows it creates are _740_263Row
    ''' instances bound to this table.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _740_263DataTable
        Inherits DataTableBase
        Implements IEnumerable

#Region " Friend method "

        ''' <summary>
        ''' Builds a table with the full code-defined column schema and sets the framework settings
        ''' held by the base class.
        ''' </summary>
        Friend Sub New()

            MyBase.New("740_263")

            InitClass()

            NomeDatabase = "TELROTRO-2025"
            YEARFORDBUNICO = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Builds an empty table that takes only the source table's name. Its columns arrive later
        ''' from the DataSet Merge, after which InitVars binds the column fields. The settings are
        ''' the same as in the parameterless constructor, so a table made either way carries the
        ''' same values.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)

            MyBase.New(table.TableName)

            NomeDatabase = "TELROTRO-2025"
            YEARFORDBUNICO = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Binds each cached column field by column name. A name not found in Columns leaves its
        ''' field Nothing, and the matching typed row property would then fail with an exception.
        ''' </summary>
        Friend Sub InitVars()

            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadreDic = Columns("ChiavePadreDic")
            dcChiavePadreCustom = Columns("ChiavePadreCustom")
            dcChiavePadreMov = Columns("ChiavePadreMov")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcChiaveMov = Columns("ChiaveMov")
            dcCodice = Columns("Codice")
            dcDescr = Columns("Descr")
            dcImporto = Columns("Importo")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")

        End Sub

        ''' <summary>
        ''' Defines the column schema. MaxLength on a string column makes the DataColumn reject
        ''' longer strings; for example, a 61-character Descr or a 2-character FLAG is refused. The
        ''' "PK" extended property is only a tag for code that reads ExtendedProperties; the table's
        ''' real key comes from the constraint added last.
        ''' </summary>
        Private Sub InitClass()

            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, MappingType.Element)
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)

            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, MappingType.Element)
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)

            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)

            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)

            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreDic)

            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreCustom)

            dcChiavePadreMov = New DataColumn("ChiavePadreMov", GetType(String), Nothing, MappingType.Element)
            dcChiavePadreMov.MaxLength = 6
            dcChiavePadreMov.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreMov)

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)

            dcChiaveMov = New DataColumn("ChiaveMov", GetType(String), Nothing, MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveMov)

            dcCodice = New DataColumn("Codice", GetType(String), Nothing, MappingType.Element)
            dcCodice.MaxLength = 2
            dcCodice.ExtendedProperties.Add("PK", True)
            Columns.Add(dcCodice)

            dcDescr = New DataColumn("Descr", GetType(String), Nothing, MappingType.Element)
            dcDescr.MaxLength = 60
            Columns.Add(dcDescr)

            ' Importo is a Decimal column, and MaxLength applies only to string columns, so it has
            ' no length limit.
            dcImporto = New DataColumn("Importo", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(dcImporto)

            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)

            ' Sys_Identity is filled automatically and may not be null. On a fresh table, the
            ' first three rows created get 1, 2 and 3.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)

            ' Sys_NumDic has no default value and rejects DBNull. A row whose Sys_NumDic was never
            ' set therefore makes Rows.Add throw NoNullAllowedException.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)

            ' Passing True makes this unique constraint the table's primary key over these six
            ' columns, in this order, and Rows.Find in FindByKey searches on it. While constraints
            ' are enforced, a second row with the same six values is rejected. The key includes
            ' Sys_NumArc and leaves out Codice, so it differs from the set of PK-tagged columns.
            Constraints.Add(New UniqueConstraint("Uqc740_263", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiavePadreMov, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))

        End Sub

#End Region

#Region " Columns "

        ''' <summary>
        ''' Each Column property returns its cached DataColumn field, set by InitClass or InitVars.
        ''' Rows use these columns to index their values.
        ''' </summary>
        Private dcFLAG As DataColumn
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        Private dcDatVar As DataColumn
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return dcDatVar
            End Get
        End Property

        Private dcOraVar As DataColumn
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        Private dcFlagEdit As DataColumn
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        Private dcChiavePadreDic As DataColumn
        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return dcChiavePadreDic
            End Get
        End Property

        Private dcChiavePadreCustom As DataColumn
        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return dcChiavePadreCustom
            End Get
        End Property

        Private dcChiavePadreMov As DataColumn
        Public ReadOnly Property ChiavePadreMovColumn() As DataColumn
            Get
                Return dcChiavePadreMov
            End Get
        End Property

        Private dcChiaveCustom As DataColumn
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Private dcChiaveMov As DataColumn
        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property

        Private dcCodice As DataColumn
        Public ReadOnly Property CodiceColumn() As DataColumn
            Get
                Return dcCodice
            End Get
        End Property

        Private dcDescr As DataColumn
        Public ReadOnly Property DescrColumn() As DataColumn
            Get
                Return dcDescr
            End Get
        End Property

        Private dcImporto As DataColumn
        Public ReadOnly Property ImportoColumn() As DataColumn
            Get
                Return dcImporto
            End Get
        End Property

        Private dcSys_NumArc As DataColumn
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        Private dcSys_Identity As DataColumn
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Private dcSys_NumDic As DataColumn
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property

#End Region

#Region " IEnumerable "

        ''' <summary>
        ''' Count and Item give indexed access to rows. Item casts to the typed row and throws when
        ''' index is outside 0 to Count - 1.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property
        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_263Row
            Get
                Return CType(Rows(index), _740_263Row)
            End Get
        End Property

#End Region

#Region " Overrides "

        ''' <summary>
        ''' Rebinds the clone's column fields to the clone's own Columns, in the same way that the
        ''' DataSet Clone rebinds its table.
        ''' </summary>
        Public Overrides Function Clone() As DataTable

            Dim objTable As _740_263DataTable = CType(MyBase.Clone(), _740_263DataTable)

            objTable.InitVars()

            Return objTable

        End Function

#End Region

#Region " Metodi di accesso "

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the result is a _740_263Row. It already has
        ''' its Sys_Identity value and stays detached until it is passed to Add_740_263Row.
        ''' </summary>
        Public Function New_740_263Row() As _740_263Row

            Return CType(NewRow(), _740_263Row)

        End Function

        ''' <summary>
        ''' Rows.Remove drops the row outright instead of marking it Deleted, so no deleted row is
        ''' left behind for change tracking.
        ''' </summary>
        Public Sub Remove_740_263Row(ByVal row As _740_263Row)

            Rows.Remove(row)

        End Sub

        ''' <summary>
        ''' Adding checks non-null columns and the six-column key, so a duplicate key or an unset
        ''' Sys_NumDic throws here.
        ''' </summary>
        Public Sub Add_740_263Row(ByVal row As _740_263Row)

            Rows.Add(row)

        End Sub

        ''' <summary>
        ''' Enumerates the rows as plain objects in collection order, so callers cast each item to
        ''' _740_263Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator

            Return Rows.GetEnumerator()

        End Function

        ''' <summary>
        ''' Together with GetRowType, this override makes the table create and report typed rows
        ''' instead of plain DataRows.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow

            Return New _740_263Row(builder)

        End Function

        Protected Overrides Function GetRowType() As System.Type

            Return GetType(_740_263Row)

        End Function

        ''' <summary>
        ''' The arguments must follow the key column order set by the unique constraint in
        ''' InitClass. For example, FindByKey("A", "B", "C", "D", "E", "F") matches the row whose
        ''' ChiavePadreDic is "A" and whose Sys_NumArc is "F". It returns Nothing when no row
        ''' matches, and throws MissingPrimaryKeyException if the table has no primary key.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiavePadreMov As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_263Row

            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_263Row)
        End Function

#End Region

    End Class

#End Region

#Region " DataRow definition "

    ''' <summary>
    ''' Typed row. It caches its owning table when constructed, so every property can reach the
    ''' column objects. Each getter and setter passes the column's value and its name to the
    ''' DataRowBase helpers.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _740_263Row
        Inherits DataRowBase

#Region " Constructors "

        Friend Sub New(ByVal rb As DataRowBuilder)

            MyBase.New(rb)

            ' The builder comes from the owning table, so for rows created by _740_263DataTable
            ' this cast matches.
            dt740_263 = CType(Table, _740_263DataTable)

        End Sub

#End Region

#Region " Private data "

        Private dt740_263 As _740_263DataTable
#End Region

#Region " Properties "

        ''' <summary>
        ''' The same pattern repeats for every column. The getter reads the current value through
        ''' the row indexer and hands it, with the column name, to a typed Get helper; the setter
        ''' passes the new value and the column name to SetField.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt740_263.FLAGColumn), dt740_263.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_263.FLAGColumn), value, dt740_263.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt740_263.DatVarColumn), dt740_263.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_263.DatVarColumn), value, dt740_263.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt740_263.OraVarColumn), dt740_263.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_263.OraVarColumn), value, dt740_263.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt740_263.FlagEditColumn), dt740_263.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_263.FlagEditColumn), value, dt740_263.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt740_263.ChiavePadreDicColumn), dt740_263.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_263.ChiavePadreDicColumn), value, dt740_263.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt740_263.ChiavePadreCustomColumn), dt740_263.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_263.ChiavePadreCustomColumn), value, dt740_263.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreMov() As String
            Get
                Return GetFieldString(Me(dt740_263.ChiavePadreMovColumn), dt740_263.ChiavePadreMovColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_263.ChiavePadreMovColumn), value, dt740_263.ChiavePadreMovColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt740_263.ChiaveCustomColumn), dt740_263.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_263.ChiaveCustomColumn), value, dt740_263.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return GetFieldString(Me(dt740_263.ChiaveMovColumn), dt740_263.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_263.ChiaveMovColumn), value, dt740_263.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property Codice() As String
            Get
                Return GetFieldString(Me(dt740_263.CodiceColumn), dt740_263.CodiceColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_263.CodiceColumn), value, dt740_263.CodiceColumn.ColumnName)
            End Set
        End Property

        Public Property Descr() As String
            Get
                Return GetFieldString(Me(dt740_263.DescrColumn), dt740_263.DescrColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_263.DescrColumn), value, dt740_263.DescrColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The plain getter always passes False as the last argument to GetFieldDec.
        ''' </summary>
        Public Property Importo() As Decimal
            Get
                Return GetFieldDec(Me(dt740_263.ImportoColumn), dt740_263.ImportoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt740_263.ImportoColumn), value, dt740_263.ImportoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload that passes the caller's bolNegative to GetFieldDec instead of the
        ''' fixed False.
        ''' </summary>
        Public ReadOnly Property Importo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_263.ImportoColumn), dt740_263.ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt740_263.Sys_NumArcColumn), dt740_263.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_263.Sys_NumArcColumn), value, dt740_263.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The value is assigned automatically when the row is created, and writing it here
        ''' replaces that number.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt740_263.Sys_IdentityColumn), dt740_263.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                SetField(Me(dt740_263.Sys_IdentityColumn), value, dt740_263.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Must be set before the row is added to the table, because the column rejects DBNull.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt740_263.Sys_NumDicColumn), dt740_263.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                SetField(Me(dt740_263.Sys_NumDicColumn), value, dt740_263.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
#End Region

    End Class

#End Region

End Class
