' Defines a typed DataSet with a single table, 740_157, plus a nested table class and a typed row
' class. The table class builds the column schema and a five-column unique primary key. The row
' class reads and writes each field through the base row helpers. The parameterless constructor
' builds the schema directly through InitClass. The serialization constructor instead rebuilds it
' from a stored XML schema, merges it in and only then calls InitVars, so the cached column fields
' point at the merged columns; Clone on both the set and the table re-runs InitVars for the same
' reason.
Option Strict Off
Option Explicit On

Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(), _
 Global.System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_157
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached reference to the single table, set by InitClass or InitVars and returned by the
    ''' _740_157 property, so it has to be refreshed whenever the Tables collection is rebuilt.
    ''' </summary>
    Private dt740_157 As _740_157DataTable

    ''' <summary>
    ''' Builds a fresh set whose table and full column schema are already in place, with no schema
    ''' to read.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    'Aggiunto per la serializzazione xml
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, _
                      ByVal context As System.Runtime.Serialization.StreamingContext)
        ' The schema arrives as an XML string under the XmlSchema key; when that entry is Nothing
        ' the set falls back to the same schema InitClass builds.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not strSchema Is Nothing Then
            Dim ds As New DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If Not ds.Tables("740_157") Is Nothing Then
                ' The wrapper constructor copies only the table name, so the table added here
                ' starts with no columns; the Merge below, with MissingSchemaAction.Add, supplies
                ' them from the parsed schema because both tables share the name 740_157.
                MyBase.Tables.Add(New _740_157DataTable(ds.Tables("740_157")))
            End If

            ' Name and constraint enforcement come from the parsed schema rather than from the
            ' InitClass defaults.
            MyBase.DataSetName = ds.DataSetName
            MyBase.EnforceConstraints = ds.EnforceConstraints
            MyBase.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars has to follow Merge: before the merge the added table has no columns, so
            ' every cached column field would be bound to Nothing.
            InitVars()
        Else
            InitClass()
        End If

        ' Row data is loaded only after the schema is complete, so the rows land in the typed
        ' table with its columns already bound.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached table and its column fields by name to whatever the Tables collection
    ''' currently holds; called after deserialization and after cloning.
    ''' </summary>
    Friend Sub InitVars()
        dt740_157 = CType(MyBase.Tables("740_157"), _740_157DataTable)

        ' A schema without a 740_157 table leaves the field Nothing, and the column rebind is then
        ' skipped.
        If Not (dt740_157 Is Nothing) Then
            dt740_157.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Sets the set's name and turns on constraint enforcement, so the unique key built by the
    ''' table is checked on every add.
    ''' </summary>
    Private Sub InitClass()
        MyBase.DataSetName = "ds740_157"
        MyBase.EnforceConstraints = True

        dt740_157 = New _740_157DataTable()
        MyBase.Tables.Add(dt740_157)
    End Sub

    'Aggiornato per la serializzazione xml
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps the Tables collection from being serialized as a property of its
        ' own; the schema reaches the protected constructor through the XmlSchema entry instead.
        Return False
    End Function

    'Aggiornato per la serializzazione xml 
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Same as for Tables; the set itself adds no relations.
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type equals objtype exactly, so a subclass of objtype
    ''' does not match, and returns Nothing when none matches; passing GetType(_740_157DataTable)
    ''' yields the table also held in dt740_157. A matching table that is not a DataTableBase fails
    ''' the cast.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim objtable As DataTable
        For Each objtable In MyBase.Tables
            If Object.Equals(objtable.GetType(), objtype) Then
                Return CType(objtable, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field rather than looking the table up in Tables, so it is only as
    ''' current as the last InitClass or InitVars.
    ''' </summary>
    Public ReadOnly Property _740_157() As _740_157DataTable
        Get
            Return dt740_157
        End Get
    End Property

    Public Overrides Function Clone() As DataSet

        ' InitVars on the copy repoints its cached field, so the copy's _740_157 property returns
        ' the table held in the copy's own Tables collection.
        Dim dsCopy As ds740_157 = CType(MyBase.Clone(), ds740_157)
        dsCopy.InitVars()
        Return dsCopy

    End Function

    ''' <summary>
    ''' Typed table: owns the column schema, the unique key, the typed row factory and lookup by the
    ''' five key columns.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_157DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column references, filled by InitClass when the table builds its own schema or by
        ''' InitVars when the columns come from elsewhere; the row accessors reach columns only
        ''' through these.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_M As DataColumn
        Private dcCalc_M4Ivs As DataColumn
        Private dcM4Ivs_Rip As DataColumn
        Private dcM4Ivs As DataColumn
        Private dcM4Altre As DataColumn
        Private dcM4c1 As DataColumn
        Private dcM4c2 As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Builds the full schema first, then assigns the base table settings shared with the other
        ''' constructor.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_157")
            InitClass()
            ' The same five settings are assigned in both constructors, so a table rebuilt from a
            ' schema carries the same values as one built here.
            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"

        End Sub

        ''' <summary>
        ''' Copies only the table name and creates no columns; callers must supply the columns and
        ''' then call InitVars, as the set's serialization constructor does through Merge.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"

        End Sub

        Friend Sub InitVars()
            ' A column name that is absent from the collection yields Nothing, so a schema lacking
            ' a column leaves that field Nothing, and its row accessor fails when used.
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcCalc_M = MyBase.Columns("Calc_M")
            dcCalc_M4Ivs = MyBase.Columns("Calc_M4Ivs")
            dcM4Ivs_Rip = MyBase.Columns("M4Ivs_Rip")
            dcM4Ivs = MyBase.Columns("M4Ivs")
            dcM4Altre = MyBase.Columns("M4Altre")
            dcM4c1 = MyBase.Columns("M4c1")
            dcM4c2 = MyBase.Columns("M4c2")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' String columns get a MaxLength that the table enforces on assignment; DatVar, for
            ' example, takes at most 6 characters, so "1234567" is rejected with an
            ' ArgumentException.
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
            'Campo pk
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            'Campo pk
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            'Campo pk
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            ' The Int16 columns carry no length limit; Calc_M values are further limited by its
            ' row setter to 0 or 1.
            dcCalc_M = New DataColumn("Calc_M", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_M)
            dcCalc_M4Ivs = New DataColumn("Calc_M4Ivs", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_M4Ivs)
            ' The Int64 columns hold the amounts read back through the GetFieldlong overloads of
            ' the row class.
            dcM4Ivs_Rip = New DataColumn("M4Ivs_Rip", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM4Ivs_Rip)
            dcM4Ivs = New DataColumn("M4Ivs", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM4Ivs)
            dcM4Altre = New DataColumn("M4Altre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM4Altre)
            dcM4c1 = New DataColumn("M4c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM4c1)
            dcM4c2 = New DataColumn("M4c2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcM4c2.MaxLength = 1
            MyBase.Columns.Add(dcM4c2)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            ' Each new row takes the next counter value: with seed 1 and step 1 the first three
            ' rows get 1, 2 and 3, which keeps the key unique even when the four text parts
            ' repeat.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Not nullable and given no default, so Sys_NumDic must be set before a row is added,
            ' or the add fails with NoNullAllowedException.
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)

            'Impostazione Chiavi Primarie
            MyBase.Constraints.Add(New UniqueConstraint("Uqc740_157", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
        End Sub

        ''' <summary>
        ''' The column accessors expose the cached fields so the row class and callers can address
        ''' columns without looking them up by name.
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

        Public ReadOnly Property Calc_MColumn() As DataColumn
            Get
                Return dcCalc_M
            End Get
        End Property

        Public ReadOnly Property Calc_M4IvsColumn() As DataColumn
            Get
                Return dcCalc_M4Ivs
            End Get
        End Property

        Public ReadOnly Property M4Ivs_RipColumn() As DataColumn
            Get
                Return dcM4Ivs_Rip
            End Get
        End Property

        Public ReadOnly Property M4IvsColumn() As DataColumn
            Get
                Return dcM4Ivs
            End Get
        End Property

        Public ReadOnly Property M4AltreColumn() As DataColumn
            Get
                Return dcM4Altre
            End Get
        End Property

        Public ReadOnly Property M4c1Column() As DataColumn
            Get
                Return dcM4c1
            End Get
        End Property

        Public ReadOnly Property M4c2Column() As DataColumn
            Get
                Return dcM4c2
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
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_157Row
            Get
                ' Indexes Rows by position, so an index outside 0 to Count-1 throws; the cast
                ' holds for rows the table created through NewRowFromBuilder.
                Return CType(Me.Rows(index), _740_157Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable

            Dim dtCopy As _740_157DataTable = CType(MyBase.Clone(), _740_157DataTable)
            ' As with the set's Clone, the copied table needs its column fields rebound to its own
            ' columns before its rows can use them.
            dtCopy.InitVars()
            Return dtCopy

        End Function

        Public Function New_740_157Row() As _740_157Row
            ' The returned row is detached and not yet in Rows until Add_740_157Row is called; its
            ' Sys_Identity already holds the next counter value.
            Return CType(Me.NewRow(), _740_157Row)
        End Function

        Public Sub Remove_740_157Row(ByVal row As _740_157Row)
            ' Rows.Remove takes the row out of the collection outright rather than marking it
            ' Deleted, so no pending delete is left for change tracking.
            Me.Rows.Remove(row)
        End Sub

        Public Overloads Sub Add_740_157Row(ByVal row As _740_157Row)
            ' The unique key and the non-null Sys_NumDic are checked at this point, so an invalid
            ' row throws here.
            Me.Rows.Add(row)
        End Sub

        Public Shadows Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates Rows, so For Each over the table yields its rows, typed as Object.
            Return Me.Rows.GetEnumerator()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As DataRow
            ' The DataTable calls this for every row it creates, which is what makes NewRow return
            ' a _740_157Row.
            Return New _740_157Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_157Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, _
                                  ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_157Row
            ' Values must follow the constraint's column order; the result is Nothing when no row
            ' holds that exact key. FindByKey(a, b, c, d, 3) matches only the row whose
            ' Sys_Identity is 3 and whose four text parts equal a, b, c and d.
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_157Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row: each property maps one column and routes reads and writes through the base row
    ''' helpers together with the column name.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_157Row
        Inherits DataRowBase
        Private dt740_157 As _740_157DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table once, so each accessor reaches its column without casting
            ' Me.Table again.
            dt740_157 = CType(Me.Table, _740_157DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                ' The getters and setters pass the row's current value and the column name to the
                ' base helpers instead of reading or writing the column directly.
                Return MyBase.GetFieldString(Me(dt740_157.FLAGColumn), dt740_157.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_157.FLAGColumn), value, dt740_157.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_157.DatVarColumn), dt740_157.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_157.DatVarColumn), value, dt740_157.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_157.OraVarColumn), dt740_157.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_157.OraVarColumn), value, dt740_157.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_157.FlagEditColumn), dt740_157.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_157.FlagEditColumn), value, dt740_157.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_157.ChiavePadreDicColumn), dt740_157.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_157.ChiavePadreDicColumn), value, dt740_157.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_157.ChiavePadreCustomColumn), dt740_157.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_157.ChiavePadreCustomColumn), value, dt740_157.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_157.ChiaveCustomColumn), dt740_157.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_157.ChiaveCustomColumn), value, dt740_157.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Calc_M() As Int16
            Get
                Return MyBase.GetFieldShort(Me(dt740_157.Calc_MColumn), dt740_157.Calc_MColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Only 0 and 1 pass, because the value's text must occur inside "0|1". For 2 the
                ' text "2" is not found, so the message is shown and the field stays unchanged; -1
                ' fails the same way.
                If Not "0|1".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_M della tabella 740_157", Value.ToString))
                    Exit Property
                End If
                MyBase.SetField(Me(dt740_157.Calc_MColumn), Value, dt740_157.Calc_MColumn.ColumnName)
            End Set
        End Property

        Public Property Calc_M4Ivs() As Int16
            Get
                Return MyBase.GetFieldShort(Me(dt740_157.Calc_M4IvsColumn), dt740_157.Calc_M4IvsColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                MyBase.SetField(Me(dt740_157.Calc_M4IvsColumn), value, dt740_157.Calc_M4IvsColumn.ColumnName)
            End Set
        End Property

        Public Property M4Ivs_Rip() As Int64
            Get
                ' The parameterless getters always pass False for the last argument; the overloads
                ' below let the caller choose that flag.
                Return MyBase.GetFieldlong(Me(dt740_157.M4Ivs_RipColumn), dt740_157.M4Ivs_RipColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(dt740_157.M4Ivs_RipColumn), value, dt740_157.M4Ivs_RipColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M4Ivs_Rip(ByVal bolNegative As Boolean) As Int64
            Get
                ' Same column as the property above; only the flag handed to GetFieldlong differs.
                Return MyBase.GetFieldlong(Me(dt740_157.M4Ivs_RipColumn), dt740_157.M4Ivs_RipColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property M4Ivs() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_157.M4IvsColumn), dt740_157.M4IvsColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(dt740_157.M4IvsColumn), value, dt740_157.M4IvsColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M4Ivs(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_157.M4IvsColumn), dt740_157.M4IvsColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property M4Altre() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_157.M4AltreColumn), dt740_157.M4AltreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(dt740_157.M4AltreColumn), value, dt740_157.M4AltreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M4Altre(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_157.M4AltreColumn), dt740_157.M4AltreColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property M4c1() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_157.M4c1Column), dt740_157.M4c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(dt740_157.M4c1Column), value, dt740_157.M4c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M4c1(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_157.M4c1Column), dt740_157.M4c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property M4c2() As String
            Get
                ' Single-character text column, limited by its MaxLength of 1.
                Return MyBase.GetFieldString(Me(dt740_157.M4c2Column), dt740_157.M4c2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_157.M4c2Column), value, dt740_157.M4c2Column.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_157.Sys_NumArcColumn), dt740_157.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_157.Sys_NumArcColumn), value, dt740_157.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Int32
            Get
                ' Value of the auto-increment column, assigned when the row was created by the
                ' table.
                Return MyBase.GetFieldInt(Me(dt740_157.Sys_IdentityColumn), dt740_157.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Int32)
                ' Assigning here replaces the generated counter value, and the five-column key
                ' must stay unique when the row is added or changed.
                MyBase.SetField(Me(dt740_157.Sys_IdentityColumn), value, dt740_157.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Int32
            Get
                ' Must hold a value before the row is added, since the column rejects null.
                Return MyBase.GetFieldInt(Me(dt740_157.Sys_NumDicColumn), dt740_157.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Int32)
                MyBase.SetField(Me(dt740_157.Sys_NumDicColumn), value, dt740_157.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
