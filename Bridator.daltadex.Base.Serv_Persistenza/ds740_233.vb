' Defines a typed ADO.NET DataSet with one table, 740_233. Its nested table class builds sixteen
' columns with length limits, an auto-incrementing Sys_Identity and a primary key over KeyPrg plus
' Sys_NumArc, and its nested row class exposes each column as a typed property. A new dataset
' creates and registers the table through InitClass. A deserialized one rebuilds the table from
' the embedded XML schema, merges it in and only then binds the cached column references through
' InitVars. Rows read and write values through DataRowBase helpers, and Clone at both levels
' re-runs InitVars so cached references point at the copy.
Imports Bridator.Framework.Base.Serv_DefBase
<Serializable(), System.Diagnostics.DebuggerStepThrough()>
 Public Class ds740_233
Inherits DataSetBase
	''' <summary>
	''' Cached typed reference to the single table, set by InitClass for new instances and by
	''' InitVars after deserialization or cloning; the _740_233 property returns it.
	''' </summary>
	Private dt740_233 As _740_233DataTable
	Public Sub New()
		Me.InitClass()
	End Sub
	''' <summary>
	''' Deserialization constructor: when the serialized info carries an XmlSchema string, the table
	''' is rebuilt from that schema, otherwise InitClass builds it from code so the instance still
	''' gets its full schema.
	''' </summary>
	Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
		Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
		If (Not (strSchema) Is Nothing) Then
			Dim ds As System.Data.DataSet = New System.Data.DataSet
			' The schema is parsed into a separate DataSet only to obtain the table definition,
			' dataset name and constraint setting; no rows come from it.
			ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
			If (Not (ds.Tables("740_233")) Is Nothing) Then
				' The one-argument table constructor copies only the name and adds no columns, so
				' the typed table is empty until the Merge below supplies its columns.
				Me.Tables.Add(New _740_233DataTable(ds.Tables("740_233")))
			End If
			Me.DataSetName = ds.DataSetName
			Me.EnforceConstraints = ds.EnforceConstraints
			' MissingSchemaAction.Add lets the merge add the schema's columns and constraints to
			' the still-empty typed table.
			Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
			' InitVars must follow the Merge, because only then do the named columns exist; called
			' earlier, every cached column field would be Nothing and every row property would
			' fail.
			Me.InitVars()
		Else
			Me.InitClass()
		End If
		' The serialized data is read into the tables now in place, so this has to come after the
		' schema branch above.
		Me.GetSerializationData(info, context)
	End Sub
	''' <summary>
	''' Looks the table up by its name and, when it is present, has it rebind its column fields;
	''' needed after Merge and Clone, where references set earlier would point at other objects.
	''' </summary>
	Friend Sub InitVars()
		Me.dt740_233 = CType(Me.Tables("740_233"), _740_233DataTable)
		If Not (Me.dt740_233 Is Nothing) Then
			Me.dt740_233.InitVars
		End If
	End Sub
	''' <summary>
	''' EnforceConstraints is set to True so the table's unique key is checked whenever a row is
	''' added or its key values change.
	''' </summary>
	Private Sub InitClass()
		Me.DataSetName = "ds740_233"
		Me.EnforceConstraints = True
		Me.dt740_233 = New _740_233DataTable
		Me.Tables.Add(Me.dt740_233)
	End Sub
	''' <summary>
	''' Returning False marks Tables as not needing separate serialization; the table is recreated
	''' by InitClass or from the XmlSchema entry instead.
	''' </summary>
	Protected Overrides Function ShouldSerializeTables() As Boolean
		Return False
	End Function
	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return False
	End Function
	''' <summary>
	''' Matches on the exact runtime type, so a subclass of objtype does not match; returns the
	''' first match or Nothing. GetTabellaByType(GetType(_740_233DataTable)) returns the one table
	''' here. objtype must derive from DataTableBase for the cast on a match to succeed.
	''' </summary>
	Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
		Dim tip As Type
		Dim tb As DataTable
		For Each tb In Me.Tables
			tip = tb.GetType
			If tip.Equals(objtype) Then
				Return CType(tb,DataTableBase)
			End If
		Next
		Return Nothing
	End Function
	Public ReadOnly Property _740_233() As _740_233DataTable
		Get
			Return Me.dt740_233
		End Get
	End Property
	''' <summary>
	''' After the base copies the structure, InitVars repoints the clone's cached table and column
	''' fields to the clone's own objects instead of leaving them unset.
	''' </summary>
	Public Overrides Function Clone() As DataSet
		Dim cln As ds740_233 = CType(MyBase.Clone,ds740_233)
		cln.InitVars
		Return cln
	End Function
	''' <summary>
	''' Typed table for 740_233 that keeps a field per column, so row properties reach their
	''' DataColumn without a name lookup; it also enumerates its rows and finds them by composite
	''' key.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()>  _
	Public Class _740_233DataTable
		Inherits DataTableBase
		Implements System.Collections.IEnumerable
		''' <summary>
		''' These column fields are filled either by InitClass when the columns are created here, or
		''' by InitVars when the columns came from a merged schema or a clone. Between construction
		''' from an existing table and the InitVars call they are all Nothing.
		''' </summary>
		Private dcFLAG As System.Data.DataColumn
		Private dcDatVar As System.Data.DataColumn
		Private dcOraVar As System.Data.DataColumn
		Private dcKeyPrg As System.Data.DataColumn
		Private dcDescr As System.Data.DataColumn
		Private dcDataProd As System.Data.DataColumn
		Private dcKEYCAF As System.Data.DataColumn
		Private dcSocOrd As System.Data.DataColumn
		Private dcCodSoc As System.Data.DataColumn
		Private dcDiretto As System.Data.DataColumn
		Private dcContrib As System.Data.DataColumn
		Private dcOrdinam As System.Data.DataColumn
		Private dcProvenienza As System.Data.DataColumn
		Private dcAccolta As System.Data.DataColumn
		Private dcSys_NumArc As System.Data.DataColumn
		Private dcSys_Identity As System.Data.DataColumn
		''' <summary>
		''' Used for new datasets: it creates every column and the key, then sets the DataTableBase
		''' metadata (database name, year, schema, update order 0 and program namespace).
		''' </summary>
		Friend Sub New()
			MyBase.New("740_233")
			Me.InitClass
			Me.NomeDatabase="BNSTUDIO-2025"
			Me.YearForDbUnico="2025"
			Me.Schema=""
			Me.OrdineAggiornamento=0
			Me.ProgramNs="daltadex"
		End Sub
		''' <summary>
		''' Used on the deserialization path: it takes only the source table's name and skips
		''' InitClass, so the caller must merge columns in and then call InitVars. The metadata
		''' values match the parameterless constructor.
		''' </summary>
		Friend Sub New(ByVal table As System.Data.DataTable)
			MyBase.New(table.TableName)
			Me.NomeDatabase="BNSTUDIO-2025"
			Me.YearForDbUnico="2025"
			Me.Schema=""
			Me.OrdineAggiornamento=0
			Me.ProgramNs="daltadex"
		End Sub
		''' <summary>
		''' Columns are looked up by name; a column absent from the table leaves its field Nothing,
		''' and then only that column's row property fails.
		''' </summary>
		Friend Sub InitVars()
			Me.dcFLAG = MyBase.Columns("FLAG")
			Me.dcDatVar = MyBase.Columns("DatVar")
			Me.dcOraVar = MyBase.Columns("OraVar")
			Me.dcKeyPrg = MyBase.Columns("KeyPrg")
			Me.dcDescr = MyBase.Columns("Descr")
			Me.dcDataProd = MyBase.Columns("DataProd")
			Me.dcKEYCAF = MyBase.Columns("KEYCAF")
			Me.dcSocOrd = MyBase.Columns("SocOrd")
			Me.dcCodSoc = MyBase.Columns("CodSoc")
			Me.dcDiretto = MyBase.Columns("Diretto")
			Me.dcContrib = MyBase.Columns("Contrib")
			Me.dcOrdinam = MyBase.Columns("Ordinam")
			Me.dcProvenienza = MyBase.Columns("Provenienza")
			Me.dcAccolta = MyBase.Columns("Accolta")
			Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
			Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
		End Sub
		''' <summary>
		''' Each string column gets a MaxLength, and assigning a longer string to a row throws; for
		''' example, a 41-character Descr is rejected while 40 characters fit.
		''' </summary>
		Private Sub InitClass()
			Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcFLAG.MaxLength=1
			MyBase.Columns.Add(Me.dcFLAG)
			Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcDatVar.MaxLength=6
			MyBase.Columns.Add(Me.dcDatVar)
			Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcOraVar.MaxLength=4
			MyBase.Columns.Add(Me.dcOraVar)
			Me.dcKeyPrg = New System.Data.DataColumn("KeyPrg", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcKeyPrg.MaxLength=3
			' This only tags KeyPrg with metadata; uniqueness comes from the constraint built at
			' the end of this method.
			Me.dcKeyPrg.ExtendedProperties.Add("PK",true)
			MyBase.Columns.Add(Me.dcKeyPrg)
			Me.dcDescr = New System.Data.DataColumn("Descr", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcDescr.MaxLength=40
			MyBase.Columns.Add(Me.dcDescr)
			Me.dcDataProd = New System.Data.DataColumn("DataProd", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcDataProd.MaxLength=8
			MyBase.Columns.Add(Me.dcDataProd)
			Me.dcKEYCAF = New System.Data.DataColumn("KEYCAF", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcKEYCAF.MaxLength=3
			MyBase.Columns.Add(Me.dcKEYCAF)
			Me.dcSocOrd = New System.Data.DataColumn("SocOrd", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcSocOrd.MaxLength=1
			MyBase.Columns.Add(Me.dcSocOrd)
			Me.dcCodSoc = New System.Data.DataColumn("CodSoc", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcCodSoc.MaxLength=3
			MyBase.Columns.Add(Me.dcCodSoc)
			Me.dcDiretto = New System.Data.DataColumn("Diretto", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcDiretto.MaxLength=1
			MyBase.Columns.Add(Me.dcDiretto)
			Me.dcContrib = New System.Data.DataColumn("Contrib", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcContrib.MaxLength=4
			MyBase.Columns.Add(Me.dcContrib)
			' Ordinam and Provenienza are Short columns with no length limit; their row setters
			' restrict them to 0, 1 or 2.
			Me.dcOrdinam = New System.Data.DataColumn("Ordinam", GetType(Short), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcOrdinam)
			Me.dcProvenienza = New System.Data.DataColumn("Provenienza", GetType(Short), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcProvenienza)
			Me.dcAccolta = New System.Data.DataColumn("Accolta", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcAccolta.MaxLength=1
			MyBase.Columns.Add(Me.dcAccolta)
			Me.dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcSys_NumArc.MaxLength=3
			MyBase.Columns.Add(Me.dcSys_NumArc)
			' Sys_Identity may not be null and is numbered 1, 2, 3 and so on as rows are created
			' from this table, so callers need not set it.
			Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
			Me.dcSys_Identity.AllowDBNull = false
			Me.dcSys_Identity.AutoIncrement=true
			Me.dcSys_Identity.AutoIncrementSeed=1
			Me.dcSys_Identity.AutoIncrementStep=1
			MyBase.Columns.Add(Me.dcSys_Identity)
			' Dim pk1(1) declares an upper bound of 1, so the array holds exactly the two key
			' columns.
			Dim pk1(1) As System.Data.DataColumn
			pk1(0) = Me.dcKeyPrg
			pk1(1) = Me.dcSys_NumArc
			' The True argument makes this constraint the table's primary key on (KeyPrg,
			' Sys_NumArc), which is what lets Rows.Find in FindByKey work. With EnforceConstraints
			' on, adding a second row with the same pair, for example "A01","001" twice, throws a
			' ConstraintException.
			Dim ukc740_233 As New System.Data.UniqueConstraint("Uqc740_233", pk1, True)
			MyBase.Constraints.Add(ukc740_233)
		End Sub
		Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
			Get
				Return Me.dcFLAG
			End Get
		End Property
		Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
			Get
				Return Me.dcDatVar
			End Get
		End Property
		Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
			Get
				Return Me.dcOraVar
			End Get
		End Property
		Public ReadOnly Property KeyPrgColumn() As System.Data.DataColumn
			Get
				Return Me.dcKeyPrg
			End Get
		End Property
		Public ReadOnly Property DescrColumn() As System.Data.DataColumn
			Get
				Return Me.dcDescr
			End Get
		End Property
		Public ReadOnly Property DataProdColumn() As System.Data.DataColumn
			Get
				Return Me.dcDataProd
			End Get
		End Property
		Public ReadOnly Property KEYCAFColumn() As System.Data.DataColumn
			Get
				Return Me.dcKEYCAF
			End Get
		End Property
		Public ReadOnly Property SocOrdColumn() As System.Data.DataColumn
			Get
				Return Me.dcSocOrd
			End Get
		End Property
		Public ReadOnly Property CodSocColumn() As System.Data.DataColumn
			Get
				Return Me.dcCodSoc
			End Get
		End Property
		Public ReadOnly Property DirettoColumn() As System.Data.DataColumn
			Get
				Return Me.dcDiretto
			End Get
		End Property
		Public ReadOnly Property ContribColumn() As System.Data.DataColumn
			Get
				Return Me.dcContrib
			End Get
		End Property
		Public ReadOnly Property OrdinamColumn() As System.Data.DataColumn
			Get
				Return Me.dcOrdinam
			End Get
		End Property
		Public ReadOnly Property ProvenienzaColumn() As System.Data.DataColumn
			Get
				Return Me.dcProvenienza
			End Get
		End Property
		Public ReadOnly Property AccoltaColumn() As System.Data.DataColumn
			Get
				Return Me.dcAccolta
			End Get
		End Property
		Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
			Get
				Return Me.dcSys_NumArc
			End Get
		End Property
		Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
			Get
				Return Me.dcSys_Identity
			End Get
		End Property
		''' <summary>
		''' Reads Rows.Count, so rows marked Deleted but not yet accepted are still counted.
		''' </summary>
		Public ReadOnly Property Count() As Integer
			Get
				Return MyBase.Rows.Count
			End Get
		End Property
		''' <summary>
		''' Zero-based index into Rows, and an index out of range throws from Rows. The cast holds
		''' because NewRowFromBuilder makes every row a _740_233Row.
		''' </summary>
		Public Default ReadOnly Property Item(ByVal index As Integer) As _740_233Row
			Get
				Return CType(MyBase.Rows(index), _740_233Row)
			End Get
		End Property
		Public Overrides Function Clone() As DataTable
			Dim cln As _740_233DataTable = CType(MyBase.Clone,_740_233DataTable)
			cln.InitVars
			Return cln
		End Function
		''' <summary>
		''' NewRow goes through NewRowFromBuilder, so the result is typed. It stays detached until
		''' it is passed to Add_740_233Row.
		''' </summary>
		Public Function New_740_233Row() As _740_233Row
			Return CType(Me.NewRow, _740_233Row)
		End Function
		''' <summary>
		''' Rows.Remove drops the row at once instead of marking it Deleted, so no pending delete is
		''' kept for it.
		''' </summary>
		Public Sub Remove_740_233Row(ByVal row As _740_233Row)
			MyBase.Rows.Remove(row)
		End Sub
		''' <summary>
		''' Adding checks the MaxLength limits and the (KeyPrg, Sys_NumArc) key; on a clash it
		''' throws and the row stays detached.
		''' </summary>
		Public Sub Add_740_233Row(ByVal row As _740_233Row)
			MyBase.Rows.Add(row)
		End Sub
		''' <summary>
		''' Enumerates Rows, so For Each over the table yields DataRow objects that can be cast to
		''' _740_233Row.
		''' </summary>
		Public Overloads Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
			Return MyBase.Rows.GetEnumerator
		End Function
		''' <summary>
		''' DataTable calls this for every new row, which is what makes all rows of this table
		''' typed.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
			Return New _740_233Row(builder)
		End Function
		Protected Overrides Function GetRowType() As System.Type
			Return GetType(_740_233Row)
		End Function
		''' <summary>
		''' Argument order must match the key's column order, KeyPrg first. FindByKey("A01","001")
		''' returns the row holding that pair, or Nothing when there is none.
		''' </summary>
		Public Function FindByKey(ByVal KeyPrg As String, ByVal Sys_NumArc As String) As _740_233Row
			Dim pk(1) As Object
			pk(0) = KeyPrg
			pk(1) = Sys_NumArc
			Return CType(MyBase.Rows.Find(pk),_740_233Row)
		End Function
	End Class
	''' <summary>
	''' Typed row whose properties pass the current cell value and the column name to the
	''' DataRowBase helpers that read and write it.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()>  _
	Public Class _740_233Row
		Inherits DataRowBase
		Private dt740_233 As _740_233DataTable
		Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
			MyBase.New(rb)
			' Caching the owning table lets each property reach its column object directly; this
			' works because a row built by NewRowFromBuilder already belongs to this typed table.
			Me.dt740_233 = CType(Me.Table, _740_233DataTable)
		End Sub
		Public Property FLAG() As String 
			Get
				' The getter hands the raw cell value and the column name to GetFieldString, which
				' decides the String returned; the other string getters follow the same pattern.
				Return MyBase.GetFieldString(MyBase.Item(Me.dt740_233.FLAGColumn), Me.dt740_233.FLAGColumn.ColumnName)
			End Get
			Set
				' The setter passes the current cell value, the new value and the column name to
				' SetField, which performs the write.
				MyBase.SetField(MyBase.Item(Me.dt740_233.FLAGColumn), value, Me.dt740_233.FLAGColumn.ColumnName)
			End Set
		End Property
		Public Property DatVar() As String 
			Get
				Return MyBase.GetFieldString(MyBase.Item(Me.dt740_233.DatVarColumn), Me.dt740_233.DatVarColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(MyBase.Item(Me.dt740_233.DatVarColumn), value, Me.dt740_233.DatVarColumn.ColumnName)
			End Set
		End Property
		Public Property OraVar() As String 
			Get
				Return MyBase.GetFieldString(MyBase.Item(Me.dt740_233.OraVarColumn), Me.dt740_233.OraVarColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(MyBase.Item(Me.dt740_233.OraVarColumn), value, Me.dt740_233.OraVarColumn.ColumnName)
			End Set
		End Property
		Public Property KeyPrg() As String 
			Get
				Return MyBase.GetFieldString(MyBase.Item(Me.dt740_233.KeyPrgColumn), Me.dt740_233.KeyPrgColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(MyBase.Item(Me.dt740_233.KeyPrgColumn), value, Me.dt740_233.KeyPrgColumn.ColumnName)
			End Set
		End Property
		Public Property Descr() As String 
			Get
				Return MyBase.GetFieldString(MyBase.Item(Me.dt740_233.DescrColumn), Me.dt740_233.DescrColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(MyBase.Item(Me.dt740_233.DescrColumn), value, Me.dt740_233.DescrColumn.ColumnName)
			End Set
		End Property
		Public Property DataProd() As String 
			Get
				Return MyBase.GetFieldString(MyBase.Item(Me.dt740_233.DataProdColumn), Me.dt740_233.DataProdColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(MyBase.Item(Me.dt740_233.DataProdColumn), value, Me.dt740_233.DataProdColumn.ColumnName)
			End Set
		End Property
		Public Property KEYCAF() As String 
			Get
				Return MyBase.GetFieldString(MyBase.Item(Me.dt740_233.KEYCAFColumn), Me.dt740_233.KEYCAFColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(MyBase.Item(Me.dt740_233.KEYCAFColumn), value, Me.dt740_233.KEYCAFColumn.ColumnName)
			End Set
		End Property
		Public Property SocOrd() As String 
			Get
				Return MyBase.GetFieldString(MyBase.Item(Me.dt740_233.SocOrdColumn), Me.dt740_233.SocOrdColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(MyBase.Item(Me.dt740_233.SocOrdColumn), value, Me.dt740_233.SocOrdColumn.ColumnName)
			End Set
		End Property
		Public Property CodSoc() As String 
			Get
				Return MyBase.GetFieldString(MyBase.Item(Me.dt740_233.CodSocColumn), Me.dt740_233.CodSocColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(MyBase.Item(Me.dt740_233.CodSocColumn), value, Me.dt740_233.CodSocColumn.ColumnName)
			End Set
		End Property
		Public Property Diretto() As String 
			Get
				Return MyBase.GetFieldString(MyBase.Item(Me.dt740_233.DirettoColumn), Me.dt740_233.DirettoColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(MyBase.Item(Me.dt740_233.DirettoColumn), value, Me.dt740_233.DirettoColumn.ColumnName)
			End Set
		End Property
		Public Property Contrib() As String 
			Get
				Return MyBase.GetFieldString(MyBase.Item(Me.dt740_233.ContribColumn), Me.dt740_233.ContribColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(MyBase.Item(Me.dt740_233.ContribColumn), value, Me.dt740_233.ContribColumn.ColumnName)
			End Set
		End Property
		Public Property Ordinam() As Short 
			Get
				Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_233.OrdinamColumn), Me.dt740_233.OrdinamColumn.ColumnName)
			End Get
			Set
				' The value is accepted only if its text occurs inside "0|1|2", which for a Short
				' admits exactly 0, 1 and 2: 2 gives "2", which is found, while 12 gives "12" and
				' -1 gives "-1", which are not. Otherwise a message box is shown and the cell
				' keeps its old value, with no exception reaching the caller.
				If Not (("0|1|2").Contains(value.ToString)) then
					MsgBox( String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Ordinam della tabella 740_233",value.ToString)) 
				else 
					MyBase.SetField(MyBase.Item(Me.dt740_233.OrdinamColumn), value, Me.dt740_233.OrdinamColumn.ColumnName)
				END IF	
			End Set
		End Property
		Public Property Provenienza() As Short 
			Get
				Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_233.ProvenienzaColumn), Me.dt740_233.ProvenienzaColumn.ColumnName)
			End Get
			Set
				' Same rule as Ordinam: only 0, 1 or 2 is stored, and any other value shows the
				' message and leaves the cell unchanged.
				If Not (("0|1|2").Contains(value.ToString)) then
					MsgBox( String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Provenienza della tabella 740_233",value.ToString)) 
				else 
					MyBase.SetField(MyBase.Item(Me.dt740_233.ProvenienzaColumn), value, Me.dt740_233.ProvenienzaColumn.ColumnName)
				END IF	
			End Set
		End Property
		Public Property Accolta() As String 
			Get
				Return MyBase.GetFieldString(MyBase.Item(Me.dt740_233.AccoltaColumn), Me.dt740_233.AccoltaColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(MyBase.Item(Me.dt740_233.AccoltaColumn), value, Me.dt740_233.AccoltaColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Sys_NumArc is the second half of the primary key, so changing it on a row already in the
		''' table is checked against the key like a new add.
		''' </summary>
		Public Property Sys_NumArc() As String 
			Get
				Return MyBase.GetFieldString(MyBase.Item(Me.dt740_233.Sys_NumArcColumn), Me.dt740_233.Sys_NumArcColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(MyBase.Item(Me.dt740_233.Sys_NumArcColumn), value, Me.dt740_233.Sys_NumArcColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Sys_Identity normally comes from the auto-increment, and setting it overwrites the
		''' generated number.
		''' </summary>
		Public Property Sys_Identity() As Integer 
			Get
				Return MyBase.GetFieldInt(MyBase.Item(Me.dt740_233.Sys_IdentityColumn), Me.dt740_233.Sys_IdentityColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(MyBase.Item(Me.dt740_233.Sys_IdentityColumn), value, Me.dt740_233.Sys_IdentityColumn.ColumnName)
			End Set
		End Property
	End Class
End Class
