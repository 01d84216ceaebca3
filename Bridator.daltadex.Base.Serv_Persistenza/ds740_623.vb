' Defines a serializable typed DataSet holding one table named 740_623 with fourteen columns, plus
' typed table and row classes that expose those columns as properties. A new ds740_623 builds its
' schema through InitClass, while a deserialized one rebuilds it from the XmlSchema string in the
' serialization info, merges it in and then calls InitVars so the cached table and column fields
' point at the objects really held in the collections. Every typed row accessor reaches its cell
' through the owning table's cached column fields, so those fields must be bound before any
' property is used. Rows are looked up by a five-column primary key.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System
Imports System.Data
Imports System.Xml
Imports System.Runtime.Serialization
Imports System.Collections

''' <summary>
''' The DataSet keeps a single table, and the _740_623 property hands it out through a cached field
''' rather than a lookup by name.
''' </summary>
<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_623
	Inherits DataSetBase

	''' <summary>
	''' Bound by InitClass for a new instance and by InitVars after deserialization or Clone; it is
	''' Nothing if no table named 740_623 is present.
	''' </summary>
	Private dt740_623 As _740_623DataTable

#Region "Costruttore"
	''' <summary>
	''' A parameterless construction always produces the full schema: the dataset name, enforced
	''' constraints, and one typed table with its columns and key.
	''' </summary>
	Public Sub New()
		MyBase.New()
		Me.InitClass()
	End Sub

	#End Region

#Region "Gestione Schema"
	''' <summary>
	''' Deserialization path: the schema arrives as the XmlSchema string in the serialization info,
	''' and GetValue throws if that entry is absent.
	''' </summary>
	Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
		Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)

		' When the stored schema is Nothing the instance falls back to the same schema a new one
		' gets.
		If (Not (strSchema) Is Nothing) Then
			Dim ds As DataSet = New DataSet()
			ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
			
				' Only the 740_623 table is wrapped in the typed class; any other table in the
				' schema reaches this DataSet through the Merge below as a plain DataTable.
				If (Not (ds.Tables("740_623")) Is Nothing) Then
					' The typed table built from ds holds only the table name, because this
					' constructor does not run InitClass; its columns arrive through the Merge
					' that follows.
					MyBase.Tables.Add(New _740_623DataTable(ds.Tables("740_623")))
				End If
			
			' Name and constraint setting are copied before merging, so the constraint setting is
			' already in force when the schema is merged in.
			Me.DataSetName = ds.DataSetName
			Me.EnforceConstraints = ds.EnforceConstraints
			' MissingSchemaAction.Add creates every column and constraint of ds that the tables
			' here lack, which is how the empty typed table receives its columns.
			Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
			' InitVars must follow the Merge: before it the typed table has no columns, so its
			' cached column fields would all be Nothing.
			Me.InitVars()
		Else
			Me.InitClass()
		End If
		' The row data is read from the serialization info only after the schema is in place, so
		' the rows land in the typed table.
		MyBase.GetSerializationData(info, context)
	End Sub

	''' <summary>
	''' Rebinds by name; if no table named 740_623 exists the field stays Nothing and the column
	''' rebinding is skipped.
	''' </summary>
	Friend Sub InitVars()
		Me.dt740_623 = CType(MyBase.Tables("740_623"), _740_623DataTable)
		If (Not (Me.dt740_623) Is Nothing) Then
			Me.dt740_623.InitVars()
		End If
	End Sub

	''' <summary>
	''' EnforceConstraints is True, so the unique key and the non-null rules of the table are
	''' checked as rows are added or changed.
	''' </summary>
	Private Sub InitClass()
		MyBase.DataSetName = "ds740_623"
		MyBase.EnforceConstraints = True

		Me.dt740_623 = New _740_623DataTable()
		MyBase.Tables.Add(Me.dt740_623)
	End Sub
	''' <summary>
	''' Returning False keeps the Tables collection out of designer serialization; the schema is
	''' carried by the XmlSchema entry instead.
	''' </summary>
	Protected Overrides Function ShouldSerializeTables() As Boolean
		Return False
	End Function
	
	''' <summary>
	''' Same as for Tables: relations are not written out as a property of their own.
	''' </summary>
	Protected Overrides Function ShouldSerializeRelations() As Boolean
       Return False
   End Function

#End Region
	
''' <summary>
''' Returns the first table whose runtime type equals objtype exactly; a table of a derived type
''' does not match. When nothing matches, including on an empty Tables collection, the result is
''' Nothing. Under Option Strict Off the DataTable found is converted to DataTableBase implicitly on
''' return.
''' </summary>
Public Overloads Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
Dim dttbl As DataTable	
For Each dttbl In Me.Tables
	If Object.Equals(dttbl.GetType, objtype) Then
		Return dttbl
	End If
Next
Return Nothing
End Function

''' <summary>
''' Returns the cached field, so its result depends on InitClass or InitVars having run.
''' </summary>
Public ReadOnly Property _740_623() As _740_623DataTable
Get
	Return Me.dt740_623
End Get
End Property

	''' <summary>
	''' MyBase.Clone copies the schema without rows; InitVars then binds the copy's cached field to
	''' the 740_623 table that the copy's own Tables collection holds.
	''' </summary>
	Public Overrides Function Clone() As DataSet
		Dim ds As ds740_623 = CType(MyBase.Clone(), ds740_623)
		ds.InitVars()
		Return ds
	End Function

#Region "Classe _740_623DataTable "

''' <summary>
''' Typed wrapper over the 740_623 table: column fields are cached for the row accessors, and
''' NewRowFromBuilder and GetRowType make every row it creates a _740_623Row.
''' </summary>
<System.Diagnostics.DebuggerStepThrough()>  _
Public Class _740_623DataTable
	Inherits DataTableBase
	Implements System.Collections.IEnumerable

		''' <summary>
		''' Each column field below is set either by InitClass when the column is created or by
		''' InitVars when it is looked up by name; the row properties read them without checking for
		''' Nothing.
		''' </summary>
		Private dcFLAG As DataColumn
		Private dcDatVar As DataColumn
		Private dcOraVar As DataColumn
		Private dcFlagEdit As DataColumn
		Private dcChiavePadreDic As DataColumn
		Private dcChiavePadreCustom As DataColumn
		Private dcChiaveCustom As DataColumn
		Private dcC16ReddSettTur As DataColumn
		Private dcC16TassOrd As DataColumn
		Private dcC16ImpSost As DataColumn
		Private dcC16RitImpSost As DataColumn
		Private dcSys_NumArc As DataColumn
		Private dcSys_Identity As DataColumn
		Private dcSys_NumDic As DataColumn

	''' <summary>
	''' Used for a new table: InitClass runs first, so all fourteen columns and the unique key exist
	''' before the base settings are assigned.
	''' </summary>
	Friend Sub New()
		MyBase.New("740_623")
                    Me.InitClass()
						' These five base settings are fixed constants, identical in both
						' constructors.
						MyBase.NomeDatabase = "TELROTRO-2025"
						MyBase.YearForDbUnico = "2025"
						MyBase.Schema = ""
						MyBase.OrdineAggiornamento = 0
						MyBase.ProgramNs = "daltadex" 
	End Sub

	''' <summary>
	''' Only the name of the given table is used; its columns are not copied, so the new table
	''' starts empty and its column fields stay Nothing until columns are merged in and InitVars
	''' runs.
	''' </summary>
	Friend Sub New(ByVal table As DataTable)
		MyBase.New(table.TableName)
								MyBase.NomeDatabase = "TELROTRO-2025"
								MyBase.YearForDbUnico = "2025"
								MyBase.Schema = ""
								MyBase.OrdineAggiornamento = 0
								MyBase.ProgramNs = "daltadex"
	End Sub

	''' <summary>
	''' Looks each column up by name; DataColumnCollection returns Nothing for a missing name, so a
	''' schema lacking a column leaves that field Nothing and only the matching row property fails
	''' when used.
	''' </summary>
	Friend Sub InitVars()

                   Me.dcFLAG = Me.Columns("FLAG")
                   Me.dcDatVar = Me.Columns("DatVar")
                   Me.dcOraVar = Me.Columns("OraVar")
                   Me.dcFlagEdit = Me.Columns("FlagEdit")
                   Me.dcChiavePadreDic = Me.Columns("ChiavePadreDic")
                   Me.dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
                   Me.dcChiaveCustom = Me.Columns("ChiaveCustom")
                   Me.dcC16ReddSettTur = Me.Columns("C16ReddSettTur")
                   Me.dcC16TassOrd = Me.Columns("C16TassOrd")
                   Me.dcC16ImpSost = Me.Columns("C16ImpSost")
                   Me.dcC16RitImpSost = Me.Columns("C16RitImpSost")
                   Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
                   Me.dcSys_Identity = Me.Columns("Sys_Identity")
                   Me.dcSys_NumDic = Me.Columns("Sys_NumDic")
               End Sub
	''' <summary>
	''' Builds the columns in a fixed order: eight string columns with a MaxLength, four Int64
	''' columns, then two Int32 columns, followed by the five-column unique key.
	''' </summary>
	Private Sub InitClass()
   
       Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
                ' MaxLength limits string length in characters; DatVar below, for instance,
                ' accepts "ABCDEF" but rejects a seven-character value with an exception when it
                ' is stored.
                dcFLAG.MaxLength = 1 

       MyBase.Columns.Add(Me.dcFLAG)
       Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
                dcDatVar.MaxLength = 6 

       MyBase.Columns.Add(Me.dcDatVar)
       Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
                dcOraVar.MaxLength = 4 

       MyBase.Columns.Add(Me.dcOraVar)
       Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
                dcFlagEdit.MaxLength = 1 

       MyBase.Columns.Add(Me.dcFlagEdit)
       Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
                dcChiavePadreDic.MaxLength = 4 

       ' The PK extended property marks only three columns, while the unique key at the end of
       ' this method covers five.
       dcChiavePadreDic.ExtendedProperties.Add( "PK",  true )
       MyBase.Columns.Add(Me.dcChiavePadreDic)
       Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
                dcChiavePadreCustom.MaxLength = 3 

       dcChiavePadreCustom.ExtendedProperties.Add( "PK",  true )
       MyBase.Columns.Add(Me.dcChiavePadreCustom)
       Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
                dcChiaveCustom.MaxLength = 3 

       dcChiaveCustom.ExtendedProperties.Add( "PK",  true )
       MyBase.Columns.Add(Me.dcChiaveCustom)
       ' The four Int64 columns have no MaxLength and allow DBNull, so their cells start empty
       ' until a value is stored.
       Me.dcC16ReddSettTur = New DataColumn("C16ReddSettTur", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            
       MyBase.Columns.Add(Me.dcC16ReddSettTur)
       Me.dcC16TassOrd = New DataColumn("C16TassOrd", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            
       MyBase.Columns.Add(Me.dcC16TassOrd)
       Me.dcC16ImpSost = New DataColumn("C16ImpSost", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            
       MyBase.Columns.Add(Me.dcC16ImpSost)
       Me.dcC16RitImpSost = New DataColumn("C16RitImpSost", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            
       MyBase.Columns.Add(Me.dcC16RitImpSost)
       Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
                dcSys_NumArc.MaxLength = 3 

       MyBase.Columns.Add(Me.dcSys_NumArc)
       Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                dcSys_Identity.AllowDBNull = False 

                ' Each new row gets the next value from the seed, so the first row created in a
                ' fresh table gets 1, the second 2, and so on.
                dcSys_Identity.AutoIncrement = True 

                dcSys_Identity.AutoIncrementSeed  = 1 

                dcSys_Identity.AutoIncrementStep  = 1 

       MyBase.Columns.Add(Me.dcSys_Identity)
       Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                ' Sys_NumDic has no default, so a row added without a value here fails the
                ' non-null check.
                dcSys_NumDic.AllowDBNull = False 

       MyBase.Columns.Add(Me.dcSys_NumDic)
       
       ' Passing True makes this constraint the table's primary key, which Rows.Find in FindByKey
       ' relies on and which also forbids DBNull in all five columns. Two rows may share the four
       ' string key values as long as Sys_Identity differs, for instance 1 and 2; an exact
       ' duplicate of all five raises a ConstraintException when added.
       MyBase.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_623", New DataColumn() { dcChiavePadreDic,  dcChiavePadreCustom,  dcChiaveCustom,  dcSys_NumArc,  dcSys_Identity }, true))
   
					END Sub


	''' <summary>
	''' This and the other Column properties return the cached fields, which are Nothing until
	''' InitClass or InitVars has bound them.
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

	Public ReadOnly Property C16ReddSettTurColumn() As DataColumn
		Get
			Return Me.dcC16ReddSettTur
		End Get
	End Property

	Public ReadOnly Property C16TassOrdColumn() As DataColumn
		Get
			Return Me.dcC16TassOrd
		End Get
	End Property

	Public ReadOnly Property C16ImpSostColumn() As DataColumn
		Get
			Return Me.dcC16ImpSost
		End Get
	End Property

	Public ReadOnly Property C16RitImpSostColumn() As DataColumn
		Get
			Return Me.dcC16RitImpSost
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
	''' Counts only rows that are attached to the table; a row from New_740_623Row is not counted
	''' until it is added.
	''' </summary>
	Public ReadOnly Property Count() As Integer
		Get
			 Return Me.Rows.Count 
		End Get
	End Property

	''' <summary>
	''' The cast always succeeds for rows of this table because NewRowFromBuilder builds every row
	''' as a _740_623Row; an index outside 0 to Count minus 1 throws.
	''' </summary>
	Public Default ReadOnly Property Item(ByVal index As Integer) As _740_623Row
		Get
			 Return CType(Me.Rows(index), _740_623Row) 
		End Get
	End Property

	''' <summary>
	''' The base Clone copies the schema only; InitVars points the copy's column fields at the
	''' copy's own columns.
	''' </summary>
	Public Overrides Function Clone() As DataTable
		Dim dt As _740_623DataTable = CType(MyBase.Clone(), _740_623DataTable)
		dt.InitVars()
		Return dt
	End Function

	''' <summary>
	''' The row is built from this table's schema and gets its next Sys_Identity value, but it stays
	''' detached until passed to Add_740_623Row.
	''' </summary>
	Public Function New_740_623Row() As _740_623Row
		Return CType(Me.NewRow(), _740_623Row)
	End Function

	''' <summary>
	''' Rows.Remove takes the row out of the collection at once instead of marking it Deleted as
	''' Delete would, so the removal leaves no Deleted row behind in the table.
	''' </summary>
	Public Sub Remove_740_623Row(ByVal row As _740_623Row)
		Me.Rows.Remove(row)
	End Sub

	''' <summary>
	''' Adding runs the table's checks: a duplicate five-column key or a missing Sys_NumDic throws,
	''' and the row is not added.
	''' </summary>
	Public Sub Add_740_623Row(ByVal row As _740_623Row)
		Me.Rows.Add(row)
	End Sub

	''' <summary>
	''' Enumerates the Rows collection, so a For Each over the table yields the rows themselves,
	''' typed as Object.
	''' </summary>
	Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
		Return Me.Rows.GetEnumerator()
	End Function

	''' <summary>
	''' ADO.NET calls this for every row it creates, from NewRow, Merge or loading alike, so all
	''' rows here are typed rows.
	''' </summary>
	Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
		Return New _740_623Row(builder)
	End Function

	''' <summary>
	''' Tells DataTable which row type to use when it builds row arrays.
	''' </summary>
	Protected Overrides Function GetRowType() As System.Type
		Return GetType(_740_623Row)
	End Function

	''' <summary>
	''' Argument order must match the primary key order set by the unique constraint; no match
	''' returns Nothing, and the cast of Nothing is allowed.
	''' </summary>
	Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_623Row
		Return CType(Me.Rows.Find(New Object() { ChiavePadreDic,  ChiavePadreCustom,  ChiaveCustom,  Sys_NumArc,  Sys_Identity }), _740_623Row)
	End Function

End Class

#End Region

#Region "Classe _740_623Row "

''' <summary>
''' Each property reaches its cell through the owning table's cached column and converts the value
''' with a base class helper; getters and setters follow one pattern for all fourteen columns.
''' </summary>
<System.Diagnostics.DebuggerStepThrough()>  _
Public Class _740_623Row
	Inherits DataRowBase
	
	''' <summary>
	''' Cached once in the constructor, because every accessor needs the typed table to reach its
	''' column fields.
	''' </summary>
	Private dt740_623 As _740_623DataTable

	Friend Sub New(ByVal rb As DataRowBuilder)
		MyBase.New(rb)
		' The builder attaches the row to its table before this line, so Me.Table is already the
		' typed table here.
		Me.dt740_623 = CType(Me.Table, _740_623DataTable)
	End Sub

	Public Property FLAG() As String
		Get
               ' Reading FLAG on a table whose column fields were never bound fails here, since
               ' the column passed to the indexer is Nothing.
               dim dcColumn as DataColumn = Me.dt740_623.FLAGColumn
               dim objFLAG as object = Me(dcColumn)
               Dim stringToReturn as String = MyBase.GetFieldString(objFLAG, Me.dt740_623.FLAGColumn.ColumnName) 
               ' Reading a property stores the value back only if it no longer matches the cell.
               ' Only that store raises column change events and runs checks such as MaxLength,
               ' and whatever the helper leaves in the variable is what stays in the row.
               If Not Object.Equals(Me(dcColumn), objFLAG) Then Me(dcColumn) = objFLAG
		Return stringToReturn
           End Get
		Set(ByVal Value As String)
               dim dcColumn as DataColumn = Me.dt740_623.FLAGColumn
               dim objFLAG as object = Me(dcColumn)
               ' SetField receives the current cell value, the new Value and the column name; what
               ' it leaves in the local is what is stored next.
               MyBase.SetField(objFLAG, Value,  Me.dt740_623.FLAGColumn.ColumnName)
               ' The store happens on every set, unlike the getter, so each set raises column
               ' change events and the MaxLength check applies: a FLAG longer than one character
               ' throws.
               Me(dcColumn) = objFLAG
			
		End Set
	End Property

	''' <summary>
	''' Same pattern as FLAG; the store-back and MaxLength rule described there apply here with a
	''' limit of 6 characters.
	''' </summary>
	Public Property DatVar() As String
		Get
               dim dcColumn as DataColumn = Me.dt740_623.DatVarColumn
               dim objDatVar as object = Me(dcColumn)
               Dim stringToReturn as String = MyBase.GetFieldString(objDatVar, Me.dt740_623.DatVarColumn.ColumnName) 
               If Not Object.Equals(Me(dcColumn), objDatVar) Then Me(dcColumn) = objDatVar
		Return stringToReturn
           End Get
		Set(ByVal Value As String)
               dim dcColumn as DataColumn = Me.dt740_623.DatVarColumn
               dim objDatVar as object = Me(dcColumn)
               MyBase.SetField(objDatVar, Value,  Me.dt740_623.DatVarColumn.ColumnName)
               Me(dcColumn) = objDatVar
			
		End Set
	End Property

	''' <summary>
	''' Same pattern as FLAG, with a limit of 4 characters.
	''' </summary>
	Public Property OraVar() As String
		Get
               dim dcColumn as DataColumn = Me.dt740_623.OraVarColumn
               dim objOraVar as object = Me(dcColumn)
               Dim stringToReturn as String = MyBase.GetFieldString(objOraVar, Me.dt740_623.OraVarColumn.ColumnName) 
               If Not Object.Equals(Me(dcColumn), objOraVar) Then Me(dcColumn) = objOraVar
		Return stringToReturn
           End Get
		Set(ByVal Value As String)
               dim dcColumn as DataColumn = Me.dt740_623.OraVarColumn
               dim objOraVar as object = Me(dcColumn)
               MyBase.SetField(objOraVar, Value,  Me.dt740_623.OraVarColumn.ColumnName)
               Me(dcColumn) = objOraVar
			
		End Set
	End Property

	''' <summary>
	''' Same pattern as FLAG, with a limit of one character.
	''' </summary>
	Public Property FlagEdit() As String
		Get
               dim dcColumn as DataColumn = Me.dt740_623.FlagEditColumn
               dim objFlagEdit as object = Me(dcColumn)
               Dim stringToReturn as String = MyBase.GetFieldString(objFlagEdit, Me.dt740_623.FlagEditColumn.ColumnName) 
               If Not Object.Equals(Me(dcColumn), objFlagEdit) Then Me(dcColumn) = objFlagEdit
		Return stringToReturn
           End Get
		Set(ByVal Value As String)
               dim dcColumn as DataColumn = Me.dt740_623.FlagEditColumn
               dim objFlagEdit as object = Me(dcColumn)
               MyBase.SetField(objFlagEdit, Value,  Me.dt740_623.FlagEditColumn.ColumnName)
               Me(dcColumn) = objFlagEdit
			
		End Set
	End Property

	''' <summary>
	''' A primary key column: a value stored here is checked against the five-column unique key, and
	''' with a limit of 4 characters.
	''' </summary>
	Public Property ChiavePadreDic() As String
		Get
               dim dcColumn as DataColumn = Me.dt740_623.ChiavePadreDicColumn
               dim objChiavePadreDic as object = Me(dcColumn)
               Dim stringToReturn as String = MyBase.GetFieldString(objChiavePadreDic, Me.dt740_623.ChiavePadreDicColumn.ColumnName) 
               If Not Object.Equals(Me(dcColumn), objChiavePadreDic) Then Me(dcColumn) = objChiavePadreDic
		Return stringToReturn
           End Get
		Set(ByVal Value As String)
               dim dcColumn as DataColumn = Me.dt740_623.ChiavePadreDicColumn
               dim objChiavePadreDic as object = Me(dcColumn)
               MyBase.SetField(objChiavePadreDic, Value,  Me.dt740_623.ChiavePadreDicColumn.ColumnName)
               Me(dcColumn) = objChiavePadreDic
			
		End Set
	End Property

	''' <summary>
	''' Another primary key column, limited to 3 characters.
	''' </summary>
	Public Property ChiavePadreCustom() As String
		Get
               dim dcColumn as DataColumn = Me.dt740_623.ChiavePadreCustomColumn
               dim objChiavePadreCustom as object = Me(dcColumn)
               Dim stringToReturn as String = MyBase.GetFieldString(objChiavePadreCustom, Me.dt740_623.ChiavePadreCustomColumn.ColumnName) 
               If Not Object.Equals(Me(dcColumn), objChiavePadreCustom) Then Me(dcColumn) = objChiavePadreCustom
		Return stringToReturn
           End Get
		Set(ByVal Value As String)
               dim dcColumn as DataColumn = Me.dt740_623.ChiavePadreCustomColumn
               dim objChiavePadreCustom as object = Me(dcColumn)
               MyBase.SetField(objChiavePadreCustom, Value,  Me.dt740_623.ChiavePadreCustomColumn.ColumnName)
               Me(dcColumn) = objChiavePadreCustom
			
		End Set
	End Property

	''' <summary>
	''' Another primary key column, limited to 3 characters.
	''' </summary>
	Public Property ChiaveCustom() As String
		Get
               dim dcColumn as DataColumn = Me.dt740_623.ChiaveCustomColumn
               dim objChiaveCustom as object = Me(dcColumn)
               Dim stringToReturn as String = MyBase.GetFieldString(objChiaveCustom, Me.dt740_623.ChiaveCustomColumn.ColumnName) 
               If Not Object.Equals(Me(dcColumn), objChiaveCustom) Then Me(dcColumn) = objChiaveCustom
		Return stringToReturn
           End Get
		Set(ByVal Value As String)
               dim dcColumn as DataColumn = Me.dt740_623.ChiaveCustomColumn
               dim objChiaveCustom as object = Me(dcColumn)
               MyBase.SetField(objChiaveCustom, Value,  Me.dt740_623.ChiaveCustomColumn.ColumnName)
               Me(dcColumn) = objChiaveCustom
			
		End Set
	End Property

	''' <summary>
	''' The plain getter passes False to GetFieldlong, so it returns the same value as the overload
	''' below called with False.
	''' </summary>
	Public Overloads Property C16ReddSettTur() As Int64
		Get
               dim dcColumn as DataColumn = Me.dt740_623.C16ReddSettTurColumn
               dim objC16ReddSettTur as object = Me(dcColumn)
               Dim longToReturn as long = MyBase.GetFieldlong(objC16ReddSettTur, Me.dt740_623.C16ReddSettTurColumn.ColumnName, False) 
               If Not Object.Equals(Me(dcColumn), objC16ReddSettTur) Then Me(dcColumn) = objC16ReddSettTur
		Return longToReturn
           End Get
		Set(ByVal Value As Int64)
               dim dcColumn as DataColumn = Me.dt740_623.C16ReddSettTurColumn
               dim objC16ReddSettTur as object = Me(dcColumn)
               MyBase.SetField(objC16ReddSettTur, Value,  Me.dt740_623.C16ReddSettTurColumn.ColumnName)
               Me(dcColumn) = objC16ReddSettTur
			
		End Set
	End Property
'Metodo overloaded per ottenere il valore senza segno negativo
	Public Overloads ReadOnly Property C16ReddSettTur(ByVal bolNegative As Boolean) As Int64
		Get
           ' Differs from the plain getter only in forwarding bolNegative to GetFieldlong instead
           ' of the fixed False; the write-back rule is the same.
           dim dcColumn as DataColumn = Me.dt740_623.C16ReddSettTurColumn
           dim objC16ReddSettTur as object = Me(dcColumn) 
           Dim longToReturn as long = MyBase.GetFieldlong(objC16ReddSettTur, Me.dt740_623.C16ReddSettTurColumn.ColumnName, bolNegative) 
           If Not Object.Equals(Me(dcColumn), objC16ReddSettTur) Then Me(dcColumn) = objC16ReddSettTur
           Return longToReturn
		End Get
	End Property
	''' <summary>
	''' Int64 column with the same getter, setter and False default as C16ReddSettTur.
	''' </summary>
	Public Overloads Property C16TassOrd() As Int64
		Get
               dim dcColumn as DataColumn = Me.dt740_623.C16TassOrdColumn
               dim objC16TassOrd as object = Me(dcColumn)
               Dim longToReturn as long = MyBase.GetFieldlong(objC16TassOrd, Me.dt740_623.C16TassOrdColumn.ColumnName, False) 
               If Not Object.Equals(Me(dcColumn), objC16TassOrd) Then Me(dcColumn) = objC16TassOrd
		Return longToReturn
           End Get
		Set(ByVal Value As Int64)
               dim dcColumn as DataColumn = Me.dt740_623.C16TassOrdColumn
               dim objC16TassOrd as object = Me(dcColumn)
               MyBase.SetField(objC16TassOrd, Value,  Me.dt740_623.C16TassOrdColumn.ColumnName)
               Me(dcColumn) = objC16TassOrd
			
		End Set
	End Property
'Metodo overloaded per ottenere il valore senza segno negativo
	Public Overloads ReadOnly Property C16TassOrd(ByVal bolNegative As Boolean) As Int64
		Get
           ' Same as the C16ReddSettTur overload: the caller's flag replaces the fixed False
           ' passed by the plain getter.
           dim dcColumn as DataColumn = Me.dt740_623.C16TassOrdColumn
           dim objC16TassOrd as object = Me(dcColumn) 
           Dim longToReturn as long = MyBase.GetFieldlong(objC16TassOrd, Me.dt740_623.C16TassOrdColumn.ColumnName, bolNegative) 
           If Not Object.Equals(Me(dcColumn), objC16TassOrd) Then Me(dcColumn) = objC16TassOrd
           Return longToReturn
		End Get
	End Property
	''' <summary>
	''' Int64 column following the C16ReddSettTur pattern.
	''' </summary>
	Public Overloads Property C16ImpSost() As Int64
		Get
               dim dcColumn as DataColumn = Me.dt740_623.C16ImpSostColumn
               dim objC16ImpSost as object = Me(dcColumn)
               Dim longToReturn as long = MyBase.GetFieldlong(objC16ImpSost, Me.dt740_623.C16ImpSostColumn.ColumnName, False) 
               If Not Object.Equals(Me(dcColumn), objC16ImpSost) Then Me(dcColumn) = objC16ImpSost
		Return longToReturn
           End Get
		Set(ByVal Value As Int64)
               dim dcColumn as DataColumn = Me.dt740_623.C16ImpSostColumn
               dim objC16ImpSost as object = Me(dcColumn)
               MyBase.SetField(objC16ImpSost, Value,  Me.dt740_623.C16ImpSostColumn.ColumnName)
               Me(dcColumn) = objC16ImpSost
			
		End Set
	End Property
'Metodo overloaded per ottenere il valore senza segno negativo
	Public Overloads ReadOnly Property C16ImpSost(ByVal bolNegative As Boolean) As Int64
		Get
           ' Forwards the caller's flag in place of the fixed False used by the plain getter.
           dim dcColumn as DataColumn = Me.dt740_623.C16ImpSostColumn
           dim objC16ImpSost as object = Me(dcColumn) 
           Dim longToReturn as long = MyBase.GetFieldlong(objC16ImpSost, Me.dt740_623.C16ImpSostColumn.ColumnName, bolNegative) 
           If Not Object.Equals(Me(dcColumn), objC16ImpSost) Then Me(dcColumn) = objC16ImpSost
           Return longToReturn
		End Get
	End Property
	''' <summary>
	''' Int64 column following the C16ReddSettTur pattern.
	''' </summary>
	Public Overloads Property C16RitImpSost() As Int64
		Get
               dim dcColumn as DataColumn = Me.dt740_623.C16RitImpSostColumn
               dim objC16RitImpSost as object = Me(dcColumn)
               Dim longToReturn as long = MyBase.GetFieldlong(objC16RitImpSost, Me.dt740_623.C16RitImpSostColumn.ColumnName, False) 
               If Not Object.Equals(Me(dcColumn), objC16RitImpSost) Then Me(dcColumn) = objC16RitImpSost
		Return longToReturn
           End Get
		Set(ByVal Value As Int64)
               dim dcColumn as DataColumn = Me.dt740_623.C16RitImpSostColumn
               dim objC16RitImpSost as object = Me(dcColumn)
               MyBase.SetField(objC16RitImpSost, Value,  Me.dt740_623.C16RitImpSostColumn.ColumnName)
               Me(dcColumn) = objC16RitImpSost
			
		End Set
	End Property
'Metodo overloaded per ottenere il valore senza segno negativo
	Public Overloads ReadOnly Property C16RitImpSost(ByVal bolNegative As Boolean) As Int64
		Get
           ' Forwards the caller's flag in place of the fixed False used by the plain getter.
           dim dcColumn as DataColumn = Me.dt740_623.C16RitImpSostColumn
           dim objC16RitImpSost as object = Me(dcColumn) 
           Dim longToReturn as long = MyBase.GetFieldlong(objC16RitImpSost, Me.dt740_623.C16RitImpSostColumn.ColumnName, bolNegative) 
           If Not Object.Equals(Me(dcColumn), objC16RitImpSost) Then Me(dcColumn) = objC16RitImpSost
           Return longToReturn
		End Get
	End Property
	''' <summary>
	''' Fourth column of the primary key, limited to 3 characters; changing it on an added row
	''' rechecks the unique key.
	''' </summary>
	Public Property Sys_NumArc() As String
		Get
               dim dcColumn as DataColumn = Me.dt740_623.Sys_NumArcColumn
               dim objSys_NumArc as object = Me(dcColumn)
               Dim stringToReturn as String = MyBase.GetFieldString(objSys_NumArc, Me.dt740_623.Sys_NumArcColumn.ColumnName) 
               If Not Object.Equals(Me(dcColumn), objSys_NumArc) Then Me(dcColumn) = objSys_NumArc
		Return stringToReturn
           End Get
		Set(ByVal Value As String)
               dim dcColumn as DataColumn = Me.dt740_623.Sys_NumArcColumn
               dim objSys_NumArc as object = Me(dcColumn)
               MyBase.SetField(objSys_NumArc, Value,  Me.dt740_623.Sys_NumArcColumn.ColumnName)
               Me(dcColumn) = objSys_NumArc
			
		End Set
	End Property

	''' <summary>
	''' Normally filled by the auto-increment when the row is created; storing a value by hand must
	''' keep the five-column key unique.
	''' </summary>
	Public Property Sys_Identity() As Integer
		Get
               dim dcColumn as DataColumn = Me.dt740_623.Sys_IdentityColumn
               dim objSys_Identity as object = Me(dcColumn)
               Dim intToReturn as integer = MyBase.GetFieldInt(objSys_Identity, Me.dt740_623.Sys_IdentityColumn.ColumnName) 
               If Not Object.Equals(Me(dcColumn), objSys_Identity) Then Me(dcColumn) = objSys_Identity
		Return intToReturn
           End Get
		Set(ByVal Value As Integer)
               dim dcColumn as DataColumn = Me.dt740_623.Sys_IdentityColumn
               dim objSys_Identity as object = Me(dcColumn)
               MyBase.SetField(objSys_Identity, Value,  Me.dt740_623.Sys_IdentityColumn.ColumnName)
               Me(dcColumn) = objSys_Identity
			
		End Set
	End Property

	''' <summary>
	''' Non-null column: reading it through GetFieldInt does not make the row valid; a value has to
	''' be stored before the row is added.
	''' </summary>
	Public Property Sys_NumDic() As Integer
		Get
               dim dcColumn as DataColumn = Me.dt740_623.Sys_NumDicColumn
               dim objSys_NumDic as object = Me(dcColumn)
               Dim intToReturn as integer = MyBase.GetFieldInt(objSys_NumDic, Me.dt740_623.Sys_NumDicColumn.ColumnName) 
               If Not Object.Equals(Me(dcColumn), objSys_NumDic) Then Me(dcColumn) = objSys_NumDic
		Return intToReturn
           End Get
		Set(ByVal Value As Integer)
               dim dcColumn as DataColumn = Me.dt740_623.Sys_NumDicColumn
               dim objSys_NumDic as object = Me(dcColumn)
               MyBase.SetField(objSys_NumDic, Value,  Me.dt740_623.Sys_NumDicColumn.ColumnName)
               Me(dcColumn) = objSys_NumDic
			
		End Set
	End Property


End Class

#End Region


End Class
