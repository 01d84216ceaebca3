' A typed DataSet holding one table, "740_612", whose rows have string flags and keys, Short and
' Long numeric fields, and system columns. A new instance builds the table and its columns in code
' through the two InitClass methods. A deserialized instance instead rebuilds them from an XML
' schema string, then calls InitVars so that the cached table and column fields point at the
' objects that now exist. The row class reads and writes each column through DataRowBase helpers,
' passing the column name with the value. Rows are found by a five-column primary key through
' FindByKey, and any path that creates the table from an existing schema must call InitVars before
' the typed properties are used.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_612
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
	''' <summary>
	''' Cached typed reference to the single table, set by InitClass or InitVars; it stays Nothing
	''' if a deserialized schema has no "740_612" table.
	''' </summary>
	Private dt740_612 As _740_612DataTable
	
	#Region " Costruzione & Inizializzazione "
	Public Sub New()
		MyBase.New()
		InitClass
	End Sub
	
	'Serialization Constructor
    Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
		' The schema is read from the "XmlSchema" entry; when that entry is Nothing the dataset
		' falls back to building its table from scratch, as the parameterless constructor does.
		Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
		If Not (strSchema Is Nothing) Then
			Dim ds As DataSet = New DataSet
			ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
			' This uses the table constructor that takes only the name and creates no columns, so
			' the columns arrive through the Merge below.
			If Not (ds.Tables("740_612") Is Nothing) Then tables.Add(New _740_612DataTable(ds.Tables("740_612")))
			Me.DataSetName = ds.DataSetName
			Me.EnforceConstraints = ds.EnforceConstraints
			' Merge with MissingSchemaAction.Add copies the schema's columns and constraints into
			' the empty table just added; without it the column lookups in InitVars would find
			' nothing.
			Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
			' Must run after Merge, because InitVars resolves the table and every column by name.
			InitVars
		Else
			InitClass
		End If
		' Runs in both branches, after the tables have been set up.
		MyBase.GetSerializationData(info, context)
	End Sub
	
	''' <summary>
	''' Looks the table up by name, so it works on any instance whose table was created outside
	''' InitClass. If the table is missing, the field becomes Nothing and the table's own InitVars
	''' is skipped.
	''' </summary>
	Friend Sub InitVars()
		Me.dt740_612 = CType(Me.Tables("740_612"),_740_612DataTable)
		If Not (Me.dt740_612 Is Nothing) Then Me.dt740_612.InitVars
	End Sub
	
	Private Sub InitClass()
		DataSetName = "ds740_612" 
		EnforceConstraints = True
    Me.dt740_612 = New _740_612DataTable
    tables.Add(Me.dt740_612)
  End Sub
  ''' <summary>
  ''' Returning False here and for relations keeps the Tables and Relations collections out of the
  ''' DataSet's own ShouldSerialize checks; the serialization constructor rebuilds the table from
  ''' the schema string instead.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function
  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function
	
	''' <summary>
	''' Matches the exact runtime type with Equals, so a table of a derived type does not match. It
	''' returns the first match, or Nothing when no table matches.
	''' </summary>
	Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
		Dim objTable As Data.DataTable
		For Each objTable in tables
			' Option Strict Off allows the DataTable to be narrowed to DataTableBase implicitly
			' here, as a runtime cast.
			If objtype.Equals(objTable.GetType()) Then Return objTable
		Next
		Return Nothing
	End Function
	#End Region
	
	#Region " Proprietà "
	Public ReadOnly Property _740_612() As _740_612DataTable
		Get
			Return Me.dt740_612
		End Get
	End Property
	#End Region
	
	#Region " Overrides "
	''' <summary>
	''' The base Clone copies the schema only; InitVars then rebinds the typed field to the cloned
	''' table, so the clone does not use a stale reference.
	''' </summary>
	Public Overrides Function Clone() As DataSet
		Dim cln As ds740_612 = CType(MyBase.Clone,ds740_612)
		cln.InitVars
		Return cln
	End Function
	#End Region
	
	#Region " DataSet "
  ''' <summary>
  ''' Typed table whose column fields are filled either by InitClass (new table) or by InitVars
  ''' (columns added later by name).
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()> Public Class _740_612DataTable
    Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
    Implements System.Collections.IEnumerable

#Region " Variabili Membro "
	''' <summary>
	''' Column fields read by the typed accessors below; each one is Nothing until InitClass or
	''' InitVars has run.
	''' </summary>
	Private dcFLAG As Data.DataColumn
	Private dcDatVar As Data.DataColumn
	Private dcOraVar As Data.DataColumn
	Private dcFlagEdit As Data.DataColumn
	Private dcChiavePadreDic As Data.DataColumn
	Private dcChiavePadreCustom As Data.DataColumn
	Private dcChiaveCustom As Data.DataColumn
	Private dcCalcolo As Data.DataColumn
	Private dcNRata As Data.DataColumn
	Private dcImporto As Data.DataColumn
	Private dcImpRata As Data.DataColumn
	Private dcSys_NumArc As Data.DataColumn
	Private dcSys_Identity As Data.DataColumn
	Private dcSys_NumDic As Data.DataColumn
#End Region

#Region " Costruzione & Inizializzazione "
	''' <summary>
	''' Builds all columns first, then sets the base-class properties with fixed values.
	''' </summary>
	Friend Sub New()
		MyBase.New("740_612")
		InitClass
		Me.NomeDatabase = "BNSTUDIO-2025"
		Me.YearForDbUnico = "2025"
		Me.Schema = ""
		Me.OrdineAggiornamento = 0
		Me.ProgramNs = "daltadex" 
	End Sub

	''' <summary>
	''' Creates no columns; the caller must supply them, as the Merge in the dataset's serialization
	''' constructor does, and then call InitVars.
	''' </summary>
	Friend Sub New(table As DataTable)
		MyBase.New(table.TableName)
		Me.NomeDatabase = "BNSTUDIO-2025"
		Me.YearForDbUnico = "2025"
		Me.Schema = ""
		Me.OrdineAggiornamento = 0
		Me.ProgramNs = "daltadex"
	End Sub
	
	''' <summary>
	''' A column missing from the table leaves its field Nothing, and the matching row property then
	''' fails when it is used.
	''' </summary>
	Friend Sub InitVars()
		Me.dcFLAG = Me.Columns("FLAG")
		Me.dcDatVar = Me.Columns("DatVar")
		Me.dcOraVar = Me.Columns("OraVar")
		Me.dcFlagEdit = Me.Columns("FlagEdit")
		Me.dcChiavePadreDic = Me.Columns("ChiavePadreDic")
		Me.dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
		Me.dcChiaveCustom = Me.Columns("ChiaveCustom")
		Me.dcCalcolo = Me.Columns("Calcolo")
		Me.dcNRata = Me.Columns("NRata")
		Me.dcImporto = Me.Columns("Importo")
		Me.dcImpRata = Me.Columns("ImpRata")
		Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
		Me.dcSys_Identity = Me.Columns("Sys_Identity")
		Me.dcSys_NumDic = Me.Columns("Sys_NumDic")
	End Sub
	
	''' <summary>
	''' String columns get a MaxLength, so DataTable rejects longer values when they are assigned.
	''' For example, a 7-character DatVar exceeds the limit of 6.
	''' </summary>
	Private Sub InitClass()
		Me.dcFLAG = New Data.DataColumn("FLAG", GetType(String), Nothing, Data.MappingType.Element)
		Me.dcFLAG.MaxLength = 1
		Me.Columns.Add(Me.dcFLAG)
		
		Me.dcDatVar = New Data.DataColumn("DatVar", GetType(String), Nothing, Data.MappingType.Element)
		Me.dcDatVar.MaxLength = 6
		Me.Columns.Add(Me.dcDatVar)
		
		Me.dcOraVar = New Data.DataColumn("OraVar", GetType(String), Nothing, Data.MappingType.Element)
		Me.dcOraVar.MaxLength = 4
		Me.Columns.Add(Me.dcOraVar)
		
		Me.dcFlagEdit = New Data.DataColumn("FlagEdit", GetType(String), Nothing, Data.MappingType.Element)
		Me.dcFlagEdit.MaxLength = 1
		Me.Columns.Add(Me.dcFlagEdit)
		
		Me.dcChiavePadreDic = New Data.DataColumn("ChiavePadreDic", GetType(String), Nothing, Data.MappingType.Element)
		Me.dcChiavePadreDic.MaxLength = 4
		' The "PK" extended property marks only the three Chiave columns, while the unique
		' constraint below also covers Sys_NumArc and Sys_Identity.
		Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
		Me.Columns.Add(Me.dcChiavePadreDic)
		
		Me.dcChiavePadreCustom = New Data.DataColumn("ChiavePadreCustom", GetType(String), Nothing, Data.MappingType.Element)
		Me.dcChiavePadreCustom.MaxLength = 3
		Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
		Me.Columns.Add(Me.dcChiavePadreCustom)
		
		Me.dcChiaveCustom = New Data.DataColumn("ChiaveCustom", GetType(String), Nothing, Data.MappingType.Element)
		Me.dcChiaveCustom.MaxLength = 3
		Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
		Me.Columns.Add(Me.dcChiaveCustom)
		
		Me.dcCalcolo = New Data.DataColumn("Calcolo", GetType(Short), Nothing, Data.MappingType.Element)
		Me.Columns.Add(Me.dcCalcolo)
		
		Me.dcNRata = New Data.DataColumn("NRata", GetType(Short), Nothing, Data.MappingType.Element)
		Me.Columns.Add(Me.dcNRata)
		
		Me.dcImporto = New Data.DataColumn("Importo", GetType(Long), Nothing, Data.MappingType.Element)
		Me.Columns.Add(Me.dcImporto)
		
		Me.dcImpRata = New Data.DataColumn("ImpRata", GetType(Long), Nothing, Data.MappingType.Element)
		Me.Columns.Add(Me.dcImpRata)
		
		Me.dcSys_NumArc = New Data.DataColumn("Sys_NumArc", GetType(String), Nothing, Data.MappingType.Element)
		Me.dcSys_NumArc.MaxLength = 3
		Me.Columns.Add(Me.dcSys_NumArc)
		
		' Auto-increment with seed 1 and step 1 numbers added rows 1, 2, 3 and so on within this
		' table, unless a value is set explicitly.
		Me.dcSys_Identity = New Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, Data.MappingType.Element)
		Me.dcSys_Identity.AllowDBNull = False
		Me.dcSys_Identity.AutoIncrement = True
		Me.dcSys_Identity.AutoIncrementSeed = 1
		Me.dcSys_Identity.AutoIncrementStep = 1
		Me.Columns.Add(Me.dcSys_Identity)
		
		' Non-null with no default value, so Sys_NumDic must be assigned before the row is added
		' to the table.
		Me.dcSys_NumDic = New Data.DataColumn("Sys_NumDic", GetType(Integer), Nothing, Data.MappingType.Element)
		Me.dcSys_NumDic.AllowDBNull = False
		Me.Columns.Add(Me.dcSys_NumDic)
		
		' The final True makes these five columns the table's PrimaryKey, which Rows.Find in
		' FindByKey relies on, and it also makes each of them non-nullable.
		Me.Constraints.Add(New UniqueConstraint("Uqc740_612", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
	End Sub
#End Region

#Region " Proprietà "
	''' <summary>
	''' The column accessors below return the cached fields, so they are valid only after InitClass
	''' or InitVars.
	''' </summary>
	Public ReadOnly Property FLAGColumn() As Data.DataColumn
		Get
			Return Me.dcFLAG
		End Get
	End Property
	Public ReadOnly Property DatVarColumn() As Data.DataColumn
		Get
			Return Me.dcDatVar
		End Get
	End Property
	Public ReadOnly Property OraVarColumn() As Data.DataColumn
		Get
			Return Me.dcOraVar
		End Get
	End Property
	Public ReadOnly Property FlagEditColumn() As Data.DataColumn
		Get
			Return Me.dcFlagEdit
		End Get
	End Property
	Public ReadOnly Property ChiavePadreDicColumn() As Data.DataColumn
		Get
			Return Me.dcChiavePadreDic
		End Get
	End Property
	Public ReadOnly Property ChiavePadreCustomColumn() As Data.DataColumn
		Get
			Return Me.dcChiavePadreCustom
		End Get
	End Property
	Public ReadOnly Property ChiaveCustomColumn() As Data.DataColumn
		Get
			Return Me.dcChiaveCustom
		End Get
	End Property
	Public ReadOnly Property CalcoloColumn() As Data.DataColumn
		Get
			Return Me.dcCalcolo
		End Get
	End Property
	Public ReadOnly Property NRataColumn() As Data.DataColumn
		Get
			Return Me.dcNRata
		End Get
	End Property
	Public ReadOnly Property ImportoColumn() As Data.DataColumn
		Get
			Return Me.dcImporto
		End Get
	End Property
	Public ReadOnly Property ImpRataColumn() As Data.DataColumn
		Get
			Return Me.dcImpRata
		End Get
	End Property
	Public ReadOnly Property Sys_NumArcColumn() As Data.DataColumn
		Get
			Return Me.dcSys_NumArc
		End Get
	End Property
	Public ReadOnly Property Sys_IdentityColumn() As Data.DataColumn
		Get
			Return Me.dcSys_Identity
		End Get
	End Property
	Public ReadOnly Property Sys_NumDicColumn() As Data.DataColumn
		Get
			Return Me.dcSys_NumDic
		End Get
	End Property
	
	Public ReadOnly Property Count() As Integer
		Get
			Return MyBase.Rows.Count
		End Get
	End Property
	
	''' <summary>
	''' Casts the row at the index to the typed row; an index outside the range 0 to Count-1 throws.
	''' </summary>
	Default Public ReadOnly Property Item(ByVal index As Integer) As _740_612Row
		Get
			Return CType(MyBase.Rows(index),_740_612Row)
		End Get
	End Property
	#End Region
	
	#Region " Overrides "
	''' <summary>
	''' As in the dataset's Clone, InitVars rebinds the column fields to the cloned columns.
	''' </summary>
	Public Overrides Function Clone() As DataTable
		Dim cln As _740_612DataTable = CType(MyBase.Clone,_740_612DataTable)
		cln.InitVars
		Return cln
	End Function
	#End Region

#Region "Metodi"
	''' <summary>
	''' NewRow calls NewRowFromBuilder, so the cast always succeeds. The row stays detached until
	''' Add_740_612Row is called.
	''' </summary>
	Public Function New_740_612Row() As _740_612Row
		Return CType(MyBase.NewRow,_740_612Row)
	End Function
	Public Sub Remove_740_612Row(ByVal row As _740_612Row)
		MyBase.Rows.Remove(row)
	End Sub
	Public Sub Add_740_612Row(ByVal row As _740_612Row)
		MyBase.Rows.Add(row)
	End Sub
	''' <summary>
	''' Enumerates Rows directly, so each item is a _740_612Row typed as Object.
	''' </summary>
	Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
		Return MyBase.Rows.GetEnumerator
	End Function
	''' <summary>
	''' This override and GetRowType make DataTable create and report _740_612Row instead of a plain
	''' DataRow.
	''' </summary>
	Protected Overrides Function NewRowFromBuilder(ByVal builder As Data.DataRowBuilder) As Data.DataRow
		Return New _740_612Row(builder)
	End Function
	
	Protected Overrides Function GetRowType() As System.Type
		Return GetType(_740_612Row)
	End Function
	
	''' <summary>
	''' The argument order must match the primary key order: ChiavePadreDic, ChiavePadreCustom,
	''' ChiaveCustom, Sys_NumArc, Sys_Identity. Find returns Nothing when no row matches, and the
	''' cast keeps it Nothing.
	''' </summary>
	Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_612Row
		Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}),_740_612Row)
	End Function
#End Region
  End Class
  ''' <summary>
  ''' Typed row; each property passes the current cell value and the column name to a base helper
  ''' for reading or writing.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()> Public Class _740_612Row
    Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region " Variabili Membro "
    Private dt740_612 As _740_612DataTable
#End Region

#Region " Costruzione "
    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      ' Caches the owning table, cast to its typed class, so that properties can reach the column
      ' fields without casting on every access.
      Me.dt740_612 = CType(Me.Table,_740_612DataTable)
    End Sub
#End Region

#Region " Proprieta' "
    Public Property FLAG() As String
		Get
			Return Me.GetFieldString(Me(Me.dt740_612.FLAGColumn), Me.dt740_612.FLAGColumn.ColumnName)
		End Get
		Set
			Me.SetField(Of String)(Me(Me.dt740_612.FLAGColumn), value, Me.dt740_612.FLAGColumn.ColumnName)
		End Set
	End Property
  Public Property DatVar() As String
		Get
			Return Me.GetFieldString(Me(Me.dt740_612.DatVarColumn), Me.dt740_612.DatVarColumn.ColumnName)
		End Get
		Set
			Me.SetField(Of String)(Me(Me.dt740_612.DatVarColumn), value, Me.dt740_612.DatVarColumn.ColumnName)
		End Set
	End Property
  Public Property OraVar() As String
		Get
			Return Me.GetFieldString(Me(Me.dt740_612.OraVarColumn), Me.dt740_612.OraVarColumn.ColumnName)
		End Get
		Set
			Me.SetField(Of String)(Me(Me.dt740_612.OraVarColumn), value, Me.dt740_612.OraVarColumn.ColumnName)
		End Set
	End Property
  Public Property FlagEdit() As String
		Get
			Return Me.GetFieldString(Me(Me.dt740_612.FlagEditColumn), Me.dt740_612.FlagEditColumn.ColumnName)
		End Get
		Set
			Me.SetField(Of String)(Me(Me.dt740_612.FlagEditColumn), value, Me.dt740_612.FlagEditColumn.ColumnName)
		End Set
	End Property
  Public Property ChiavePadreDic() As String
		Get
			Return Me.GetFieldString(Me(Me.dt740_612.ChiavePadreDicColumn), Me.dt740_612.ChiavePadreDicColumn.ColumnName)
		End Get
		Set
			Me.SetField(Of String)(Me(Me.dt740_612.ChiavePadreDicColumn), value, Me.dt740_612.ChiavePadreDicColumn.ColumnName)
		End Set
	End Property
  Public Property ChiavePadreCustom() As String
		Get
			Return Me.GetFieldString(Me(Me.dt740_612.ChiavePadreCustomColumn), Me.dt740_612.ChiavePadreCustomColumn.ColumnName)
		End Get
		Set
			Me.SetField(Of String)(Me(Me.dt740_612.ChiavePadreCustomColumn), value, Me.dt740_612.ChiavePadreCustomColumn.ColumnName)
		End Set
	End Property
  Public Property ChiaveCustom() As String
		Get
			Return Me.GetFieldString(Me(Me.dt740_612.ChiaveCustomColumn), Me.dt740_612.ChiaveCustomColumn.ColumnName)
		End Get
		Set
			Me.SetField(Of String)(Me(Me.dt740_612.ChiaveCustomColumn), value, Me.dt740_612.ChiaveCustomColumn.ColumnName)
		End Set
	End Property
  Public Property Calcolo() As Short
		Get
			Return Me.GetFieldShort(Me(Me.dt740_612.CalcoloColumn), Me.dt740_612.CalcoloColumn.ColumnName)
		End Get
		Set
			Me.SetField(Of Short)(Me(Me.dt740_612.CalcoloColumn), value, Me.dt740_612.CalcoloColumn.ColumnName)
		End Set
	End Property
  Public Property NRata() As Short
		Get
			Return Me.GetFieldShort(Me(Me.dt740_612.NRataColumn), Me.dt740_612.NRataColumn.ColumnName)
		End Get
		Set
			' The test is a substring search on the text of the value, so only the single digits
			' 0, 2, 8 and 9 pass. For example, 2 gives "2", which is found and stored, while 5
			' gives "5", which is not found.
			If Not "0|2|8|9".Contains(value.ToString) Then
				' A rejected value shows a modal message and leaves the stored value unchanged,
				' without throwing.
				MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna NRata della tabella 740_612", value.ToString))
				Exit Property
			End If
			Me.SetField(Of Short)(Me(Me.dt740_612.NRataColumn), value, Me.dt740_612.NRataColumn.ColumnName)
		End Set
	End Property
  Public Property Importo() As Long
		Get
			Return Me.GetFieldlong(Me(Me.dt740_612.ImportoColumn), Me.dt740_612.ImportoColumn.ColumnName, False)
		End Get
		Set
			Me.SetField(Of Long)(Me(Me.dt740_612.ImportoColumn), value, Me.dt740_612.ImportoColumn.ColumnName)
		End Set
	End Property
  ''' <summary>
  ''' Same read as Importo, but bolNegative is passed through to GetFieldlong, while the
  ''' parameterless getter always passes False.
  ''' </summary>
  Public ReadOnly Property Importo(ByVal bolNegative As Boolean) As Long
		Get
			Return Me.GetFieldlong(Me(Me.dt740_612.ImportoColumn), Me.dt740_612.ImportoColumn.ColumnName, bolNegative)
		End Get
  End Property
  Public Property ImpRata() As Long
		Get
			Return Me.GetFieldlong(Me(Me.dt740_612.ImpRataColumn), Me.dt740_612.ImpRataColumn.ColumnName, False)
		End Get
		Set
			Me.SetField(Of Long)(Me(Me.dt740_612.ImpRataColumn), value, Me.dt740_612.ImpRataColumn.ColumnName)
		End Set
	End Property
  ''' <summary>
  ''' Same read as ImpRata, but bolNegative is passed through to GetFieldlong instead of the False
  ''' used by the parameterless getter.
  ''' </summary>
  Public ReadOnly Property ImpRata(ByVal bolNegative As Boolean) As Long
		Get
			Return Me.GetFieldlong(Me(Me.dt740_612.ImpRataColumn), Me.dt740_612.ImpRataColumn.ColumnName, bolNegative)
		End Get
  End Property
  Public Property Sys_NumArc() As String
		Get
			Return Me.GetFieldString(Me(Me.dt740_612.Sys_NumArcColumn), Me.dt740_612.Sys_NumArcColumn.ColumnName)
		End Get
		Set
			Me.SetField(Of String)(Me(Me.dt740_612.Sys_NumArcColumn), value, Me.dt740_612.Sys_NumArcColumn.ColumnName)
		End Set
	End Property
  ''' <summary>
  ''' Setting this property overwrites the auto-incremented value. Because Sys_Identity is part of
  ''' the primary key, a duplicate combination of key values is rejected by the constraint.
  ''' </summary>
  Public Property Sys_Identity() As Integer
		Get
			Return Me.GetFieldInt(Me(Me.dt740_612.Sys_IdentityColumn), Me.dt740_612.Sys_IdentityColumn.ColumnName)
		End Get
		Set
			Me.SetField(Of Integer)(Me(Me.dt740_612.Sys_IdentityColumn), value, Me.dt740_612.Sys_IdentityColumn.ColumnName)
		End Set
	End Property
  Public Property Sys_NumDic() As Integer
		Get
			Return Me.GetFieldInt(Me(Me.dt740_612.Sys_NumDicColumn), Me.dt740_612.Sys_NumDicColumn.ColumnName)
		End Get
		Set
			Me.SetField(Of Integer)(Me(Me.dt740_612.Sys_NumDicColumn), value, Me.dt740_612.Sys_NumDicColumn.ColumnName)
		End Set
	End Property
#End Region


	End Class
	#End Region
End Class
