' Keeps an in-memory typed DataSet with one table named "740_462", together with that table's
' typed table class and typed row class, built on the framework's DataSetBase, DataTableBase and
' DataRowBase. The parameterless constructor builds the table, and the table's InitClass builds
' seventeen columns and a six-column primary key. The set's table field and the table's column
' fields are only cached references, so InitVars must re-read them by name after deserialization
' or cloning. Rows are made by the table as _740_462Row, and each row property reads or writes its
' cell through the base-class helpers GetFieldString, GetFieldDec, GetFieldInt and SetField.
Imports Bridator.Framework.Base.Serv_DefBase


'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_462
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    ''' <summary>
    ''' Cached reference to the table in Tables under the name "740_462". It is set by InitClass or
    ''' InitVars, and it is Nothing if a deserialized schema had no table by that name.
    ''' </summary>
    Private dt740_462 As _740_462DataTable
    
    ''' <summary>
    ''' Builds a new, empty set: InitClass names the set, turns constraint checking on and adds the
    ''' typed table with all of its columns.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.InitClass
    End Sub
    
    ''' <summary>
    ''' Rebuilds the set from serialized data. When an XML schema string is present, the schema is
    ''' read into a scratch DataSet and copied across, and InitClass is skipped. When it is absent,
    ''' the set is built exactly as the parameterless constructor builds it.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New
        ' If the entry named "XmlSchema" is not in info, SerializationInfo.GetValue throws
        ' SerializationException rather than returning Nothing.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' The typed table is registered before Merge so that the merge fills this
            ' _740_462DataTable instead of adding a plain DataTable under the same name.
            If (Not (ds.Tables("740_462")) Is Nothing) Then
                ' This table constructor uses only the scratch table's name and adds no columns.
                ' The columns, constraints and rows all come from the Merge below.
                MyBase.Tables.Add(New _740_462DataTable(ds.Tables("740_462")))
            End If
            ' Name and constraint setting are copied from the deserialized schema. They are not
            ' the fixed values that InitClass would use.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add creates in this set every column and table that the schema
            ' has and this set lacks, which is what fills the column-less typed table. False keeps
            ' no local changes over incoming ones.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must run after Merge, because the typed column fields can only be bound once the
            ' merge has created the columns.
            Me.InitVars
        Else
            Me.InitClass
        End If
        ' Called on both branches, after the table is already in Tables.
        MyBase.GetSerializationData(info, context)
    End Sub
    
    ''' <summary>
    ''' Re-binds the cached table field and then the table's cached column fields, by name, to
    ''' whatever Tables currently holds. Clone and the deserializing constructor depend on it. If no
    ''' table is named "740_462", the field becomes Nothing and the column binding is skipped.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt740_462 = CType(MyBase.Tables("740_462"),_740_462DataTable)
        If (Not (Me.dt740_462) Is Nothing) Then
            Me.dt740_462.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Builds the fixed shape of a new set. EnforceConstraints True makes the table's unique
    ''' constraint and non-null columns throw on violation as rows are added or changed.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds740_462"
        Me.EnforceConstraints = true
        Me.dt740_462 = New _740_462DataTable()
        MyBase.Tables.Add(Me.dt740_462)
    End Sub
    
    ''' <summary>
    ''' Returning False keeps the Tables collection out of designer-generated serialization.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Same as ShouldSerializeTables, for the Relations collection.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Returns the first table whose runtime type equals objtype exactly; a table of a subclass of
    ''' objtype does not match. Returns Nothing when no table matches. The cast throws
    ''' InvalidCastException if a matching table does not derive from DataTableBase.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim currentTable As DataTable
        For Each currentTable In MyBase.Tables
            If (currentTable.GetType.Equals(objtype)) Then
                Return CType(currentTable,Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function
    
    ''' <summary>
    ''' Typed access to the cached table field. It is Nothing in the case InitVars leaves it unset.
    ''' </summary>
    Public ReadOnly Property _740_462() As _740_462DataTable
        Get
            Return Me.dt740_462
        End Get
    End Property
    
    ''' <summary>
    ''' The base Clone fills the copy's Tables with its own copies, so the copy's cached field is
    ''' re-bound by InitVars to the copy's own table rather than left pointing at a table built by
    ''' its constructor.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ds740_462 = CType(MyBase.Clone,ds740_462)
        cln.InitVars
        Return cln
    End Function
    
    ''' <summary>
    ''' Typed table that owns the column definitions, the primary key and typed row creation. The
    ''' Friend constructors mean that only this assembly creates it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_462DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' The column fields below are cached DataColumn references filled by InitClass or
        ''' InitVars. After a clone or deserialization they are valid only once InitVars has run.
        ''' </summary>
        Private dcFLAG As DataColumn
        
        Private dcDatVar As DataColumn
        
        Private dcOraVar As DataColumn
        
        Private dcFlagEdit As DataColumn
        
        Private dcChiavePadreDic As DataColumn
        
        Private dcChiavePadreCustom As DataColumn
        
        Private dcChiaveCustom As DataColumn
        
        Private dcChiaveMov As DataColumn
        
        Private dcRigo As DataColumn
        
        Private dcImportoF24 As DataColumn
        
        Private dcImportoCassFisc As DataColumn
        
        Private dcILIN_Dest As DataColumn
        
        Private dcIP_Dest As DataColumn
        
        Private dcVersato As DataColumn
        
        Private dcSys_NumArc As DataColumn
        
        Private dcSys_Identity As DataColumn
        
        Private dcSys_NumDic As DataColumn
        
        ''' <summary>
        ''' Builds a complete table: InitClass adds every column and the key first, and then the
        ''' base-class properties are set.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_462")
            Me.InitClass
            ' The same five base-class values are set in both constructors, so any change has to
            ' be made in both.
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub
        
        ''' <summary>
        ''' Builds a table with a name but no columns, no key and no cached column fields. It is
        ''' only usable once columns have been added, as the deserializing set constructor does
        ''' through Merge followed by InitVars.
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
        ''' Looks each column up by name. A name missing from Columns leaves that field Nothing, and
        ''' the matching row property then fails when it is used.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
            Me.dcRigo = MyBase.Columns("Rigo")
            Me.dcImportoF24 = MyBase.Columns("ImportoF24")
            Me.dcImportoCassFisc = MyBase.Columns("ImportoCassFisc")
            Me.dcILIN_Dest = MyBase.Columns("ILIN_Dest")
            Me.dcIP_Dest = MyBase.Columns("IP_Dest")
            Me.dcVersato = MyBase.Columns("Versato")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub
        
        ''' <summary>
        ''' Columns are added in a fixed order, which is also the position order used by ItemArray
        ''' and by positional row loading.
        ''' </summary>
        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength makes DataColumn reject a longer string with ArgumentException. For
            ' example, assigning "AB" to FLAG (limit 1) throws, while "A" is accepted.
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
            ' The "PK" flag is only column metadata. The enforced key is the UniqueConstraint at
            ' the end of InitClass, which also covers Sys_NumArc and Sys_Identity, two columns
            ' that carry no such flag.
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
            Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiaveMov)
            Me.dcRigo = New DataColumn("Rigo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRigo.MaxLength = 85
            MyBase.Columns.Add(Me.dcRigo)
            ' The decimal columns have no MaxLength and allow DBNull.
            Me.dcImportoF24 = New DataColumn("ImportoF24", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImportoF24)
            Me.dcImportoCassFisc = New DataColumn("ImportoCassFisc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImportoCassFisc)
            Me.dcILIN_Dest = New DataColumn("ILIN_Dest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcILIN_Dest.MaxLength = 3
            MyBase.Columns.Add(Me.dcILIN_Dest)
            Me.dcIP_Dest = New DataColumn("IP_Dest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcIP_Dest.MaxLength = 3
            MyBase.Columns.Add(Me.dcIP_Dest)
            Me.dcVersato = New DataColumn("Versato", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVersato.MaxLength = 1
            MyBase.Columns.Add(Me.dcVersato)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            ' Each new row receives the next number from this counter, which starts at 1 and steps
            ' by 1 (1, 2, 3 and so on), and it cannot be DBNull.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = false
            Me.dcSys_Identity.AutoIncrement = true
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            ' Sys_NumDic has no default value and does not allow DBNull, so a row must be given a
            ' value before it is added, or Rows.Add throws NoNullAllowedException.
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = false
            MyBase.Columns.Add(Me.dcSys_NumDic)
            ' True makes these six columns the table's primary key. That also forbids DBNull in
            ' each of them, and it lets Rows.Find and FindByKey search with values given in this
            ' exact order. A second row with all six values equal throws ConstraintException.
            Me.Constraints.Add(New UniqueConstraint("Uqc740_462", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc, Me.dcSys_Identity}, true))
        End Sub
        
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
        
        Public ReadOnly Property RigoColumn() As DataColumn
            Get
                Return Me.dcRigo
            End Get
        End Property
        
        Public ReadOnly Property ImportoF24Column() As DataColumn
            Get
                Return Me.dcImportoF24
            End Get
        End Property
        
        Public ReadOnly Property ImportoCassFiscColumn() As DataColumn
            Get
                Return Me.dcImportoCassFisc
            End Get
        End Property
        
        Public ReadOnly Property ILIN_DestColumn() As DataColumn
            Get
                Return Me.dcILIN_Dest
            End Get
        End Property
        
        Public ReadOnly Property IP_DestColumn() As DataColumn
            Get
                Return Me.dcIP_Dest
            End Get
        End Property
        
        Public ReadOnly Property VersatoColumn() As DataColumn
            Get
                Return Me.dcVersato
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
        ''' Counts every row in Rows, including rows marked Deleted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the row at index. DataRowCollection throws IndexOutOfRangeException when index is
        ''' outside 0 to Count - 1.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_462Row
            Get
                Return CType(MyBase.Rows(index),_740_462Row)
            End Get
        End Property
        
        ''' <summary>
        ''' The base Clone copies the schema without rows and builds its own columns, so InitVars
        ''' points the copy's column fields at the copy's columns and not at this table's columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _740_462DataTable = CType(MyBase.Clone,_740_462DataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The row is detached: it belongs to this table's schema but is not in Rows until
        ''' Add_740_462Row is called.
        ''' </summary>
        Public Function New_740_462Row() As _740_462Row
            Return CType(Me.NewRow,_740_462Row)
        End Function
        
        ''' <summary>
        ''' DataRowCollection.Remove takes the row out at once instead of marking it Deleted, so no
        ''' delete remains in the change tracking.
        ''' </summary>
        Public Sub Remove_740_462Row(ByVal row As _740_462Row)
            MyBase.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Key uniqueness and non-null columns are checked here, so a bad row throws and is not
        ''' added.
        ''' </summary>
        Public Sub Add_740_462Row(ByVal row As _740_462Row)
            MyBase.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Enumerates Rows directly, so For Each can type its variable as _740_462Row for rows this
        ''' table built.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' DataTable calls this for every row it creates, which is why rows from NewRow and from
        ''' loading are _740_462Row instances.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_462Row(builder)
        End Function
        
        ''' <summary>
        ''' Lets DataTable create arrays of the typed row, for example from Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_462Row)
        End Function
        
        ''' <summary>
        ''' The argument order must match the column order of the primary key set in InitClass.
        ''' Returns Nothing when no row has all six values.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_462Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc, Sys_Identity}),_740_462Row)
        End Function
    End Class
    
    ''' <summary>
    ''' Typed row whose properties each wrap one column of _740_462DataTable.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_462Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Cached owner table, used to reach the typed column fields without casting on every
        ''' access.
        ''' </summary>
        Private dt740_462 As _740_462DataTable
        
        ''' <summary>
        ''' The builder has already tied the row to its table, so Me.Table is the _740_462DataTable
        ''' that created it.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_462 = CType(Me.Table,_740_462DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Dim col As DataColumn = Me.dt740_462.FLAGColumn
                ' Every getter writes the cell back only when _value no longer matches it, so a
                ' plain read leaves the row alone and raises no ColumnChanging or ColumnChanged.
                ' When it differs, what GetFieldString left in _value is stored. The same holds in
                ' every getter below.
                Dim _value As Object = Me(col)
                Dim propval As String = Me.GetFieldString(_value, Me.dt740_462.FLAGColumn.ColumnName)
                If Not Object.Equals(Me(col), _value) Then Me(col) = _value
                Return propval
            End Get
            Set
                ' Every setter starts from the cell's current value and stores whatever _value
                ' holds after SetField, so a changed cell depends on SetField updating _value. The
                ' write happens even when the value is equal, so ColumnChanging and ColumnChanged
                ' fire on every set, and MaxLength, non-null and key checks apply to the stored
                ' value.
                Dim col As DataColumn = Me.dt740_462.FLAGColumn
                Dim _value As Object = Me(col)
                Me.SetField(_value, value, Me.dt740_462.FLAGColumn.ColumnName)
                Me(col) = _value
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Dim col As DataColumn = Me.dt740_462.DatVarColumn
                Dim _value As Object = Me(col)
                Dim propval As String = Me.GetFieldString(_value, Me.dt740_462.DatVarColumn.ColumnName)
                If Not Object.Equals(Me(col), _value) Then Me(col) = _value
                Return propval
            End Get
            Set
                Dim col As DataColumn = Me.dt740_462.DatVarColumn
                Dim _value As Object = Me(col)
                Me.SetField(_value, value, Me.dt740_462.DatVarColumn.ColumnName)
                Me(col) = _value
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Dim col As DataColumn = Me.dt740_462.OraVarColumn
                Dim _value As Object = Me(col)
                Dim propval As String = Me.GetFieldString(_value, Me.dt740_462.OraVarColumn.ColumnName)
                If Not Object.Equals(Me(col), _value) Then Me(col) = _value
                Return propval
            End Get
            Set
                Dim col As DataColumn = Me.dt740_462.OraVarColumn
                Dim _value As Object = Me(col)
                Me.SetField(_value, value, Me.dt740_462.OraVarColumn.ColumnName)
                Me(col) = _value
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Dim col As DataColumn = Me.dt740_462.FlagEditColumn
                Dim _value As Object = Me(col)
                Dim propval As String = Me.GetFieldString(_value, Me.dt740_462.FlagEditColumn.ColumnName)
                If Not Object.Equals(Me(col), _value) Then Me(col) = _value
                Return propval
            End Get
            Set
                Dim col As DataColumn = Me.dt740_462.FlagEditColumn
                Dim _value As Object = Me(col)
                Me.SetField(_value, value, Me.dt740_462.FlagEditColumn.ColumnName)
                Me(col) = _value
            End Set
        End Property
        
        Public Property ChiavePadreDic() As String
            Get
                Dim col As DataColumn = Me.dt740_462.ChiavePadreDicColumn
                Dim _value As Object = Me(col)
                Dim propval As String = Me.GetFieldString(_value, Me.dt740_462.ChiavePadreDicColumn.ColumnName)
                If Not Object.Equals(Me(col), _value) Then Me(col) = _value
                Return propval
            End Get
            Set
                Dim col As DataColumn = Me.dt740_462.ChiavePadreDicColumn
                Dim _value As Object = Me(col)
                Me.SetField(_value, value, Me.dt740_462.ChiavePadreDicColumn.ColumnName)
                Me(col) = _value
            End Set
        End Property
        
        Public Property ChiavePadreCustom() As String
            Get
                Dim col As DataColumn = Me.dt740_462.ChiavePadreCustomColumn
                Dim _value As Object = Me(col)
                Dim propval As String = Me.GetFieldString(_value, Me.dt740_462.ChiavePadreCustomColumn.ColumnName)
                If Not Object.Equals(Me(col), _value) Then Me(col) = _value
                Return propval
            End Get
            Set
                Dim col As DataColumn = Me.dt740_462.ChiavePadreCustomColumn
                Dim _value As Object = Me(col)
                Me.SetField(_value, value, Me.dt740_462.ChiavePadreCustomColumn.ColumnName)
                Me(col) = _value
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Dim col As DataColumn = Me.dt740_462.ChiaveCustomColumn
                Dim _value As Object = Me(col)
                Dim propval As String = Me.GetFieldString(_value, Me.dt740_462.ChiaveCustomColumn.ColumnName)
                If Not Object.Equals(Me(col), _value) Then Me(col) = _value
                Return propval
            End Get
            Set
                Dim col As DataColumn = Me.dt740_462.ChiaveCustomColumn
                Dim _value As Object = Me(col)
                Me.SetField(_value, value, Me.dt740_462.ChiaveCustomColumn.ColumnName)
                Me(col) = _value
            End Set
        End Property
        
        Public Property ChiaveMov() As String
            Get
                Dim col As DataColumn = Me.dt740_462.ChiaveMovColumn
                Dim _value As Object = Me(col)
                Dim propval As String = Me.GetFieldString(_value, Me.dt740_462.ChiaveMovColumn.ColumnName)
                If Not Object.Equals(Me(col), _value) Then Me(col) = _value
                Return propval
            End Get
            Set
                Dim col As DataColumn = Me.dt740_462.ChiaveMovColumn
                Dim _value As Object = Me(col)
                Me.SetField(_value, value, Me.dt740_462.ChiaveMovColumn.ColumnName)
                Me(col) = _value
            End Set
        End Property
        
        Public Property Rigo() As String
            Get
                Dim col As DataColumn = Me.dt740_462.RigoColumn
                Dim _value As Object = Me(col)
                Dim propval As String = Me.GetFieldString(_value, Me.dt740_462.RigoColumn.ColumnName)
                If Not Object.Equals(Me(col), _value) Then Me(col) = _value
                Return propval
            End Get
            Set
                Dim col As DataColumn = Me.dt740_462.RigoColumn
                Dim _value As Object = Me(col)
                Me.SetField(_value, value, Me.dt740_462.RigoColumn.ColumnName)
                Me(col) = _value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads through GetFieldDec with its flag fixed to False. The overload that takes a
        ''' Boolean lets the caller choose the flag.
        ''' </summary>
        Public Property ImportoF24() As Decimal
            Get
                Dim col As DataColumn = Me.dt740_462.ImportoF24Column
                Dim _value As Object = Me(col)
                Dim propval As Decimal = Me.GetFieldDec(_value, Me.dt740_462.ImportoF24Column.ColumnName, False)
                If Not Object.Equals(Me(col), _value) Then Me(col) = _value
                Return propval
            End Get
            Set
                Dim col As DataColumn = Me.dt740_462.ImportoF24Column
                Dim _value As Object = Me(col)
                Me.SetField(_value, value, Me.dt740_462.ImportoF24Column.ColumnName)
                Me(col) = _value
            End Set
        End Property
        
        ''' <summary>
        ''' Same read as the ImportoF24 property except that bolNegative goes to GetFieldDec. The
        ''' write-back rule is unchanged, so a read with either flag may rewrite the cell.
        ''' </summary>
        Public ReadOnly Property ImportoF24(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim col As DataColumn = Me.dt740_462.ImportoF24Column
                Dim _value As Object = Me(col)
                Dim propval As Decimal = Me.GetFieldDec(_value, Me.dt740_462.ImportoF24Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(col), _value) Then Me(col) = _value
                Return propval
            End Get
        End Property
        
        Public Property ImportoCassFisc() As Decimal
            Get
                Dim col As DataColumn = Me.dt740_462.ImportoCassFiscColumn
                Dim _value As Object = Me(col)
                Dim propval As Decimal = Me.GetFieldDec(_value, Me.dt740_462.ImportoCassFiscColumn.ColumnName, False)
                If Not Object.Equals(Me(col), _value) Then Me(col) = _value
                Return propval
            End Get
            Set
                Dim col As DataColumn = Me.dt740_462.ImportoCassFiscColumn
                Dim _value As Object = Me(col)
                Me.SetField(_value, value, Me.dt740_462.ImportoCassFiscColumn.ColumnName)
                Me(col) = _value
            End Set
        End Property
        
        ''' <summary>
        ''' Flag overload for ImportoCassFisc, which passes bolNegative to GetFieldDec instead of
        ''' False.
        ''' </summary>
        Public ReadOnly Property ImportoCassFisc(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim col As DataColumn = Me.dt740_462.ImportoCassFiscColumn
                Dim _value As Object = Me(col)
                Dim propval As Decimal = Me.GetFieldDec(_value, Me.dt740_462.ImportoCassFiscColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(col), _value) Then Me(col) = _value
                Return propval
            End Get
        End Property
        
        Public Property ILIN_Dest() As String
            Get
                Dim col As DataColumn = Me.dt740_462.ILIN_DestColumn
                Dim _value As Object = Me(col)
                Dim propval As String = Me.GetFieldString(_value, Me.dt740_462.ILIN_DestColumn.ColumnName)
                If Not Object.Equals(Me(col), _value) Then Me(col) = _value
                Return propval
            End Get
            Set
                Dim col As DataColumn = Me.dt740_462.ILIN_DestColumn
                Dim _value As Object = Me(col)
                Me.SetField(_value, value, Me.dt740_462.ILIN_DestColumn.ColumnName)
                Me(col) = _value
            End Set
        End Property
        
        Public Property IP_Dest() As String
            Get
                Dim col As DataColumn = Me.dt740_462.IP_DestColumn
                Dim _value As Object = Me(col)
                Dim propval As String = Me.GetFieldString(_value, Me.dt740_462.IP_DestColumn.ColumnName)
                If Not Object.Equals(Me(col), _value) Then Me(col) = _value
                Return propval
            End Get
            Set
                Dim col As DataColumn = Me.dt740_462.IP_DestColumn
                Dim _value As Object = Me(col)
                Me.SetField(_value, value, Me.dt740_462.IP_DestColumn.ColumnName)
                Me(col) = _value
            End Set
        End Property
        
        Public Property Versato() As String
            Get
                Dim col As DataColumn = Me.dt740_462.VersatoColumn
                Dim _value As Object = Me(col)
                Dim propval As String = Me.GetFieldString(_value, Me.dt740_462.VersatoColumn.ColumnName)
                If Not Object.Equals(Me(col), _value) Then Me(col) = _value
                Return propval
            End Get
            Set
                Dim col As DataColumn = Me.dt740_462.VersatoColumn
                Dim _value As Object = Me(col)
                Me.SetField(_value, value, Me.dt740_462.VersatoColumn.ColumnName)
                Me(col) = _value
            End Set
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                Dim col As DataColumn = Me.dt740_462.Sys_NumArcColumn
                Dim _value As Object = Me(col)
                Dim propval As String = Me.GetFieldString(_value, Me.dt740_462.Sys_NumArcColumn.ColumnName)
                If Not Object.Equals(Me(col), _value) Then Me(col) = _value
                Return propval
            End Get
            Set
                Dim col As DataColumn = Me.dt740_462.Sys_NumArcColumn
                Dim _value As Object = Me(col)
                Me.SetField(_value, value, Me.dt740_462.Sys_NumArcColumn.ColumnName)
                Me(col) = _value
            End Set
        End Property
        
        ''' <summary>
        ''' Sys_Identity is part of the primary key. A value set here that repeats another row's key
        ''' values throws ConstraintException while constraints are enforced.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Dim col As DataColumn = Me.dt740_462.Sys_IdentityColumn
                Dim _value As Object = Me(col)
                Dim propval As Integer = Me.GetFieldInt(_value, Me.dt740_462.Sys_IdentityColumn.ColumnName)
                If Not Object.Equals(Me(col), _value) Then Me(col) = _value
                Return propval
            End Get
            Set
                Dim col As DataColumn = Me.dt740_462.Sys_IdentityColumn
                Dim _value As Object = Me(col)
                Me.SetField(_value, value, Me.dt740_462.Sys_IdentityColumn.ColumnName)
                Me(col) = _value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter reads through GetFieldInt. A new row that never had this set holds DBNull,
        ''' which the table refuses when the row is added.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Dim col As DataColumn = Me.dt740_462.Sys_NumDicColumn
                Dim _value As Object = Me(col)
                Dim propval As Integer = Me.GetFieldInt(_value, Me.dt740_462.Sys_NumDicColumn.ColumnName)
                If Not Object.Equals(Me(col), _value) Then Me(col) = _value
                Return propval
            End Get
            Set
                Dim col As DataColumn = Me.dt740_462.Sys_NumDicColumn
                Dim _value As Object = Me(col)
                Me.SetField(_value, value, Me.dt740_462.Sys_NumDicColumn.ColumnName)
                Me(col) = _value
            End Set
        End Property
    End Class
    
End Class
