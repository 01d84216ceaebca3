' Defines a typed ADO.NET DataSet that holds one table named "740_182" with 38 columns keyed by
' ChiavePadre, plus a typed table class that creates and caches those columns and a typed row
' class that exposes each cell as a property. A dataset built directly runs InitClass, which
' creates the typed table with every column and the unique key. A dataset rebuilt from
' serialization reads an XML schema, adds an empty typed table, lets Merge supply the columns,
' then calls InitVars to look the columns up again by name. The column fields shared by the table
' and its rows must be bound by InitClass or InitVars before any row property is used, which is
' why both Clone overrides call InitVars.
Option Explicit On
Option Strict On

Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Serializable lets the dataset go through .NET runtime serialization, whose deserialization path
''' is the protected constructor below; DebuggerStepThrough makes the debugger step over the members
''' of this class instead of into them.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_182
	Inherits DataSetBase
	''' <summary>
	''' Typed reference to the single table, set by InitClass on direct construction or by InitVars
	''' after deserialization and cloning; it stays Nothing if the deserialized schema had no table
	''' named "740_182", and the _740_182 property then returns Nothing.
	''' </summary>
	Private dt740_182 As _740_182DataTable
	''' <summary>
	''' InitClass builds the table with all its columns and its key, so a dataset made this way is
	''' usable at once without any schema.
	''' </summary>
	Public Sub New()
		Me.InitClass()
	End Sub
	''' <summary>
	''' Deserialization constructor. When the payload carries an XML schema, the structure is
	''' rebuilt from it; when it carries none, the dataset is built from scratch as in the public
	''' constructor. In both cases the rows are then read by the base class at the end.
	''' </summary>
	Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
		' GetValue throws a SerializationException when the info holds no "XmlSchema" entry, so a
		' payload without that entry reaches neither branch below.
		Dim XmlSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
		If (XmlSchema) IsNot Nothing Then
			Dim ds As New DataSet()
			' ReadXmlSchema fills the scratch dataset with table and column definitions and no
			' rows; the string is wrapped in a StringReader and an XmlTextReader because
			' ReadXmlSchema reads from a reader, not from a string.
			ds.ReadXmlSchema(New Xml.XmlTextReader(New IO.StringReader(XmlSchema)))
			' The typed table is added before the merge so that Merge finds an existing table
			' named "740_182" and extends it, instead of adding a plain DataTable under that name
			' that the CType in InitVars could not cast.
			If (ds.Tables("740_182") IsNot Nothing) Then
				' This constructor copies only the table name; the new table has no columns yet
				' and receives them from the Merge below.
				Me.Tables.Add(New _740_182DataTable(ds.Tables("740_182")))
			End If
			' The name and the constraint setting come from the serialized schema rather than from
			' the defaults InitClass would set, so a dataset saved with EnforceConstraints off
			' comes back the same way.
			Me.DataSetName = ds.DataSetName
			Me.EnforceConstraints = ds.EnforceConstraints
			' MissingSchemaAction.Add makes Merge copy every table and column of the schema
			' dataset into this one, which fills the empty typed table with its columns; the
			' schema dataset has no rows, so preserveChanges False has nothing to overwrite.
			Me.Merge(ds, False, Data.MissingSchemaAction.Add)
			' Binds dt740_182 and, through the table's InitVars, every column field to the objects
			' Merge created; without this call the typed accessors would return Nothing.
			Me.InitVars()
		Else
			' With no schema value the default structure is built, so GetSerializationData still
			' has a table to load into.
			Me.InitClass()
		End If
		' DataSet.GetSerializationData reads the serialized data into the tables shaped above, so
		' it must run after either branch has set up the structure.
		MyBase.GetSerializationData(info, context)
	End Sub
	''' <summary>
	''' Rebinds the cached typed table by name and then its columns; a missing table leaves the
	''' field Nothing and column binding is skipped. Called after deserialization and after Clone,
	''' where the table objects present are not the ones the field was last set to.
	''' </summary>
	Friend Sub InitVars()
		Me.dt740_182 = CType(Me.Tables("740_182"), _740_182DataTable)
		If Not Me.dt740_182 Is Nothing Then
			Me.dt740_182.InitVars()
		End If
	End Sub
	''' <summary>
	''' Default structure: the dataset name is set, and constraint enforcement is turned on so the
	''' unique key on ChiavePadre is checked as rows are added. One freshly built typed table is
	''' then added. Its own InitClass has already created and cached its columns, so this path needs
	''' no InitVars.
	''' </summary>
	Private Sub InitClass()
		Me.DataSetName = "ds740_182"
		Me.EnforceConstraints = True
		Me.dt740_182 = New _740_182DataTable()
		Me.Tables.Add(Me.dt740_182)
	End Sub
	''' <summary>
	''' Returning False tells the component serialization machinery not to persist the Tables
	''' collection, since InitClass or the serialized schema recreates it.
	''' </summary>
	Protected Overrides Function ShouldSerializeTables() As Boolean
		Return False
	End Function
	''' <summary>
	''' Same for Relations; InitClass defines no relations for this dataset.
	''' </summary>
	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return False
	End Function
	''' <summary>
	''' Linear scan for the first table whose exact runtime type equals objtype; the types are
	''' compared with Object.Equals, not by assignability, so a derived type does not match. For
	''' example, GetType(_740_182DataTable) returns the typed table, while a type with no table in
	''' Tables yields Nothing.
	''' </summary>
	Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
		Dim dt As DataTable
		For Each dt In Me.Tables
			If Object.Equals(dt.GetType(), objtype) Then
				Return CType(dt, DataTableBase)
			End If
		Next
		Return Nothing
	End Function
	''' <summary>
	''' Returns the cached field rather than looking up the table again, so it reflects whatever
	''' InitClass or the last InitVars bound.
	''' </summary>
	Public ReadOnly Property _740_182() As _740_182DataTable
		Get
			Return Me.dt740_182
		End Get
	End Property
	''' <summary>
	''' MyBase.Clone copies the structure, without rows, into a new ds740_182. InitVars then points
	''' the clone's dt740_182 and its column fields at the clone's own copied table, rather than at
	''' any table object created while the clone was constructed.
	''' </summary>
	Public Overrides Function Clone() As DataSet
		Dim objthis As ds740_182 = CType(MyBase.Clone, ds740_182)
		objthis.InitVars()
		Return objthis
	End Function
	''' <summary>
	''' Typed table. Its default constructor builds the 38 columns and the ChiavePadre key, and by
	''' overriding NewRowFromBuilder and GetRowType it makes the table create _740_182Row objects.
	''' It also sets fixed values on DataTableBase properties, and both constructors assign these
	''' identically.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()> _
	Public Class _740_182DataTable
		Inherits DataTableBase
		Implements IEnumerable
		''' <summary>
		''' Cached column references, one per column. Each is created by InitClass or looked up by
		''' name in InitVars, and row properties read them through the Column accessors.
		''' </summary>
		Private dcFLAG As DataColumn
		Private dcDatVar As DataColumn
		Private dcOraVar As DataColumn
		Private dcFlagEdit As DataColumn
		Private dcChiavePadre As DataColumn
		Private dcR1_CUAFSiContr As DataColumn
		Private dcR1_CUAFSiContrLav As DataColumn
		Private dcR1_CUAFNoContr As DataColumn
		Private dcR1_CUAFNoContrLav As DataColumn
		Private dcR2_CUAFSiContr As DataColumn
		Private dcR2_CUAFSiContrLav As DataColumn
		Private dcR2_CUAFNoContr As DataColumn
		Private dcR2_CUAFNoContrLav As DataColumn
		Private dcR3_CUAFSiContr As DataColumn
		Private dcR3_CUAFSiContrLav As DataColumn
		Private dcR3_CUAFNoContr As DataColumn
		Private dcR3_CUAFNoContrLav As DataColumn
		Private dcR4_CUAFSiContr As DataColumn
		Private dcR4_CUAFSiContrLav As DataColumn
		Private dcR4_CUAFNoContr As DataColumn
		Private dcR4_CUAFNoContrLav As DataColumn
		Private dcR1_ACUAFSiContr As DataColumn
		Private dcR1_ACUAFSiContrLav As DataColumn
		Private dcR1_ACUAFNoContr As DataColumn
		Private dcR1_ACUAFNoContrLav As DataColumn
		Private dcR2_ACUAFSiContr As DataColumn
		Private dcR2_ACUAFSiContrLav As DataColumn
		Private dcR2_ACUAFNoContr As DataColumn
		Private dcR2_ACUAFNoContrLav As DataColumn
		Private dcR3_ACUAFSiContr As DataColumn
		Private dcR3_ACUAFSiContrLav As DataColumn
		Private dcR3_ACUAFNoContr As DataColumn
		Private dcR3_ACUAFNoContrLav As DataColumn
		Private dcR4_ACUAFSiContr As DataColumn
		Private dcR4_ACUAFSiContrLav As DataColumn
		Private dcR4_ACUAFNoContr As DataColumn
		Private dcR4_ACUAFNoContrLav As DataColumn
		''' <summary>
		''' Auto-increment integer column; the table's key is ChiavePadre, not this column.
		''' </summary>
		Private dcSys_Identity As DataColumn
		Friend Sub New()
			' The fixed table name is passed to the base before InitClass runs; the dataset's
			' InitVars and the schema path look the table up under this same name.
			MyBase.New("740_182")
			Me.InitClass()
			' These five settings are repeated verbatim in the other constructor; a table rebuilt
			' from a schema carries the same values only if both copies are kept identical.
			MyBase.NomeDatabase = "TELROTRO-2025"
			MyBase.YearForDbUnico = "2025"
			MyBase.Schema = ""
			MyBase.OrdineAggiornamento = 0
			MyBase.ProgramNs = "daltadex"
		End Sub
		''' <summary>
		''' Schema-path constructor. It takes just the name of the given table, creates no columns
		''' and adds no key constraint, so the caller must supply the columns and then call
		''' InitVars; ds740_182 supplies them through Merge.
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
		''' Binds every column field by name from the current Columns collection; the collection
		''' indexer returns Nothing for an unknown name, so a column absent from the collection
		''' leaves its field Nothing. Needed whenever this instance's columns were not created by
		''' its own InitClass.
		''' </summary>
		Friend Sub InitVars()
			Me.dcFLAG = MyBase.Columns("FLAG")
			Me.dcDatVar = MyBase.Columns("DatVar")
			Me.dcOraVar = MyBase.Columns("OraVar")
			Me.dcFlagEdit = MyBase.Columns("FlagEdit")
			Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
			Me.dcR1_CUAFSiContr = MyBase.Columns("R1_CUAFSiContr")
			Me.dcR1_CUAFSiContrLav = MyBase.Columns("R1_CUAFSiContrLav")
			Me.dcR1_CUAFNoContr = MyBase.Columns("R1_CUAFNoContr")
			Me.dcR1_CUAFNoContrLav = MyBase.Columns("R1_CUAFNoContrLav")
			Me.dcR2_CUAFSiContr = MyBase.Columns("R2_CUAFSiContr")
			Me.dcR2_CUAFSiContrLav = MyBase.Columns("R2_CUAFSiContrLav")
			Me.dcR2_CUAFNoContr = MyBase.Columns("R2_CUAFNoContr")
			Me.dcR2_CUAFNoContrLav = MyBase.Columns("R2_CUAFNoContrLav")
			Me.dcR3_CUAFSiContr = MyBase.Columns("R3_CUAFSiContr")
			Me.dcR3_CUAFSiContrLav = MyBase.Columns("R3_CUAFSiContrLav")
			Me.dcR3_CUAFNoContr = MyBase.Columns("R3_CUAFNoContr")
			Me.dcR3_CUAFNoContrLav = MyBase.Columns("R3_CUAFNoContrLav")
			Me.dcR4_CUAFSiContr = MyBase.Columns("R4_CUAFSiContr")
			Me.dcR4_CUAFSiContrLav = MyBase.Columns("R4_CUAFSiContrLav")
			Me.dcR4_CUAFNoContr = MyBase.Columns("R4_CUAFNoContr")
			Me.dcR4_CUAFNoContrLav = MyBase.Columns("R4_CUAFNoContrLav")
			Me.dcR1_ACUAFSiContr = MyBase.Columns("R1_ACUAFSiContr")
			Me.dcR1_ACUAFSiContrLav = MyBase.Columns("R1_ACUAFSiContrLav")
			Me.dcR1_ACUAFNoContr = MyBase.Columns("R1_ACUAFNoContr")
			Me.dcR1_ACUAFNoContrLav = MyBase.Columns("R1_ACUAFNoContrLav")
			Me.dcR2_ACUAFSiContr = MyBase.Columns("R2_ACUAFSiContr")
			Me.dcR2_ACUAFSiContrLav = MyBase.Columns("R2_ACUAFSiContrLav")
			Me.dcR2_ACUAFNoContr = MyBase.Columns("R2_ACUAFNoContr")
			Me.dcR2_ACUAFNoContrLav = MyBase.Columns("R2_ACUAFNoContrLav")
			Me.dcR3_ACUAFSiContr = MyBase.Columns("R3_ACUAFSiContr")
			Me.dcR3_ACUAFSiContrLav = MyBase.Columns("R3_ACUAFSiContrLav")
			Me.dcR3_ACUAFNoContr = MyBase.Columns("R3_ACUAFNoContr")
			Me.dcR3_ACUAFNoContrLav = MyBase.Columns("R3_ACUAFNoContrLav")
			Me.dcR4_ACUAFSiContr = MyBase.Columns("R4_ACUAFSiContr")
			Me.dcR4_ACUAFSiContrLav = MyBase.Columns("R4_ACUAFSiContrLav")
			Me.dcR4_ACUAFNoContr = MyBase.Columns("R4_ACUAFNoContr")
			Me.dcR4_ACUAFNoContrLav = MyBase.Columns("R4_ACUAFNoContrLav")
			Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
		End Sub
		''' <summary>
		''' Creates the columns in a fixed order, then adds the key constraint. The order is five
		''' length-limited strings, then 32 Decimal amounts in two blocks (R1 to R4, each with four
		''' variants), then the auto-increment integer.
		''' </summary>
		Private Sub InitClass()
			Me.dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
			' MaxLength makes the column reject a longer string with an ArgumentException at
			' assignment. FLAG and FlagEdit hold one character, DatVar six, OraVar four and
			' ChiavePadre three, so "ABCD" cannot be stored in ChiavePadre.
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
			Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcChiavePadre.MaxLength = 3
			' The "PK" entry is a plain ExtendedProperties value that ADO.NET itself does not act
			' on; the key behaviour comes from the UniqueConstraint added at the end of this
			' method.
			Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(Me.dcChiavePadre)
			' The Decimal columns have no default value and allow DBNull, so a new row holds
			' DBNull in each of them until a value is set.
			Me.dcR1_CUAFSiContr = New DataColumn("R1_CUAFSiContr", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcR1_CUAFSiContr)
			Me.dcR1_CUAFSiContrLav = New DataColumn("R1_CUAFSiContrLav", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcR1_CUAFSiContrLav)
			Me.dcR1_CUAFNoContr = New DataColumn("R1_CUAFNoContr", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcR1_CUAFNoContr)
			Me.dcR1_CUAFNoContrLav = New DataColumn("R1_CUAFNoContrLav", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcR1_CUAFNoContrLav)
			Me.dcR2_CUAFSiContr = New DataColumn("R2_CUAFSiContr", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcR2_CUAFSiContr)
			Me.dcR2_CUAFSiContrLav = New DataColumn("R2_CUAFSiContrLav", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcR2_CUAFSiContrLav)
			Me.dcR2_CUAFNoContr = New DataColumn("R2_CUAFNoContr", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcR2_CUAFNoContr)
			Me.dcR2_CUAFNoContrLav = New DataColumn("R2_CUAFNoContrLav", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcR2_CUAFNoContrLav)
			Me.dcR3_CUAFSiContr = New DataColumn("R3_CUAFSiContr", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcR3_CUAFSiContr)
			Me.dcR3_CUAFSiContrLav = New DataColumn("R3_CUAFSiContrLav", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcR3_CUAFSiContrLav)
			Me.dcR3_CUAFNoContr = New DataColumn("R3_CUAFNoContr", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcR3_CUAFNoContr)
			Me.dcR3_CUAFNoContrLav = New DataColumn("R3_CUAFNoContrLav", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcR3_CUAFNoContrLav)
			Me.dcR4_CUAFSiContr = New DataColumn("R4_CUAFSiContr", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcR4_CUAFSiContr)
			Me.dcR4_CUAFSiContrLav = New DataColumn("R4_CUAFSiContrLav", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcR4_CUAFSiContrLav)
			Me.dcR4_CUAFNoContr = New DataColumn("R4_CUAFNoContr", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcR4_CUAFNoContr)
			Me.dcR4_CUAFNoContrLav = New DataColumn("R4_CUAFNoContrLav", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcR4_CUAFNoContrLav)
			Me.dcR1_ACUAFSiContr = New DataColumn("R1_ACUAFSiContr", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcR1_ACUAFSiContr)
			Me.dcR1_ACUAFSiContrLav = New DataColumn("R1_ACUAFSiContrLav", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcR1_ACUAFSiContrLav)
			Me.dcR1_ACUAFNoContr = New DataColumn("R1_ACUAFNoContr", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcR1_ACUAFNoContr)
			Me.dcR1_ACUAFNoContrLav = New DataColumn("R1_ACUAFNoContrLav", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcR1_ACUAFNoContrLav)
			Me.dcR2_ACUAFSiContr = New DataColumn("R2_ACUAFSiContr", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcR2_ACUAFSiContr)
			Me.dcR2_ACUAFSiContrLav = New DataColumn("R2_ACUAFSiContrLav", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcR2_ACUAFSiContrLav)
			Me.dcR2_ACUAFNoContr = New DataColumn("R2_ACUAFNoContr", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcR2_ACUAFNoContr)
			Me.dcR2_ACUAFNoContrLav = New DataColumn("R2_ACUAFNoContrLav", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcR2_ACUAFNoContrLav)
			Me.dcR3_ACUAFSiContr = New DataColumn("R3_ACUAFSiContr", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcR3_ACUAFSiContr)
			Me.dcR3_ACUAFSiContrLav = New DataColumn("R3_ACUAFSiContrLav", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcR3_ACUAFSiContrLav)
			Me.dcR3_ACUAFNoContr = New DataColumn("R3_ACUAFNoContr", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcR3_ACUAFNoContr)
			Me.dcR3_ACUAFNoContrLav = New DataColumn("R3_ACUAFNoContrLav", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcR3_ACUAFNoContrLav)
			Me.dcR4_ACUAFSiContr = New DataColumn("R4_ACUAFSiContr", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcR4_ACUAFSiContr)
			Me.dcR4_ACUAFSiContrLav = New DataColumn("R4_ACUAFSiContrLav", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcR4_ACUAFSiContrLav)
			Me.dcR4_ACUAFNoContr = New DataColumn("R4_ACUAFNoContr", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcR4_ACUAFNoContr)
			Me.dcR4_ACUAFNoContrLav = New DataColumn("R4_ACUAFNoContrLav", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcR4_ACUAFNoContrLav)
			' Not nullable, with seed 1 and step 1: rows created in a fresh table get 1, 2, 3 and
			' so on in creation order, without the caller assigning a value.
			Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
			Me.dcSys_Identity.AllowDBNull = False
			Me.dcSys_Identity.AutoIncrement = True
			Me.dcSys_Identity.AutoIncrementSeed = 1
			Me.dcSys_Identity.AutoIncrementStep = 1
			MyBase.Columns.Add(Me.dcSys_Identity)
			' Passing isPrimaryKey True makes ChiavePadre the table's PrimaryKey and disallows
			' DBNull in it. Duplicate keys then raise a ConstraintException while constraints are
			' enforced, and FindByKey can use Rows.Find. This must follow the column additions
			' because the constraint's column has to belong to the table already.
			Me.Constraints.Add(New UniqueConstraint("Uqc740_182", New DataColumn() {Me.dcChiavePadre}, True))
		End Sub
		''' <summary>
		''' The Column accessors return the cached fields unchanged; every row property goes through
		''' them, so the fields must be bound before rows are read or written.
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
		Public ReadOnly Property ChiavePadreColumn() As DataColumn
			Get
				Return Me.dcChiavePadre
			End Get
		End Property
		Public ReadOnly Property R1_CUAFSiContrColumn() As DataColumn
			Get
				Return Me.dcR1_CUAFSiContr
			End Get
		End Property
		Public ReadOnly Property R1_CUAFSiContrLavColumn() As DataColumn
			Get
				Return Me.dcR1_CUAFSiContrLav
			End Get
		End Property
		Public ReadOnly Property R1_CUAFNoContrColumn() As DataColumn
			Get
				Return Me.dcR1_CUAFNoContr
			End Get
		End Property
		Public ReadOnly Property R1_CUAFNoContrLavColumn() As DataColumn
			Get
				Return Me.dcR1_CUAFNoContrLav
			End Get
		End Property
		Public ReadOnly Property R2_CUAFSiContrColumn() As DataColumn
			Get
				Return Me.dcR2_CUAFSiContr
			End Get
		End Property
		Public ReadOnly Property R2_CUAFSiContrLavColumn() As DataColumn
			Get
				Return Me.dcR2_CUAFSiContrLav
			End Get
		End Property
		Public ReadOnly Property R2_CUAFNoContrColumn() As DataColumn
			Get
				Return Me.dcR2_CUAFNoContr
			End Get
		End Property
		Public ReadOnly Property R2_CUAFNoContrLavColumn() As DataColumn
			Get
				Return Me.dcR2_CUAFNoContrLav
			End Get
		End Property
		Public ReadOnly Property R3_CUAFSiContrColumn() As DataColumn
			Get
				Return Me.dcR3_CUAFSiContr
			End Get
		End Property
		Public ReadOnly Property R3_CUAFSiContrLavColumn() As DataColumn
			Get
				Return Me.dcR3_CUAFSiContrLav
			End Get
		End Property
		Public ReadOnly Property R3_CUAFNoContrColumn() As DataColumn
			Get
				Return Me.dcR3_CUAFNoContr
			End Get
		End Property
		Public ReadOnly Property R3_CUAFNoContrLavColumn() As DataColumn
			Get
				Return Me.dcR3_CUAFNoContrLav
			End Get
		End Property
		Public ReadOnly Property R4_CUAFSiContrColumn() As DataColumn
			Get
				Return Me.dcR4_CUAFSiContr
			End Get
		End Property
		Public ReadOnly Property R4_CUAFSiContrLavColumn() As DataColumn
			Get
				Return Me.dcR4_CUAFSiContrLav
			End Get
		End Property
		Public ReadOnly Property R4_CUAFNoContrColumn() As DataColumn
			Get
				Return Me.dcR4_CUAFNoContr
			End Get
		End Property
		Public ReadOnly Property R4_CUAFNoContrLavColumn() As DataColumn
			Get
				Return Me.dcR4_CUAFNoContrLav
			End Get
		End Property
		Public ReadOnly Property R1_ACUAFSiContrColumn() As DataColumn
			Get
				Return Me.dcR1_ACUAFSiContr
			End Get
		End Property
		Public ReadOnly Property R1_ACUAFSiContrLavColumn() As DataColumn
			Get
				Return Me.dcR1_ACUAFSiContrLav
			End Get
		End Property
		Public ReadOnly Property R1_ACUAFNoContrColumn() As DataColumn
			Get
				Return Me.dcR1_ACUAFNoContr
			End Get
		End Property
		Public ReadOnly Property R1_ACUAFNoContrLavColumn() As DataColumn
			Get
				Return Me.dcR1_ACUAFNoContrLav
			End Get
		End Property
		Public ReadOnly Property R2_ACUAFSiContrColumn() As DataColumn
			Get
				Return Me.dcR2_ACUAFSiContr
			End Get
		End Property
		Public ReadOnly Property R2_ACUAFSiContrLavColumn() As DataColumn
			Get
				Return Me.dcR2_ACUAFSiContrLav
			End Get
		End Property
		Public ReadOnly Property R2_ACUAFNoContrColumn() As DataColumn
			Get
				Return Me.dcR2_ACUAFNoContr
			End Get
		End Property
		Public ReadOnly Property R2_ACUAFNoContrLavColumn() As DataColumn
			Get
				Return Me.dcR2_ACUAFNoContrLav
			End Get
		End Property
		Public ReadOnly Property R3_ACUAFSiContrColumn() As DataColumn
			Get
				Return Me.dcR3_ACUAFSiContr
			End Get
		End Property
		Public ReadOnly Property R3_ACUAFSiContrLavColumn() As DataColumn
			Get
				Return Me.dcR3_ACUAFSiContrLav
			End Get
		End Property
		Public ReadOnly Property R3_ACUAFNoContrColumn() As DataColumn
			Get
				Return Me.dcR3_ACUAFNoContr
			End Get
		End Property
		Public ReadOnly Property R3_ACUAFNoContrLavColumn() As DataColumn
			Get
				Return Me.dcR3_ACUAFNoContrLav
			End Get
		End Property
		Public ReadOnly Property R4_ACUAFSiContrColumn() As DataColumn
			Get
				Return Me.dcR4_ACUAFSiContr
			End Get
		End Property
		Public ReadOnly Property R4_ACUAFSiContrLavColumn() As DataColumn
			Get
				Return Me.dcR4_ACUAFSiContrLav
			End Get
		End Property
		Public ReadOnly Property R4_ACUAFNoContrColumn() As DataColumn
			Get
				Return Me.dcR4_ACUAFNoContr
			End Get
		End Property
		Public ReadOnly Property R4_ACUAFNoContrLavColumn() As DataColumn
			Get
				Return Me.dcR4_ACUAFNoContrLav
			End Get
		End Property
		Public ReadOnly Property Sys_IdentityColumn() As DataColumn
			Get
				Return Me.dcSys_Identity
			End Get
		End Property
		''' <summary>
		''' Counts the Rows collection, which includes rows marked Deleted until their changes are
		''' accepted.
		''' </summary>
		Public ReadOnly Property Count() As Integer
			Get
				Return MyBase.Rows.Count
			End Get
		End Property
		''' <summary>
		''' Positional indexer. The cast holds because NewRowFromBuilder builds this table's rows as
		''' _740_182Row; an index outside 0 to Count - 1 makes Rows throw an
		''' IndexOutOfRangeException.
		''' </summary>
		Default Public ReadOnly Property Item(ByVal index As Integer) As _740_182Row
			Get
				Return CType(Me.Rows(index), _740_182Row)
			End Get
		End Property
		''' <summary>
		''' Same reason as the dataset's Clone: the base copy has its own column objects, so
		''' InitVars rebinds the fields to the clone's columns.
		''' </summary>
		Public Overrides Function Clone() As DataTable
			Dim objthis As _740_182DataTable = CType(MyBase.Clone, _740_182DataTable)
			objthis.InitVars()
			Return objthis
		End Function
		''' <summary>
		''' NewRow goes through NewRowFromBuilder, so the cast succeeds. The row starts detached,
		''' with its auto-increment number already filled in; the key is checked only when
		''' Add_740_182Row attaches it.
		''' </summary>
		Public Function New_740_182Row() As _740_182Row
			Return CType(Me.NewRow, _740_182Row)
		End Function
		''' <summary>
		''' Rows.Remove detaches the row outright instead of marking it Deleted, so no deletion
		''' stays in the change set for a later save; the row must belong to this table.
		''' </summary>
		Public Sub Remove_740_182Row(ByVal row As _740_182Row)
			MyBase.Rows.Remove(row)
		End Sub
		''' <summary>
		''' Rows.Add checks the constraints: a ChiavePadre value another row already holds, or a
		''' ChiavePadre left as DBNull, makes the add fail.
		''' </summary>
		Public Sub Add_740_182Row(ByVal row As _740_182Row)
			MyBase.Rows.Add(row)
		End Sub
		''' <summary>
		''' Enumerates Rows directly, so For Each over the table yields _740_182Row objects typed as
		''' Object; adding or removing rows during the loop makes the enumerator fail.
		''' </summary>
		Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
			Return Me.Rows.GetEnumerator()
		End Function
		''' <summary>
		''' The DataTable machinery calls this for every row it builds, including those made by
		''' NewRow, which is what makes the table's rows typed.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			Return New _740_182Row(builder)
		End Function
		''' <summary>
		''' Tells the base DataTable which row type to use when it creates row arrays internally.
		''' </summary>
		Protected Overrides Function GetRowType() As System.Type
			Return GetType(_740_182Row)
		End Function
		''' <summary>
		''' Finds one row by its ChiavePadre value through the primary key index set up in
		''' InitClass. It returns Nothing when no row has that value; Rows.Find throws a
		''' MissingPrimaryKeyException on a table with no primary key.
		''' </summary>
		Public Function FindByKey(ByVal ChiavePadre As String) As _740_182Row
			Return CType(Me.Rows.Find(New Object() {ChiavePadre}), _740_182Row)
		End Function
	End Class
	''' <summary>
	''' Typed row. Each property finds its column through the owning typed table and passes the
	''' current cell value and the column name, plus the new value on writes, to DataRowBase helpers
	''' that do the actual reading and writing.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()> _
	Public Class _740_182Row
		Inherits DataRowBase
		''' <summary>
		''' Owning table, cast once at construction so the properties can reach the typed column
		''' accessors.
		''' </summary>
		Private dt740_182 As _740_182DataTable
		''' <summary>
		''' Reached from _740_182DataTable.NewRowFromBuilder, so MyBase.Table is a _740_182DataTable
		''' and the cast succeeds.
		''' </summary>
		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
			Me.dt740_182 = CType(MyBase.Table, _740_182DataTable)
		End Sub
		''' <summary>
		''' The string properties FLAG, DatVar, OraVar, FlagEdit and ChiavePadre all read through
		''' GetFieldString and write through SetField(Of String), each giving the column name along
		''' with the cell value.
		''' </summary>
		Public Property FLAG() As String
			Get
				' MyBase.Item returns the raw cell object, which is DBNull.Value while the column
				' has never been set, and GetFieldString receives it as is.
				Return Me.GetFieldString(MyBase.Item(Me.dt740_182.FLAGColumn), Me.dt740_182.FLAGColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetField(Of String)(MyBase.Item(Me.dt740_182.FLAGColumn), Value, Me.dt740_182.FLAGColumn.ColumnName)
			End Set
		End Property
		Public Property DatVar() As String
			Get
				Return Me.GetFieldString(MyBase.Item(Me.dt740_182.DatVarColumn), Me.dt740_182.DatVarColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetField(Of String)(MyBase.Item(Me.dt740_182.DatVarColumn), Value, Me.dt740_182.DatVarColumn.ColumnName)
			End Set
		End Property
		Public Property OraVar() As String
			Get
				Return Me.GetFieldString(MyBase.Item(Me.dt740_182.OraVarColumn), Me.dt740_182.OraVarColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetField(Of String)(MyBase.Item(Me.dt740_182.OraVarColumn), Value, Me.dt740_182.OraVarColumn.ColumnName)
			End Set
		End Property
		Public Property FlagEdit() As String
			Get
				Return Me.GetFieldString(MyBase.Item(Me.dt740_182.FlagEditColumn), Me.dt740_182.FlagEditColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetField(Of String)(MyBase.Item(Me.dt740_182.FlagEditColumn), Value, Me.dt740_182.FlagEditColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' ChiavePadre is the key column. On an attached row, setting it to a value another row
		''' already holds is refused by the unique constraint while constraints are enforced, and a
		''' value over three characters is refused by MaxLength.
		''' </summary>
		Public Property ChiavePadre() As String
			Get
				Return Me.GetFieldString(MyBase.Item(Me.dt740_182.ChiavePadreColumn), Me.dt740_182.ChiavePadreColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetField(Of String)(MyBase.Item(Me.dt740_182.ChiavePadreColumn), Value, Me.dt740_182.ChiavePadreColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Each Decimal column has a read-write property whose getter passes False as the third
		''' argument of GetFieldDec. It also has a read-only overload below that takes that flag
		''' from the caller. Both read the same cell and differ only in the flag passed on.
		''' </summary>
		Public Property R1_CUAFSiContr() As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R1_CUAFSiContrColumn), Me.dt740_182.R1_CUAFSiContrColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_182.R1_CUAFSiContrColumn), Value, Me.dt740_182.R1_CUAFSiContrColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' R1_CUAFSiContr(False) makes exactly the same call as the parameterless R1_CUAFSiContr
		''' getter, while True is passed unchanged to GetFieldDec.
		''' </summary>
		Public ReadOnly Property R1_CUAFSiContr(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R1_CUAFSiContrColumn), Me.dt740_182.R1_CUAFSiContrColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property R1_CUAFSiContrLav() As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R1_CUAFSiContrLavColumn), Me.dt740_182.R1_CUAFSiContrLavColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_182.R1_CUAFSiContrLavColumn), Value, Me.dt740_182.R1_CUAFSiContrLavColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property R1_CUAFSiContrLav(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R1_CUAFSiContrLavColumn), Me.dt740_182.R1_CUAFSiContrLavColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property R1_CUAFNoContr() As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R1_CUAFNoContrColumn), Me.dt740_182.R1_CUAFNoContrColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_182.R1_CUAFNoContrColumn), Value, Me.dt740_182.R1_CUAFNoContrColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property R1_CUAFNoContr(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R1_CUAFNoContrColumn), Me.dt740_182.R1_CUAFNoContrColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property R1_CUAFNoContrLav() As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R1_CUAFNoContrLavColumn), Me.dt740_182.R1_CUAFNoContrLavColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_182.R1_CUAFNoContrLavColumn), Value, Me.dt740_182.R1_CUAFNoContrLavColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property R1_CUAFNoContrLav(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R1_CUAFNoContrLavColumn), Me.dt740_182.R1_CUAFNoContrLavColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' The R2 to R4 pairs repeat the R1 form column by column; any change to the getter, the
		''' setter or the flag handling must be made in every pair to keep them consistent.
		''' </summary>
		Public Property R2_CUAFSiContr() As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R2_CUAFSiContrColumn), Me.dt740_182.R2_CUAFSiContrColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_182.R2_CUAFSiContrColumn), Value, Me.dt740_182.R2_CUAFSiContrColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property R2_CUAFSiContr(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R2_CUAFSiContrColumn), Me.dt740_182.R2_CUAFSiContrColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property R2_CUAFSiContrLav() As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R2_CUAFSiContrLavColumn), Me.dt740_182.R2_CUAFSiContrLavColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_182.R2_CUAFSiContrLavColumn), Value, Me.dt740_182.R2_CUAFSiContrLavColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property R2_CUAFSiContrLav(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R2_CUAFSiContrLavColumn), Me.dt740_182.R2_CUAFSiContrLavColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property R2_CUAFNoContr() As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R2_CUAFNoContrColumn), Me.dt740_182.R2_CUAFNoContrColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_182.R2_CUAFNoContrColumn), Value, Me.dt740_182.R2_CUAFNoContrColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property R2_CUAFNoContr(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R2_CUAFNoContrColumn), Me.dt740_182.R2_CUAFNoContrColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property R2_CUAFNoContrLav() As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R2_CUAFNoContrLavColumn), Me.dt740_182.R2_CUAFNoContrLavColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_182.R2_CUAFNoContrLavColumn), Value, Me.dt740_182.R2_CUAFNoContrLavColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property R2_CUAFNoContrLav(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R2_CUAFNoContrLavColumn), Me.dt740_182.R2_CUAFNoContrLavColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property R3_CUAFSiContr() As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R3_CUAFSiContrColumn), Me.dt740_182.R3_CUAFSiContrColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_182.R3_CUAFSiContrColumn), Value, Me.dt740_182.R3_CUAFSiContrColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property R3_CUAFSiContr(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R3_CUAFSiContrColumn), Me.dt740_182.R3_CUAFSiContrColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property R3_CUAFSiContrLav() As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R3_CUAFSiContrLavColumn), Me.dt740_182.R3_CUAFSiContrLavColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_182.R3_CUAFSiContrLavColumn), Value, Me.dt740_182.R3_CUAFSiContrLavColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property R3_CUAFSiContrLav(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R3_CUAFSiContrLavColumn), Me.dt740_182.R3_CUAFSiContrLavColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property R3_CUAFNoContr() As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R3_CUAFNoContrColumn), Me.dt740_182.R3_CUAFNoContrColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_182.R3_CUAFNoContrColumn), Value, Me.dt740_182.R3_CUAFNoContrColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property R3_CUAFNoContr(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R3_CUAFNoContrColumn), Me.dt740_182.R3_CUAFNoContrColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property R3_CUAFNoContrLav() As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R3_CUAFNoContrLavColumn), Me.dt740_182.R3_CUAFNoContrLavColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_182.R3_CUAFNoContrLavColumn), Value, Me.dt740_182.R3_CUAFNoContrLavColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property R3_CUAFNoContrLav(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R3_CUAFNoContrLavColumn), Me.dt740_182.R3_CUAFNoContrLavColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property R4_CUAFSiContr() As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R4_CUAFSiContrColumn), Me.dt740_182.R4_CUAFSiContrColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_182.R4_CUAFSiContrColumn), Value, Me.dt740_182.R4_CUAFSiContrColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property R4_CUAFSiContr(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R4_CUAFSiContrColumn), Me.dt740_182.R4_CUAFSiContrColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property R4_CUAFSiContrLav() As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R4_CUAFSiContrLavColumn), Me.dt740_182.R4_CUAFSiContrLavColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_182.R4_CUAFSiContrLavColumn), Value, Me.dt740_182.R4_CUAFSiContrLavColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property R4_CUAFSiContrLav(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R4_CUAFSiContrLavColumn), Me.dt740_182.R4_CUAFSiContrLavColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property R4_CUAFNoContr() As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R4_CUAFNoContrColumn), Me.dt740_182.R4_CUAFNoContrColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_182.R4_CUAFNoContrColumn), Value, Me.dt740_182.R4_CUAFNoContrColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property R4_CUAFNoContr(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R4_CUAFNoContrColumn), Me.dt740_182.R4_CUAFNoContrColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property R4_CUAFNoContrLav() As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R4_CUAFNoContrLavColumn), Me.dt740_182.R4_CUAFNoContrLavColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_182.R4_CUAFNoContrLavColumn), Value, Me.dt740_182.R4_CUAFNoContrLavColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property R4_CUAFNoContrLav(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R4_CUAFNoContrLavColumn), Me.dt740_182.R4_CUAFNoContrLavColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' The ACUAF properties mirror the CUAF ones one for one, R1 to R4 with the same four
		''' variants each. They are bound to the second block of Decimal columns created in
		''' InitClass.
		''' </summary>
		Public Property R1_ACUAFSiContr() As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R1_ACUAFSiContrColumn), Me.dt740_182.R1_ACUAFSiContrColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_182.R1_ACUAFSiContrColumn), Value, Me.dt740_182.R1_ACUAFSiContrColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property R1_ACUAFSiContr(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R1_ACUAFSiContrColumn), Me.dt740_182.R1_ACUAFSiContrColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property R1_ACUAFSiContrLav() As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R1_ACUAFSiContrLavColumn), Me.dt740_182.R1_ACUAFSiContrLavColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_182.R1_ACUAFSiContrLavColumn), Value, Me.dt740_182.R1_ACUAFSiContrLavColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property R1_ACUAFSiContrLav(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R1_ACUAFSiContrLavColumn), Me.dt740_182.R1_ACUAFSiContrLavColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property R1_ACUAFNoContr() As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R1_ACUAFNoContrColumn), Me.dt740_182.R1_ACUAFNoContrColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_182.R1_ACUAFNoContrColumn), Value, Me.dt740_182.R1_ACUAFNoContrColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property R1_ACUAFNoContr(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R1_ACUAFNoContrColumn), Me.dt740_182.R1_ACUAFNoContrColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property R1_ACUAFNoContrLav() As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R1_ACUAFNoContrLavColumn), Me.dt740_182.R1_ACUAFNoContrLavColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_182.R1_ACUAFNoContrLavColumn), Value, Me.dt740_182.R1_ACUAFNoContrLavColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property R1_ACUAFNoContrLav(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R1_ACUAFNoContrLavColumn), Me.dt740_182.R1_ACUAFNoContrLavColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property R2_ACUAFSiContr() As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R2_ACUAFSiContrColumn), Me.dt740_182.R2_ACUAFSiContrColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_182.R2_ACUAFSiContrColumn), Value, Me.dt740_182.R2_ACUAFSiContrColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property R2_ACUAFSiContr(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R2_ACUAFSiContrColumn), Me.dt740_182.R2_ACUAFSiContrColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property R2_ACUAFSiContrLav() As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R2_ACUAFSiContrLavColumn), Me.dt740_182.R2_ACUAFSiContrLavColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_182.R2_ACUAFSiContrLavColumn), Value, Me.dt740_182.R2_ACUAFSiContrLavColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property R2_ACUAFSiContrLav(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R2_ACUAFSiContrLavColumn), Me.dt740_182.R2_ACUAFSiContrLavColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property R2_ACUAFNoContr() As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R2_ACUAFNoContrColumn), Me.dt740_182.R2_ACUAFNoContrColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_182.R2_ACUAFNoContrColumn), Value, Me.dt740_182.R2_ACUAFNoContrColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property R2_ACUAFNoContr(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R2_ACUAFNoContrColumn), Me.dt740_182.R2_ACUAFNoContrColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property R2_ACUAFNoContrLav() As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R2_ACUAFNoContrLavColumn), Me.dt740_182.R2_ACUAFNoContrLavColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_182.R2_ACUAFNoContrLavColumn), Value, Me.dt740_182.R2_ACUAFNoContrLavColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property R2_ACUAFNoContrLav(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R2_ACUAFNoContrLavColumn), Me.dt740_182.R2_ACUAFNoContrLavColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property R3_ACUAFSiContr() As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R3_ACUAFSiContrColumn), Me.dt740_182.R3_ACUAFSiContrColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_182.R3_ACUAFSiContrColumn), Value, Me.dt740_182.R3_ACUAFSiContrColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property R3_ACUAFSiContr(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R3_ACUAFSiContrColumn), Me.dt740_182.R3_ACUAFSiContrColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property R3_ACUAFSiContrLav() As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R3_ACUAFSiContrLavColumn), Me.dt740_182.R3_ACUAFSiContrLavColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_182.R3_ACUAFSiContrLavColumn), Value, Me.dt740_182.R3_ACUAFSiContrLavColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property R3_ACUAFSiContrLav(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R3_ACUAFSiContrLavColumn), Me.dt740_182.R3_ACUAFSiContrLavColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property R3_ACUAFNoContr() As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R3_ACUAFNoContrColumn), Me.dt740_182.R3_ACUAFNoContrColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_182.R3_ACUAFNoContrColumn), Value, Me.dt740_182.R3_ACUAFNoContrColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property R3_ACUAFNoContr(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R3_ACUAFNoContrColumn), Me.dt740_182.R3_ACUAFNoContrColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property R3_ACUAFNoContrLav() As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R3_ACUAFNoContrLavColumn), Me.dt740_182.R3_ACUAFNoContrLavColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_182.R3_ACUAFNoContrLavColumn), Value, Me.dt740_182.R3_ACUAFNoContrLavColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property R3_ACUAFNoContrLav(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R3_ACUAFNoContrLavColumn), Me.dt740_182.R3_ACUAFNoContrLavColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property R4_ACUAFSiContr() As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R4_ACUAFSiContrColumn), Me.dt740_182.R4_ACUAFSiContrColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_182.R4_ACUAFSiContrColumn), Value, Me.dt740_182.R4_ACUAFSiContrColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property R4_ACUAFSiContr(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R4_ACUAFSiContrColumn), Me.dt740_182.R4_ACUAFSiContrColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property R4_ACUAFSiContrLav() As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R4_ACUAFSiContrLavColumn), Me.dt740_182.R4_ACUAFSiContrLavColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_182.R4_ACUAFSiContrLavColumn), Value, Me.dt740_182.R4_ACUAFSiContrLavColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property R4_ACUAFSiContrLav(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R4_ACUAFSiContrLavColumn), Me.dt740_182.R4_ACUAFSiContrLavColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property R4_ACUAFNoContr() As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R4_ACUAFNoContrColumn), Me.dt740_182.R4_ACUAFNoContrColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_182.R4_ACUAFNoContrColumn), Value, Me.dt740_182.R4_ACUAFNoContrColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property R4_ACUAFNoContr(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R4_ACUAFNoContrColumn), Me.dt740_182.R4_ACUAFNoContrColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property R4_ACUAFNoContrLav() As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R4_ACUAFNoContrLavColumn), Me.dt740_182.R4_ACUAFNoContrLavColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_182.R4_ACUAFNoContrLavColumn), Value, Me.dt740_182.R4_ACUAFNoContrLavColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property R4_ACUAFNoContrLav(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(MyBase.Item(Me.dt740_182.R4_ACUAFNoContrLavColumn), Me.dt740_182.R4_ACUAFNoContrLavColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' Integer property over the auto-increment column, read through GetFieldInt. The column
		''' fills this value when the row is created, so reading it right after New_740_182Row
		''' already gives the assigned number.
		''' </summary>
		Public Property Sys_Identity() As Integer
			Get
				Return Me.GetFieldInt(MyBase.Item(Me.dt740_182.Sys_IdentityColumn), Me.dt740_182.Sys_IdentityColumn.ColumnName)
			End Get
			Set(ByVal Value As Integer)
				MyBase.SetField(Of Integer)(MyBase.Item(Me.dt740_182.Sys_IdentityColumn), Value, Me.dt740_182.Sys_IdentityColumn.ColumnName)
			End Set
		End Property
	End Class
End Class
