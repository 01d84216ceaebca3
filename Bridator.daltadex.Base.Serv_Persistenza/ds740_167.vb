' Defines a serializable typed dataset holding one table, "740_167", whose columns, key and typed
' row accessors are declared in the nested table and row classes. The schema is built in code by
' InitClass on normal construction, or rebuilt from a stored XML schema string on deserialization.
' In both cases the dataset and table InitVars methods bind the cached column references by name
' before any row is touched. Callers create rows with New_740_167Row, fill them through the row
' properties, attach them with Add_740_167Row and look them up with FindByKey on a five-column
' primary key. Every row property reaches its column through the table's cached fields, so those
' fields are the state the classes share, and several setters accept only values from fixed lists,
' showing a message box otherwise.
Option Strict Off

Imports System
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' DebuggerStepThrough makes the debugger step over this class's members. Serializable, together
''' with the protected (info, context) constructor, lets the dataset take part in runtime
''' serialization.
''' </summary>
<DebuggerStepThrough(), Serializable()> _
Public Class ds740_167
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the one typed table. It is set by InitClass on normal construction and
    ''' by InitVars after deserialization or cloning, and it is what the _740_167 property returns.
    ''' </summary>
    Private dt740_167 As _740_167DataTable


#Region " Costruttori "

    ''' <summary>
    ''' Builds an empty dataset with the full column schema; InitClass creates and registers the
    ''' typed table, so _740_167 is usable as soon as this constructor returns.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Restores a serialized instance in two stages: first the schema stored under "XmlSchema" is
    ''' rebuilt, then the row data is loaded into the resulting tables. When no schema string is
    ''' stored, InitClass supplies the built-in schema instead.
    ''' </summary>
    Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If strSchema Is Nothing = False Then
            Dim ds As New DataSet()
            Dim reader As New Xml.XmlTextReader(New System.IO.StringReader(strSchema))
            ds.ReadXmlSchema(reader)
            ' The typed table is created from the schema table's name only, with no columns; its
            ' columns arrive from the Merge below. If the schema has no "740_167" table, none is
            ' added here and dt740_167 stays Nothing after InitVars.
            If ds.Tables("740_167") Is Nothing = False Then _
                Tables.Add(New _740_167DataTable(ds.Tables("740_167")))
            ' The name and constraint enforcement come from the serialized schema rather than from
            ' the InitClass defaults, so a dataset saved with EnforceConstraints False is restored
            ' the same way.
            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints
            ' Merging the schema-only dataset with MissingSchemaAction.Add copies its columns and
            ' constraints into the empty typed table, and any other tables into this dataset. It
            ' must run before InitVars, which finds columns by name.
            Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Binds dt740_167 and the table's column fields to the merged objects; without this
            ' call every typed row accessor would dereference Nothing.
            InitVars()
        Else
            InitClass()
        End If
        ' Only once the schema is in place is the serialized row data read into the tables.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Re-resolves the cached references from the Tables collection by name. It is needed whenever
    ''' the collection was filled without InitClass, that is, after deserialization and in Clone. If
    ''' the table is absent, the nested InitVars call is skipped and the field stays Nothing.
    ''' </summary>
    Friend Sub InitVars()
        dt740_167 = CType(Tables("740_167"), _740_167DataTable)
        If dt740_167 Is Nothing = False Then dt740_167.InitVars()
    End Sub

    ''' <summary>
    ''' Builds the schema in code: it sets the dataset name and constraint enforcement, creates the
    ''' typed table (whose own constructor adds all columns and the key constraint) and registers
    ''' it. It runs on normal construction and as the fallback when deserialization finds no schema.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "ds740_167"
        EnforceConstraints = True
        dt740_167 = New _740_167DataTable()
        Tables.Add(dt740_167)
    End Sub

    ''' <summary>
    ''' Returning False here and for Relations tells property serialization not to persist these
    ''' collections; the schema is rebuilt by InitClass or from "XmlSchema" instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

#End Region

    ''' <summary>
    ''' Scans the tables in order, comparing each table's exact runtime type with objtype, so a
    ''' table of a derived type does not match a base-type argument. It returns the first match, or
    ''' Nothing when none has that type; for example, GetType(_740_167DataTable) yields the same
    ''' object as the _740_167 property.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        For Each dt As DataTable In Tables
            If Equals(dt.GetType, objtype) Then Return CType(dt, DataTableBase)
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached reference, which is Nothing if the dataset was deserialized from a schema
    ''' that lacks the "740_167" table.
    ''' </summary>
    Public ReadOnly Property _740_167() As _740_167DataTable
        Get
            Return dt740_167
        End Get
    End Property

    ''' <summary>
    ''' After MyBase.Clone copies the structure, InitVars points the copy's field at the table held
    ''' in the copy's own Tables collection, so the copy's _740_167 property returns that table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_167 = CType(MyBase.Clone, ds740_167)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Typed table: it defines the columns and the five-column primary key, caches each column in a
    ''' dc field and creates a _740_167Row for every new row. Implementing IEnumerable lets callers
    ''' For Each over its rows.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _740_167DataTable
        Inherits DataTableBase
        Implements IEnumerable


#Region "--- New Class ---"
        ''' <summary>
        ''' Schema-building constructor used by InitClass: the columns and constraint come first,
        ''' then the five base-class settings. The table name is fixed as "740_167", the name that
        ''' InitVars and the deserializing constructor look up.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_167")
            InitClass()
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Used during deserialization: it takes only the name of the given table and sets the same
        ''' base-class values as the other constructor, but adds no columns. The caller must merge
        ''' the schema and then call InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Looks each column up by name. DataColumnCollection returns Nothing for an absent name,
        ''' so a schema without "P56_Rata2" leaves dcP56_Rata2 Nothing and the matching row property
        ''' fails when used. These names must stay in step with InitClass.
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
            dcP56_ParIva = Columns("P56_ParIva")
            dcP56_Codice2 = Columns("P56_Codice2")
            dcP56_Anno2 = Columns("P56_Anno2")
            dcP56_ImportoSpesa2 = Columns("P56_ImportoSpesa2")
            dcP56_ImportoCalc2 = Columns("P56_ImportoCalc2")
            dcP56_Per2C4 = Columns("P56_Per2C4")
            dcP56_Rata2 = Columns("P56_Rata2")
            dcP56_Opzione2 = Columns("P56_Opzione2")
            dcP56_ImportoRata2 = Columns("P56_ImportoRata2")
            dcP56Provenienza = Columns("P56Provenienza")
            dcP56ProStato = Columns("P56ProStato")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            ' String columns get a MaxLength equal to their field width, and the DataColumn throws
            ' on a longer string; FLAG, for instance, accepts at most one character.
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

            ' The three Chiave columns carry a "PK" extended property, and they are also the first
            ' three columns of the unique constraint built at the end of this method.
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreDic)

            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreCustom)

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)

            ' Numeric columns have no MaxLength; their range comes from the .NET type: Int16 for
            ' the codes, Decimal for ImportoSpesa2 and Long for the other two amounts.
            dcCalcolo = New DataColumn("Calcolo", GetType(Int16), Nothing, MappingType.Element)
            Columns.Add(dcCalcolo)

            dcP56_ParIva = New DataColumn("P56_ParIva", GetType(String), Nothing, MappingType.Element)
            dcP56_ParIva.MaxLength = 11
            Columns.Add(dcP56_ParIva)

            dcP56_Codice2 = New DataColumn("P56_Codice2", GetType(Int16), Nothing, MappingType.Element)
            Columns.Add(dcP56_Codice2)

            dcP56_Anno2 = New DataColumn("P56_Anno2", GetType(String), Nothing, MappingType.Element)
            dcP56_Anno2.MaxLength = 4
            Columns.Add(dcP56_Anno2)

            dcP56_ImportoSpesa2 = New DataColumn("P56_ImportoSpesa2", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(dcP56_ImportoSpesa2)

            dcP56_ImportoCalc2 = New DataColumn("P56_ImportoCalc2", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcP56_ImportoCalc2)

            dcP56_Per2C4 = New DataColumn("P56_Per2C4", GetType(Int16), Nothing, MappingType.Element)
            Columns.Add(dcP56_Per2C4)

            dcP56_Rata2 = New DataColumn("P56_Rata2", GetType(Int16), Nothing, MappingType.Element)
            Columns.Add(dcP56_Rata2)

            dcP56_Opzione2 = New DataColumn("P56_Opzione2", GetType(String), Nothing, MappingType.Element)
            dcP56_Opzione2.MaxLength = 1
            Columns.Add(dcP56_Opzione2)

            dcP56_ImportoRata2 = New DataColumn("P56_ImportoRata2", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcP56_ImportoRata2)

            dcP56Provenienza = New DataColumn("P56Provenienza", GetType(Int16), Nothing, MappingType.Element)
            Columns.Add(dcP56Provenienza)

            dcP56ProStato = New DataColumn("P56ProStato", GetType(Int16), Nothing, MappingType.Element)
            Columns.Add(dcP56ProStato)

            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)

            ' The table numbers Sys_Identity itself: the first row made by NewRow gets 1, the next
            ' gets 2, and so on. This keeps the five-column key unique even when the other four
            ' key values repeat.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Int32), Nothing, MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)

            ' Sys_NumDic is non-nullable, with no default and no auto-increment, so it must be set
            ' on each new row before Add_740_167Row or adding the row throws.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Int32), Nothing, MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)

            ' Passing True makes this unique constraint the primary key, which Rows.Find in
            ' FindByKey relies on, and the key columns then refuse DBNull. For example, two rows
            ' with the same three Chiave values and Sys_NumArc but Sys_Identity 1 and 2 are both
            ' accepted, while a row repeating all five values is rejected while constraints are
            ' enforced.
            Constraints.Add(New UniqueConstraint("Uqc740_167", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))

        End Sub
#End Region

#Region "Colonne della tabella"

        ''' <summary>
        ''' The column fields in this region are filled by InitClass or InitVars and read by every
        ''' typed row property through the matching Column property; each is Nothing until one of
        ''' those methods has run.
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

        Private dcChiaveCustom As DataColumn
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Private dcCalcolo As DataColumn
        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return dcCalcolo
            End Get
        End Property

        Private dcP56_ParIva As DataColumn
        Public ReadOnly Property P56_ParIvaColumn() As DataColumn
            Get
                Return dcP56_ParIva
            End Get
        End Property

        Private dcP56_Codice2 As DataColumn
        Public ReadOnly Property P56_Codice2Column() As DataColumn
            Get
                Return dcP56_Codice2
            End Get
        End Property

        Private dcP56_Anno2 As DataColumn
        Public ReadOnly Property P56_Anno2Column() As DataColumn
            Get
                Return dcP56_Anno2
            End Get
        End Property

        Private dcP56_ImportoSpesa2 As DataColumn
        Public ReadOnly Property P56_ImportoSpesa2Column() As DataColumn
            Get
                Return dcP56_ImportoSpesa2
            End Get
        End Property

        Private dcP56_ImportoCalc2 As DataColumn
        Public ReadOnly Property P56_ImportoCalc2Column() As DataColumn
            Get
                Return dcP56_ImportoCalc2
            End Get
        End Property

        Private dcP56_Per2C4 As DataColumn
        Public ReadOnly Property P56_Per2C4Column() As DataColumn
            Get
                Return dcP56_Per2C4
            End Get
        End Property

        Private dcP56_Rata2 As DataColumn
        Public ReadOnly Property P56_Rata2Column() As DataColumn
            Get
                Return dcP56_Rata2
            End Get
        End Property

        Private dcP56_Opzione2 As DataColumn
        Public ReadOnly Property P56_Opzione2Column() As DataColumn
            Get
                Return dcP56_Opzione2
            End Get
        End Property

        Private dcP56_ImportoRata2 As DataColumn
        Public ReadOnly Property P56_ImportoRata2Column() As DataColumn
            Get
                Return dcP56_ImportoRata2
            End Get
        End Property

        Private dcP56Provenienza As DataColumn
        Public ReadOnly Property P56ProvenienzaColumn() As DataColumn
            Get
                Return dcP56Provenienza
            End Get
        End Property

        Private dcP56ProStato As DataColumn
        Public ReadOnly Property P56ProStatoColumn() As DataColumn
            Get
                Return dcP56ProStato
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

        ''' <summary>
        ''' Count and the default Item property wrap Rows. Item's cast to _740_167Row holds because
        ''' NewRowFromBuilder creates every row as that type, and an index outside 0 to Count - 1
        ''' throws from Rows.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_167Row
            Get
                Return CType(Rows(index), _740_167Row)
            End Get
        End Property


        ''' <summary>
        ''' As in the dataset's Clone, the copy's column fields must be re-resolved by name, since
        ''' the copy has its own column collection.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_167DataTable = CType(MyBase.Clone, _740_167DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the result is a typed, detached row that
        ''' already holds its auto-increment Sys_Identity. It joins the table only through
        ''' Add_740_167Row.
        ''' </summary>
        Public Function New_740_167Row() As _740_167Row
            Return CType(NewRow, _740_167Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once, the same as Delete followed by
        ''' AcceptChanges, so the removal does not appear as a Deleted row in the table's changes.
        ''' </summary>
        Public Sub Remove_740_167Row(ByVal row As _740_167Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' The primary-key and non-null rules are checked at this point: a row with a duplicate
        ''' key, or with a null key column or Sys_NumDic, is refused here.
        ''' </summary>
        Public Sub Add_740_167Row(ByVal row As _740_167Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates Rows directly, so each item comes back typed as Object and must be cast to
        ''' _740_167Row inside the loop.
        ''' </summary>
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' DataTable calls this for every new row, including rows loaded by Merge or
        ''' deserialization, which is why every row can be cast to _740_167Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_167Row(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class to DataTable, which uses it when it builds arrays of rows.
        ''' </summary>
        Protected Overrides Function GetRowType() As Type
            Return GetType(_740_167Row)
        End Function

        ''' <summary>
        ''' The arguments must follow the constraint's column order: ChiavePadreDic,
        ''' ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity. The method returns Nothing
        ''' when no row holds all five values.
        ''' </summary>
        Public Function FindByKey(ChiavePadreDic As String, ChiavePadreCustom As String, ChiaveCustom As String, Sys_NumArc As String, Sys_Identity As Integer) As _740_167Row
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_167Row)
        End Function
    End Class

    ''' <summary>
    ''' Typed row: each property reads or writes its column through the DataRowBase GetField and
    ''' SetField methods, passing the table's cached column both for the value and for the column
    ''' name.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _740_167Row
        Inherits DataRowBase
        ''' <summary>
        ''' Owning typed table, cast once in the constructor. Every accessor reaches its column
        ''' through it, so a row relies on that table's column fields having been set.
        ''' </summary>
        Private dt740_167 As _740_167DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt740_167 = CType(Table, _740_167DataTable)
        End Sub

#Region "Colonne della tabella"

        ''' <summary>
        ''' Each getter fetches the cell with MyBase.Item on the cached column and hands it, with
        ''' the column name, to the GetField method for the column's type; each setter does the same
        ''' with SetField(Of T).
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Of Object)(MyBase.Item(dt740_167.FLAGColumn), dt740_167.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(MyBase.Item(dt740_167.FLAGColumn), Value, dt740_167.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Of Object)(MyBase.Item(dt740_167.DatVarColumn), dt740_167.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(MyBase.Item(dt740_167.DatVarColumn), Value, dt740_167.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Of Object)(MyBase.Item(dt740_167.OraVarColumn), dt740_167.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(MyBase.Item(dt740_167.OraVarColumn), Value, dt740_167.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Of Object)(MyBase.Item(dt740_167.FlagEditColumn), dt740_167.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(MyBase.Item(dt740_167.FlagEditColumn), Value, dt740_167.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Of Object)(MyBase.Item(dt740_167.ChiavePadreDicColumn), dt740_167.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(MyBase.Item(dt740_167.ChiavePadreDicColumn), Value, dt740_167.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Of Object)(MyBase.Item(dt740_167.ChiavePadreCustomColumn), dt740_167.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(MyBase.Item(dt740_167.ChiavePadreCustomColumn), Value, dt740_167.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Of Object)(MyBase.Item(dt740_167.ChiaveCustomColumn), dt740_167.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(MyBase.Item(dt740_167.ChiaveCustomColumn), Value, dt740_167.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Calcolo() As Int16
            Get
                Return GetFieldShort(Of Object)(MyBase.Item(dt740_167.CalcoloColumn), dt740_167.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Of Int16)(MyBase.Item(dt740_167.CalcoloColumn), Value, dt740_167.CalcoloColumn.ColumnName)
            End Set
        End Property

        Public Property P56_ParIva() As String
            Get
                Return GetFieldString(Of Object)(MyBase.Item(dt740_167.P56_ParIvaColumn), dt740_167.P56_ParIvaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(MyBase.Item(dt740_167.P56_ParIvaColumn), Value, dt740_167.P56_ParIvaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Only the listed codes are written. Value.ToString is searched as a substring of
        ''' "0|2|3|4|5", which holds only single digits split by pipes, so no multi-digit or
        ''' negative number can match. Thus 2 is stored, while 1, 12 or -2 bring up a message box
        ''' and leave the field unchanged.
        ''' </summary>
        Public Property P56_Codice2() As Int16
            Get
                Return GetFieldShort(Of Object)(MyBase.Item(dt740_167.P56_Codice2Column), dt740_167.P56_Codice2Column.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                If "0|2|3|4|5".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore " + _
                    "ammesso nel combo associato alla colonna P56_Codice2 " + _
                    "della tabella 740_167", Value.ToString))
                Else
                    SetField(Of Int16)(MyBase.Item(dt740_167.P56_Codice2Column), Value, dt740_167.P56_Codice2Column.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Unlike the Int16 checks, this list is split and each entry is matched whole. So "2021"
        ''' is stored, but "21" is refused even though it occurs inside "2021", and "2018" is
        ''' refused as well.
        ''' </summary>
        Public Property P56_Anno2() As String
            Get
                Return GetFieldString(Of Object)(MyBase.Item(dt740_167.P56_Anno2Column), dt740_167.P56_Anno2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Here the value must equal one whole entry; "" and Nothing are stored. The
                ' four-space entry, matching MaxLength 4, lets a blank year through. A rejected
                ' value is reported by message box and the field keeps its old value.
                If Value <> "" AndAlso Array.IndexOf("    |2019|2020|2021|2022|2023|2024".Split("|"c), Value) < 0 Then
                    MsgBox(String.Format("Il valore {0} non e' un valore " + _
                    "ammesso nel combo associato alla colonna P56_Anno2 " + _
                    "della tabella 740_167", Value.ToString))
                Else
                    SetField(Of String)(MyBase.Item(dt740_167.P56_Anno2Column), Value, dt740_167.P56_Anno2Column.ColumnName)
                End If
            End Set
        End Property

        Public Property P56_ImportoSpesa2() As Decimal
            Get
                Return GetFieldDec(Of Object)(MyBase.Item(dt740_167.P56_ImportoSpesa2Column), dt740_167.P56_ImportoSpesa2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Of Decimal)(MyBase.Item(dt740_167.P56_ImportoSpesa2Column), Value, dt740_167.P56_ImportoSpesa2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same read as the P56_ImportoSpesa2 property, but bolNegative is passed to GetFieldDec in
        ''' place of the fixed False; this overload has no setter.
        ''' </summary>
        Public ReadOnly Property P56_ImportoSpesa2(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Of Object)(MyBase.Item(dt740_167.P56_ImportoSpesa2Column), dt740_167.P56_ImportoSpesa2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P56_ImportoCalc2() As Long
            Get
                Return GetFieldlong(Of Object)(MyBase.Item(dt740_167.P56_ImportoCalc2Column), dt740_167.P56_ImportoCalc2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(MyBase.Item(dt740_167.P56_ImportoCalc2Column), Value, dt740_167.P56_ImportoCalc2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same read as P56_ImportoCalc2, with bolNegative passed to GetFieldlong in place of
        ''' False; read-only.
        ''' </summary>
        Public ReadOnly Property P56_ImportoCalc2(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(MyBase.Item(dt740_167.P56_ImportoCalc2Column), dt740_167.P56_ImportoCalc2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Allowed values are 0 to 3: 3 is stored, while 4 brings up the message box and nothing is
        ''' written.
        ''' </summary>
        Public Property P56_Per2C4() As Int16
            Get
                Return GetFieldShort(Of Object)(MyBase.Item(dt740_167.P56_Per2C4Column), dt740_167.P56_Per2C4Column.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                If "0|1|2|3".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore " + _
                    "ammesso nel combo associato alla colonna P56_Per2C4 " + _
                    "della tabella 740_167", Value.ToString))
                Else
                    SetField(Of Int16)(MyBase.Item(dt740_167.P56_Per2C4Column), Value, dt740_167.P56_Per2C4Column.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Only 0, 2 and 3 pass; 1 is refused although it lies inside that range.
        ''' </summary>
        Public Property P56_Rata2() As Int16
            Get
                Return GetFieldShort(Of Object)(MyBase.Item(dt740_167.P56_Rata2Column), dt740_167.P56_Rata2Column.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                If "0|2|3".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore " + _
                    "ammesso nel combo associato alla colonna P56_Rata2 " + _
                    "della tabella 740_167", Value.ToString))
                Else
                    SetField(Of Int16)(MyBase.Item(dt740_167.P56_Rata2Column), Value, dt740_167.P56_Rata2Column.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' No list check here; the one-character limit comes only from the column's MaxLength.
        ''' </summary>
        Public Property P56_Opzione2() As String
            Get
                Return GetFieldString(Of Object)(MyBase.Item(dt740_167.P56_Opzione2Column), dt740_167.P56_Opzione2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(MyBase.Item(dt740_167.P56_Opzione2Column), Value, dt740_167.P56_Opzione2Column.ColumnName)
            End Set
        End Property

        Public Property P56_ImportoRata2() As Long
            Get
                Return GetFieldlong(Of Object)(MyBase.Item(dt740_167.P56_ImportoRata2Column), dt740_167.P56_ImportoRata2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(MyBase.Item(dt740_167.P56_ImportoRata2Column), Value, dt740_167.P56_ImportoRata2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same read as P56_ImportoRata2, with bolNegative passed to GetFieldlong in place of
        ''' False; read-only.
        ''' </summary>
        Public ReadOnly Property P56_ImportoRata2(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(MyBase.Item(dt740_167.P56_ImportoRata2Column), dt740_167.P56_ImportoRata2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Accepts 0, 1 or 2, tested with the same substring check as the other Int16 lists.
        ''' </summary>
        Public Property P56Provenienza() As Int16
            Get
                Return GetFieldShort(Of Object)(MyBase.Item(dt740_167.P56ProvenienzaColumn), dt740_167.P56ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                If "0|1|2".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore " + _
                    "ammesso nel combo associato alla colonna P56Provenienza " + _
                    "della tabella 740_167", Value.ToString))
                Else
                    SetField(Of Int16)(MyBase.Item(dt740_167.P56ProvenienzaColumn), Value, dt740_167.P56ProvenienzaColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' No list check, so any Int16 value is stored.
        ''' </summary>
        Public Property P56ProStato() As Int16
            Get
                Return GetFieldShort(Of Object)(MyBase.Item(dt740_167.P56ProStatoColumn), dt740_167.P56ProStatoColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Of Int16)(MyBase.Item(dt740_167.P56ProStatoColumn), Value, dt740_167.P56ProStatoColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Of Object)(MyBase.Item(dt740_167.Sys_NumArcColumn), dt740_167.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(MyBase.Item(dt740_167.Sys_NumArcColumn), Value, dt740_167.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Writing Sys_Identity replaces the value the auto-increment gave the row. Because it is
        ''' part of the key, once the row is in the table a value that repeats the other four key
        ''' values is refused while constraints are enforced.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return GetFieldInt(Of Object)(MyBase.Item(dt740_167.Sys_IdentityColumn), dt740_167.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Of Int32)(MyBase.Item(dt740_167.Sys_IdentityColumn), Value, dt740_167.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Int32
            Get
                Return GetFieldInt(Of Object)(MyBase.Item(dt740_167.Sys_NumDicColumn), dt740_167.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Of Int32)(MyBase.Item(dt740_167.Sys_NumDicColumn), Value, dt740_167.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class

End Class
