' Defines a typed ADO.NET DataSet that holds one table named 740_262, with a nested typed table
' class that declares fifteen columns and a six-column primary key, and a nested row class that
' exposes each column as a property. The DataSet either builds its table schema directly or,
' during deserialization, rebuilds it from an XML schema carried in the serialized data. After
' deserialization and cloning it calls InitVars, so the cached table and column fields point at
' the objects the DataSet now holds. Row properties read and write cells through base-class
' helpers that receive the raw cell value plus the column name. Option Strict Off lets
' GetTabellaByType return a plain DataTable as DataTableBase without an explicit cast.
Option Strict Off
Option Explicit On

''' <summary>
''' Serializable so the DataSet can go through the protected deserialization constructor below.
''' DebuggerStepThrough makes the debugger step over this class's code.
''' </summary>
<Serializable(),
 System.Diagnostics.DebuggerStepThrough()>
Public Class ds740_262
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region " Costructors "
    ''' <summary>
    ''' Builds an empty DataSet whose single table already has its full column schema and primary
    ''' key.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. It restores the schema first and then the data, because
    ''' GetSerializationData can only load rows into tables and columns that already exist.
    ''' </summary>
    Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
        Dim Xmlstring As String
        Dim NewDataSet As DataSet
        ' When no schema string is present, the branch below falls back to building the schema
        ' from code.
        Xmlstring = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Xmlstring IsNot Nothing) Then
            NewDataSet = New DataSet()
            NewDataSet.ReadXmlSchema(New Xml.XmlTextReader(New IO.StringReader(Xmlstring)))
            ' The wrapping constructor copies only the table name and adds no columns. The Merge
            ' below adds the columns from the read schema into this typed table, since both tables
            ' have the same name. If the schema has no 740_262 table, none is added, and InitVars
            ' later leaves the table field as Nothing.
            If (NewDataSet.Tables("740_262") IsNot Nothing) Then Tables.Add(New _740_262DataTable(NewDataSet.Tables("740_262")))
            DataSetName = NewDataSet.DataSetName
            EnforceConstraints = NewDataSet.EnforceConstraints
            ' preserveChanges is False, and MissingSchemaAction.Add copies into this DataSet any
            ' columns, tables or constraints that it lacks.
            MyBase.Merge(NewDataSet, False, System.Data.MissingSchemaAction.Add)
            ' Must run after the Merge. Before it, the typed table has no columns for its column
            ' fields to bind to.
            InitVars()
        Else
            InitClass()
        End If
        ' Loads the serialized row data into the tables that now exist. This runs for both
        ' branches, so data written with or without a schema string is read the same way.
        MyBase.GetSerializationData(info, context)
    End Sub
#End Region

#Region " Init "
    ''' <summary>
    ''' Rebinds the cached table field and the table's column fields by name. Call it whenever the
    ''' Tables collection has been filled by something other than InitClass.
    ''' </summary>
    Friend Sub InitVars()
        dt740_262 = CType(Tables("740_262"), _740_262DataTable)
        If dt740_262 IsNot Nothing Then dt740_262.InitVars()
    End Sub

    ''' <summary>
    ''' Fresh schema path: the typed table's own constructor adds all columns and the primary-key
    ''' constraint before the table joins the DataSet.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "ds740_262"
        EnforceConstraints = True
        dt740_262 = New _740_262DataTable()
        Tables.Add(dt740_262)
    End Sub

    ''' <summary>
    ''' Returning False keeps Tables and Relations out of designer serialization. The schema is
    ''' rebuilt by InitClass or from the XML schema instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
#End Region

#Region " GetTabellaByType "
    ''' <summary>
    ''' Compares exact runtime types, so a table of a subclass of objtype does not match. It returns
    ''' the first match in Tables order, or Nothing when no table has that type.
    ''' </summary>
    Public Overloads Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        For Each objtable As DataTable In Tables
            If objtable.GetType.Equals(objtype) Then Return objtable
        Next
        Return Nothing
    End Function
#End Region

#Region " Tables "
#Region " 740_262 "
    ''' <summary>
    ''' Cached reference to the typed table. It is set by InitClass or InitVars and is Nothing if
    ''' the table was absent from a deserialized schema.
    ''' </summary>
    Private dt740_262 As _740_262DataTable

    Public ReadOnly Property _740_262() As _740_262DataTable
        Get
            _740_262 = dt740_262
        End Get
    End Property

#End Region

#End Region

#Region " Clone "
    ''' <summary>
    ''' The base Clone copies the schema without the rows. InitVars then points the clone's cached
    ''' field and column fields at the clone's own table instead of relying on what the base clone
    ''' left in them.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim newClass As ds740_262 = CType(MyBase.Clone(), ds740_262)
        newClass.InitVars()
        Return newClass
    End Function
#End Region

#Region " DataTable Classes "
#Region " 740_262DataTable "
    ''' <summary>
    ''' Typed table for 740_262. The DataSet holds one instance, and rows created by it are always
    ''' _740_262Row objects because of the two overrides near the end of the class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Public Class _740_262DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

#Region " Columns "
        ''' <summary>
        ''' Cached column references. They are filled by InitClass when the schema is built here, or
        ''' by InitVars when the columns came from elsewhere.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiavePadreMov As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcCodice As DataColumn
        Private dcDescr As DataColumn
        Private dcImporto As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
#End Region

#Region " Constructors "
        ''' <summary>
        ''' Builds the table with its full schema. It sets the same base-class settings as the other
        ''' constructor, so both ways of creating the table carry identical settings.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_262")

            InitClass()
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Takes only the name of the given table, not its columns, rows or constraints. The caller
        ''' must supply the columns afterwards (the DataSet does this with Merge) and then call
        ''' InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub
#End Region

#Region " Init "
        ''' <summary>
        ''' Looks each column up by name. A name missing from Columns leaves its field Nothing, and
        ''' the matching row property then fails when it reads the column's ColumnName.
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
        ''' Declares the columns in a fixed order. Each MaxLength is enforced on assignment, so for
        ''' example an eight-character string written to DatVar (MaxLength 6) raises an
        ''' ArgumentException.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)

            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)

            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)

            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)

            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' Six string columns carry the PK extended property: ChiavePadreDic,
            ' ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, ChiaveMov and Codice. The property
            ' is only metadata. The actual key is the constraint declared at the end of this
            ' method.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreDic)

            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreCustom)

            dcChiavePadreMov = New DataColumn("ChiavePadreMov", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreMov.MaxLength = 6
            dcChiavePadreMov.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreMov)

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)

            dcChiaveMov = New DataColumn("ChiaveMov", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveMov)

            dcCodice = New DataColumn("Codice", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodice.MaxLength = 2
            dcCodice.ExtendedProperties.Add("PK", True)
            Columns.Add(dcCodice)

            dcDescr = New DataColumn("Descr", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDescr.MaxLength = 60
            Columns.Add(dcDescr)

            ' Importo is the only Decimal column and has no length limit.
            dcImporto = New DataColumn("Importo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcImporto)

            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)

            ' The identity column numbers new rows itself. The first row created in this table
            ' gets 1, the next 2, and so on, because seed and step are both 1.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)

            ' Sys_NumDic rejects nulls but has no default or auto-increment, so a row must get a
            ' value here before it is added. Otherwise Rows.Add raises a NoNullAllowedException.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)

            ' The final True makes this unique constraint the table's primary key, which also
            ' forbids nulls in its six columns. FindByKey relies on this key, and its arguments
            ' follow the same column order.
            Constraints.Add(New System.Data.UniqueConstraint("Uqc740_262", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiavePadreMov, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))

        End Sub
#End Region

#Region " Public Property "
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                FLAGColumn = dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                DatVarColumn = dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                OraVarColumn = dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                FlagEditColumn = dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                ChiavePadreDicColumn = dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                ChiavePadreCustomColumn = dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiavePadreMovColumn() As DataColumn
            Get
                ChiavePadreMovColumn = dcChiavePadreMov
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                ChiaveCustomColumn = dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                ChiaveMovColumn = dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property CodiceColumn() As DataColumn
            Get
                CodiceColumn = dcCodice
            End Get
        End Property

        Public ReadOnly Property DescrColumn() As DataColumn
            Get
                DescrColumn = dcDescr
            End Get
        End Property

        Public ReadOnly Property ImportoColumn() As DataColumn
            Get
                ImportoColumn = dcImporto
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Sys_NumArcColumn = dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Sys_IdentityColumn = dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Sys_NumDicColumn = dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Number of rows in the table, including rows marked as deleted but not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Count = Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the positional row to the typed row. An index outside 0 to Count-1 raises an
        ''' exception from the Rows collection.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_262Row
            Get
                Item = CType(Rows(index), _740_262Row)
            End Get
        End Property
#End Region

#Region " Clone "
        ''' <summary>
        ''' As with the DataSet clone, the cloned table's column fields are rebound by name after
        ''' the base copy.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim dtClone As _740_262DataTable = CType(MyBase.Clone(), _740_262DataTable)
            dtClone.InitVars()
            Return dtClone
        End Function
#End Region

#Region " New "
        ''' <summary>
        ''' Returns a detached typed row that already has its next Sys_Identity value. It counts
        ''' toward Count, and its constraints are checked, only once it is passed to Add_740_262Row.
        ''' </summary>
        Public Function New_740_262Row() As _740_262Row
            New_740_262Row = CType(NewRow(), _740_262Row)
        End Function
#End Region

#Region " Remove "
        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once instead of marking it deleted, so no
        ''' pending deletion stays in the table's change tracking.
        ''' </summary>
        Public Sub Remove_740_262Row(ByVal row As _740_262Row)
            Rows.Remove(row)
        End Sub
#End Region

#Region " Add "
        ''' <summary>
        ''' Adding checks the primary-key uniqueness and non-null rules. For example, a second row
        ''' with the same six key values raises a ConstraintException.
        ''' </summary>
        Public Sub Add_740_262Row(ByVal row As _740_262Row)
            Rows.Add(row)
        End Sub
#End Region

#Region " GetEnumerator "
        ''' <summary>
        ''' Enumerates the table's rows, which makes For Each over the table itself possible. Items
        ''' are typed as Object but are _740_262Row instances.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            GetEnumerator = Rows.GetEnumerator
        End Function
#End Region

#Region " New Row From Builder "
        ''' <summary>
        ''' Makes NewRow, and rows loaded by Merge or deserialization, produce _740_262Row objects.
        ''' This is what makes the casts in Item and New_740_262Row valid.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            NewRowFromBuilder = New _740_262Row(builder)
        End Function
#End Region

#Region " GetRowType "
        Protected Overrides Function GetRowType() As System.Type
            GetRowType = GetType(_740_262Row)
        End Function
#End Region

#Region " FindByKey "
        ''' <summary>
        ''' Looks up the row whose six primary-key values equal the arguments in the given order,
        ''' and returns Nothing when no row matches. The lookup needs the primary key set by
        ''' InitClass or carried over by the merged schema.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiavePadreMov As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_262Row
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_262Row)
        End Function
#End Region

    End Class
#End Region

#Region " DataRow Class "
    ''' <summary>
    ''' Typed row. Each property reads or writes one cell of its table through the base-class field
    ''' helpers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Public Class _740_262Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        ''' <summary>
        ''' Reference to the owning typed table, cached once so every property can reach its column
        ''' objects.
        ''' </summary>
        Private dt740_262 As _740_262DataTable

        ''' <summary>
        ''' Rows are only created through the table's NewRowFromBuilder, so Table is always a
        ''' _740_262DataTable here.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt740_262 = CType(Table, _740_262DataTable)
        End Sub


        Public Property FLAG() As String
            Get
                ' Passes the raw cell value (possibly DBNull) and the column name to the base
                ' helper, which produces the returned string. The same pattern repeats for every
                ' string column below.
                FLAG = MyBase.GetFieldString(Me(dt740_262.FLAGColumn), dt740_262.FLAGColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Me(dt740_262.FLAGColumn), value, dt740_262.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                DatVar = MyBase.GetFieldString(Me(dt740_262.DatVarColumn), dt740_262.DatVarColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Me(dt740_262.DatVarColumn), value, dt740_262.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                OraVar = MyBase.GetFieldString(Me(dt740_262.OraVarColumn), dt740_262.OraVarColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Me(dt740_262.OraVarColumn), value, dt740_262.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                FlagEdit = MyBase.GetFieldString(Me(dt740_262.FlagEditColumn), dt740_262.FlagEditColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Me(dt740_262.FlagEditColumn), value, dt740_262.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                ChiavePadreDic = MyBase.GetFieldString(Me(dt740_262.ChiavePadreDicColumn), dt740_262.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Me(dt740_262.ChiavePadreDicColumn), value, dt740_262.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                ChiavePadreCustom = MyBase.GetFieldString(Me(dt740_262.ChiavePadreCustomColumn), dt740_262.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Me(dt740_262.ChiavePadreCustomColumn), value, dt740_262.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreMov() As String
            Get
                ChiavePadreMov = MyBase.GetFieldString(Me(dt740_262.ChiavePadreMovColumn), dt740_262.ChiavePadreMovColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Me(dt740_262.ChiavePadreMovColumn), value, dt740_262.ChiavePadreMovColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                ChiaveCustom = MyBase.GetFieldString(Me(dt740_262.ChiaveCustomColumn), dt740_262.ChiaveCustomColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Me(dt740_262.ChiaveCustomColumn), value, dt740_262.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                ChiaveMov = MyBase.GetFieldString(Me(dt740_262.ChiaveMovColumn), dt740_262.ChiaveMovColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Me(dt740_262.ChiaveMovColumn), value, dt740_262.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property Codice() As String
            Get
                Codice = MyBase.GetFieldString(Me(dt740_262.CodiceColumn), dt740_262.CodiceColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Me(dt740_262.CodiceColumn), value, dt740_262.CodiceColumn.ColumnName)
            End Set
        End Property

        Public Property Descr() As String
            Get
                Descr = MyBase.GetFieldString(Me(dt740_262.DescrColumn), dt740_262.DescrColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Me(dt740_262.DescrColumn), value, dt740_262.DescrColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The parameterless form always passes False as the base helper's third argument. The
        ''' overload below lets the caller choose that flag.
        ''' </summary>
        Public Property Importo() As Decimal
            Get
                Importo = MyBase.GetFieldDec(Me(dt740_262.ImportoColumn), dt740_262.ImportoColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Me(dt740_262.ImportoColumn), value, dt740_262.ImportoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload of Importo that forwards bolNegative unchanged to GetFieldDec, so
        ''' only the base helper decides what the flag changes.
        ''' </summary>
        Public ReadOnly Property Importo(bolNegative As Boolean) As Decimal
            Get
                Importo = MyBase.GetFieldDec(Me(dt740_262.ImportoColumn), dt740_262.ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As String
            Get
                Sys_NumArc = MyBase.GetFieldString(Me(dt740_262.Sys_NumArcColumn), dt740_262.Sys_NumArcColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Me(dt740_262.Sys_NumArcColumn), value, dt740_262.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The setter can overwrite the value that auto-increment assigned. Uniqueness is not
        ''' enforced on this column.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Sys_Identity = MyBase.GetFieldInt(Me(dt740_262.Sys_IdentityColumn), dt740_262.Sys_IdentityColumn.ColumnName)
            End Get
            Set(value As Integer)
                MyBase.SetField(Me(dt740_262.Sys_IdentityColumn), value, dt740_262.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Must be set before the row is added, because the column rejects nulls and has no
        ''' default.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Sys_NumDic = MyBase.GetFieldInt(Me(dt740_262.Sys_NumDicColumn), dt740_262.Sys_NumDicColumn.ColumnName)
            End Get
            Set(value As Integer)
                MyBase.SetField(Me(dt740_262.Sys_NumDicColumn), value, dt740_262.Sys_NumDicColumn.ColumnName)
            End Set
        End Property


    End Class
#End Region

#End Region

End Class
