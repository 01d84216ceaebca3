' Defines a typed DataSet that holds a single table named 740_755, plus the typed table and row
' classes behind it. The outer class either builds the table from scratch through InitClass or, on
' deserialization, rebuilds it from an XML schema string and merges that schema in. It then caches
' the table in a field through InitVars. The table class creates sixteen typed columns with length
' limits, an auto-increment identity and a five-column primary key, and caches each column in a
' field that its column properties return. Each row caches its owning table and reads or writes
' every field through the base row helpers, passing the column's current value and name.
Imports Bridator.Framework.Base.Serv_DefBase
Imports Bridator.Framework.Base.Serv_DefBase.DataSetBase
Imports Bridator.Framework.Base.Serv_DefBase.DataTableBase
Imports Bridator.Framework.Base.Serv_DefBase.DataRowBase
Imports Bridator.Framework.Base.Serv_DefBase.DataRowCollBase
Imports Bridator.Framework.Base.Serv_DefBase.IDataTableBase


<Serializable(), DebuggerStepThrough()>
Public Class ds740_755
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached reference to the single table, returned by _740_755. InitClass or InitVars sets it,
    ''' and it has to be refreshed whenever the Tables collection is rebuilt, as in deserialization
    ''' and Clone.
    ''' </summary>
    Private dt740_755 As _740_755DataTable

    ''' <summary>
    ''' Fresh instance: the table and all its columns are created in code rather than read from a
    ''' schema.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization path. When the XmlSchema entry is present, the schema arrives as a string
    ''' and is parsed into a scratch DataSet. The 740_755 table found there is wrapped in the typed
    ''' table class. Without the entry the instance is built as if new. In both cases
    ''' GetSerializationData then loads the serialized content on top of the schema.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (strSchema IsNot Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If ds.Tables("740_755") IsNot Nothing Then
                ' This constructor takes only the table name, so the typed table starts with no
                ' columns. They arrive with the Merge below, which is why InitVars runs after
                ' Merge and not here.
                MyBase.Tables.Add(New _740_755DataTable(ds.Tables("740_755")))
            End If
            ' Name and constraint setting are copied before Merge, so the merged rows are checked
            ' under the same EnforceConstraints value the scratch schema had.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add copies the scratch schema's columns and constraints into the
            ' typed table. With preserveChanges False, incoming values overwrite local ones.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Binds dt740_755 and the column fields to the merged objects. If the schema held no
            ' 740_755 table, the field stays Nothing and _740_755 returns Nothing.
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Looks the table up by name. A missing table leaves the field Nothing, and a table of that
    ''' name that is not a _740_755DataTable makes the cast throw InvalidCastException.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt740_755 = CType(Me.Tables("740_755"), _740_755DataTable)
        If (Not (Me.dt740_755) Is Nothing) Then
            Me.dt740_755.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds740_755"
        ' With EnforceConstraints True, the unique key on the table is checked on every add or key
        ' change, so a duplicate raises ConstraintException immediately.
        Me.EnforceConstraints = True
        Me.dt740_755 = New _740_755DataTable()
        MyBase.Tables.Add(Me.dt740_755)
    End Sub

    ''' <summary>
    ''' Returning False keeps Tables from being persisted as an ordinary property. The table is
    ''' recreated by InitClass, or rebuilt from the schema string in the deserialization
    ''' constructor.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same for Relations; this class adds none.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Linear scan comparing exact runtime types, so a base type or an interface never matches a
    ''' derived table. Returns the first match, or Nothing when no table has that type. If objtype
    ''' matches a table that does not derive from DataTableBase, the cast throws
    ''' InvalidCastException.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim tabella As DataTable
        For Each tabella In MyBase.Tables
            If Object.Equals(tabella.GetType(), objtype) Then
                Return CType(tabella, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next

        Return Nothing
    End Function

#Region "Tables"
    Public ReadOnly Property _740_755() As _740_755DataTable
        Get
            Return Me.dt740_755
        End Get
    End Property
#End Region

    Public Overrides Function Clone() As DataSet
        ' The base Clone copies schema but not data. InitVars then rebinds dt740_755 to the
        ' clone's own table, so _740_755 on the copy returns the copy's table.
        Dim cln As ds740_755 = CType(MyBase.Clone, ds740_755)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Typed table with a fixed column set. Column fields are filled either by InitClass, which
    ''' creates the columns, or by InitVars, which looks up existing columns by name after a merge
    ''' or clone.
    ''' </summary>
    <DebuggerStepThrough()>
    Public Class _740_755DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements IEnumerable

        'Colonne della tabella
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcCheckRigo As DataColumn
        Private dcDescrizione As DataColumn
        Private dcImporto As DataColumn
        Private dcProvenienza As DataColumn
        Private dcConto As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn


        'Costruttore
        Friend Sub New()
            ' The name 740_755 is the key the outer class uses to find this table in Tables, in
            ' InitVars and in the deserialization constructor.
            MyBase.New("740_755")
            Me.InitClass()
            ' Both constructors assign the same base properties, so a table created either way
            ' carries identical settings for the base framework.
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        'Costruttore
        Friend Sub New(ByVal table As DataTable)
            ' Used on deserialization: only the name is taken from table and no columns are
            ' created. The column fields stay Nothing until InitVars runs after the columns have
            ' been merged in.
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        Friend Sub InitVars()
            ' Columns(name) returns Nothing for a name that is not present. A partial schema
            ' therefore leaves the matching field unset, along with the row property that depends
            ' on it.
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
            Me.dcCheckRigo = MyBase.Columns("CheckRigo")
            Me.dcDescrizione = MyBase.Columns("Descrizione")
            Me.dcImporto = MyBase.Columns("Importo")
            Me.dcProvenienza = MyBase.Columns("Provenienza")
            Me.dcConto = MyBase.Columns("Conto")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        'Metodo di inizializzazione delle colonne
        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' MaxLength is enforced on assignment: setting FLAG to a two-character string throws
            ' ArgumentException because its limit is 1. The same holds for each limited column
            ' below, for example 6 for DatVar and 95 for Descrizione.
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' The PK extended property is metadata only and DataTable does not enforce it.
            ' Uniqueness comes from the constraint added at the end of InitClass.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveMov)
            Me.dcCheckRigo = New DataColumn("CheckRigo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCheckRigo.MaxLength = 1
            MyBase.Columns.Add(Me.dcCheckRigo)
            Me.dcDescrizione = New DataColumn("Descrizione", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDescrizione.MaxLength = 95
            MyBase.Columns.Add(Me.dcDescrizione)
            ' Importo is Decimal, so no MaxLength applies; that limit only affects string columns.
            Me.dcImporto = New DataColumn("Importo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImporto)
            Me.dcProvenienza = New DataColumn("Provenienza", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcProvenienza.MaxLength = 30
            MyBase.Columns.Add(Me.dcProvenienza)
            Me.dcConto = New DataColumn("Conto", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcConto.MaxLength = 10
            MyBase.Columns.Add(Me.dcConto)
            ' Sys_NumArc carries no PK tag, but it is the fifth column of the unique key below,
            ' and FindByKey takes it as its last argument.
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            ' Identity values start at 1 and rise by 1 for each row this table creates, so the
            ' first three rows get 1, 2 and 3. The value is assigned on NewRow, which keeps the
            ' AllowDBNull False rule satisfied.
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1L
            Me.dcSys_Identity.AutoIncrementStep = 1L
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic has no default value. A row must have it set before Add_740_755Row, or
            ' Rows.Add throws NoNullAllowedException.
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)
            ' isPrimaryKey True makes these five columns the table's PrimaryKey, which FindByKey's
            ' Rows.Find requires. Two rows equal in all five columns raise ConstraintException.
            ' Rows that differ in only one of them, for example Sys_NumArc, are both accepted.
            MyBase.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_755", New System.Data.DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc}, True))
        End Sub

#Region "Delle colonne"
        ''' <summary>
        ''' Each column property returns its cached field, which is Nothing until InitClass or
        ''' InitVars has bound it. The row properties dereference these fields, so an unbound one
        ''' makes them throw NullReferenceException.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return Me.dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property CheckRigoColumn() As DataColumn
            Get
                Return Me.dcCheckRigo
            End Get
        End Property

        Public ReadOnly Property DescrizioneColumn() As DataColumn
            Get
                Return Me.dcDescrizione
            End Get
        End Property

        Public ReadOnly Property ImportoColumn() As DataColumn
            Get
                Return Me.dcImporto
            End Get
        End Property

        Public ReadOnly Property ProvenienzaColumn() As DataColumn
            Get
                Return Me.dcProvenienza
            End Get
        End Property

        Public ReadOnly Property ContoColumn() As DataColumn
            Get
                Return Me.dcConto
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

#End Region

        ''' <summary>
        ''' Counts only rows added to the collection; detached rows from New_740_755Row are not
        ''' included.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

#Region "Rows"
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_755Row
            Get
                ' Index runs from 0 to Count - 1, and any other value throws
                ' IndexOutOfRangeException. The cast holds because NewRowFromBuilder creates every
                ' row as _740_755Row.
                Return CType(MyBase.Rows(index), _740_755Row)
            End Get
        End Property
#End Region

#Region "Clone"
        Public Overrides Function Clone() As DataTable
            ' Same rebinding as the DataSet Clone: the column fields must point at the clone's
            ' columns, or the clone's rows would read through this table's columns.
            Dim cln As _740_755DataTable = CType(MyBase.Clone, _740_755DataTable)
            cln.InitVars()
            Return cln
        End Function
#End Region

#Region "New Row"
        ''' <summary>
        ''' Returns a detached row that already has its Sys_Identity assigned. A row created and
        ''' then discarded still advances the counter, so the next row gets the following number.
        ''' </summary>
        Public Function New_740_755Row() As _740_755Row
            Return CType(Me.NewRow, _740_755Row)
        End Function
#End Region

#Region "Remove Row"
        ''' <summary>
        ''' Rows.Remove deletes the row and accepts the deletion in one step, so afterwards no
        ''' Deleted state remains for GetChanges to report. A row not in this table raises an
        ''' exception.
        ''' </summary>
        Public Sub Remove_740_755Row(ByVal row As _740_755Row)
            MyBase.Rows.Remove(row)
        End Sub
#End Region

#Region "Add Row"
        ''' <summary>
        ''' Adding applies the MaxLength, non-null and unique-key rules, and any breach throws,
        ''' leaving the row detached. The row must come from New_740_755Row of this same table; a
        ''' row from another table throws ArgumentException.
        ''' </summary>
        Public Sub Add_740_755Row(ByVal row As _740_755Row)
            MyBase.Rows.Add(row)
        End Sub
#End Region

        ''' <summary>
        ''' Yields the rows as DataRow objects, each of which is a _740_755Row, so a For Each over
        ''' the table can cast directly.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' NewRow calls this override, which makes every row of this table a _740_755Row and lets
        ''' the casts in Item and New_740_755Row hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_755Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_755Row)
        End Function

#Region "Primary Key"
        ''' <summary>
        ''' Arguments follow the order of the constraint columns. Rows.Find returns Nothing when no
        ''' row matches, and passing a different number of values throws ArgumentException.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_755Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_755Row)
        End Function
#End Region

    End Class

    ''' <summary>
    ''' Typed row over one _740_755DataTable. Every property goes through the table's column
    ''' properties, so the table's column fields must be bound before any property is used.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Public Class _740_755Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Owning table, cast once in the constructor and shared by all property accessors.
        ''' </summary>
        Private dt740_755 As _740_755DataTable


        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The builder sets Table before this line runs, so the cast captures the owning table
            ' for the row's lifetime.
            Me.dt740_755 = CType(Me.Table, _740_755DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                ' Passes the raw cell value and the column name to the base helper. Any conversion
                ' or null handling for the returned string happens there, and the other string
                ' properties follow the same pattern.
                Return Me.GetFieldString(Me.Item(Me.dt740_755.FLAGColumn), Me.dt740_755.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Writes through SetField, so the MaxLength of the column still applies when the
                ' value is stored.
                Me.SetField(Me.Item(Me.dt740_755.FLAGColumn), value, Me.dt740_755.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_755.DatVarColumn), Me.dt740_755.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt740_755.DatVarColumn), value, Me.dt740_755.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_755.OraVarColumn), Me.dt740_755.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt740_755.OraVarColumn), value, Me.dt740_755.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_755.FlagEditColumn), Me.dt740_755.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt740_755.FlagEditColumn), value, Me.dt740_755.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_755.ChiavePadreDicColumn), Me.dt740_755.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt740_755.ChiavePadreDicColumn), value, Me.dt740_755.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_755.ChiavePadreCustomColumn), Me.dt740_755.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt740_755.ChiavePadreCustomColumn), value, Me.dt740_755.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_755.ChiaveCustomColumn), Me.dt740_755.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt740_755.ChiaveCustomColumn), value, Me.dt740_755.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_755.ChiaveMovColumn), Me.dt740_755.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt740_755.ChiaveMovColumn), value, Me.dt740_755.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property CheckRigo() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_755.CheckRigoColumn), Me.dt740_755.CheckRigoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt740_755.CheckRigoColumn), value, Me.dt740_755.CheckRigoColumn.ColumnName)
            End Set
        End Property

        Public Property Descrizione() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_755.DescrizioneColumn), Me.dt740_755.DescrizioneColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt740_755.DescrizioneColumn), value, Me.dt740_755.DescrizioneColumn.ColumnName)
            End Set
        End Property

        Public Property Importo() As Decimal
            Get
                ' The default getter passes False as the third argument of GetFieldDec; the
                ' overload below lets the caller choose that flag.
                Return Me.GetFieldDec(Me.Item(Me.dt740_755.ImportoColumn), Me.dt740_755.ImportoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt740_755.ImportoColumn), value, Me.dt740_755.ImportoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Importo(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Same read as Importo, with bolNegative forwarded unchanged to GetFieldDec.
                Return Me.GetFieldDec(Me.Item(Me.dt740_755.ImportoColumn), Me.dt740_755.ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Provenienza() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_755.ProvenienzaColumn), Me.dt740_755.ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt740_755.ProvenienzaColumn), value, Me.dt740_755.ProvenienzaColumn.ColumnName)
            End Set
        End Property

        Public Property Conto() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_755.ContoColumn), Me.dt740_755.ContoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt740_755.ContoColumn), value, Me.dt740_755.ContoColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                ' Part of the unique key, so changing it on an added row is checked against the
                ' other rows and can throw ConstraintException.
                Return Me.GetFieldString(Me.Item(Me.dt740_755.Sys_NumArcColumn), Me.dt740_755.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt740_755.Sys_NumArcColumn), value, Me.dt740_755.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me.Item(Me.dt740_755.Sys_IdentityColumn), Me.dt740_755.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                ' Writing here replaces the value auto-assigned on NewRow. A later auto-increment
                ' then continues from the table's own counter.
                Me.SetField(Me.Item(Me.dt740_755.Sys_IdentityColumn), value, Me.dt740_755.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me.Item(Me.dt740_755.Sys_NumDicColumn), Me.dt740_755.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                ' Must be set before the row is added, because the column rejects null.
                Me.SetField(Me.Item(Me.dt740_755.Sys_NumDicColumn), value, Me.dt740_755.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class
End Class
