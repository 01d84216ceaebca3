' Defines a typed DataSet with one table named 740_509, which has fixed-length string columns, an
' Int64 amount, an auto-increment identity and a five-column primary key. The outer class builds
' that table in one of two ways: InitClass creates it from scratch, or the serialization
' constructor rebuilds it from an XML schema stored in SerializationInfo. In both cases the typed
' field must end up pointing at the live table, which is why InitVars runs after deserialization
' and Clone. The nested table class caches its DataColumn objects in fields, and InitVars must
' refill those fields whenever columns come from somewhere other than its own InitClass. The row
' class reads and writes each column through the owning table's cached columns and the base-class
' GetField/SetField helpers.
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable()> _
<System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_509
	Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the single table; the _740_509 property returns it directly, so it must
    ''' be re-bound whenever the Tables collection is rebuilt.
    ''' </summary>
    Private dt740_509 As _740_509DataTable
	
	Public Sub New()
		MyBase.New()
		InitClass()

	End Sub
	
	''' <summary>
	''' Deserialization path: when a schema string is present, the table and its columns are rebuilt
	''' from that schema instead of from InitClass, and the row data is loaded afterwards.
	''' </summary>
	Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
		MyBase.New()
        Dim strSchema As String = info.GetValue("XmlSchema", GetType(System.String))
		If strSchema IsNot Nothing Then
			Dim ds As DataSet = New DataSet()
			' The schema is loaded into a temporary untyped DataSet first, so its table and column
			' definitions can be read before anything is added to this instance.
			ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
			If (ds.Tables("740_509") IsNot Nothing) Then
				' The typed table's DataTable constructor copies only the name and skips
				' InitClass, so the table starts with no columns here.
				Me.Tables.Add(New _740_509DataTable(ds.Tables("740_509")))
			End If
			Me.DataSetName = ds.DataSetName
			Me.EnforceConstraints = ds.EnforceConstraints
			' Merging with MissingSchemaAction.Add copies the schema's columns and constraints
			' into the empty typed table that has the same name.
			Me.Merge(ds, False, MissingSchemaAction.Add)
			' Runs only after the merge, so that the column lookups in the table's InitVars find
			' the merged columns.
			InitVars()
		Else
			InitClass()
		End If
		' Loads the serialized rows into the tables built above, which is why the schema has to be
		' in place first.
		Me.GetSerializationData(info, context)
	End Sub
	
	''' <summary>
	''' Looks the table up by name, not by reference, so it works after deserialization or cloning;
	''' if no table named 740_509 exists, the field stays Nothing and the column binding is skipped.
	''' </summary>
	Friend Sub InitVars()
        dt740_509 = DirectCast(Tables("740_509"), _740_509DataTable)
        If dt740_509 IsNot Nothing Then dt740_509.InitVars()
    End Sub
	
	''' <summary>
	''' Fresh-instance path: adds a table whose columns and unique key come from the table's own
	''' InitClass.
	''' </summary>
	Private Sub InitClass()
		Me.DataSetName = "ds740_509"
		Me.EnforceConstraints = True

        dt740_509 = New _740_509DataTable()
        Tables.Add(dt740_509)
    End Sub
	
	''' <summary>
	''' Returning False keeps the Tables and Relations collections out of design-time serialization,
	''' because they are rebuilt by InitClass or by the schema path.
	''' </summary>
	Protected Overrides Function ShouldSerializeTables() As Boolean
		Return False
	End Function
	
	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return False
	End Function
	
	''' <summary>
	''' Matches on exact runtime type, so passing a base type such as DataTableBase finds nothing;
	''' returns Nothing when no table matches.
	''' </summary>
	Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
		For Each table As DataTable In Tables
			If objtype.Equals(table.GetType()) Then
				Return DirectCast(table, DataTableBase)
			End If
		Next 
		Return Nothing
	End Function

    Public ReadOnly Property _740_509() As _740_509DataTable
        Get
            Return dt740_509
        End Get
    End Property
	
	''' <summary>
	''' The base Clone copies the schema into a new instance of this type; InitVars then points the
	''' typed field at the copy's own table.
	''' </summary>
	Public Overrides Function Clone() As DataSet
		Dim objds As ds740_509 = DirectCast(MyBase.Clone(), ds740_509)
		objds.InitVars()
		Return objds
	End Function
	
	
	
	''' <summary>
	''' Typed table: it creates or binds its columns, exposes them, and makes every row it produces
	''' a _740_509Row.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()> _
	 Public Class _740_509DataTable
		Inherits DataTableBase
		Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column fields are filled either by InitClass, when the columns are created, or by
        ''' InitVars, when they already exist; row properties read these fields on every access.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcCodFis As DataColumn
        Private dcImposta As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
		
		''' <summary>
		''' Builds the columns itself and then sets the base-class properties that the framework
		''' layer reads.
		''' </summary>
		Friend Sub New()
			MyBase.New("740_509")
			InitClass()
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub
		
		''' <summary>
		''' Sets the same base-class properties as the parameterless constructor, but adds no
		''' columns; the caller must add them, for example through a merge, and then call InitVars.
		''' </summary>
		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub
		
		''' <summary>
		''' A name that is not present in Columns yields Nothing, and any row property that uses
		''' that column then fails.
		''' </summary>
		Friend Sub InitVars()
        	dcFLAG        = MyBase.Columns("FLAG")
        	dcDatVar      = MyBase.Columns("DatVar")
        	dcOraVar      = MyBase.Columns("OraVar")
        	dcFlagEdit    = MyBase.Columns("FlagEdit")
        	dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
        	dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
        	dcChiaveCustom = MyBase.Columns("ChiaveCustom")
        	dcChiaveMov   = MyBase.Columns("ChiaveMov")
        	dcCodFis      = MyBase.Columns("CodFis")
        	dcImposta     = MyBase.Columns("Imposta")
        	dcSys_NumArc  = MyBase.Columns("Sys_NumArc")
        	dcSys_Identity = MyBase.Columns("Sys_Identity")
        	dcSys_NumDic  = MyBase.Columns("Sys_NumDic")
        End Sub
		
		''' <summary>
		''' String columns carry a MaxLength, so storing a longer value raises an error; for
		''' example, OraVar accepts "1230" but rejects "12300".
		''' </summary>
		Private Sub InitClass()
        	dcFLAG        = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
        	dcFLAG.MaxLength = 1
        	MyBase.Columns.Add(dcFLAG)
        	dcDatVar      = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
        	dcDatVar.MaxLength = 6
        	MyBase.Columns.Add(dcDatVar)
        	dcOraVar      = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
        	dcOraVar.MaxLength = 4
        	MyBase.Columns.Add(dcOraVar)
        	dcFlagEdit    = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
        	dcFlagEdit.MaxLength = 1
        	MyBase.Columns.Add(dcFlagEdit)
        	dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
        	dcChiavePadreDic.MaxLength = 4
        	' Marks this column with a PK extended property. That set of marked columns differs
        	' from the unique constraint below, which leaves out CodFis and includes Sys_NumArc.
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
        	dcChiaveMov   = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
        	dcChiaveMov.MaxLength = 4
        	dcChiaveMov.ExtendedProperties.Add("PK", True)
        	MyBase.Columns.Add(dcChiaveMov)
        	dcCodFis      = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
        	dcCodFis.MaxLength = 16
        	dcCodFis.ExtendedProperties.Add("PK", True)
        	MyBase.Columns.Add(dcCodFis)
        	' Imposta is the only column with no MaxLength and no null restriction.
        	dcImposta     = New DataColumn("Imposta", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        	MyBase.Columns.Add(dcImposta)
        	dcSys_NumArc  = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
        	dcSys_NumArc.MaxLength = 3
        	MyBase.Columns.Add(dcSys_NumArc)
        	' New rows receive 1, 2, 3 and so on from the auto-increment, so this non-null column
        	' needs no value from the caller.
        	dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
        	dcSys_Identity.AllowDBNull = false
        	dcSys_Identity.AutoIncrement = true
        	dcSys_Identity.AutoIncrementSeed = 1
        	dcSys_Identity.AutoIncrementStep = 1
        	MyBase.Columns.Add(dcSys_Identity)
        	' Non-null with no default, so a row must have Sys_NumDic set before it can be added
        	' to the table.
        	dcSys_NumDic  = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
        	dcSys_NumDic.AllowDBNull = false
        	MyBase.Columns.Add(dcSys_NumDic)

            ' Passing True makes these five columns the table's primary key; this disallows nulls
            ' in them, and Rows.Find inside FindByKey depends on it.
            Me.Constraints.Add(New UniqueConstraint("Uqc740_509", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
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
		
		Public ReadOnly Property ChiaveMovColumn() As DataColumn
			Get
				Return dcChiaveMov
			End Get
		End Property
		
		Public ReadOnly Property CodFisColumn() As DataColumn
			Get
				Return dcCodFis
			End Get
		End Property
		
		Public ReadOnly Property ImpostaColumn() As DataColumn
			Get
				Return dcImposta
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
		''' Rows.Count also counts rows marked Deleted that have not yet been accepted.
		''' </summary>
		Public ReadOnly Property Count() As Integer
			Get
				Return Me.Rows.Count
			End Get
		End Property
		
		''' <summary>
		''' The cast succeeds because NewRowFromBuilder makes every row a _740_509Row; an index
		''' outside the row range throws.
		''' </summary>
		Public Default ReadOnly Property Item(ByVal index As Integer) As _740_509Row
			Get
				Return DirectCast(Me.Rows(index), _740_509Row)
			End Get
		End Property
		
		Public Overrides Function Clone() As DataTable
			Dim objTable As _740_509DataTable = DirectCast(MyBase.Clone(), _740_509DataTable)
			objTable.InitVars()
			Return objTable
		End Function
		
		''' <summary>
		''' Returns a detached row that has this table's columns; it joins the table only through
		''' Add_740_509Row.
		''' </summary>
		Public Function New_740_509Row() As _740_509Row
			Return DirectCast(Me.NewRow(), _740_509Row)
		End Function
		
		''' <summary>
		''' Rows.Remove takes the row out of the collection entirely instead of marking it Deleted,
		''' so no pending delete is left to track.
		''' </summary>
		Public Sub Remove_740_509Row(ByVal row As _740_509Row)
			Me.Rows.Remove(row)
		End Sub
		
		Public Sub Add_740_509Row(ByVal row As _740_509Row)
			Me.Rows.Add(row)
		End Sub
        
        ''' <summary>
        ''' Enumerates the rows as untyped objects, so callers that use For Each must cast each one
        ''' to _740_509Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

		''' <summary>
		''' Every row created by NewRow, a load or a merge passes through here, which is what makes
		''' the casts elsewhere hold.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			Return New _740_509Row(builder)
		End Function
		
		Protected Overrides Function GetRowType() As System.Type
			Return GetType(_740_509Row)
		End Function

        ''' <summary>
        ''' Arguments must follow the constraint's column order: ChiavePadreDic, ChiavePadreCustom,
        ''' ChiaveCustom, ChiaveMov, Sys_NumArc. Returns Nothing when no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_509Row
            Return DirectCast(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_509Row)
        End Function
		
	End Class
	
	
	''' <summary>
	''' Typed row: each property maps one column onto a base-class getter or setter and passes the
	''' column name along.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()> _
	Public Class _740_509Row
		Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
		
		''' <summary>
		''' Cached once at construction, because a row never changes its owning table.
		''' </summary>
		Private dt740_509 As _740_509DataTable
		
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.new(rb)
        	dt740_509 = DirectCast(Me.Table, _740_509DataTable)
        End Sub

        ''' <summary>
        ''' Reads the current value through the table's cached column; if InitVars has not bound the
        ''' columns, every property of this kind fails.
        ''' </summary>
        Public Property FLAG() As String
            Get
            	Return Me.GetFieldString(Me(dt740_509.FLAGColumn), dt740_509.FLAGColumn.ColumnName)
			End Get
            Set(value As String)
				Me.SetField(Me(dt740_509.FLAGColumn),  value, dt740_509.FLAGColumn.ColumnName)
			End Set
		End Property
		
        Public Property DatVar() As String
            Get
            	Return Me.GetFieldString(Me(dt740_509.DatVarColumn), dt740_509.DatVarColumn.ColumnName)
			End Get
            Set(value As String)
				Me.SetField(Me(dt740_509.DatVarColumn),  value, dt740_509.DatVarColumn.ColumnName)
			End Set
		End Property
		
        Public Property OraVar() As String
            Get
            	Return Me.GetFieldString(Me(dt740_509.OraVarColumn), dt740_509.OraVarColumn.ColumnName)
			End Get
            Set(value As String)
				Me.SetField(Me(dt740_509.OraVarColumn),  value, dt740_509.OraVarColumn.ColumnName)
			End Set
		End Property
		
        Public Property FlagEdit() As String
            Get
            	Return Me.GetFieldString(Me(dt740_509.FlagEditColumn), dt740_509.FlagEditColumn.ColumnName)
			End Get
            Set(value As String)
				Me.SetField(Me(dt740_509.FlagEditColumn),  value, dt740_509.FlagEditColumn.ColumnName)
			End Set
		End Property
		
        Public Property ChiavePadreDic() As String
            Get
            	Return Me.GetFieldString(Me(dt740_509.ChiavePadreDicColumn), dt740_509.ChiavePadreDicColumn.ColumnName)
			End Get
            Set(value As String)
				Me.SetField(Me(dt740_509.ChiavePadreDicColumn),  value, dt740_509.ChiavePadreDicColumn.ColumnName)
			End Set
		End Property
		
        Public Property ChiavePadreCustom() As String
            Get
            	Return Me.GetFieldString(Me(dt740_509.ChiavePadreCustomColumn), dt740_509.ChiavePadreCustomColumn.ColumnName)
			End Get
            Set(value As String)
				Me.SetField(Me(dt740_509.ChiavePadreCustomColumn),  value, dt740_509.ChiavePadreCustomColumn.ColumnName)
			End Set
		End Property
		
        Public Property ChiaveCustom() As String
            Get
            	Return Me.GetFieldString(Me(dt740_509.ChiaveCustomColumn), dt740_509.ChiaveCustomColumn.ColumnName)
			End Get
            Set(value As String)
				Me.SetField(Me(dt740_509.ChiaveCustomColumn),  value, dt740_509.ChiaveCustomColumn.ColumnName)
			End Set
		End Property
		
        Public Property ChiaveMov() As String
            Get
            	Return Me.GetFieldString(Me(dt740_509.ChiaveMovColumn), dt740_509.ChiaveMovColumn.ColumnName)
			End Get
            Set(value As String)
				Me.SetField(Me(dt740_509.ChiaveMovColumn),  value, dt740_509.ChiaveMovColumn.ColumnName)
			End Set
		End Property
		
        Public Property CodFis() As String
            Get
            	Return Me.GetFieldString(Me(dt740_509.CodFisColumn), dt740_509.CodFisColumn.ColumnName)
			End Get
            Set(value As String)
				Me.SetField(Me(dt740_509.CodFisColumn),  value, dt740_509.CodFisColumn.ColumnName)
			End Set
		End Property
		
        ''' <summary>
        ''' Passes False as the helper's third argument; the parameterised overload below lets the
        ''' caller choose that flag.
        ''' </summary>
        Public Property Imposta() As Int64
            Get
            	Return Me.GetFieldlong(Me(dt740_509.ImpostaColumn), dt740_509.ImpostaColumn.ColumnName, False)
			End Get
            Set(value As Int64)
				Me.SetField(Me(dt740_509.ImpostaColumn),  value, dt740_509.ImpostaColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' Same read as Imposta, except that the caller supplies the third argument to
		''' GetFieldlong.
		''' </summary>
		Public ReadOnly Property Imposta(ByVal bolNegative As Boolean) As Int64
			Get
            	Return Me.GetFieldlong(Me(dt740_509.ImpostaColumn), dt740_509.ImpostaColumn.ColumnName, bolNegative)
			End Get
		End Property
		
        Public Property Sys_NumArc() As String
            Get
            	Return Me.GetFieldString(Me(dt740_509.Sys_NumArcColumn), dt740_509.Sys_NumArcColumn.ColumnName)
			End Get
            Set(value As String)
				Me.SetField(Me(dt740_509.Sys_NumArcColumn),  value, dt740_509.Sys_NumArcColumn.ColumnName)
			End Set
		End Property
		
        ''' <summary>
        ''' The setter can overwrite the value the auto-increment assigned.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
            	Return Me.GetFieldInt(Me(dt740_509.Sys_IdentityColumn), dt740_509.Sys_IdentityColumn.ColumnName)
			End Get
            Set(value As Int32)
				Me.SetField(Me(dt740_509.Sys_IdentityColumn),  value, dt740_509.Sys_IdentityColumn.ColumnName)
			End Set
		End Property
		
        ''' <summary>
        ''' Must be set before the row is added, because the column allows no nulls and has no
        ''' default.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
            	Return Me.GetFieldInt(Me(dt740_509.Sys_NumDicColumn), dt740_509.Sys_NumDicColumn.ColumnName)
			End Get
            Set(value As Int32)
				Me.SetField(Me(dt740_509.Sys_NumDicColumn),  value, dt740_509.Sys_NumDicColumn.ColumnName)
			End Set
		End Property
		
	End Class
	
End Class
