''' <summary>
''' Typed ADO.NET DataSet holding one table, "740_382", whose rows are exposed through typed row and
''' column accessors. A new instance builds the table's columns and its three-column primary key in
''' code, while the serialization constructor rebuilds the structure from an XML schema carried in
''' the SerializationInfo. In both paths the typed table and its cached column fields must be bound
''' before rows are touched, which is why InitVars runs after deserialization and cloning. Rows are
''' created, looked up and enumerated through the nested table class, and each row reads and writes
''' its fields through helpers of the framework base row class.
''' </summary>
<Global.System.Serializable(),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_382
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached reference to the single typed table. It is set by InitClass or InitVars and returned
    ''' by the _740_382 property, so it must be rebound whenever the Tables collection is rebuilt.
    ''' </summary>
    Private dt740_382 As _740_382DataTable

    ''' <summary>
    ''' Builds the schema from scratch: the dataset name, constraint enforcement and the table with
    ''' all its columns.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass
    End Sub

    ''' <summary>
    ''' Deserialization path. The structure comes from the schema string rather than from InitClass,
    ''' so no column is defined twice.
    ''' </summary>
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New
        Dim strSchema as String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If Not (strSchema Is Nothing) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' The table name is looked up in the schema. When it is absent, no typed table is
            ' added here and the later Merge can only bring in an untyped table under that name.
            If (Not (ds.Tables("740_382")) Is Nothing) Then
                ' The table constructor that takes an existing table copies only its name. The
                ' columns are added by the Merge below, whose MissingSchemaAction.Add fills in
                ' every column the schema defines.
                Me.Tables.Add(New _740_382DataTable(ds.Tables("740_382")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' After Merge the dt740_382 field and the table's column fields are still unset, so
            ' InitVars looks them up by name.
            Me.InitVars
        Else
            InitClass
        End If
        ' The base class receives the same serialization data after the local structure has been
        ' rebuilt.
        MyBase.GetSerializationData(info, context)
    End Sub

  
    ''' <summary>
    ''' Rebinds the cached table field, and through it the table's column fields, to whatever the
    ''' Tables collection now holds. If no "740_382" table is present, or it is not of the typed
    ''' class, the cast yields Nothing or fails.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt740_382 = CType(Me.Tables("740_382"), _740_382DataTable)
        If (Not (Me.dt740_382) Is Nothing) Then
            Me.dt740_382.InitVars()
        End If
    End Sub


    Private Sub InitClass()
        Me.DataSetName = "ds740_382"
        ' With constraints enforced, the unique primary-key constraint defined in the table's
        ' InitClass is checked on every row add or change.
        Me.EnforceConstraints = True

        Me.dt740_382 = New _740_382DataTable()
        Me.Tables.Add(Me.dt740_382)
    End Sub

    ''' <summary>
    ''' Returning False tells the DataSet base that the Tables property need not be serialized. The
    ''' serialization constructor rebuilds tables from the schema instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same as ShouldSerializeTables, for the Relations property. This dataset defines no
    ''' relations.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Finds a table by exact runtime type. A table whose type only derives from objtype does not
    ''' match. For example, GetType(_740_382DataTable) returns this dataset's table, and any type
    ''' with no matching table returns Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        For Each dbt As Data.DataTable In Me.Tables
            If dbt.GetType.Equals(objtype) Then Return CType(dbt, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
        Next
        return Nothing
    End Function

    Public ReadOnly Property _740_382() As _740_382DataTable
        Get
            Return Me.dt740_382
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the structure without rows into a new instance of this type. Its
    ''' cached fields are then bound by InitVars, otherwise _740_382 would return Nothing on the
    ''' copy.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim ds740_382 As ds740_382 = CType(MyBase.Clone, ds740_382)
        ds740_382.InitVars()
        Return ds740_382
    End Function

 

    ''' <summary>
    ''' Typed table with eleven columns: string fields capped by MaxLength, three integer system
    ''' columns, and a primary key on Chiave, Sys_ProcessId and Sys_UserNumber.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  
Public Class _740_382DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable

        Private dcFLAG As Global.System.Data.DataColumn
    
        Private dcDatVar As Global.System.Data.DataColumn
    
        Private dcOraVar As Global.System.Data.DataColumn
    
        Private dcFlagEdit As Global.System.Data.DataColumn
    
        Private dcChiave As Global.System.Data.DataColumn
    
        Private dcDescr As Global.System.Data.DataColumn
    
        Private dcManuale As Global.System.Data.DataColumn
    
        Private dcDataVar As Global.System.Data.DataColumn
    
        ''' <summary>
        ''' Auto-increment row identity. It is not part of the primary key, so two rows may differ
        ''' only by this value yet still collide on the key.
        ''' </summary>
        Private dcSys_Identity As Global.System.Data.DataColumn
    
        Private dcSys_ProcessId As Global.System.Data.DataColumn
    
        Private dcSys_UserNumber As Global.System.Data.DataColumn
    

        ''' <summary>
        ''' Full constructor: defines the columns through InitClass, then sets the framework base
        ''' properties. Its values must stay identical to those in the table-copy constructor below.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_382")
            Me.InitClass
            MyBase.NomeDatabase = "TELROTRO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema=""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs="daltadex"
        End Sub

        ''' <summary>
        ''' Table-copy constructor used during deserialization. It defines no columns itself and
        ''' relies on DataSet.Merge to add them, then on InitVars to bind the fields.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            MyBase.NomeDatabase = "TELROTRO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema=""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs="daltadex"
        End Sub

 
        ''' <summary>
        ''' Looks each column up by name. A missing name leaves the matching field Nothing, and the
        ''' row property that uses it then fails.
        ''' </summary>
        Friend Sub InitVars()

            Me.dcFLAG = MyBase.Columns("FLAG")
    
            Me.dcDatVar = MyBase.Columns("DatVar")
    
            Me.dcOraVar = MyBase.Columns("OraVar")
    
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
    
            Me.dcChiave = MyBase.Columns("Chiave")
    
            Me.dcDescr = MyBase.Columns("Descr")
    
            Me.dcManuale = MyBase.Columns("Manuale")
    
            Me.dcDataVar = MyBase.Columns("DataVar")
    
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
    
            Me.dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
    
            Me.dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
    
        End Sub

    
        ''' <summary>
        ''' Columns are added in a fixed order, and each string column gets a MaxLength. Assigning a
        ''' longer string, such as a 3-character Chiave, throws at assignment time.
        ''' </summary>
        Private Sub InitClass()
            Me.dcFLAG = New Global.System.Data.DataColumn("FLAG", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
    
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New Global.System.Data.DataColumn("DatVar", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
    
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New Global.System.Data.DataColumn("OraVar", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
    
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New Global.System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
    
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiave = New Global.System.Data.DataColumn("Chiave", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiave.MaxLength = 2
            ' The "PK" extended property marks only Chiave. The real primary key, set at the end
            ' of this method, spans three columns.
            Me.dcChiave.ExtendedProperties.Add("PK",True)
            MyBase.Columns.Add(Me.dcChiave)
            Me.dcDescr = New Global.System.Data.DataColumn("Descr", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDescr.MaxLength = 60
    
            MyBase.Columns.Add(Me.dcDescr)
            Me.dcManuale = New Global.System.Data.DataColumn("Manuale", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcManuale.MaxLength = 1
    
            MyBase.Columns.Add(Me.dcManuale)
            Me.dcDataVar = New Global.System.Data.DataColumn("DataVar", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDataVar.MaxLength = 8
    
            MyBase.Columns.Add(Me.dcDataVar)
            ' Auto-increment with seed 1 and step 1: the first row added gets 1, the next 2, and
            ' so on within this table instance.
            Me.dcSys_Identity = New Global.System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = false
            Me.dcSys_Identity.AutoIncrement = true
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
 
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_ProcessId = New Global.System.Data.DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSys_ProcessId)
            Me.dcSys_UserNumber = New Global.System.Data.DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSys_UserNumber)

            ' The final True makes this constraint the table's primary key. As a result, the three
            ' columns reject DBNull, each row must fill all three before it is added, and
            ' Rows.Find in FindByKey expects values in this column order.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Uqc740_382", New Global.System.Data.DataColumn() {Me.dcChiave, Me.dcSys_ProcessId, Me.dcSys_UserNumber}, True))
        End Sub


        Public ReadOnly Property FLAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property
    
        Public ReadOnly Property DatVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property
    
        Public ReadOnly Property OraVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property
    
        Public ReadOnly Property FlagEditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
    
        Public ReadOnly Property ChiaveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiave
            End Get
        End Property
    
        Public ReadOnly Property DescrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDescr
            End Get
        End Property
    
        Public ReadOnly Property ManualeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcManuale
            End Get
        End Property
    
        Public ReadOnly Property DataVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDataVar
            End Get
        End Property
    
        Public ReadOnly Property Sys_IdentityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
    
        Public ReadOnly Property Sys_ProcessIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_ProcessId
            End Get
        End Property
    
        Public ReadOnly Property Sys_UserNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_UserNumber
            End Get
        End Property
    
        ''' <summary>
        ''' Row count, including rows marked deleted but not yet accepted, because it reads
        ''' Rows.Count.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Positional access cast to the typed row. An index outside 0 to Count-1 throws from the
        ''' underlying row collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_382Row
            Get
                Return CType(Me.Rows(index), _740_382Row)
            End Get
        End Property

        ''' <summary>
        ''' The base Clone copies the columns and constraints, and InitVars binds the copy's column
        ''' fields, which would otherwise stay Nothing.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _740_382DataTable = CType(MyBase.Clone(), _740_382DataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Returns a detached typed row with defaults applied. It joins the table only after
        ''' Add_740_382Row.
        ''' </summary>
        Public Function New_740_382Row() As _740_382Row
            Return CType(Me.NewRow, _740_382Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the table entirely instead of marking it deleted, so no
        ''' pending deletion is left in the table's change tracking.
        ''' </summary>
        Public Sub Remove_740_382Row(ByVal row As _740_382Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_740_382Row(ByVal row As _740_382Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the underlying DataRow objects, which are _740_382Row instances because of
        ''' NewRowFromBuilder.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' Called by NewRow and by loading, so every row in this table is a _740_382Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _740_382Row(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class to the DataTable base, in line with NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_740_382Row)
        End Function

       ''' <summary>
       ''' Primary-key lookup; the values must be given in constraint order. For example,
       ''' FindByKey("AB", 7, 3) returns the row whose Chiave is "AB", Sys_ProcessId is 7 and
       ''' Sys_UserNumber is 3, or Nothing if there is none.
       ''' </summary>
       Public Function FindByKey(ByVal Chiave As string, ByVal Sys_ProcessId As integer, ByVal Sys_UserNumber As integer) As _740_382Row
           Return CType(Me.Rows.Find(New Object(){Chiave,Sys_ProcessId, Sys_UserNumber}),_740_382Row)
       End Function

    End Class

    ''' <summary>
    ''' Typed row whose properties read and write the cells of its owning table through the
    ''' framework base row helpers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  
Public Class _740_382Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Owning typed table, cached once so each property can reach its column objects.
        ''' </summary>
        Private dt740_382 As _740_382DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is already set by the row builder, so the cast to the typed table holds for
            ' rows built by NewRowFromBuilder.
            Me.dt740_382 = CType(Me.Table, _740_382DataTable)
        End Sub

    
        ''' <summary>
        ''' Each string property passes the current cell value and the column name to the base
        ''' helpers GetFieldString and SetField. Assigned values are still subject to the column's
        ''' MaxLength.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_382.FLAGColumn),Me.dt740_382.FLAGColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_382.FLAGColumn), Value,Me.dt740_382.FLAGColumn.ColumnName) 
            End Set
        End Property

    
        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_382.DatVarColumn),Me.dt740_382.DatVarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_382.DatVarColumn), Value,Me.dt740_382.DatVarColumn.ColumnName) 
            End Set
        End Property

    
        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_382.OraVarColumn),Me.dt740_382.OraVarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_382.OraVarColumn), Value,Me.dt740_382.OraVarColumn.ColumnName) 
            End Set
        End Property

    
        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_382.FlagEditColumn),Me.dt740_382.FlagEditColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_382.FlagEditColumn), Value,Me.dt740_382.FlagEditColumn.ColumnName) 
            End Set
        End Property

    
        Public Property Chiave() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_382.ChiaveColumn),Me.dt740_382.ChiaveColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_382.ChiaveColumn), Value,Me.dt740_382.ChiaveColumn.ColumnName) 
            End Set
        End Property

    
        Public Property Descr() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_382.DescrColumn),Me.dt740_382.DescrColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_382.DescrColumn), Value,Me.dt740_382.DescrColumn.ColumnName) 
            End Set
        End Property

    
        Public Property Manuale() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_382.ManualeColumn),Me.dt740_382.ManualeColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_382.ManualeColumn), Value,Me.dt740_382.ManualeColumn.ColumnName) 
            End Set
        End Property

    
        Public Property DataVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_382.DataVarColumn),Me.dt740_382.DataVarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_382.DataVarColumn), Value,Me.dt740_382.DataVarColumn.ColumnName) 
            End Set
        End Property

    
        ''' <summary>
        ''' Writing this auto-increment column overrides the generated number for this row. The
        ''' integer properties read through GetFieldInt.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dt740_382.Sys_IdentityColumn),Me.dt740_382.Sys_IdentityColumn.ColumnName)    
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_382.Sys_IdentityColumn), Value,Me.dt740_382.Sys_IdentityColumn.ColumnName) 
            End Set
        End Property

    
        Public Property Sys_ProcessId() As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dt740_382.Sys_ProcessIdColumn),Me.dt740_382.Sys_ProcessIdColumn.ColumnName)    
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_382.Sys_ProcessIdColumn), Value,Me.dt740_382.Sys_ProcessIdColumn.ColumnName) 
            End Set
        End Property

    
        Public Property Sys_UserNumber() As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dt740_382.Sys_UserNumberColumn),Me.dt740_382.Sys_UserNumberColumn.ColumnName)    
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_382.Sys_UserNumberColumn), Value,Me.dt740_382.Sys_UserNumberColumn.ColumnName) 
            End Set
        End Property

    End Class

End Class
