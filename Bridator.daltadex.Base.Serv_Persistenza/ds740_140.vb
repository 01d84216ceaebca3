' Defines a typed DataSet holding one table named 740_140, plus a typed table class and a typed
' row class for it. A new instance builds the table and its twelve columns through InitClass.
' Deserialization instead rebuilds the table from an XML schema string, merges it in, and then
' rebinds the cached column fields through InitVars; Clone does the same rebinding. The table
' keeps each DataColumn in a private field, and each row keeps a reference to its typed table, so
' row properties can reach their column without a name lookup. Row properties pass the current
' cell value and the column name to base-class field helpers for reading and writing.
Option Explicit On
Option Strict On


Imports System.Data
Imports System.Collections
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), System.Diagnostics.DebuggerStepThrough()> Public Class ds740_140
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the typed table inside Tables. It must be repointed by InitVars whenever
    ''' Tables is rebuilt, or the _740_140 property returns a table this DataSet no longer holds.
    ''' </summary>
    Private dt740_140 As _740_140DataTable

#Region "Costruttori"

    Public Sub New()
        MyBase.New()
        Me.InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. It rebuilds the schema before loading data, because
    ''' GetSerializationData can only fill tables that already exist.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema = CStr(info.GetValue("XmlSchema", GetType(String)))
        ' CStr of a missing (Nothing) schema value stays Nothing, so this branch falls back to
        ' building the default schema through InitClass.
        If strSchema IsNot Nothing Then
            Dim ds As New System.Data.DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' Wraps the schema's table in the typed class, which copies only the name. Its columns
            ' arrive through the Merge below, with MissingSchemaAction.Add, so the column fields
            ' stay unset until InitVars runs.
            If ds.Tables("740_140") IsNot Nothing Then Me.Tables.Add(New _740_140DataTable(ds.Tables("740_140")))
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must run after Merge: only then do the typed table and its columns exist for the
            ' fields to bind to.
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        ' Loads the serialized row data into the tables built above.
        Me.GetSerializationData(info, context)
    End Sub

#End Region

#Region "Inizializza"

    ''' <summary>
    ''' Rebinds the typed table field, and through it the column fields, after Tables has been
    ''' filled by something other than InitClass. If the table is absent the field stays Nothing and
    ''' the nested call is skipped.
    ''' </summary>
    Friend Sub InitVars()
        dt740_140 = CType(Me.Tables("740_140"), _740_140DataTable)
        If Not dt740_140 Is Nothing Then dt740_140.InitVars()
    End Sub

    ''' <summary>
    ''' Default schema path, used by the public constructor. Adding the table runs the table's own
    ''' InitClass, so all columns and the key constraint exist from the start.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds740_140"
        Me.EnforceConstraints = True
        dt740_140 = New _740_140DataTable
        Me.Tables.Add(dt740_140)
    End Sub

    ''' <summary>
    ''' Returning False keeps design-time serialization from persisting the Tables and Relations
    ''' collections; the schema is rebuilt in code instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
#End Region

#Region "GetTabella per Type"

    ''' <summary>
    ''' Linear scan comparing each table's exact runtime type with objtype, so a subclass or base
    ''' type does not match. It returns Nothing when no table matches. The cast succeeds only when
    ''' objtype derives from DataTableBase.
    ''' </summary>
    Public Overloads Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim tb As DataTable
        For Each tb In Me.Tables
            If Object.Equals(tb.GetType(), objtype) Then
                Return CType(tb, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

#End Region

#Region "Proprietà Tables"

    Public ReadOnly Property _740_140() As _740_140DataTable
        Get
            Return dt740_140
        End Get
    End Property


#End Region

#Region "Clone"

    ''' <summary>
    ''' MyBase.Clone creates a new instance of the same runtime type, so the cast holds. InitVars
    ''' then points the clone's field at its own copied table instead of leaving it unset or shared.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As ds740_140 = CType(MyBase.Clone, ds740_140)
        cln.InitVars()
        Return cln
    End Function

#End Region

#Region "DataTable _740_140DataTable"

    ''' <summary>
    ''' Typed table for 740_140. Alongside the columns, each constructor sets the same base-class
    ''' values: database name, year, empty schema, update order 0 and program namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _740_140DataTable
        Inherits DataTableBase
        Implements IEnumerable
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcTR_CodFis As DataColumn
        Private dcTR_PluSos As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
        ''' <summary>
        ''' Used by InitClass of the DataSet; builds all columns and the key constraint itself.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_140")
            InitClass()
            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub
        ''' <summary>
        ''' Used during deserialization. It takes only the source table's name and builds no
        ''' columns, so callers must merge the schema in and then call InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

#Region "Inizializza Variabili Dichiarate"
        ''' <summary>
        ''' Columns(name) yields Nothing for a name the schema lacks, so after a partial schema the
        ''' matching field, and the typed accessor built on it, is Nothing.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            dcTR_CodFis = Me.Columns("TR_CodFis")
            dcTR_PluSos = Me.Columns("TR_PluSos")
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub
#End Region

#Region "Inizializza Colonne e Vincoli"
        ''' <summary>
        ''' String columns get a MaxLength, so a longer value is rejected when assigned. For
        ''' example, a 12-character value for TR_CodFis (limit 11) fails, while 11 characters pass.
        ''' The three Chiave columns are also marked with a PK extended property.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)
            dcTR_CodFis = New DataColumn("TR_CodFis", GetType(String), Nothing, System.Data.MappingType.Element)
            dcTR_CodFis.MaxLength = 11
            Me.Columns.Add(dcTR_CodFis)
            ' TR_PluSos is the only Long column and carries no length limit.
            dcTR_PluSos = New DataColumn("TR_PluSos", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTR_PluSos)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)
            ' Sys_Identity is generated by the table, starting at 1 and rising by 1 for each new
            ' row, so rows built here need no explicit value. For example, the first three new
            ' rows get 1, 2 and 3.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic is non-nullable and has no default, so a row added without setting it is
            ' rejected.
            dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(dcSys_NumDic)
            ' The last argument makes this five-column unique constraint the table's primary key,
            ' which is what Rows.Find in FindByKey searches. The PK extended property marks only
            ' three of these five columns.
            Me.Constraints.Add(New UniqueConstraint("Uqc740_140", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
        End Sub
#End Region

#Region "Dichiarazione Colonne"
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
        Public ReadOnly Property TR_CodFisColumn() As DataColumn
            Get
                Return dcTR_CodFis
            End Get
        End Property
        Public ReadOnly Property TR_PluSosColumn() As DataColumn
            Get
                Return dcTR_PluSos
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
#End Region

#Region "Proprietà Count"

        ''' <summary>
        ''' Counts every row in Rows, whatever its RowState, including rows marked Deleted but not
        ''' yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

#End Region

#Region "Proprietà Item"

        ''' <summary>
        ''' The cast holds because NewRowFromBuilder makes every row a _740_140Row. An index outside
        ''' 0 to Count-1 throws from the Rows indexer.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_140Row
            Get
                Return CType(Me.Rows(index), _740_140Row)
            End Get
        End Property

#End Region

#Region "Clone"
        ''' <summary>
        ''' As in the DataSet Clone, the base clone copies the columns, but the cached column fields
        ''' must be rebound to them with InitVars.
        ''' </summary>
        Public Overloads Overrides Function Clone() As DataTable
            Dim cln As _740_140DataTable = CType(MyBase.Clone, _740_140DataTable)
            cln.InitVars()
            Return cln
        End Function
#End Region

#Region "New740_140Row"

        ''' <summary>
        ''' The returned row is detached; it joins the table only through Add_740_140Row, and
        ''' constraints are checked at that point.
        ''' </summary>
        Public Function New_740_140Row() As _740_140Row
            Return CType(Me.NewRow, _740_140Row)
        End Function

#End Region

#Region "Remove740_140Row"

        ''' <summary>
        ''' Rows.Remove drops the row outright, unlike Delete, so it is not left in the Deleted
        ''' state for a later update.
        ''' </summary>
        Public Sub Remove_740_140Row(ByVal row As _740_140Row)
            Me.Rows.Remove(row)
        End Sub

#End Region

#Region "Add740_140Row"

        ''' <summary>
        ''' Adding enforces the primary key and the non-null Sys_NumDic. For example, a second row
        ''' with the same five key values throws a ConstraintException.
        ''' </summary>
        Public Sub Add_740_140Row(ByVal row As _740_140Row)
            Me.Rows.Add(row)
        End Sub

#End Region

#Region "GetEnumerator"

        ''' <summary>
        ''' Enumerates the underlying DataRows, which are all _740_140Row instances, so callers may
        ''' cast each item.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

#End Region

#Region "NewRowFromBuilder"

        ''' <summary>
        ''' DataTable calls this for every new row, which is what makes NewRow, Item and enumeration
        ''' yield _740_140Row objects.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_140Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_140Row)
        End Function

#End Region

        ''' <summary>
        ''' Arguments must follow the constraint's column order. For example, FindByKey("A001",
        ''' "X01", "Y01", "001", 5) matches only a row whose ChiavePadreDic, ChiavePadreCustom,
        ''' ChiaveCustom, Sys_NumArc and Sys_Identity equal those values. It returns Nothing when no
        ''' row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_140Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_140Row)
        End Function

    End Class


#End Region

#Region "DataRow _740_140Row"

    ''' <summary>
    ''' Typed row for 740_140. Every property reads the current cell through the row indexer, which
    ''' throws for a row in the Deleted state.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _740_140Row
        Inherits DataRowBase
        ''' <summary>
        ''' Owning typed table, cached at construction so every property can reach its column object
        ''' directly.
        ''' </summary>
        Private dt740_140 As _740_140DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The builder has already attached this row to its table, so Me.Table is the typed
            ' table that called NewRowFromBuilder.
            dt740_140 = CType(Me.Table, _740_140DataTable)
        End Sub

#Region "Proprietà Colonne"

        Public Property FLAG() As String
            Get
                Dim col As DataColumn = dt740_140.FLAGColumn
                ' GetFieldString receives the raw cell value, which may be DBNull, and the column
                ' name; the string returned comes from that helper.
                Return Me.GetFieldString(Me(col), dt740_140.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_140.FLAGColumn
                ' SetField receives the current cell value, the new value and the column name; the
                ' cell is written only by that helper.
                Me.SetField(Me(col), Value, dt740_140.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Dim col As DataColumn = dt740_140.DatVarColumn
                Return Me.GetFieldString(Me(col), dt740_140.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_140.DatVarColumn
                Me.SetField(Me(col), Value, dt740_140.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Dim col As DataColumn = dt740_140.OraVarColumn
                Return Me.GetFieldString(Me(col), dt740_140.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_140.OraVarColumn
                Me.SetField(Me(col), Value, dt740_140.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Dim col As DataColumn = dt740_140.FlagEditColumn
                Return Me.GetFieldString(Me(col), dt740_140.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_140.FlagEditColumn
                Me.SetField(Me(col), Value, dt740_140.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreDic() As String
            Get
                Dim col As DataColumn = dt740_140.ChiavePadreDicColumn
                Return Me.GetFieldString(Me(col), dt740_140.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_140.ChiavePadreDicColumn
                Me.SetField(Me(col), Value, dt740_140.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreCustom() As String
            Get
                Dim col As DataColumn = dt740_140.ChiavePadreCustomColumn
                Return Me.GetFieldString(Me(col), dt740_140.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_140.ChiavePadreCustomColumn
                Me.SetField(Me(col), Value, dt740_140.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Dim col As DataColumn = dt740_140.ChiaveCustomColumn
                Return Me.GetFieldString(Me(col), dt740_140.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_140.ChiaveCustomColumn
                Me.SetField(Me(col), Value, dt740_140.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property TR_CodFis() As String
            Get
                Dim col As DataColumn = dt740_140.TR_CodFisColumn
                Return Me.GetFieldString(Me(col), dt740_140.TR_CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_140.TR_CodFisColumn
                Me.SetField(Me(col), Value, dt740_140.TR_CodFisColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Without a parameter, reading TR_PluSos passes False as the bolNegative flag to
        ''' GetFieldlong; the overload below lets the caller choose the flag.
        ''' </summary>
        Public Property TR_PluSos() As Long
            Get
                Dim col As DataColumn = dt740_140.TR_PluSosColumn
                Return Me.GetFieldlong(Me(col), dt740_140.TR_PluSosColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim col As DataColumn = dt740_140.TR_PluSosColumn
                Me.SetField(Me(col), Value, dt740_140.TR_PluSosColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only variant, since VB cannot assign to this parameterized overload alongside the
        ''' plain property.
        ''' </summary>
        Public ReadOnly Property TR_PluSos(ByVal bolNegative As Boolean) As Long
            Get
                Dim col As DataColumn = dt740_140.TR_PluSosColumn
                Return Me.GetFieldlong(Me(col), dt740_140.TR_PluSosColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Sys_NumArc() As String
            Get
                Dim col As DataColumn = dt740_140.Sys_NumArcColumn
                Return Me.GetFieldString(Me(col), dt740_140.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_140.Sys_NumArcColumn
                Me.SetField(Me(col), Value, dt740_140.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Sys_Identity already holds the table-generated value. Assigning it here can produce a
        ''' duplicate primary key, which Add_740_140Row then rejects.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Dim col As DataColumn = dt740_140.Sys_IdentityColumn
                Return Me.GetFieldInt(Me(col), dt740_140.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Dim col As DataColumn = dt740_140.Sys_IdentityColumn
                Me.SetField(Me(col), Value, dt740_140.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Must be set before the row is added, because the column rejects nulls and has no
        ''' default.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Dim col As DataColumn = dt740_140.Sys_NumDicColumn
                Return Me.GetFieldInt(Me(col), dt740_140.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Dim col As DataColumn = dt740_140.Sys_NumDicColumn
                Me.SetField(Me(col), Value, dt740_140.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
#End Region

    End Class

#End Region

End Class
