' Defines a typed ADO.NET DataSet holding one table named 740_176, with a nested typed table class
' that builds its columns, key and constraints, and a typed row class whose properties read and
' write fields through DataRowBase helpers. The dataset either builds the table in code through
' InitClass or, when deserialized, rebuilds it from an embedded XML schema. In either case the
' cached table and column fields are then bound through InitVars. Every path that creates tables
' outside InitClass calls InitVars afterwards: deserialization and both Clone overrides. Rows are
' created, added, removed and looked up through the typed table, and FindByKey relies on the
' five-column primary key.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase


<System.Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_176
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the single typed table, set by InitClass or InitVars and returned by the
    ''' _740_176 property; it is Nothing if the table is absent after deserialization.
    ''' </summary>
    Private dt740_176 As _740_176DataTable


    Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor that restores the schema first, then reads the data through
    ''' GetSerializationData into the structure rebuilt here.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)

        ' When the schema value is Nothing, control goes to InitClass, which builds the schema
        ' from code instead.
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))

        If Not strSchema Is Nothing Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            ' The typed table is created with only the schema table's name; its columns arrive
            ' through the Merge below, which adds the missing schema items because of
            ' MissingSchemaAction.Add.
            If Not (ds.Tables("740_176") Is Nothing) Then
                Me.Tables.Add(New _740_176DataTable(ds.Tables("740_176")))
            End If

            ' Dataset-level settings come from the serialized schema rather than from the defaults
            ' that InitClass would set.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars must follow the Merge: before it the typed table has no columns, and the
            ' cached column fields would stay Nothing.
            InitVars()
        Else
            InitClass()
        End If
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds dt740_176 and the table's column fields by name to the tables and columns that
    ''' currently exist; a missing table leaves the field Nothing and skips the column binding.
    ''' </summary>
    Friend Overloads Sub InitVars()

        dt740_176 = CType(Me.Tables("740_176"), _740_176DataTable)

        If Not (dt740_176 Is Nothing) Then
            dt740_176.InitVars()
        End If

    End Sub
	
    ''' <summary>
    ''' Builds the schema in code with constraints enforced, so the table's unique key is checked
    ''' whenever a row is added or changed.
    ''' </summary>
    Private Overloads Sub InitClass()
        Me.DataSetName = "ds740_176"
        Me.EnforceConstraints = True

        dt740_176 = New _740_176DataTable()
        Tables.Add(dt740_176)
		
    End Sub
    ''' <summary>
    ''' Returning False tells designers and property serializers not to persist the Tables and
    ''' Relations collections as properties; the constructor above reads the schema back from the
    ''' XmlSchema entry instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
	
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
	
    ''' <summary>
    ''' Matching uses Is on the exact runtime type, so a table whose type only derives from objtype
    ''' does not match; the first match wins, and Nothing is returned when no table matches.
    ''' </summary>
    Public Overloads Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        For Each dt As DataTable In Tables
            If dt.GetType Is objtype Then
                Return CType(dt, DataTableBase)
            End If
        Next
        Return Nothing
    End Function
	
    Public ReadOnly Property _740_176() As _740_176DataTable
        Get
            Return dt740_176
        End Get
    End Property
	
    ''' <summary>
    ''' MyBase.Clone copies structure but not data into a new ds740_176; InitVars then points the
    ''' clone's cached field at the clone's own table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_176 = CType(MyBase.Clone, ds740_176)
        cln.InitVars()
        Return cln
    End Function
	
    ''' <summary>
    ''' Typed table whose cached fields give direct access to its fourteen columns; it can also be
    ''' enumerated row by row.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_176DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column references cached for the typed accessors, filled by InitClass when the table is
        ''' built in code or by InitVars when the columns come from elsewhere.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_M As DataColumn
        Private dcM7c1 As DataColumn
        Private dcM7c2 As DataColumn
        Private dcM7c3 As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
		
        ''' <summary>
        ''' Builds the columns in code, then sets the persistence settings inherited from
        ''' DataTableBase.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_176")

            InitClass()
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"

        End Sub

        ''' <summary>
        ''' Takes only the name from the given table and creates no columns; the caller must add
        ''' them (the dataset does so through Merge) and then call InitVars. The persistence
        ''' settings are the same as in the other constructor.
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
        ''' Each column is looked up by name; a column absent from the table leaves its field
        ''' Nothing.
        ''' </summary>
        Friend Overloads Sub InitVars()
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadreDic = Columns("ChiavePadreDic")
            dcChiavePadreCustom = Columns("ChiavePadreCustom")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcCalc_M = Columns("Calc_M")
            dcM7c1 = Columns("M7c1")
            dcM7c2 = Columns("M7c2")
            dcM7c3 = Columns("M7c3")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")
        End Sub

        Private Overloads Sub InitClass()
            ' MaxLength caps string values: assigning a two-character value to FLAG, whose limit
            ' is 1, is rejected by ADO.NET with an exception.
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
            ' The PK extended property marks the three key columns as metadata for other code;
            ' ADO.NET itself does not act on extended properties.
            dcChiavePadreDic.ExtendedProperties.Add("PK", true)
            Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", true)
            Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", true)
            Columns.Add(dcChiaveCustom)
            dcCalc_M = New DataColumn("Calc_M", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalc_M)
            dcM7c1 = New DataColumn("M7c1", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcM7c1)
            dcM7c2 = New DataColumn("M7c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcM7c2)
            dcM7c3 = New DataColumn("M7c3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcM7c3)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3

            Columns.Add(dcSys_NumArc)

            ' ADO.NET numbers Sys_Identity when rows are created: with seed 1 and step 1, the
            ' first new rows of this table instance get 1, 2, 3 and so on.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False

            dcSys_Identity.AutoIncrement = True

            dcSys_Identity.AutoIncrementSeed = 1

            dcSys_Identity.AutoIncrementStep = 1

            Columns.Add(dcSys_Identity)

            ' Sys_NumDic has no default value and rejects nulls, so a row must have it set before
            ' it is added to the table.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False

            Columns.Add(dcSys_NumDic)
            ' Marking the unique constraint as primary key makes these five columns the table's
            ' PrimaryKey. That also sets AllowDBNull to False on each of them, so the key fields
            ' must be filled before a row is added, and it lets FindByKey use Rows.Find.
            Constraints.Add(New UniqueConstraint("Uqc740_176", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))

        End Sub
		
        ''' <summary>
        ''' The row class uses these accessors to index its fields; they return the cached fields,
        ''' so they are Nothing until InitClass or InitVars has run.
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
		
        Public ReadOnly Property M7c1Column() As DataColumn
            Get
                Return dcM7c1
            End Get
        End Property
		
        Public ReadOnly Property M7c2Column() As DataColumn
            Get
                Return dcM7c2
            End Get
        End Property
		
        Public ReadOnly Property M7c3Column() As DataColumn
            Get
                Return dcM7c3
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
        ''' Count and Item read Rows directly; Item casts the row, and an index outside 0 to Count-1
        ''' throws from the Rows collection.
        ''' </summary>
        Public ReadOnly Property Count() As Int32
            Get
                Return Rows.Count
            End Get
        End Property		
        Public Default ReadOnly Property Item(ByVal index As Int32) As _740_176Row
            Get
                Return CType(Rows(index), _740_176Row)
            End Get
        End Property
		
        ''' <summary>
        ''' Copies structure only; InitVars rebinds the clone's column fields to the columns in the
        ''' copy rather than those of this table.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_176DataTable = CType(MyBase.Clone, _740_176DataTable)
            cln.InitVars()
            Return cln
        End Function
		
        ''' <summary>
        ''' NewRow yields a _740_176Row because NewRowFromBuilder is overridden below; the row stays
        ''' detached until it is passed to Add_740_176Row.
        ''' </summary>
        Public Function New_740_176Row() As _740_176Row
            Return CType(NewRow, _740_176Row)
        End Function
		
        Public Sub Remove_740_176Row(ByVal row As _740_176Row)
            Rows.Remove(row)
        End Sub
		
        ''' <summary>
        ''' Adding the row enforces the unique key and the non-null rules; Sys_Identity was already
        ''' assigned when the row was created.
        ''' </summary>
        Public Sub Add_740_176Row(ByVal row As _740_176Row)
            Rows.Add(row)
        End Sub
		
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator
        End Function
		
        ''' <summary>
        ''' Overriding both NewRowFromBuilder and GetRowType makes every row this table creates or
        ''' loads a _740_176Row, so the casts in Item and New_740_176Row hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_176Row(builder)
        End Function
		
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_176Row)
        End Function
		
        ''' <summary>
        ''' Key values must be passed in the same order as the constraint's columns; Rows.Find
        ''' returns Nothing, and so does this method, when no row has that key.
        ''' </summary>
        Public Function FindByKey(
        ByVal ChiavePadreDic As String, _
        ByVal ChiavePadreCustom As String, _
        ByVal ChiaveCustom As String, _
        ByVal Sys_NumArc As String, _
        ByVal Sys_Identity As Integer) As _740_176Row
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_176Row)
        End Function
    End Class
	
    ''' <summary>
    ''' Typed row whose properties route each read and write through the DataRowBase helpers,
    ''' passing the column name along with the value.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_176Row
        Inherits DataRowBase
		
        ''' <summary>
        ''' Owning table captured at construction, used to reach the column objects on every field
        ''' access.
        ''' </summary>
        Private dt740_176 As _740_176DataTable
		
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_176 = CType(Table, _740_176DataTable)
        End Sub
		
        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_176.FLAGColumn), dt740_176.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_176.FLAGColumn), Value, dt740_176.FLAGColumn.ColumnName)
            End Set
        End Property		
		
        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_176.DatVarColumn), dt740_176.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_176.DatVarColumn), Value, dt740_176.DatVarColumn.ColumnName)
            End Set
        End Property		
		
        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_176.OraVarColumn), dt740_176.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_176.OraVarColumn), Value, dt740_176.OraVarColumn.ColumnName)
            End Set
        End Property		
		
        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_176.FlagEditColumn), dt740_176.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_176.FlagEditColumn), Value, dt740_176.FlagEditColumn.ColumnName)
            End Set
        End Property		
		
        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_176.ChiavePadreDicColumn), dt740_176.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_176.ChiavePadreDicColumn), Value, dt740_176.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property		
		
        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_176.ChiavePadreCustomColumn), dt740_176.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_176.ChiavePadreCustomColumn), Value, dt740_176.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property		
		
        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_176.ChiaveCustomColumn), dt740_176.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_176.ChiaveCustomColumn), Value, dt740_176.ChiaveCustomColumn.ColumnName)
            End Set
        End Property		
		
        Public Property Calc_M() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_176.Calc_MColumn), dt740_176.Calc_MColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Only 0 and 1 pass: the value's text is searched for in the string 0|1. A value
                ' of 1 is found and stored, while 2 or -1 is not found, so a message box is shown
                ' and the field keeps its previous value.
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_M della tabella 740_176", Value.ToString))
                Else
                    MyBase.SetField(Me(dt740_176.Calc_MColumn), Value, dt740_176.Calc_MColumn.ColumnName)
                End If
            End Set
        End Property		
		
        Public Property M7c1() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_176.M7c1Column), dt740_176.M7c1Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me(dt740_176.M7c1Column), Value, dt740_176.M7c1Column.ColumnName)
            End Set
        End Property		
		
        Public Property M7c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_176.M7c2Column), dt740_176.M7c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_176.M7c2Column), Value, dt740_176.M7c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overload that lets the caller choose the bolNegative argument for GetFieldlong; the
        ''' plain M7c2 getter always passes False.
        ''' </summary>
        Public ReadOnly Property M7c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_176.M7c2Column), dt740_176.M7c2Column.ColumnName, bolNegative)
            End Get
        End Property		
		
        Public Property M7c3() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_176.M7c3Column), dt740_176.M7c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_176.M7c3Column), Value, dt740_176.M7c3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as the M7c2 overload: the caller's bolNegative flag reaches GetFieldlong,
        ''' whereas the plain getter passes False.
        ''' </summary>
        Public ReadOnly Property M7c3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_176.M7c3Column), dt740_176.M7c3Column.ColumnName, bolNegative)
            End Get
        End Property		
		
        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_176.Sys_NumArcColumn), dt740_176.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_176.Sys_NumArcColumn), Value, dt740_176.Sys_NumArcColumn.ColumnName)
            End Set
        End Property		
		
        ''' <summary>
        ''' Sys_Identity can also be set directly, overriding the auto-increment value; a value that
        ''' gives the row the same full five-column key as another row is rejected by the unique
        ''' constraint.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return MyBase.GetFieldInt(Me(dt740_176.Sys_IdentityColumn), dt740_176.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                MyBase.SetField(Me(dt740_176.Sys_IdentityColumn), Value, dt740_176.Sys_IdentityColumn.ColumnName)
            End Set
        End Property		
		
        ''' <summary>
        ''' Sys_NumDic must hold a value before the row is added, because its column rejects nulls
        ''' and has no default.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                Return MyBase.GetFieldInt(Me(dt740_176.Sys_NumDicColumn), dt740_176.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                MyBase.SetField(Me(dt740_176.Sys_NumDicColumn), Value, dt740_176.Sys_NumDicColumn.ColumnName)
            End Set
        End Property		
    End Class
	
End Class
