''' <summary>
''' Typed DataSet holding a single table, 740_149, whose typed rows expose each column as a property
''' that reads and writes through the base class field helpers. A new instance builds the table and
''' its columns in InitClass. A deserialized instance rebuilds the schema from the stored XmlSchema
''' string, merges it in, and then calls InitVars so the column fields point at the merged columns.
''' The dataset's table field, the table's column fields and each row's table field must all refer
''' to the current table, which is why both Clone overrides call InitVars after the base copy. Rows
''' carry a five-column primary key that includes the auto-incrementing Sys_Identity, and FindByKey
''' searches on that key.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> Public Class ds740_149
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


#Region "Variabili tabelle"

    ''' <summary>
    ''' Set by InitClass or InitVars. It stays Nothing when a deserialized schema has no table named
    ''' 740_149, and the _740_149 property then returns Nothing.
    ''' </summary>
    Private dt740_149 As _740_149DataTable

#End Region

    ''' <summary>
    ''' Used for ordinary construction: InitClass creates the table with its full column set and
    ''' key.
    ''' </summary>
    Sub New()
        MyBase.New()
        InitClass()
    End Sub

#Region "Costruttori"
    ''' <summary>
    ''' Calls the parameterless base constructor, not a serialization one, so schema and data are
    ''' read from info only by the steps below.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()

        'get the datasets serialized xml schema and load locally
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        ' GetValue throws if info has no XmlSchema entry, so the Else branch runs only when the
        ' stored value itself is Nothing.
        If (strSchema IsNot Nothing) Then
            ' Temporary dataset used only to parse the schema. It holds no rows, so the Merge
            ' below brings in structure only.
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (ds.Tables("740_149") IsNot Nothing) Then
                ' This constructor does not call InitClass, so the table gets its columns and
                ' key only from the serialized schema.
                Tables.Add(New _740_149DataTable(ds.Tables("740_149")))
            End If
            ' Copies the name and constraint setting before Merge, so the merged schema is checked
            ' under the serialized EnforceConstraints value.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With MissingSchemaAction.Add, the empty typed table receives the serialized columns
            ' and constraints, and any other serialized tables are added too. preserveChanges
            ' False lets incoming values win on conflict.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must follow Merge, because the column fields can be bound by name only once the
            ' columns exist.
            InitVars()
        Else
            InitClass()
        End If
        ' Hands info to the base after the tables exist, so the serialized data has columns to
        ' fill.
        MyBase.GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Rebinds the dataset field, then the table's column fields, to whatever table named 740_149
    ''' is present. It is called after Merge and after Clone.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt740_149 = CType(Me.Tables("740_149"), _740_149DataTable)
        If (Not Me.dt740_149 Is Nothing) Then
            Me.dt740_149.InitVars()
        End If
    End Sub
#End Region

#Region "Init Class"
    ''' <summary>
    ''' Used by the default constructor and by deserialization when no schema string was stored.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds740_149"
        Me.EnforceConstraints = True

        Me.dt740_149 = New _740_149DataTable
        Me.Tables.Add(Me.dt740_149)
    End Sub
#End Region

#Region "Gestione Data"
    ''' <summary>
    ''' The typed table is rebuilt by InitClass or from the schema, so the Tables and Relations
    ''' collections are not persisted as properties.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
#End Region

#Region "Ricavo tabella"
    ''' <summary>
    ''' Matches on exact runtime type, so a subclass of objtype does not match. The first matching
    ''' table is returned, or Nothing when none matches.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        For Each dt As System.Data.DataTable In Me.Tables
            If Object.Equals(dt.GetType, objtype) Then
                Return CType(dt, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function

#Region "Proprieta' delle tabelle"
    ''' <summary>
    ''' Returns the bound field, not a fresh lookup. After schema changes it is current only once
    ''' InitVars has run.
    ''' </summary>
    Public ReadOnly Property _740_149() As _740_149DataTable
        Get
            Return Me.dt740_149
        End Get
    End Property
#End Region

#Region "Clone Della Class"
    ''' <summary>
    ''' Calls InitVars on the copy so its typed property and column fields refer to the tables it
    ''' holds.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_149 = CType(MyBase.Clone, ds740_149)
        cln.InitVars()
        Return cln
    End Function
#End Region

#End Region

#Region "Tabella 740_149"
    ''' <summary>
    ''' Typed table for 740_149. Its column fields are filled either by InitClass when built
    ''' directly or by InitVars when the columns arrive by Merge or Clone.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _740_149DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column fields read by the typed column properties and by each row's accessors. They are
        ''' Nothing until InitClass or InitVars has run.
        ''' </summary>
        Private dcFLAG As System.Data.DataColumn
        Private dcDatVar As System.Data.DataColumn
        Private dcOraVar As System.Data.DataColumn
        Private dcFlagEdit As System.Data.DataColumn
        Private dcChiavePadreDic As System.Data.DataColumn
        Private dcChiavePadreCustom As System.Data.DataColumn
        Private dcChiaveCustom As System.Data.DataColumn
        Private dcKeyCodFis As System.Data.DataColumn
        Private dcCalc_M As System.Data.DataColumn
        Private dcM63c1 As System.Data.DataColumn
        Private dcM63c2 As System.Data.DataColumn
        Private dcM63c3 As System.Data.DataColumn
        Private dcSys_NumArc As System.Data.DataColumn
        Private dcSys_Identity As System.Data.DataColumn
        Private dcSys_NumDic As System.Data.DataColumn

        ''' <summary>
        ''' Builds the full schema through InitClass. The constructor below takes only the table
        ''' name and gets its columns later.
        ''' </summary>
        Friend Sub New()
            ' The name 740_149 must stay as it is, because the dataset finds the table with
            ' Tables("740_149").
            MyBase.New("740_149")

            InitClass()
            ' Both constructors set the same base properties, so a change here must also be made
            ' in the other constructor.
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"

        End Sub
        ''' <summary>
        ''' Only the name of the given table is read. Its columns and rows are not copied, and the
        ''' name must be 740_149 for the dataset's InitVars to find it.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"


        End Sub

        ''' <summary>
        ''' Looks columns up by name, for tables whose columns came from Merge or Clone rather than
        ''' InitClass. A column missing from the schema leaves its field Nothing, and its
        ''' typed property then fails on use.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = Me.Columns("FLAG")
            Me.dcDatVar = Me.Columns("DatVar")
            Me.dcOraVar = Me.Columns("OraVar")
            Me.dcFlagEdit = Me.Columns("FlagEdit")
            Me.dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = Me.Columns("ChiaveCustom")
            Me.dcKeyCodFis = Me.Columns("KeyCodFis")
            Me.dcCalc_M = Me.Columns("Calc_M")
            Me.dcM63c1 = Me.Columns("M63c1")
            Me.dcM63c2 = Me.Columns("M63c2")
            Me.dcM63c3 = Me.Columns("M63c3")
            Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
            Me.dcSys_Identity = Me.Columns("Sys_Identity")
            Me.dcSys_NumDic = Me.Columns("Sys_NumDic")

        End Sub

        Private Sub InitClass()
            ' String columns get a MaxLength, and assigning a longer value throws. For example,
            ' "AB" fails on FLAG, whose limit is 1.
            Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            Me.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            Me.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            Me.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            Me.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New System.Data.DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' The PK extended property marks four columns: ChiavePadreDic, ChiavePadreCustom,
            ' ChiaveCustom and KeyCodFis. That set differs from the five columns of the unique key
            ' below, so the marker does not set the key that Find uses.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New System.Data.DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiaveCustom)
            Me.dcKeyCodFis = New System.Data.DataColumn("KeyCodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcKeyCodFis.MaxLength = 16
            Me.dcKeyCodFis.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcKeyCodFis)
            ' Numeric column without MaxLength. Row writes are limited to 0 or 1 by the Calc_M
            ' setter.
            Me.dcCalc_M = New System.Data.DataColumn("Calc_M", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalc_M)
            Me.dcM63c1 = New System.Data.DataColumn("M63c1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcM63c1.MaxLength = 16
            Me.Columns.Add(Me.dcM63c1)
            Me.dcM63c2 = New System.Data.DataColumn("M63c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcM63c2)
            Me.dcM63c3 = New System.Data.DataColumn("M63c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcM63c3)
            Me.dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(Me.dcSys_NumArc)
            ' Each NewRow takes the next value. Starting from an empty table, three calls give 1,
            ' 2 and 3, whether or not the rows are later added.
            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(Me.dcSys_Identity)
            ' Required with no default, so it must be set before Add_740_149Row or the add throws.
            Me.dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(Me.dcSys_NumDic)

            ' The final True makes this the table's primary key, which also makes these five
            ' columns non-nullable. Rows.Find in FindByKey searches this key. Because Sys_Identity
            ' is auto-numbered, rows can share the other four values.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_149", New System.Data.DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))

        End Sub

#Region "Propriety' delle colonne della tabella"
        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property
        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property
        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property
        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
        Public ReadOnly Property ChiavePadreDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property
        Public ReadOnly Property ChiavePadreCustomColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property
        Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
        Public ReadOnly Property KeyCodFisColumn() As System.Data.DataColumn
            Get
                Return Me.dcKeyCodFis
            End Get
        End Property
        Public ReadOnly Property Calc_MColumn() As System.Data.DataColumn
            Get
                Return Me.dcCalc_M
            End Get
        End Property
        Public ReadOnly Property M63c1Column() As System.Data.DataColumn
            Get
                Return Me.dcM63c1
            End Get
        End Property
        Public ReadOnly Property M63c2Column() As System.Data.DataColumn
            Get
                Return Me.dcM63c2
            End Get
        End Property
        Public ReadOnly Property M63c3Column() As System.Data.DataColumn
            Get
                Return Me.dcM63c3
            End Get
        End Property
        Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property
        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        Public ReadOnly Property Sys_NumDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

#End Region

#Region "Properieta tabella"
        ''' <summary>
        ''' Counts every row in Rows, including rows marked Deleted and not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' The cast holds because NewRowFromBuilder makes every row a _740_149Row. An index outside
        ''' the row range throws.
        ''' </summary>
        Public ReadOnly Property Item(ByVal index As Integer) As _740_149Row
            Get
                Return CType(Rows(index), _740_149Row)
            End Get
        End Property
#End Region

#Region "Clone della tabella"
        ''' <summary>
        ''' Rebinds the column fields by name on the copy, so they refer to the clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_149DataTable = CType(MyBase.Clone, _740_149DataTable)
            cln.InitVars()
            Return cln
        End Function
#End Region

#Region "New row type"
        ''' <summary>
        ''' Returns a detached row that already has its Sys_Identity value. It joins the table only
        ''' through Add_740_149Row.
        ''' </summary>
        Public Function New_740_149Row() As _740_149Row
            Return CType(Me.NewRow, _740_149Row)
        End Function
#End Region

#Region "RemoveRow"
        ''' <summary>
        ''' Rows.Remove takes the row out at once rather than marking it Deleted, so no deletion is
        ''' left pending for a later update.
        ''' </summary>
        Public Sub Remove_740_149Row(ByVal row As _740_149Row)
            Me.Rows.Remove(row)
        End Sub
#End Region

#Region "AddRow"
        ''' <summary>
        ''' Add checks MaxLength, required columns and the primary key while EnforceConstraints is
        ''' True, and throws on a breach.
        ''' </summary>
        Public Sub Add_740_149Row(ByVal row As _740_149Row)
            Me.Rows.Add(row)
        End Sub
#End Region

#Region "GetEnumerator"
        ''' <summary>
        ''' Enumerates Rows, so For Each yields DataRow items that can be cast to _740_149Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
#End Region

#Region "NewRowFromBuilder"
        ''' <summary>
        ''' Makes NewRow and row loading create _740_149Row instances, which the casts in Item,
        ''' New_740_149Row and FindByKey rely on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _740_149Row(builder)
        End Function
#End Region

#Region "GetRowType"
        ''' <summary>
        ''' Gives DataTable the typed row class for the row arrays it builds.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_149Row)
        End Function
#End Region

#Region "FindByKey"
        ''' <summary>
        ''' Values must follow the key's column order: ChiavePadreDic, ChiavePadreCustom,
        ''' ChiaveCustom, Sys_NumArc, Sys_Identity. Returns Nothing when no row matches. Find throws
        ''' if the table has no primary key, as can happen when a deserialized schema lacks one.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_149Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_149Row)
        End Function
#End Region

    End Class
#End Region

#Region "Row Tabella 740_149"
    ''' <summary>
    ''' Typed row for 740_149. Each property passes the column's current value and its column name
    ''' to the base helpers, which do the conversion and storage.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _740_149Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Set once in the constructor and used by every accessor to reach its column.
        ''' </summary>
        Private dt740_149 As _740_149DataTable

        ''' <summary>
        ''' Keeps the owning table typed once, so each field accessor reaches its column
        ''' without casting again.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_149 = CType(Me.Table, _740_149DataTable)
        End Sub

#Region "Properieta colonne"
        ''' <summary>
        ''' Reads and writes go through GetFieldString and SetField, so null handling for this
        ''' column belongs to those base helpers.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(Me.dt740_149.FLAGColumn), Me.dt740_149.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_149.FLAGColumn), Value, Me.dt740_149.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(Me.dt740_149.DatVarColumn), Me.dt740_149.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_149.DatVarColumn), Value, Me.dt740_149.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(Me.dt740_149.OraVarColumn), Me.dt740_149.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_149.OraVarColumn), Value, Me.dt740_149.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(Me.dt740_149.FlagEditColumn), Me.dt740_149.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_149.FlagEditColumn), Value, Me.dt740_149.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(Me.dt740_149.ChiavePadreDicColumn), Me.dt740_149.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_149.ChiavePadreDicColumn), Value, Me.dt740_149.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(Me.dt740_149.ChiavePadreCustomColumn), Me.dt740_149.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_149.ChiavePadreCustomColumn), Value, Me.dt740_149.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(Me.dt740_149.ChiaveCustomColumn), Me.dt740_149.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_149.ChiaveCustomColumn), Value, Me.dt740_149.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property KeyCodFis() As String
            Get
                Return GetFieldString(Me(Me.dt740_149.KeyCodFisColumn), Me.dt740_149.KeyCodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_149.KeyCodFisColumn), Value, Me.dt740_149.KeyCodFisColumn.ColumnName)
            End Set
        End Property
        Public Property Calc_M() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_149.Calc_MColumn), Me.dt740_149.Calc_MColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Value.ToString must be a substring of "0|1", so only 0 and 1 pass. Setting 2
                ' gives "2", which shows a message box and leaves the stored value unchanged,
                ' without throwing.
                If "0|1".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_M della tabella 740_149", Value.ToString))
                Else
                    SetField(Me(Me.dt740_149.Calc_MColumn), Value, Me.dt740_149.Calc_MColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property M63c1() As String
            Get
                Return GetFieldString(Me(Me.dt740_149.M63c1Column), Me.dt740_149.M63c1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_149.M63c1Column), Value, Me.dt740_149.M63c1Column.ColumnName)
            End Set
        End Property
        Public Property M63c2() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_149.M63c2Column), Me.dt740_149.M63c2Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_149.M63c2Column), Value, Me.dt740_149.M63c2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload with a flag that is passed to GetFieldlong. The plain M63c2 property is the
        ''' only way to write the column.
        ''' </summary>
        Public ReadOnly Property M63c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_149.M63c2Column), Me.dt740_149.M63c2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M63c3() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_149.M63c3Column), Me.dt740_149.M63c3Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_149.M63c3Column), Value, Me.dt740_149.M63c3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same flag-taking read as the M63c2 overload, for M63c3.
        ''' </summary>
        Public ReadOnly Property M63c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_149.M63c3Column), Me.dt740_149.M63c3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Part of the primary key, so it must hold a value before the row is added. Changing it on
        ''' an added row changes the row's key.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(Me.dt740_149.Sys_NumArcColumn), Me.dt740_149.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_149.Sys_NumArcColumn), Value, Me.dt740_149.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(Me.dt740_149.Sys_IdentityColumn), Me.dt740_149.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' Overwriting Sys_Identity on a row already in the table changes its key and
                ' can breach the unique key.
                SetField(Me(Me.dt740_149.Sys_IdentityColumn), Value, Me.dt740_149.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The column does not allow nulls, so this must be set before the row is added.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(Me.dt740_149.Sys_NumDicColumn), Me.dt740_149.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(Me.dt740_149.Sys_NumDicColumn), Value, Me.dt740_149.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
#End Region

    End Class
#End Region


End Class
