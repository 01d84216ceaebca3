' Defines a typed ADO.NET DataSet that holds one table, "740_049", whose schema is built in code,
' along with a typed row class that has one property per column. The DataSet creates the table in
' one of two ways: from scratch through InitClass, or during deserialization from a stored schema
' that is merged in and then bound by InitVars. The table class keeps one DataColumn field per
' column. The row properties read those fields through the table reference each row caches when it
' is built, so the fields must be bound before any row property is used. Rows are created, added,
' removed and looked up by their six-column key through the table's typed wrappers.
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Serializable lets the binary formatter persist instances and rebuild them through the protected
''' constructor below. DebuggerStepThrough makes the debugger step over this class's code instead of
''' into it.
''' </summary>
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_049 : Inherits DataSetBase


    ''' <summary>
    ''' Typed handle on the single table. InitClass sets it for new instances, and InitVars sets it
    ''' after deserialization or cloning. The _740_049 property returns it unchanged, so it is
    ''' Nothing if no table named "740_049" was found.
    ''' </summary>
    Private dt740_049 As _740_049DataTable

#Region "Init DataSet"

    ''' <summary>
    ''' Builds the whole schema in code; no rows are loaded here.
    ''' </summary>
    Public Sub New()
        ' The schema is complete when this returns, so the typed field and the column fields are
        ' already bound and InitVars is not needed.
        InitClass()
    End Sub

    ''' <summary>
    ''' Called when a serialized instance is rebuilt. Whether the "XmlSchema" entry is present
    ''' decides between restoring the stored schema and building the default one in code.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)

        'Read the serialized XML schema from the serialization stream.
        Dim schema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        ' A missing schema string falls through to InitClass, so the set still gets the full
        ' code-built table before the stored data is read.
        If schema IsNot Nothing Then
            'Create a DataSet object to receive the schema.
            Dim ds As New DataSet()
            'Read the schema into the DataSet.
            ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(schema)))

            'Check each DataTable in this new DataSet for a match in this dataset 
            If ds.Tables("740_049") IsNot Nothing Then Tables.Add(New _740_049DataTable(ds.Tables("740_049")))


            'Set the DataSet name
            DataSetName = ds.DataSetName
            'Set the EnforceConstraints property.
            EnforceConstraints = ds.EnforceConstraints
            'Merge this schema into the new dataset.  This will add any tables or columns
            ' missing from this dataset vs. the serialized schema.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            'initialize all variables;
            InitVars()
        Else
            'There is no schema, do a full initialization.
            InitClass()
        End If

        'Read and set all serialization data for this DataSet.
        GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Rebinds the typed field to the table named "740_049" and lets that table bind its own column
    ''' fields. If a table under that name is not a _740_049DataTable, the CType throws
    ''' InvalidCastException. If there is no such table, the field stays Nothing and column binding
    ''' is skipped.
    ''' </summary>
    Friend Sub InitVars()
        dt740_049 = CType(Tables("740_049"), _740_049DataTable)
        If Not dt740_049 Is Nothing Then dt740_049.InitVars()
    End Sub

    ''' <summary>
    ''' Fresh build of the set: one table with its columns and its unique key, added under the name
    ''' the table's constructor gives it.
    ''' </summary>
    Private Sub InitClass()


        DataSetName = "ds740_049"

        ' With constraints enforced, adding a row whose six key values repeat those of an existing
        ' row raises ConstraintException instead of being accepted.
        EnforceConstraints = True

        ' The field is assigned before the table is added, so the _740_049 property is usable
        ' immediately after construction.
        dt740_049 = New _740_049DataTable()

        Tables.Add(dt740_049)


    End Sub


    ''' <summary>
    ''' Returning False keeps the Tables collection out of designer serialization; the tables are
    ''' built by InitClass or restored from the stored schema instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same for Relations; the set defines no relations in code.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function


#End Region

    ''' <summary>
    ''' Returns the first table whose runtime type equals objtype exactly; a subclass or base type
    ''' does not match, and no match gives Nothing. If objtype names a type not derived from
    ''' DataTableBase and a table matches it, the CType throws InvalidCastException.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        For Each objTable As System.Data.DataTable In Me.Tables
            If Object.Equals(objTable.GetType, objtype) Then
                Return CType(objTable, DataTableBase)

            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _740_049() As _740_049DataTable
        Get
            Return dt740_049
        End Get
    End Property


    ''' <summary>
    ''' MyBase.Clone copies the schema, without rows, into a new ds740_049. InitVars then points the
    ''' clone's typed field at the clone's own table, so the _740_049 property works on the copy.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim rCloned As ds740_049
        rCloned = CType(MyBase.Clone, ds740_049)
        rCloned.InitVars()
        Return rCloned
    End Function

    ''' <summary>
    ''' Typed table for "740_049". It holds one DataColumn field per column, exposes them through
    ''' read-only properties used by the row class, and wraps row creation, adding, removal and key
    ''' lookup.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _740_049DataTable : Inherits DataTableBase : Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column fields are set either by InitClass, which creates the columns, or by InitVars,
        ''' which looks them up by name. A name missing from the table leaves its field Nothing, and
        ''' any row property that uses it then fails.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiavePadreMov As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcKeyCodFis As DataColumn
        Private dcCodAna As DataColumn
        Private dcDatVarAna As DataColumn
        Private dcOraVarAna As DataColumn
        Private dcCodFis As DataColumn
        Private dcCognome As DataColumn
        Private dcNome As DataColumn
        Private dcSesso As DataColumn
        Private dcDatNas As DataColumn
        Private dcCodComNas As DataColumn
        Private dcComNas As DataColumn
        Private dcProNas As DataColumn
        Private dcImpAcq As DataColumn
        Private dcCodEst As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

#Region "Init DataTable"

        ''' <summary>
        ''' Builds the columns first, then sets the DataTableBase properties. The table name
        ''' "740_049" is the one the DataSet's InitVars looks up.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_049")
            InitClass()
            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"


        End Sub

        ''' <summary>
        ''' Used during deserialization. It takes only the stored table's name and creates no
        ''' columns; the DataSet's Merge adds them afterwards. The base properties get the same
        ''' values as in the parameterless constructor.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"

        End Sub

        ''' <summary>
        ''' Binds each column field by name after the columns came from a merge or a clone. It must
        ''' run before any row property or column accessor is used on such a table.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiavePadreMov = MyBase.Columns("ChiavePadreMov")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcKeyCodFis = MyBase.Columns("KeyCodFis")
            dcCodAna = MyBase.Columns("CodAna")
            dcDatVarAna = MyBase.Columns("DatVarAna")
            dcOraVarAna = MyBase.Columns("OraVarAna")
            dcCodFis = MyBase.Columns("CodFis")
            dcCognome = MyBase.Columns("Cognome")
            dcNome = MyBase.Columns("Nome")
            dcSesso = MyBase.Columns("Sesso")
            dcDatNas = MyBase.Columns("DatNas")
            dcCodComNas = MyBase.Columns("CodComNas")
            dcComNas = MyBase.Columns("ComNas")
            dcProNas = MyBase.Columns("ProNas")
            dcImpAcq = MyBase.Columns("ImpAcq")
            dcCodEst = MyBase.Columns("CodEst")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")

        End Sub

        ''' <summary>
        ''' Adds the columns in a fixed order, which sets their ordinals and therefore the position
        ''' of each value in a row's ItemArray. Each string column gets a MaxLength that the
        ''' DataTable enforces on assignment. For example, assigning a 41-character value to Cognome
        ''' (MaxLength 40) throws ArgumentException.
        ''' </summary>
        Private Sub InitClass()


            ' MappingType.Element makes WriteXml write each column as a child element of its row
            ' rather than as an attribute.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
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
            ' The "PK" extended property is only a marker in ExtendedProperties; ADO.NET attaches
            ' no behaviour to it. It is set on ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov,
            ' ChiaveCustom, KeyCodFis and CodAna, which is not the same set as the unique key
            ' added at the end.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)

            MyBase.Columns.Add(dcChiavePadreDic)

            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)

            MyBase.Columns.Add(dcChiavePadreCustom)

            dcChiavePadreMov = New DataColumn("ChiavePadreMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreMov.MaxLength = 4
            dcChiavePadreMov.ExtendedProperties.Add("PK", True)

            MyBase.Columns.Add(dcChiavePadreMov)

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)

            MyBase.Columns.Add(dcChiaveCustom)

            dcKeyCodFis = New DataColumn("KeyCodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcKeyCodFis.MaxLength = 16
            dcKeyCodFis.ExtendedProperties.Add("PK", True)

            MyBase.Columns.Add(dcKeyCodFis)

            dcCodAna = New DataColumn("CodAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodAna.MaxLength = 12
            dcCodAna.ExtendedProperties.Add("PK", True)

            MyBase.Columns.Add(dcCodAna)

            dcDatVarAna = New DataColumn("DatVarAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVarAna.MaxLength = 8

            MyBase.Columns.Add(dcDatVarAna)

            dcOraVarAna = New DataColumn("OraVarAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVarAna.MaxLength = 6

            MyBase.Columns.Add(dcOraVarAna)

            dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodFis.MaxLength = 16

            MyBase.Columns.Add(dcCodFis)

            dcCognome = New DataColumn("Cognome", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCognome.MaxLength = 40

            MyBase.Columns.Add(dcCognome)

            dcNome = New DataColumn("Nome", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNome.MaxLength = 18

            MyBase.Columns.Add(dcNome)

            dcSesso = New DataColumn("Sesso", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSesso.MaxLength = 1

            MyBase.Columns.Add(dcSesso)

            dcDatNas = New DataColumn("DatNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatNas.MaxLength = 8

            MyBase.Columns.Add(dcDatNas)

            dcCodComNas = New DataColumn("CodComNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodComNas.MaxLength = 4

            MyBase.Columns.Add(dcCodComNas)

            dcComNas = New DataColumn("ComNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcComNas.MaxLength = 28

            MyBase.Columns.Add(dcComNas)

            dcProNas = New DataColumn("ProNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcProNas.MaxLength = 2

            MyBase.Columns.Add(dcProNas)

            ' ImpAcq is the only Int64 column and has no MaxLength, since MaxLength applies only
            ' to text columns.
            dcImpAcq = New DataColumn("ImpAcq", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcImpAcq)

            dcCodEst = New DataColumn("CodEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodEst.MaxLength = 3

            MyBase.Columns.Add(dcCodEst)

            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3

            MyBase.Columns.Add(dcSys_NumArc)

            ' Sys_Identity is filled by the table itself. With seed 1 and step 1, the first row
            ' created by NewRow gets 1, the next gets 2, and so on; AllowDBNull False rejects a
            ' row left without a value.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1

            MyBase.Columns.Add(dcSys_Identity)

            ' Sys_NumDic has no default and disallows null, so a row must be given a value before
            ' Add_740_049Row, or adding it throws NoNullAllowedException.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False

            MyBase.Columns.Add(dcSys_NumDic)


            ' The final True makes this constraint the table's primary key over six columns, in
            ' this order: ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom,
            ' Sys_NumArc, Sys_Identity. FindByKey's Rows.Find relies on this key and takes its
            ' values in the same order. Because Sys_Identity grows with each new row, rows created
            ' here still differ by key when the other five values repeat.
            MyBase.Constraints.Add(New UniqueConstraint("Uqc740_049", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiavePadreMov, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))


        End Sub

#End Region ' Init DataTable

        ''' <summary>
        ''' Column accessors: the row class reaches every cell through these, so each returns
        ''' whatever InitClass or InitVars last stored in its field.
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

        Public ReadOnly Property ChiavePadreMovColumn() As DataColumn
            Get
                Return dcChiavePadreMov
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property KeyCodFisColumn() As DataColumn
            Get
                Return dcKeyCodFis
            End Get
        End Property

        Public ReadOnly Property CodAnaColumn() As DataColumn
            Get
                Return dcCodAna
            End Get
        End Property

        Public ReadOnly Property DatVarAnaColumn() As DataColumn
            Get
                Return dcDatVarAna
            End Get
        End Property

        Public ReadOnly Property OraVarAnaColumn() As DataColumn
            Get
                Return dcOraVarAna
            End Get
        End Property

        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return dcCodFis
            End Get
        End Property

        Public ReadOnly Property CognomeColumn() As DataColumn
            Get
                Return dcCognome
            End Get
        End Property

        Public ReadOnly Property NomeColumn() As DataColumn
            Get
                Return dcNome
            End Get
        End Property

        Public ReadOnly Property SessoColumn() As DataColumn
            Get
                Return dcSesso
            End Get
        End Property

        Public ReadOnly Property DatNasColumn() As DataColumn
            Get
                Return dcDatNas
            End Get
        End Property

        Public ReadOnly Property CodComNasColumn() As DataColumn
            Get
                Return dcCodComNas
            End Get
        End Property

        Public ReadOnly Property ComNasColumn() As DataColumn
            Get
                Return dcComNas
            End Get
        End Property

        Public ReadOnly Property ProNasColumn() As DataColumn
            Get
                Return dcProNas
            End Get
        End Property

        Public ReadOnly Property ImpAcqColumn() As DataColumn
            Get
                Return dcImpAcq
            End Get
        End Property

        Public ReadOnly Property CodEstColumn() As DataColumn
            Get
                Return dcCodEst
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
        ''' Counts every row in the collection, including rows in the Deleted state, since
        ''' Rows.Count does not skip them.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes by position in Rows. An index outside 0 to Count - 1 throws from the collection.
        ''' The cast holds because NewRowFromBuilder makes every row a _740_049Row.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_049Row
            Get
                Return CType(Rows(index), _740_049Row)
            End Get
        End Property

        ''' <summary>
        ''' After MyBase.Clone copies the columns and constraints, InitVars binds the clone's column
        ''' fields to the clone's own columns by name.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim rCloned As _740_049DataTable
            rCloned = CType(MyBase.Clone, _740_049DataTable)
            rCloned.InitVars()
            Return rCloned
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the cast holds. The row stays detached until
        ''' Add_740_049Row, although its Sys_Identity value is already assigned.
        ''' </summary>
        Public Function New_740_049Row() As _740_049Row

            Return CType(NewRow, _740_049Row)

        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once instead of marking it Deleted, so no
        ''' deletion remains in the table's pending changes.
        ''' </summary>
        Public Sub Remove_740_049Row(ByVal row As _740_049Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the null rules of Sys_Identity and Sys_NumDic and the six-column key
        ''' against the rows already present. A second row with the same six key values throws
        ''' ConstraintException.
        ''' </summary>
        Public Sub Add_740_049Row(ByVal row As _740_049Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Lets For Each run over the table directly. Items come out as DataRow, and each one can
        ''' be cast to _740_049Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' DataTable calls this for every row it creates, by NewRow or while loading, so every row
        ''' in this table is a _740_049Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_049Row(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class to DataTable, which uses it to build typed row arrays such
        ''' as the result of Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_049Row)
        End Function

        ''' <summary>
        ''' Looks the row up by the primary key set in InitClass; the arguments follow that key's
        ''' column order, and Nothing is returned when no row matches. For example, FindByKey(a, b,
        ''' c, d, e, 3) finds only the row whose Sys_Identity is 3 and whose other five key values
        ''' equal a to e.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiavePadreMov As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Int32) As _740_049Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_049Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row. Each property reads or writes one cell through the cached table's column
    ''' accessors, using the DataRowBase helpers GetFieldString, GetFieldInt, GetFieldlong and
    ''' SetField, which receive the cell value and the column name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _740_049Row : Inherits DataRowBase

        ''' <summary>
        ''' Cached once at construction. A DataRow cannot move to another table, so this stays the
        ''' table that built the row.
        ''' </summary>
        Private dt740_049 As _740_049DataTable

        ''' <summary>
        ''' Runs inside NewRowFromBuilder, when Me.Table is already the owning _740_049DataTable, so
        ''' the cast holds.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt740_049 = CType(Me.Table, _740_049DataTable)
        End Sub

        ''' <summary>
        ''' String getters pass the current cell and the column name to GetFieldString. Setters pass
        ''' the current cell, the new value and the column name to SetField.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt740_049.FLAGColumn), dt740_049.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_049.FLAGColumn), Value, dt740_049.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt740_049.DatVarColumn), dt740_049.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_049.DatVarColumn), Value, dt740_049.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt740_049.OraVarColumn), dt740_049.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_049.OraVarColumn), Value, dt740_049.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt740_049.FlagEditColumn), dt740_049.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_049.FlagEditColumn), Value, dt740_049.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt740_049.ChiavePadreDicColumn), dt740_049.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_049.ChiavePadreDicColumn), Value, dt740_049.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt740_049.ChiavePadreCustomColumn), dt740_049.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_049.ChiavePadreCustomColumn), Value, dt740_049.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreMov() As String
            Get
                Return GetFieldString(Me(dt740_049.ChiavePadreMovColumn), dt740_049.ChiavePadreMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_049.ChiavePadreMovColumn), Value, dt740_049.ChiavePadreMovColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt740_049.ChiaveCustomColumn), dt740_049.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_049.ChiaveCustomColumn), Value, dt740_049.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property KeyCodFis() As String
            Get
                Return GetFieldString(Me(dt740_049.KeyCodFisColumn), dt740_049.KeyCodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_049.KeyCodFisColumn), Value, dt740_049.KeyCodFisColumn.ColumnName)
            End Set
        End Property

        Public Property CodAna() As String
            Get
                Return GetFieldString(Me(dt740_049.CodAnaColumn), dt740_049.CodAnaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_049.CodAnaColumn), Value, dt740_049.CodAnaColumn.ColumnName)
            End Set
        End Property

        Public Property DatVarAna() As String
            Get
                Return GetFieldString(Me(dt740_049.DatVarAnaColumn), dt740_049.DatVarAnaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_049.DatVarAnaColumn), Value, dt740_049.DatVarAnaColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarAna() As String
            Get
                Return GetFieldString(Me(dt740_049.OraVarAnaColumn), dt740_049.OraVarAnaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_049.OraVarAnaColumn), Value, dt740_049.OraVarAnaColumn.ColumnName)
            End Set
        End Property

        Public Property CodFis() As String
            Get
                Return GetFieldString(Me(dt740_049.CodFisColumn), dt740_049.CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_049.CodFisColumn), Value, dt740_049.CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property Cognome() As String
            Get
                Return GetFieldString(Me(dt740_049.CognomeColumn), dt740_049.CognomeColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_049.CognomeColumn), Value, dt740_049.CognomeColumn.ColumnName)
            End Set
        End Property

        Public Property Nome() As String
            Get
                Return GetFieldString(Me(dt740_049.NomeColumn), dt740_049.NomeColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_049.NomeColumn), Value, dt740_049.NomeColumn.ColumnName)
            End Set
        End Property

        Public Property Sesso() As String
            Get
                Return GetFieldString(Me(dt740_049.SessoColumn), dt740_049.SessoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The value passes when it equals a whole entry of " |M|F" or is empty, so a blank,
                ' "M", "F" and an empty string are stored. A Nothing value also skips the check and
                ' clears the column.
                If Value <> "" AndAlso Array.IndexOf(" |M|F".Split("|"c), Value) < 0 Then
                    ' A rejected value only shows a message box: no exception reaches the caller,
                    ' and the column keeps its previous value. Matching is exact and
                    ' case-sensitive, so "m" and "MF" are rejected while "M" is stored.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Sesso della tabella 740_049", Value.ToString))
                Else

                    SetField(Me(dt740_049.SessoColumn), Value, dt740_049.SessoColumn.ColumnName)

                End If
            End Set
        End Property

        Public Property DatNas() As String
            Get
                Return GetFieldString(Me(dt740_049.DatNasColumn), dt740_049.DatNasColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_049.DatNasColumn), Value, dt740_049.DatNasColumn.ColumnName)
            End Set
        End Property

        Public Property CodComNas() As String
            Get
                Return GetFieldString(Me(dt740_049.CodComNasColumn), dt740_049.CodComNasColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_049.CodComNasColumn), Value, dt740_049.CodComNasColumn.ColumnName)
            End Set
        End Property

        Public Property ComNas() As String
            Get
                Return GetFieldString(Me(dt740_049.ComNasColumn), dt740_049.ComNasColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_049.ComNasColumn), Value, dt740_049.ComNasColumn.ColumnName)
            End Set
        End Property

        Public Property ProNas() As String
            Get
                Return GetFieldString(Me(dt740_049.ProNasColumn), dt740_049.ProNasColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_049.ProNasColumn), Value, dt740_049.ProNasColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The plain getter passes False as the third argument to GetFieldlong; the indexed
        ''' overload below lets the caller choose that flag.
        ''' </summary>
        Public Property ImpAcq() As Int64
            Get
                Return GetFieldlong(Me(dt740_049.ImpAcqColumn), dt740_049.ImpAcqColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt740_049.ImpAcqColumn), Value, dt740_049.ImpAcqColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only: values are written only through the parameterless ImpAcq property.
        ''' </summary>
        Public ReadOnly Property ImpAcq(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_049.ImpAcqColumn), dt740_049.ImpAcqColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CodEst() As String
            Get
                Return GetFieldString(Me(dt740_049.CodEstColumn), dt740_049.CodEstColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_049.CodEstColumn), Value, dt740_049.CodEstColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt740_049.Sys_NumArcColumn), dt740_049.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_049.Sys_NumArcColumn), Value, dt740_049.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_Identity normally comes from the column's auto-increment on NewRow and is the last
        ''' of the six key values FindByKey matches on.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return GetFieldInt(Me(dt740_049.Sys_IdentityColumn), dt740_049.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Me(dt740_049.Sys_IdentityColumn), Value, dt740_049.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumDic disallows null, so this setter is how a new row must get its value before it
        ''' is added to the table.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                Return GetFieldInt(Me(dt740_049.Sys_NumDicColumn), dt740_049.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Me(dt740_049.Sys_NumDicColumn), Value, dt740_049.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
