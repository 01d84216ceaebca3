' Defines a typed, serializable DataSet that holds one table named "740_064", along with its
' strongly typed table and row classes. The table's columns are declared once in the table's
' InitClass. InitVars then points the cached column fields at whatever columns the table holds
' after deserialization or cloning, so every typed accessor reads through those fields. Rows read
' and write values through the base row helpers, passing the column name. Three small-integer
' setters check the value against a fixed set before storing it. The dataset field, the table's
' column fields and each row's table field must stay bound to live objects, which is why both
' Clone overrides call InitVars.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.IO

Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' DebuggerStepThrough makes the debugger step over this code instead of into it, including the
''' nested table and row classes that carry the same attribute.
''' </summary>
<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_064
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the single table, kept so the typed property needs no name lookup. It is
    ''' set by InitClass on normal construction and by InitVars after deserialization or cloning,
    ''' and it is Nothing if the schema held no such table.
    ''' </summary>
    Private dt740_064 As _740_064DataTable

    ''' <summary>
    ''' The normal path: the base constructor runs first, then InitClass builds the table and its
    ''' columns from code.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. It rebuilds the schema from the XML text stored under
    ''' "XmlSchema" before any data is read, so the rows later restored by GetSerializationData land
    ''' in a table that already has its typed columns.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' A missing schema entry leads to the Else branch, which builds the table from code as the
        ' normal constructor does.
        Dim s As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (s Is Nothing) Then
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(s)))
            ' The typed table is created from the schema table using only its name. Its columns
            ' come from the Merge below, not from this constructor.
            If (ds.Tables("740_064") IsNot Nothing) Then
                MyBase.Tables.Add(New _740_064DataTable(ds.Tables("740_064")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add copies every table, column and constraint from
            ' the parsed schema into this dataset, which fills the empty typed table added above.
            MyBase.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' This must follow the Merge, because InitVars looks columns up by name and would bind
            ' Nothing for any column not yet merged.
            InitVars()
        Else
            ' Without a schema the table is built exactly as in the parameterless constructor.
            InitClass()
        End If
        ' Reads the serialized rows into the tables prepared above, so the schema steps must come
        ' first.
        MyBase.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the dataset's table field, then the table's column fields, by name. It is safe when
    ''' the table is absent, because the column step is skipped and the field stays Nothing.
    ''' </summary>
    Friend Sub InitVars()
        dt740_064 = CType(MyBase.Tables("740_064"), _740_064DataTable)
        If (dt740_064) IsNot Nothing Then dt740_064.InitVars()
    End Sub

    ''' <summary>
    ''' Used only when no schema is supplied. It creates the typed table, whose own constructor adds
    ''' all columns and the key constraint, and registers it in the Tables collection.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds740_064"
        ' With constraints enforced, the five-column unique key and the non-null rules are checked
        ' as rows are added or edited.
        Me.EnforceConstraints = True

        dt740_064 = New _740_064DataTable
        MyBase.Tables.Add(dt740_064)
    End Sub

    ''' <summary>
    ''' Returning False here and in ShouldSerializeRelations keeps the Tables and Relations
    ''' collections out of property-based serialization. The schema and data travel through the
    ''' "XmlSchema" path instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Scans the tables in order and returns the first whose runtime type equals objtype exactly. A
    ''' subclass does not match, and the result is Nothing when no table matches or the collection
    ''' is empty.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim t As DataTable
        For Each t In MyBase.Tables
            If Object.Equals(t.GetType, objtype) Then
                Return CType(t, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field, so after a deserialization without this table it returns Nothing
    ''' rather than throwing.
    ''' </summary>
    Public ReadOnly Property _740_064() As _740_064DataTable
        Get
            Return dt740_064
        End Get
    End Property

    ''' <summary>
    ''' The base clone copies the schema into a new instance. InitVars is needed so the clone's
    ''' dt740_064 and column fields point at the clone's own table rather than staying unset.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_064 = CType(MyBase.Clone, ds740_064)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Typed table that declares the columns and the composite key, hands out typed rows, and
    ''' exposes each column through a read-only property backed by a field cached in InitClass or
    ''' InitVars.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_064DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each field caches one column. Row accessors read these through the Column properties, so
        ''' a field left Nothing makes that row property fail.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_M As DataColumn
        Private dcM_TipoRedd As DataColumn
        Private dcM_Imponibile As DataColumn
        Private dcM_TipoTass As DataColumn
        Private dcM_Ali As DataColumn
        Private dcM_ImpDov As DataColumn
        Private dcM_Rit As DataColumn
        Private dcM_ImpVers As DataColumn
        Private dcM_ImpCred As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Builds columns from code, then sets base properties that tie the table to its storage.
        ''' The table-copy constructor below assigns the same five values, so any change must be
        ''' made in both.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_064")
            InitClass()
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Used on the schema path. It takes only the name and creates no columns, so the column
        ''' fields stay Nothing until InitVars runs after the columns are merged in.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Looks each column up by name. A name missing from the table leaves that field Nothing,
        ''' and there is no error until the matching row property is used.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcCalc_M = MyBase.Columns("Calc_M")
            dcM_TipoRedd = MyBase.Columns("M_TipoRedd")
            dcM_Imponibile = MyBase.Columns("M_Imponibile")
            dcM_TipoTass = MyBase.Columns("M_TipoTass")
            dcM_Ali = MyBase.Columns("M_Ali")
            dcM_ImpDov = MyBase.Columns("M_ImpDov")
            dcM_Rit = MyBase.Columns("M_Rit")
            dcM_ImpVers = MyBase.Columns("M_ImpVers")
            dcM_ImpCred = MyBase.Columns("M_ImpCred")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Column order here sets the order of the Columns collection. The last step turns five of
        ''' the columns into the primary key.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength makes ADO.NET reject longer strings on assignment. For example, setting
            ' FLAG to "AB" raises an ArgumentException, and the same rule limits DatVar to 6
            ' characters and OraVar to 4.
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
            ' The "PK" extended property is set on only three of the five key columns. Nothing in
            ' this class reads it; it travels with the column's metadata.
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
            ' The Int16 columns Calc_M, M_TipoRedd and M_TipoTass are the ones whose row setters
            ' check against fixed value lists. M_Ali is the only Decimal column, and the other
            ' amounts are Int64.
            dcCalc_M = New DataColumn("Calc_M", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_M)
            dcM_TipoRedd = New DataColumn("M_TipoRedd", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM_TipoRedd)
            dcM_Imponibile = New DataColumn("M_Imponibile", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM_Imponibile)
            dcM_TipoTass = New DataColumn("M_TipoTass", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM_TipoTass)
            dcM_Ali = New DataColumn("M_Ali", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM_Ali)
            dcM_ImpDov = New DataColumn("M_ImpDov", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM_ImpDov)
            dcM_Rit = New DataColumn("M_Rit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM_Rit)
            dcM_ImpVers = New DataColumn("M_ImpVers", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM_ImpVers)
            dcM_ImpCred = New DataColumn("M_ImpCred", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM_ImpCred)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            ' Sys_Identity is generated by the table. Starting at seed 1 with step 1, three rows
            ' created in turn receive 1, 2 and 3, so callers normally do not set it.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            ' Sys_NumDic has no default and does not allow nulls, so a row must have it set before
            ' it is added to the table, or the add fails.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)
            ' The key order here is the order FindByKey must pass its values in: ChiavePadreDic,
            ' ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity.
            Dim pk0 As DataColumn() = {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}
            ' The last argument, True, makes this constraint the table's primary key. That is what
            ' Rows.Find in FindByKey relies on, and it also makes the five key columns
            ' non-nullable.
            MyBase.Constraints.Add(New UniqueConstraint("Uqc740_064", pk0, True))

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

        Public ReadOnly Property Calc_MColumn() As DataColumn
            Get
                Return dcCalc_M
            End Get
        End Property

        Public ReadOnly Property M_TipoReddColumn() As DataColumn
            Get
                Return dcM_TipoRedd
            End Get
        End Property

        Public ReadOnly Property M_ImponibileColumn() As DataColumn
            Get
                Return dcM_Imponibile
            End Get
        End Property

        Public ReadOnly Property M_TipoTassColumn() As DataColumn
            Get
                Return dcM_TipoTass
            End Get
        End Property

        Public ReadOnly Property M_AliColumn() As DataColumn
            Get
                Return dcM_Ali
            End Get
        End Property

        Public ReadOnly Property M_ImpDovColumn() As DataColumn
            Get
                Return dcM_ImpDov
            End Get
        End Property

        Public ReadOnly Property M_RitColumn() As DataColumn
            Get
                Return dcM_Rit
            End Get
        End Property

        Public ReadOnly Property M_ImpVersColumn() As DataColumn
            Get
                Return dcM_ImpVers
            End Get
        End Property

        Public ReadOnly Property M_ImpCredColumn() As DataColumn
            Get
                Return dcM_ImpCred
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
        ''' Counts all rows in the collection, including rows marked deleted but not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The typed indexer casts the row at the given position. An index outside 0 to Count minus
        ''' 1 throws from the Rows collection.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_064Row
            Get
                Return CType(MyBase.Rows(index), _740_064Row)
            End Get
        End Property

        ''' <summary>
        ''' After the base clone copies the columns, InitVars binds this clone's fields to its own
        ''' columns instead of leaving them unset.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_064DataTable = CType(MyBase.Clone, _740_064DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The new row already has the table's columns and typed access, but it stays detached
        ''' until Add_740_064Row is called. Its key and Sys_NumDic values must be set first.
        ''' </summary>
        Public Function New_740_064Row() As _740_064Row
            Return CType(MyBase.NewRow, _740_064Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of marking it deleted,
        ''' so no pending deletion is left for a later update.
        ''' </summary>
        Public Sub Remove_740_064Row(ByVal row As _740_064Row)
            MyBase.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the enforced rules: a duplicate five-column key or a null Sys_NumDic makes
        ''' the add throw, and the row is not inserted.
        ''' </summary>
        Public Sub Add_740_064Row(ByVal row As _740_064Row)
            MyBase.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the underlying rows in collection order, so For Each over the table yields
        ''' rows that must be cast to the typed row class.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' This override and GetRowType below make NewRow and the table's other row-creation paths
        ''' build typed rows, which is what lets the casts in New_740_064Row and Item succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_064Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_064Row)
        End Function

        ''' <summary>
        ''' Returns Nothing when no row has this exact key. All five values are needed, including
        ''' the generated Sys_Identity.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal Sys_NumArc As System.String, ByVal Sys_Identity As System.Int32) As _740_064Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_064Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row that gives each column a property. Getters and setters pass the cell and the
    ''' column name to the base row helpers, while three small-integer setters first check the value
    ''' against a fixed list.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_064Row
        Inherits DataRowBase

        ''' <summary>
        ''' Cached typed owner table, so each property can reach its column without casting Me.Table
        ''' on every access.
        ''' </summary>
        Private dt740_064 As _740_064DataTable

        ''' <summary>
        ''' The builder always comes from the typed table's NewRowFromBuilder, so Me.Table is an
        ''' instance of the typed table and this cast holds.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt740_064 = CType(Me.Table, _740_064DataTable)
        End Sub

        ''' <summary>
        ''' String properties hand the current cell and the column name to GetFieldString, and they
        ''' write through SetField. The MaxLength limits set in InitClass still apply on assignment.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_064.FLAGColumn), dt740_064.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_064.FLAGColumn), Value, dt740_064.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_064.DatVarColumn), dt740_064.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_064.DatVarColumn), Value, dt740_064.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_064.OraVarColumn), dt740_064.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_064.OraVarColumn), Value, dt740_064.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_064.FlagEditColumn), dt740_064.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_064.FlagEditColumn), Value, dt740_064.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_064.ChiavePadreDicColumn), dt740_064.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_064.ChiavePadreDicColumn), Value, dt740_064.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_064.ChiavePadreCustomColumn), dt740_064.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_064.ChiavePadreCustomColumn), Value, dt740_064.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_064.ChiaveCustomColumn), dt740_064.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_064.ChiaveCustomColumn), Value, dt740_064.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Only 0 and 1 are accepted. Value.ToString must appear in "0|1", and since it never
        ''' contains "|", 1 passes while 2, 10 and -1 fail.
        ''' </summary>
        Public Property Calc_M() As Int16
            Get
                Return MyBase.GetFieldShort(Me(dt740_064.Calc_MColumn), dt740_064.Calc_MColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)

                ' A rejected value raises no exception: a message box is shown and the stored
                ' value stays as it was, so callers cannot detect the rejection from the return.
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_M della tabella 740_064", Value.ToString))
                Else

                    MyBase.SetField(Me(dt740_064.Calc_MColumn), Value, dt740_064.Calc_MColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property M_TipoRedd() As Int16
            Get
                Return MyBase.GetFieldShort(Me(dt740_064.M_TipoReddColumn), dt740_064.M_TipoReddColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)

                ' The accepted values are 0 through 7. For example, 5 is found in the list and
                ' stored, while 8 and 12 are not found and cause only the message.
                If Not "0|1|2|3|4|5|6|7".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna M_TipoRedd della tabella 740_064", Value.ToString))
                Else

                    MyBase.SetField(Me(dt740_064.M_TipoReddColumn), Value, dt740_064.M_TipoReddColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property M_Imponibile() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_064.M_ImponibileColumn), dt740_064.M_ImponibileColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)

                MyBase.SetField(Me(dt740_064.M_ImponibileColumn), Value, dt740_064.M_ImponibileColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload passes the bolNegative flag through to GetFieldlong, while the plain
        ''' getter omits it. The same pattern repeats for M_Ali and the other Int64 amounts.
        ''' </summary>
        Public ReadOnly Property M_Imponibile(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_064.M_ImponibileColumn), dt740_064.M_ImponibileColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property M_TipoTass() As Int16
            Get
                Return MyBase.GetFieldShort(Me(dt740_064.M_TipoTassColumn), dt740_064.M_TipoTassColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)

                ' The accepted values are 0 through 3. Any other Int16 shows the message box and
                ' leaves the field unchanged.
                If Not "0|1|2|3".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna M_TipoTass della tabella 740_064", Value.ToString))
                Else

                    MyBase.SetField(Me(dt740_064.M_TipoTassColumn), Value, dt740_064.M_TipoTassColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' M_Ali is the only Decimal column, so it alone reads through GetFieldDec.
        ''' </summary>
        Public Property M_Ali() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_064.M_AliColumn), dt740_064.M_AliColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)

                MyBase.SetField(Me(dt740_064.M_AliColumn), Value, dt740_064.M_AliColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M_Ali(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_064.M_AliColumn), dt740_064.M_AliColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property M_ImpDov() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_064.M_ImpDovColumn), dt740_064.M_ImpDovColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)

                MyBase.SetField(Me(dt740_064.M_ImpDovColumn), Value, dt740_064.M_ImpDovColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M_ImpDov(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_064.M_ImpDovColumn), dt740_064.M_ImpDovColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property M_Rit() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_064.M_RitColumn), dt740_064.M_RitColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)

                MyBase.SetField(Me(dt740_064.M_RitColumn), Value, dt740_064.M_RitColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M_Rit(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_064.M_RitColumn), dt740_064.M_RitColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property M_ImpVers() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_064.M_ImpVersColumn), dt740_064.M_ImpVersColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)

                MyBase.SetField(Me(dt740_064.M_ImpVersColumn), Value, dt740_064.M_ImpVersColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M_ImpVers(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_064.M_ImpVersColumn), dt740_064.M_ImpVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property M_ImpCred() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_064.M_ImpCredColumn), dt740_064.M_ImpCredColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)

                MyBase.SetField(Me(dt740_064.M_ImpCredColumn), Value, dt740_064.M_ImpCredColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M_ImpCred(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_064.M_ImpCredColumn), dt740_064.M_ImpCredColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_064.Sys_NumArcColumn), dt740_064.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_064.Sys_NumArcColumn), Value, dt740_064.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_Identity is normally filled in by the auto-increment when the row is created.
        ''' Assigning it by hand can produce a duplicate key that is rejected when the row is added.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return MyBase.GetFieldInt(Me(dt740_064.Sys_IdentityColumn), dt740_064.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                MyBase.SetField(Me(dt740_064.Sys_IdentityColumn), Value, dt740_064.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumDic must be assigned before the row is added, because the column allows no nulls
        ''' and has no default.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                Return MyBase.GetFieldInt(Me(dt740_064.Sys_NumDicColumn), dt740_064.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                MyBase.SetField(Me(dt740_064.Sys_NumDicColumn), Value, dt740_064.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
