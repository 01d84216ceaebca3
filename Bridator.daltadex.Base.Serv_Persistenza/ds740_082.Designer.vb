'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(), _
 Global.System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_082 : Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
	
	Private dt740_082 As _740_082DataTable
	
	Public Sub New()
		MyBase.New
		'This call is required by the Component Designer.
		InitClass
	End Sub
	
	Protected Sub New(info As System.Runtime.Serialization.SerializationInfo, context As System.Runtime.Serialization.StreamingContext)
		MyBase.New
		Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
		If (Not (strSchema) Is Nothing) Then
			Dim ds As DataSet = New DataSet
			ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
			If (Not (ds.Tables("740_082")) Is Nothing) Then
				Me.Tables.Add(New _740_082DataTable(ds.Tables("740_082")))
			End If
			Me.DataSetName = ds.DataSetName
			Me.EnforceConstraints = ds.EnforceConstraints
			Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
			Me.InitVars
		Else
			Me.InitClass
		End If
		Me.GetSerializationData(info, context)
	End Sub
	
	'''<summary>
	'''Initialize-Metodo utilizzato per comoodità.
	'''</summary>
	Friend Overloads Sub InitVars()
		Me.dt740_082 = CType(Me.Tables("740_082"), _740_082DataTable)
		If (Not Me.dt740_082 Is Nothing) Then
			Me.dt740_082.InitVars
		End If
	End Sub
	
	Private Overloads Sub InitClass()
		Me.DataSetName = "ds740_082"
		Me.EnforceConstraints = true
		Me.dt740_082 = New _740_082DataTable
		Me.Tables.Add(Me.dt740_082)
	End Sub
	
	Protected Overrides Function ShouldSerializeTables() As Boolean
		Return false
	End Function
	
	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return false
	End Function
	
	Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
		Dim localtable As Data.DataTable
		For Each localtable In Me.Tables
			If Object.Equals(localtable.GetType(), objtype) Then
				Return CType(localtable, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
			End If
		Next
		Return Nothing
	End Function
	
	Public ReadOnly Property _740_082() As _740_082DataTable
		Get
			Return Me.dt740_082
		End Get
	End Property
	
	Public Overrides Function Clone() As Data.DataSet
		Dim cln As ds740_082 = CType(MyBase.Clone, ds740_082)
		cln.InitVars
		Return cln
	End Function
	
	'''<summary>
	'''Represents the strongly named DataTable class.
	'''</summary>
	<Global.System.Diagnostics.DebuggerStepThrough()> _
	Public Class _740_082DataTable : Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase : Implements Global.System.Collections.IEnumerable
		
		Private dcFLAG As DataColumn
		
		Private dcDatVar As DataColumn
		
		Private dcOraVar As DataColumn
		
		Private dcFlagEdit As DataColumn
		
		Private dcChiavePadreDic As DataColumn
		
		Private dcChiavePadreCustom As DataColumn
		
		Private dcChiaveCustom As DataColumn
		
		Private dcCodZES As DataColumn
		
		Private dcAnno As DataColumn
		
		Private dcImporto1 As DataColumn
		
		Private dcImporto2 As DataColumn
		
		Private dcImporto3 As DataColumn
		
		Private dcImporto4 As DataColumn
		
		Private dcImporto5 As DataColumn
		
		Private dcImporto6 As DataColumn
		
		Private dcImporto7 As DataColumn
		
		Private dcSys_NumArc As DataColumn
		
		Private dcSys_Identity As DataColumn
		
		Private dcSys_NumDic As DataColumn
		
		Friend Sub New()
			MyBase.New("740_082")
			Me.InitClass
			Me.NomeDatabase = "BNSTUDIO-2025"
			Me.YearForDbUnico = "2025"
			Me.Schema = ""
			Me.OrdineAggiornamento = 0
			Me.ProgramNs = "daltadex"
		End Sub
		
		
		Friend Sub New(ByVal table As Data.DataTable)
			MyBase.New(table.TableName)
			
			Me.NomeDatabase = "BNSTUDIO-2025"
			Me.YearForDbUnico = "2025"
			Me.Schema = ""
			Me.OrdineAggiornamento = 0
			Me.ProgramNs = "daltadex"
		End Sub
		
		'''<summary>
		'''Initialize-Metodo utilizzato per comoodità.
		'''</summary>
		Friend Sub InitVars()
			Me.dcFLAG = MyBase.Columns("FLAG")
			Me.dcDatVar = MyBase.Columns("DatVar")
			Me.dcOraVar = MyBase.Columns("OraVar")
			Me.dcFlagEdit = MyBase.Columns("FlagEdit")
			Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
			Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
			Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
			Me.dcCodZES = MyBase.Columns("CodZES")
			Me.dcAnno = MyBase.Columns("Anno")
			Me.dcImporto1 = MyBase.Columns("Importo1")
			Me.dcImporto2 = MyBase.Columns("Importo2")
			Me.dcImporto3 = MyBase.Columns("Importo3")
			Me.dcImporto4 = MyBase.Columns("Importo4")
			Me.dcImporto5 = MyBase.Columns("Importo5")
			Me.dcImporto6 = MyBase.Columns("Importo6")
			Me.dcImporto7 = MyBase.Columns("Importo7")
			Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
			Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
			Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
		End Sub
		
		Private Sub InitClass()
			Me.dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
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
			Me.dcCodZES = New DataColumn("CodZES", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcCodZES.MaxLength = 2
			MyBase.Columns.Add(Me.dcCodZES)
			Me.dcAnno = New DataColumn("Anno", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcAnno.MaxLength = 4
			MyBase.Columns.Add(Me.dcAnno)
			Me.dcImporto1 = New DataColumn("Importo1", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcImporto1)
			Me.dcImporto2 = New DataColumn("Importo2", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcImporto2)
			Me.dcImporto3 = New DataColumn("Importo3", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcImporto3)
			Me.dcImporto4 = New DataColumn("Importo4", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcImporto4)
			Me.dcImporto5 = New DataColumn("Importo5", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcImporto5)
			Me.dcImporto6 = New DataColumn("Importo6", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcImporto6)
			Me.dcImporto7 = New DataColumn("Importo7", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcImporto7)
			Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcSys_NumArc.MaxLength = 3
			MyBase.Columns.Add(Me.dcSys_NumArc)
			Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
			Me.dcSys_Identity.AllowDBNull = false
			Me.dcSys_Identity.AutoIncrement = true
			Me.dcSys_Identity.AutoIncrementSeed = 1
			Me.dcSys_Identity.AutoIncrementStep = 1
			MyBase.Columns.Add(Me.dcSys_Identity)
			Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
			Me.dcSys_NumDic.AllowDBNull = false
			MyBase.Columns.Add(Me.dcSys_NumDic)
			Me.Constraints.Add(New UniqueConstraint("Uqc740_082", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, true))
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
		
		Public ReadOnly Property CodZESColumn() As DataColumn
			Get
				Return Me.dcCodZES
			End Get
		End Property
		
		Public ReadOnly Property AnnoColumn() As DataColumn
			Get
				Return Me.dcAnno
			End Get
		End Property
		
		Public ReadOnly Property Importo1Column() As DataColumn
			Get
				Return Me.dcImporto1
			End Get
		End Property
		
		Public ReadOnly Property Importo2Column() As DataColumn
			Get
				Return Me.dcImporto2
			End Get
		End Property
		
		Public ReadOnly Property Importo3Column() As DataColumn
			Get
				Return Me.dcImporto3
			End Get
		End Property
		
		Public ReadOnly Property Importo4Column() As DataColumn
			Get
				Return Me.dcImporto4
			End Get
		End Property
		
		Public ReadOnly Property Importo5Column() As DataColumn
			Get
				Return Me.dcImporto5
			End Get
		End Property
		
		Public ReadOnly Property Importo6Column() As DataColumn
			Get
				Return Me.dcImporto6
			End Get
		End Property
		
		Public ReadOnly Property Importo7Column() As DataColumn
			Get
				Return Me.dcImporto7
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
		
		Public ReadOnly Property Count() As Integer
			Get
				Return Me.Rows.Count
			End Get
		End Property
		
		Public Default ReadOnly Property Item(ByVal index As Integer) As _740_082Row
			Get
				Return CType(Me.Rows(index), _740_082Row)
			End Get
		End Property
		
		Public Overrides Function Clone() As Data.DataTable
			Dim cln As _740_082DataTable = CType(MyBase.Clone, _740_082DataTable)
			cln.InitVars
			Return cln
		End Function
		
		Public Function New_740_082Row() As _740_082Row
			Return CType(Me.NewRow, _740_082Row)
		End Function
		
		Public Sub Remove_740_082Row(ByVal row As _740_082Row)
			Me.Rows.Remove(row)
		End Sub
		
		Public Sub Add_740_082Row(ByVal row As _740_082Row)
			Me.Rows.Add(row)
		End Sub
		
		Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
			Return Me.Rows.GetEnumerator
		End Function
		
		Protected Overrides Function NewRowFromBuilder(ByVal builder As Data.DataRowBuilder) As Data.DataRow
			Return New _740_082Row(builder)
		End Function
		
		Protected Overrides Function GetRowType() As Global.System.Type
			Return GetType(_740_082Row)
		End Function
		
		Public Function FindByKey(ByVal ChiavePadreDic As String,ByVal ChiavePadreCustom As String,ByVal ChiaveCustom As String,ByVal Sys_NumArc As String,ByVal Sys_Identity As Integer) As _740_082Row
			Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_082Row)
		End Function
	End Class
	
	'''<summary>
	'''Represents strongly named DataRow class.
	'''</summary>
	<Global.System.Diagnostics.DebuggerStepThrough()> _
	Public Class _740_082Row : Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
		
		Private dt740_082 As _740_082DataTable
		
		Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
			MyBase.New(rb)
			Me.dt740_082 = CType(Me.Table, _740_082DataTable)
		End Sub
		
		Public Property FLAG() As String
			Get
				Return MyBase.GetFieldString(Me(Me.dt740_082.FLAGColumn),Me.dt740_082.FLAGColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_082.FLAGColumn),value,Me.dt740_082.FLAGColumn.ColumnName)
			End Set
		End Property
		
		Public Property DatVar() As String
			Get
				Return MyBase.GetFieldString(Me(Me.dt740_082.DatVarColumn),Me.dt740_082.DatVarColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_082.DatVarColumn),value,Me.dt740_082.DatVarColumn.ColumnName)
			End Set
		End Property
		
		Public Property OraVar() As String
			Get
				Return MyBase.GetFieldString(Me(Me.dt740_082.OraVarColumn),Me.dt740_082.OraVarColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_082.OraVarColumn),value,Me.dt740_082.OraVarColumn.ColumnName)
			End Set
		End Property
		
		Public Property FlagEdit() As String
			Get
				Return MyBase.GetFieldString(Me(Me.dt740_082.FlagEditColumn),Me.dt740_082.FlagEditColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_082.FlagEditColumn),value,Me.dt740_082.FlagEditColumn.ColumnName)
			End Set
		End Property
		
		Public Property ChiavePadreDic() As String
			Get
				Return MyBase.GetFieldString(Me(Me.dt740_082.ChiavePadreDicColumn),Me.dt740_082.ChiavePadreDicColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_082.ChiavePadreDicColumn),value,Me.dt740_082.ChiavePadreDicColumn.ColumnName)
			End Set
		End Property
		
		Public Property ChiavePadreCustom() As String
			Get
				Return MyBase.GetFieldString(Me(Me.dt740_082.ChiavePadreCustomColumn),Me.dt740_082.ChiavePadreCustomColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_082.ChiavePadreCustomColumn),value,Me.dt740_082.ChiavePadreCustomColumn.ColumnName)
			End Set
		End Property
		
		Public Property ChiaveCustom() As String
			Get
				Return MyBase.GetFieldString(Me(Me.dt740_082.ChiaveCustomColumn),Me.dt740_082.ChiaveCustomColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_082.ChiaveCustomColumn),value,Me.dt740_082.ChiaveCustomColumn.ColumnName)
			End Set
		End Property
		
		Public Property CodZES() As String
			Get
				Return MyBase.GetFieldString(Me(Me.dt740_082.CodZESColumn),Me.dt740_082.CodZESColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_082.CodZESColumn),value,Me.dt740_082.CodZESColumn.ColumnName)
			End Set
		End Property
		
		Public Property Anno() As String
			Get
				Return MyBase.GetFieldString(Me(Me.dt740_082.AnnoColumn),Me.dt740_082.AnnoColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_082.AnnoColumn),value,Me.dt740_082.AnnoColumn.ColumnName)
			End Set
		End Property
		
		Public Property Importo1() As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_082.Importo1Column),Me.dt740_082.Importo1Column.ColumnName,false)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_082.Importo1Column),value,Me.dt740_082.Importo1Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Importo1(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_082.Importo1Column),Me.dt740_082.Importo1Column.ColumnName,bolNegative)
			End Get
		End Property
		
		Public Property Importo2() As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_082.Importo2Column),Me.dt740_082.Importo2Column.ColumnName,false)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_082.Importo2Column),value,Me.dt740_082.Importo2Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Importo2(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_082.Importo2Column),Me.dt740_082.Importo2Column.ColumnName,bolNegative)
			End Get
		End Property
		
		Public Property Importo3() As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_082.Importo3Column),Me.dt740_082.Importo3Column.ColumnName,false)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_082.Importo3Column),value,Me.dt740_082.Importo3Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Importo3(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_082.Importo3Column),Me.dt740_082.Importo3Column.ColumnName,bolNegative)
			End Get
		End Property
		
		Public Property Importo4() As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_082.Importo4Column),Me.dt740_082.Importo4Column.ColumnName,false)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_082.Importo4Column),value,Me.dt740_082.Importo4Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Importo4(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_082.Importo4Column),Me.dt740_082.Importo4Column.ColumnName,bolNegative)
			End Get
		End Property
		
		Public Property Importo5() As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_082.Importo5Column),Me.dt740_082.Importo5Column.ColumnName,false)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_082.Importo5Column),value,Me.dt740_082.Importo5Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Importo5(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_082.Importo5Column),Me.dt740_082.Importo5Column.ColumnName,bolNegative)
			End Get
		End Property
		
		Public Property Importo6() As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_082.Importo6Column),Me.dt740_082.Importo6Column.ColumnName,false)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_082.Importo6Column),value,Me.dt740_082.Importo6Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Importo6(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_082.Importo6Column),Me.dt740_082.Importo6Column.ColumnName,bolNegative)
			End Get
		End Property
		
		Public Property Importo7() As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_082.Importo7Column),Me.dt740_082.Importo7Column.ColumnName,false)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_082.Importo7Column),value,Me.dt740_082.Importo7Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Importo7(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_082.Importo7Column),Me.dt740_082.Importo7Column.ColumnName,bolNegative)
			End Get
		End Property
		
		Public Property Sys_NumArc() As String
			Get
				Return MyBase.GetFieldString(Me(Me.dt740_082.Sys_NumArcColumn),Me.dt740_082.Sys_NumArcColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_082.Sys_NumArcColumn),value,Me.dt740_082.Sys_NumArcColumn.ColumnName)
			End Set
		End Property
		
		Public Property Sys_Identity() As Integer
			Get
				Return MyBase.GetFieldInt(Me(Me.dt740_082.Sys_IdentityColumn),Me.dt740_082.Sys_IdentityColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_082.Sys_IdentityColumn),value,Me.dt740_082.Sys_IdentityColumn.ColumnName)
			End Set
		End Property
		
		Public Property Sys_NumDic() As Integer
			Get
				Return MyBase.GetFieldInt(Me(Me.dt740_082.Sys_NumDicColumn),Me.dt740_082.Sys_NumDicColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_082.Sys_NumDicColumn),value,Me.dt740_082.Sys_NumDicColumn.ColumnName)
			End Set
		End Property
		
	End Class
	
End Class
