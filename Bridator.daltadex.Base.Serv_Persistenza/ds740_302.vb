' Defines a typed DataSet holding one table named "740_302", with a nested typed table class and a
' typed row class. A new instance builds its schema in InitClass. A deserialized instance rebuilds
' the schema from the "XmlSchema" entry and then InitVars binds the cached column fields by name.
' The DataSet, the table and every row each hold a cached reference: the DataSet and table cache
' the table and its columns, and each row caches its owning table. These caches must be refreshed
' whenever the underlying tables or columns are replaced, which is why both Clone overrides and
' the deserialization path call InitVars. Each row property reads and writes its value through
' base-class helpers, passing the cached DataColumn together with its name.
Imports System.Runtime.Serialization
Imports Bridator.Framework.Base.Serv_DefBase
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_302
    Inherits DataSetBase
    
    ''' <summary>
    ''' Cached typed table behind the _740_302 property. InitClass sets it on construction, and
    ''' InitVars rebinds it by name. It stays Nothing when a deserialized schema has no "740_302"
    ''' table.
    ''' </summary>
    Private dt740_302 As _740_302DataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
    End Sub
    
    ''' <summary>
    ''' Deserialization constructor. When the serialized info carries an "XmlSchema" string, the
    ''' schema is rebuilt from it. Otherwise InitClass builds the fixed schema. In both cases
    ''' GetSerializationData then loads the serialized contents into the tables that now exist.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
        If (Not (strSchema) is Nothing) Then
            Dim ds As DataSet = New DataSet
            
            ' The schema goes into a throwaway DataSet first, so the typed table can be put in
            ' place before any columns reach this instance.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("740_302")) Is Nothing) Then
                
                ' This constructor copies only the table name, not the columns. Adding the empty
                ' typed table before the Merge makes Merge fill this instance rather than create a
                ' plain DataTable of the same name.
                Me.Tables.Add(New _740_302DataTable(ds.Tables("740_302")))
            End If
            MyBase.DataSetName = ds.DataSetName
            MyBase.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add copies every column, constraint and extra table from the
            ' schema into this instance. This is how the typed table created just above gets its
            ' columns.
            MyBase.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must follow the Merge, because InitVars looks columns up by name and they only exist
            ' once the Merge has added them.
            Me.InitVars
        Else
            Me.InitClass
        End If
        Me.GetSerializationData(info, context)
    End Sub
    
    ''' <summary>
    ''' Rebinds cached references after the table collection has been rebuilt. The CType requires
    ''' that any table named "740_302" really is a _740_302DataTable, otherwise the cast throws. If
    ''' the table is absent, the field becomes Nothing and the column binding is skipped.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt740_302 = CType(MyBase.Tables("740_302"),_740_302DataTable)
        If (Not (Me.dt740_302) Is Nothing) Then
            
            Me.dt740_302.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Builds the fixed schema for a freshly constructed instance. Because EnforceConstraints is
    ''' True, the unique key defined on the table is checked on every row add or change.
    ''' </summary>
    Private Sub InitClass()
        MyBase.DataSetName = "ds740_302"
        MyBase.EnforceConstraints = True
        Me.dt740_302 = New _740_302DataTable()
        MyBase.Tables.Add(Me.dt740_302)
    End Sub
    
    ''' <summary>
    ''' Returning False keeps the Tables collection from being written as a serialized property. The
    ''' schema is rebuilt instead from InitClass or from the serialized "XmlSchema".
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    
    ''' <summary>
    ''' Same as above for Relations. No relations are defined here, so nothing needs persisting.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    
    ''' <summary>
    ''' Scans the tables in collection order and returns the first one whose runtime type equals
    ''' objtype exactly. A subclass of objtype does not match. The method returns Nothing when no
    ''' table matches. For example, passing GetType(_740_302DataTable) returns the table built by
    ''' InitClass. The cast throws if a matching table does not derive from DataTableBase.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim table As DataTable
        For Each table In MyBase.Tables
            If Object.Equals(table.GetType, objtype) Then
                Return CType(table,DataTableBase)
            End If
        Next
        Return Nothing
    End Function
    
    ''' <summary>
    ''' Returns the cached field without looking anything up, so it reflects the last InitClass or
    ''' InitVars call.
    ''' </summary>
    Public ReadOnly Property _740_302() As _740_302DataTable
        Get
            Return Me.dt740_302
        End Get
    End Property
    
    ''' <summary>
    ''' The base Clone copies the schema but no rows into a new instance of this type. InitVars then
    ''' points the clone's cached field at the table that is actually in the clone's collection,
    ''' instead of one from its own construction.
    ''' </summary>
    Public Overloads Overrides Function Clone() As DataSet
        Dim cln As ds740_302 = CType(MyBase.Clone,ds740_302)
        
        cln.InitVars
        Return cln
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_302DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' This field and the ones that follow cache the table's columns. InitClass assigns them
        ''' when it creates the columns, and InitVars assigns them by name lookup. Every typed
        ''' column accessor and row property reads them directly.
        ''' </summary>
        Private dcFLAG As DataColumn
        
        Private dcDatVar As DataColumn
        
        Private dcOraVar As DataColumn
        
        Private dcFlagEdit As DataColumn
        
        Private dcChiavePadreDic As DataColumn
        
        Private dcChiavePadreCustom As DataColumn
        
        Private dcChiaveCustom As DataColumn
        
        Private dcRipContab As DataColumn
        
        Private dcTotaleErog As DataColumn
        
        Private dcErogLibLettA As DataColumn
        
        Private dcErogLibLettB As DataColumn
        
        Private dcErogLibLettD As DataColumn
        
        Private dcErogLibLettG As DataColumn
        
        Private dcErogLibLettH As DataColumn
        
        Private dcErogLibLettO As DataColumn
        
        Private dcErogLibLettDed As DataColumn
        
        Private dcForzaQuadro As DataColumn
        
        Private dcErogLibLettO_ter As DataColumn
        
        Private dcErogLib17bis As DataColumn
        
        Private dcSys_NumArc As DataColumn
        
        Private dcSys_Identity As DataColumn
        
        Private dcSys_NumDic As DataColumn
        
        ''' <summary>
        ''' Normal constructor. InitClass creates all columns and the unique key. The remaining
        ''' assignments set fixed base-class settings for this table; their use lies in
        ''' DataTableBase.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_302")
            Me.InitClass
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub
        
        ''' <summary>
        ''' Used when rebuilding from a schema. It takes only the name and deliberately skips
        ''' InitClass, so the table starts with no columns and no key. The column fields stay
        ''' Nothing until the DataSet's Merge adds the columns and InitVars binds them.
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
        ''' The DataColumnCollection string indexer returns Nothing for a name it does not find. So
        ''' a schema missing a column leaves that field Nothing, and the matching row property fails
        ''' when it is first used rather than here.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = Me.Columns("FLAG")
            Me.dcDatVar = Me.Columns("DatVar")
            Me.dcOraVar = Me.Columns("OraVar")
            Me.dcFlagEdit = Me.Columns("FlagEdit")
            Me.dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = Me.Columns("ChiaveCustom")
            Me.dcRipContab = Me.Columns("RipContab")
            Me.dcTotaleErog = Me.Columns("TotaleErog")
            Me.dcErogLibLettA = Me.Columns("ErogLibLettA")
            Me.dcErogLibLettB = Me.Columns("ErogLibLettB")
            Me.dcErogLibLettD = Me.Columns("ErogLibLettD")
            Me.dcErogLibLettG = Me.Columns("ErogLibLettG")
            Me.dcErogLibLettH = Me.Columns("ErogLibLettH")
            Me.dcErogLibLettO = Me.Columns("ErogLibLettO")
            Me.dcErogLibLettDed = Me.Columns("ErogLibLettDed")
            Me.dcForzaQuadro = Me.Columns("ForzaQuadro")
            Me.dcErogLibLettO_ter = Me.Columns("ErogLibLettO_ter")
            Me.dcErogLib17bis = Me.Columns("ErogLib17bis")
            Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
            Me.dcSys_Identity = Me.Columns("Sys_Identity")
            Me.dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub
        
        ''' <summary>
        ''' Column order here fixes the ordinal position of each column. MaxLength on string columns
        ''' makes an assignment of a longer string throw an ArgumentException. For example, a
        ''' five-character value for ChiaveCustom, whose limit is three, is rejected.
        ''' </summary>
        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property is only metadata kept with the column and does not create
            ' a constraint. Sys_NumArc and Sys_Identity do not carry it, even though they belong
            ' to the unique key declared at the end.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcRipContab = New DataColumn("RipContab", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRipContab.MaxLength = 1
            MyBase.Columns.Add(Me.dcRipContab)
            ' Decimal columns have no length limit and no default value, so a new row holds DBNull
            ' in them until a value is set.
            Me.dcTotaleErog = New DataColumn("TotaleErog", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTotaleErog)
            Me.dcErogLibLettA = New DataColumn("ErogLibLettA", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcErogLibLettA)
            Me.dcErogLibLettB = New DataColumn("ErogLibLettB", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcErogLibLettB)
            Me.dcErogLibLettD = New DataColumn("ErogLibLettD", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcErogLibLettD)
            Me.dcErogLibLettG = New DataColumn("ErogLibLettG", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcErogLibLettG)
            Me.dcErogLibLettH = New DataColumn("ErogLibLettH", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcErogLibLettH)
            Me.dcErogLibLettO = New DataColumn("ErogLibLettO", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcErogLibLettO)
            Me.dcErogLibLettDed = New DataColumn("ErogLibLettDed", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcErogLibLettDed)
            Me.dcForzaQuadro = New DataColumn("ForzaQuadro", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcForzaQuadro.MaxLength = 1
            MyBase.Columns.Add(Me.dcForzaQuadro)
            Me.dcErogLibLettO_ter = New DataColumn("ErogLibLettO_ter", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcErogLibLettO_ter)
            Me.dcErogLib17bis = New DataColumn("ErogLib17bis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcErogLib17bis)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            ' Auto-increment starts at seed 1 and steps by 1, so the first row created in this
            ' table gets 1, the next 2, and so on. The value is assigned when NewRow is called,
            ' even if the row is never added.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = false
            Me.dcSys_Identity.AutoIncrement = true
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            ' Not nullable and without a default, so a row added without setting Sys_NumDic is
            ' rejected by Rows.Add.
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = false
            MyBase.Columns.Add(Me.dcSys_NumDic)
            ' Passing True makes this five-column unique constraint the table's primary key, in
            ' exactly this column order. That is what Rows.Find in FindByKey relies on. Two rows
            ' may share the first four values only if their Sys_Identity values differ.
            Me.Constraints.Add(New UniqueConstraint("Uqc740_302", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, true))
        End Sub
        
        ''' <summary>
        ''' This accessor and the ones that follow return the cached column fields. After InitVars,
        ''' any of them may be Nothing if the schema lacked that column name.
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
        
        Public ReadOnly Property RipContabColumn() As DataColumn
            Get
                Return Me.dcRipContab
            End Get
        End Property
        
        Public ReadOnly Property TotaleErogColumn() As DataColumn
            Get
                Return Me.dcTotaleErog
            End Get
        End Property
        
        Public ReadOnly Property ErogLibLettAColumn() As DataColumn
            Get
                Return Me.dcErogLibLettA
            End Get
        End Property
        
        Public ReadOnly Property ErogLibLettBColumn() As DataColumn
            Get
                Return Me.dcErogLibLettB
            End Get
        End Property
        
        Public ReadOnly Property ErogLibLettDColumn() As DataColumn
            Get
                Return Me.dcErogLibLettD
            End Get
        End Property
        
        Public ReadOnly Property ErogLibLettGColumn() As DataColumn
            Get
                Return Me.dcErogLibLettG
            End Get
        End Property
        
        Public ReadOnly Property ErogLibLettHColumn() As DataColumn
            Get
                Return Me.dcErogLibLettH
            End Get
        End Property
        
        Public ReadOnly Property ErogLibLettOColumn() As DataColumn
            Get
                Return Me.dcErogLibLettO
            End Get
        End Property
        
        Public ReadOnly Property ErogLibLettDedColumn() As DataColumn
            Get
                Return Me.dcErogLibLettDed
            End Get
        End Property
        
        Public ReadOnly Property ForzaQuadroColumn() As DataColumn
            Get
                Return Me.dcForzaQuadro
            End Get
        End Property
        
        Public ReadOnly Property ErogLibLettO_terColumn() As DataColumn
            Get
                Return Me.dcErogLibLettO_ter
            End Get
        End Property
        
        Public ReadOnly Property ErogLib17bisColumn() As DataColumn
            Get
                Return Me.dcErogLib17bis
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
        
        ''' <summary>
        ''' Rows.Count includes rows marked Deleted until their changes are accepted, so this can be
        ''' larger than the number of live rows.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the row at the given position. An index outside 0 to Count - 1 throws, as the
        ''' underlying Rows indexer does.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_302Row
            Get
                Return CType(Me.Rows(index),_740_302Row)
            End Get
        End Property
        
        ''' <summary>
        ''' The base Clone copies columns and constraints but no rows. InitVars rebinds the clone's
        ''' column fields to its own columns.
        ''' </summary>
        Public Overloads Overrides Function Clone() As DataTable
            Dim cln As _740_302DataTable = CType(MyBase.Clone,_740_302DataTable)
            
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Returns a detached row created through NewRowFromBuilder. It belongs to no table's Rows
        ''' until Add_740_302Row is called.
        ''' </summary>
        Public Function New_740_302Row() As _740_302Row
            Return CType(Me.NewRow,_740_302Row)
        End Function
        
        ''' <summary>
        ''' Rows.Remove deletes the row from the collection outright instead of marking it Deleted,
        ''' so no pending deletion is left for change tracking.
        ''' </summary>
        Public Sub Remove_740_302Row(ByVal row As _740_302Row)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Adding runs every check on the row: MaxLength, not-null on Sys_Identity and Sys_NumDic,
        ''' and the five-column unique key. A duplicate key throws a ConstraintException, and the
        ''' row stays detached.
        ''' </summary>
        Public Sub Add_740_302Row(ByVal row As _740_302Row)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Enumerates Rows directly, so items come back as Object and must be cast to _740_302Row
        ''' by the caller.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The DataTable calls this for every new row, including rows created during Merge or a
        ''' load. That is why every row in this table is a _740_302Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_302Row(builder)
        End Function
        
        ''' <summary>
        ''' Reports the row type so the framework can create correctly typed row arrays for this
        ''' table.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_302Row)
        End Function
        
        ''' <summary>
        ''' The arguments are packed in the same order as the primary key columns defined in
        ''' InitClass. The method returns Nothing when no row matches, and Rows.Find throws if the
        ''' table has no primary key.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_302Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}),_740_302Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_302Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' The owning table, cached once at construction. All property accessors reach their
        ''' columns through it.
        ''' </summary>
        Private dt740_302 As _740_302DataTable
        
        ''' <summary>
        ''' The builder is supplied only by the table's NewRowFromBuilder, so Me.Table is always a
        ''' _740_302DataTable and this cast cannot fail here.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_302 = CType(Me.Table,_740_302DataTable)
        End Sub
        
        ''' <summary>
        ''' Each property reads the current value through Me(column), indexing by the DataColumn
        ''' object. It passes that value and the column's name to a base-class helper. The setter
        ''' also hands the base class the column name along with the new value.
        ''' </summary>
        Public Property FLAG() As String
            Get
                FLAG = MyBase.GetFieldString(Me(dt740_302.FLAGColumn), dt740_302.FLAGColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt740_302.FLAGColumn), value, dt740_302.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                DatVar = MyBase.GetFieldString(Me(dt740_302.DatVarColumn), dt740_302.DatVarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt740_302.DatVarColumn), value, dt740_302.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                OraVar = MyBase.GetFieldString(Me(dt740_302.OraVarColumn), dt740_302.OraVarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt740_302.OraVarColumn), value, dt740_302.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                FlagEdit = MyBase.GetFieldString(Me(dt740_302.FlagEditColumn), dt740_302.FlagEditColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt740_302.FlagEditColumn), value, dt740_302.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Part of the primary key, limited to four characters by MaxLength. Changing it on an
        ''' added row is checked against the unique key.
        ''' </summary>
        Public Property ChiavePadreDic() As String
            Get
                ChiavePadreDic = MyBase.GetFieldString(Me(dt740_302.ChiavePadreDicColumn), dt740_302.ChiavePadreDicColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt740_302.ChiavePadreDicColumn), value, dt740_302.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreCustom() As String
            Get
                ChiavePadreCustom = MyBase.GetFieldString(Me(dt740_302.ChiavePadreCustomColumn), dt740_302.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt740_302.ChiavePadreCustomColumn), value, dt740_302.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                ChiaveCustom = MyBase.GetFieldString(Me(dt740_302.ChiaveCustomColumn), dt740_302.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt740_302.ChiaveCustomColumn), value, dt740_302.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property RipContab() As String
            Get
                RipContab = MyBase.GetFieldString(Me(dt740_302.RipContabColumn), dt740_302.RipContabColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt740_302.RipContabColumn), value, dt740_302.RipContabColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The parameterless getter always passes False as the third argument to GetFieldDec. The
        ''' overload below lets the caller choose that argument.
        ''' </summary>
        Public Property TotaleErog() As Decimal
            Get
                TotaleErog = MyBase.GetFieldDec(Me(dt740_302.TotaleErogColumn), dt740_302.TotaleErogColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(dt740_302.TotaleErogColumn), value, dt740_302.TotaleErogColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only variant that forwards bolNegative unchanged to GetFieldDec. Otherwise it reads
        ''' the same column as the property above.
        ''' </summary>
        Public ReadOnly Property TotaleErog(ByVal bolNegative As Boolean) As Decimal
            Get
                TotaleErog = MyBase.GetFieldDec(Me(dt740_302.TotaleErogColumn), dt740_302.TotaleErogColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ErogLibLettA() As Decimal
            Get
                ErogLibLettA = MyBase.GetFieldDec(Me(dt740_302.ErogLibLettAColumn), dt740_302.ErogLibLettAColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(dt740_302.ErogLibLettAColumn), value, dt740_302.ErogLibLettAColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ErogLibLettA(ByVal bolNegative As Boolean) As Decimal
            Get
                ErogLibLettA = MyBase.GetFieldDec(Me(dt740_302.ErogLibLettAColumn), dt740_302.ErogLibLettAColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ErogLibLettB() As Decimal
            Get
                ErogLibLettB = MyBase.GetFieldDec(Me(dt740_302.ErogLibLettBColumn), dt740_302.ErogLibLettBColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(dt740_302.ErogLibLettBColumn), value, dt740_302.ErogLibLettBColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ErogLibLettB(ByVal bolNegative As Boolean) As Decimal
            Get
                ErogLibLettB = MyBase.GetFieldDec(Me(dt740_302.ErogLibLettBColumn), dt740_302.ErogLibLettBColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ErogLibLettD() As Decimal
            Get
                ErogLibLettD = MyBase.GetFieldDec(Me(dt740_302.ErogLibLettDColumn), dt740_302.ErogLibLettDColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(dt740_302.ErogLibLettDColumn), value, dt740_302.ErogLibLettDColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ErogLibLettD(ByVal bolNegative As Boolean) As Decimal
            Get
                ErogLibLettD = MyBase.GetFieldDec(Me(dt740_302.ErogLibLettDColumn), dt740_302.ErogLibLettDColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ErogLibLettG() As Decimal
            Get
                ErogLibLettG = MyBase.GetFieldDec(Me(dt740_302.ErogLibLettGColumn), dt740_302.ErogLibLettGColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(dt740_302.ErogLibLettGColumn), value, dt740_302.ErogLibLettGColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ErogLibLettG(ByVal bolNegative As Boolean) As Decimal
            Get
                ErogLibLettG = MyBase.GetFieldDec(Me(dt740_302.ErogLibLettGColumn), dt740_302.ErogLibLettGColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ErogLibLettH() As Decimal
            Get
                ErogLibLettH = MyBase.GetFieldDec(Me(dt740_302.ErogLibLettHColumn), dt740_302.ErogLibLettHColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(dt740_302.ErogLibLettHColumn), value, dt740_302.ErogLibLettHColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ErogLibLettH(ByVal bolNegative As Boolean) As Decimal
            Get
                ErogLibLettH = MyBase.GetFieldDec(Me(dt740_302.ErogLibLettHColumn), dt740_302.ErogLibLettHColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ErogLibLettO() As Decimal
            Get
                ErogLibLettO = MyBase.GetFieldDec(Me(dt740_302.ErogLibLettOColumn), dt740_302.ErogLibLettOColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(dt740_302.ErogLibLettOColumn), value, dt740_302.ErogLibLettOColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ErogLibLettO(ByVal bolNegative As Boolean) As Decimal
            Get
                ErogLibLettO = MyBase.GetFieldDec(Me(dt740_302.ErogLibLettOColumn), dt740_302.ErogLibLettOColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ErogLibLettDed() As Decimal
            Get
                ErogLibLettDed = MyBase.GetFieldDec(Me(dt740_302.ErogLibLettDedColumn), dt740_302.ErogLibLettDedColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(dt740_302.ErogLibLettDedColumn), value, dt740_302.ErogLibLettDedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ErogLibLettDed(ByVal bolNegative As Boolean) As Decimal
            Get
                ErogLibLettDed = MyBase.GetFieldDec(Me(dt740_302.ErogLibLettDedColumn), dt740_302.ErogLibLettDedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' String column limited to one character, so the setter rejects longer values.
        ''' </summary>
        Public Property ForzaQuadro() As String
            Get
                ForzaQuadro = MyBase.GetFieldString(Me(dt740_302.ForzaQuadroColumn), dt740_302.ForzaQuadroColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt740_302.ForzaQuadroColumn), value, dt740_302.ForzaQuadroColumn.ColumnName)
            End Set
        End Property
        
        Public Property ErogLibLettO_ter() As Decimal
            Get
                ErogLibLettO_ter = MyBase.GetFieldDec(Me(dt740_302.ErogLibLettO_terColumn), dt740_302.ErogLibLettO_terColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(dt740_302.ErogLibLettO_terColumn), value, dt740_302.ErogLibLettO_terColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ErogLibLettO_ter(ByVal bolNegative As Boolean) As Decimal
            Get
                ErogLibLettO_ter = MyBase.GetFieldDec(Me(dt740_302.ErogLibLettO_terColumn), dt740_302.ErogLibLettO_terColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ErogLib17bis() As Decimal
            Get
                ErogLib17bis = MyBase.GetFieldDec(Me(dt740_302.ErogLib17bisColumn), dt740_302.ErogLib17bisColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(dt740_302.ErogLib17bisColumn), value, dt740_302.ErogLib17bisColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ErogLib17bis(ByVal bolNegative As Boolean) As Decimal
            Get
                ErogLib17bis = MyBase.GetFieldDec(Me(dt740_302.ErogLib17bisColumn), dt740_302.ErogLib17bisColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Part of the primary key, limited to three characters. It carries no "PK" extended
        ''' property, unlike the other string key columns.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Sys_NumArc = MyBase.GetFieldString(Me(dt740_302.Sys_NumArcColumn), dt740_302.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt740_302.Sys_NumArcColumn), value, dt740_302.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The setter can overwrite the value assigned by auto-increment. The new value still has
        ''' to keep the five-column key unique.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Sys_Identity = MyBase.GetFieldInt(Me(dt740_302.Sys_IdentityColumn), dt740_302.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt740_302.Sys_IdentityColumn), value, dt740_302.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Must be set before the row is added, because the column is not nullable and has no
        ''' default.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Sys_NumDic = MyBase.GetFieldInt(Me(dt740_302.Sys_NumDicColumn), dt740_302.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(dt740_302.Sys_NumDicColumn), value, dt740_302.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
