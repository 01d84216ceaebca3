Imports Bridator.Framework.Base.Serv_DefBase

<System.Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_177
	Inherits DataSetBase
	
	Private dt740_177 As _740_177DataTable
	
	Public Sub New()			
		Me.InitClass()
		
	End Sub
		
	Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
		Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
		If (Not (strSchema) Is Nothing) Then
			Dim ds As New DataSet
			ds.ReadXmlSchema(New System.Xml.XmlTextReader(New IO.StringReader(strSchema)))
			If (Not (ds.Tables("740_177")) Is Nothing) Then
				Me.Tables.Add(New _740_177DataTable(ds.Tables("740_177")))								
			End If			
			
			Me.DataSetName = ds.DataSetName
			Me.EnforceConstraints = ds.EnforceConstraints
			Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
			Me.InitVars()
		Else
			Me.InitClass()						
    End If
    Me.GetSerializationData(info, context)
    End Sub
		
	Friend Sub InitVars()
		dt740_177 = CType(MyBase.Tables("740_177"), _740_177DataTable)
		If (Not (dt740_177) Is Nothing) Then
			dt740_177.InitVars()
		End If							
	End Sub
	
	Private Sub InitClass()		
        Me.DataSetName = "ds740_177"
        Me.EnforceConstraints = True
        dt740_177 = New _740_177DataTable
	    MyBase.Tables.Add(dt740_177)
        
	End Sub
	
	Protected Overrides Function ShouldSerializeTables() As Boolean
		Return False	
	End Function
	
	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return False
	End Function
	
	Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
		For Each tabella As DataTable In MyBase.Tables			
			If tabella.GetType = objtype Then	
				Return tabella
			End If
		Next
		Return Nothing
	End Function
	
	Public ReadOnly Property _740_177() As _740_177DataTable
		Get
			Return dt740_177
		End Get		
	End Property	
	
	Public Overrides Function Clone() As DataSet
        Dim params As ds740_177 = CType(MyBase.Clone, ds740_177)
        params.InitVars()
		Return params
	End Function
	
    <System.Diagnostics.DebuggerStepThrough()> _
	Public Class _740_177DataTable
		Inherits DataTableBase
        Implements System.Collections.IEnumerable
		
		Private dcFLAG As DataColumn
		Private dcDatVar As DataColumn
		Private dcOraVar As DataColumn
		Private dcFlagEdit As DataColumn
		Private dcChiavePadreDic As DataColumn
		Private dcChiavePadreCustom As DataColumn
		Private dcChiavePadreMov As DataColumn
		Private dcChiaveCustom As DataColumn
		Private dcCalcolo As DataColumn
		Private dcR9c3 As DataColumn
		Private dcR9c4 As DataColumn
		Private dcR9c5 As DataColumn
		Private dcR9c6 As DataColumn
		Private dcR9c7 As DataColumn
		Private dcR9c8 As DataColumn
		Private dcR9c8Flag As DataColumn
		Private dcSys_NumArc As DataColumn
		Private dcSys_Identity As DataColumn
		Private dcSys_NumDic As DataColumn
		
		Friend Sub New()
			MyBase.New("740_177")
			Me.InitClass()
			Me.NomeDatabase = "BNSTUDIO-2025"
			Me.YearForDbUnico = "2025"
			Me.Schema = ""
			Me.OrdineAggiornamento = 0
			Me.ProgramNs = "daltadex"
		End Sub
		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
			Me.NomeDatabase = "BNSTUDIO-2025"
			Me.YearForDbUnico = "2025"
			Me.Schema = ""
			Me.OrdineAggiornamento = 0
			Me.ProgramNs = "daltadex"
		End Sub
		
		Friend Sub InitVars()
			dcFLAG = MyBase.Columns("FLAG")			
			dcDatVar = MyBase.Columns("DatVar")			
			dcOraVar = MyBase.Columns("OraVar")			
			dcFlagEdit = MyBase.Columns("FlagEdit")			
			dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")			
			dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")			
			dcChiavePadreMov = MyBase.Columns("ChiavePadreMov")			
			dcChiaveCustom = MyBase.Columns("ChiaveCustom")			
			dcCalcolo = MyBase.Columns("Calcolo")			
			dcR9c3 = MyBase.Columns("R9c3")			
			dcR9c4 = MyBase.Columns("R9c4")			
			dcR9c5 = MyBase.Columns("R9c5")			
			dcR9c6 = MyBase.Columns("R9c6")			
			dcR9c7 = MyBase.Columns("R9c7")			
			dcR9c8 = MyBase.Columns("R9c8")			
			dcR9c8Flag = MyBase.Columns("R9c8Flag")			
			dcSys_NumArc = MyBase.Columns("Sys_NumArc")			
			dcSys_Identity = MyBase.Columns("Sys_Identity")			
			dcSys_NumDic = MyBase.Columns("Sys_NumDic")			
		End Sub
		
		Private Sub InitClass()
			dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcFLAG.MaxLength = 1			
			MyBase.Columns.Add(dcFLAG)			
			dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcDatVar.MaxLength = 6			
			MyBase.Columns.Add(dcDatVar)			
			dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcOraVar.MaxLength = 4			
			MyBase.Columns.Add(dcOraVar)			
			dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcFlagEdit.MaxLength = 1			
			MyBase.Columns.Add(dcFlagEdit)			
			dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcChiavePadreDic.MaxLength = 4			
			dcChiavePadreDic.ExtendedProperties.Add("PK",True)			
			MyBase.Columns.Add(dcChiavePadreDic)			
			dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcChiavePadreCustom.MaxLength = 3			
			dcChiavePadreCustom.ExtendedProperties.Add("PK",True)			
			MyBase.Columns.Add(dcChiavePadreCustom)			
			dcChiavePadreMov = New DataColumn("ChiavePadreMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcChiavePadreMov.MaxLength = 4			
			dcChiavePadreMov.ExtendedProperties.Add("PK",True)			
			MyBase.Columns.Add(dcChiavePadreMov)			
			dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcChiaveCustom.MaxLength = 3			
			dcChiaveCustom.ExtendedProperties.Add("PK",True)			
			MyBase.Columns.Add(dcChiaveCustom)			
			dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)			
			MyBase.Columns.Add(dcCalcolo)			
			dcR9c3 = New DataColumn("R9c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)			
			MyBase.Columns.Add(dcR9c3)			
			dcR9c4 = New DataColumn("R9c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)			
			MyBase.Columns.Add(dcR9c4)			
			dcR9c5 = New DataColumn("R9c5", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcR9c5.MaxLength = 6			
			MyBase.Columns.Add(dcR9c5)			
			dcR9c6 = New DataColumn("R9c6", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcR9c6.MaxLength = 6			
			MyBase.Columns.Add(dcR9c6)			
			dcR9c7 = New DataColumn("R9c7", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcR9c7.MaxLength = 1			
			MyBase.Columns.Add(dcR9c7)			
			dcR9c8 = New DataColumn("R9c8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)			
			MyBase.Columns.Add(dcR9c8)			
			dcR9c8Flag = New DataColumn("R9c8Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)			
			MyBase.Columns.Add(dcR9c8Flag)			
			dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcSys_NumArc.MaxLength = 3			
			MyBase.Columns.Add(dcSys_NumArc)			
			dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			dcSys_Identity.AllowDBNull = false			
			dcSys_Identity.AutoIncrement = true			
			dcSys_Identity.AutoIncrementSeed = 1			
			dcSys_Identity.AutoIncrementStep = 1			
			MyBase.Columns.Add(dcSys_Identity)			
			dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			dcSys_NumDic.AllowDBNull = false			
			MyBase.Columns.Add(dcSys_NumDic)			
			MyBase.Constraints.Add(New UniqueConstraint("Uqc740_177", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiavePadreMov, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, true))			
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
		
		Public ReadOnly Property ChiavePadreMovColumn() As DataColumn
			Get
				Return dcChiavePadreMov
			End Get
		End Property
		
		Public ReadOnly Property ChiaveCustomColumn() As DataColumn
			Get
				Return dcChiaveCustom
			End Get
		End Property
		
		Public ReadOnly Property CalcoloColumn() As DataColumn
			Get
				Return dcCalcolo
			End Get
		End Property
		
		Public ReadOnly Property R9c3Column() As DataColumn
			Get
				Return dcR9c3
			End Get
		End Property
		
		Public ReadOnly Property R9c4Column() As DataColumn
			Get
				Return dcR9c4
			End Get
		End Property
		
		Public ReadOnly Property R9c5Column() As DataColumn
			Get
				Return dcR9c5
			End Get
		End Property
		
		Public ReadOnly Property R9c6Column() As DataColumn
			Get
				Return dcR9c6
			End Get
		End Property
		
		Public ReadOnly Property R9c7Column() As DataColumn
			Get
				Return dcR9c7
			End Get
		End Property
		
		Public ReadOnly Property R9c8Column() As DataColumn
			Get
				Return dcR9c8
			End Get
		End Property
		
		Public ReadOnly Property R9c8FlagColumn() As DataColumn
			Get
				Return dcR9c8Flag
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
		
		Public ReadOnly Property Count() As Integer
			Get
				Return MyBase.Rows.Count
			End Get
		End Property
		
        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_177Row
			Get
                Return (CType(MyBase.Rows(index), _740_177Row))
			End Get
		End Property			
		
		Public Overrides Function Clone() As DataTable
            Dim dt As _740_177DataTable = CType(MyBase.Clone, _740_177DataTable)
			dt.InitVars
            Return dt			
		End Function
		
        Public Function New_740_177Row() As _740_177Row
            Return CType(Me.NewRow, _740_177Row)
        End Function
		
        Public Sub Remove_740_177Row(ByVal row As _740_177Row)
			MyBase.Rows.Remove(row)
		End Sub
		
        Public Sub Add_740_177Row(ByVal row As _740_177Row)
			MyBase.Rows.Add(row)			
		End Sub
		
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
			Return MyBase.Rows.GetEnumerator
		End Function
		
		Protected Overloads Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_177Row(builder)
		End Function
		
		Protected Overloads Overrides Function GetRowType() As System.Type
            Return GetType(_740_177Row)
		End Function
		
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiavePadreMov As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_177Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_177Row)
        End Function
		
	End Class
		
    <System.Diagnostics.DebuggerStepThrough()> _
	Public Class _740_177Row
		Inherits DataRowBase
		
        Private dt740_177 As _740_177DataTable
		
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt740_177 = CType(Me.Table, _740_177DataTable)
        End Sub
		
		Public Property FLAG() As String
			Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_177.FLAGColumn), dt740_177.FLAGColumn.ColumnName)
			End Get
			Set
                MyBase.SetField(MyBase.Item(dt740_177.FLAGColumn), Value, dt740_177.FLAGColumn.ColumnName)
			End Set
		End Property
		
		Public Property DatVar() As String
			Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_177.DatVarColumn), dt740_177.DatVarColumn.ColumnName)
			End Get
			Set
                MyBase.SetField(MyBase.Item(dt740_177.DatVarColumn), Value, dt740_177.DatVarColumn.ColumnName)
			End Set
		End Property
		
		Public Property OraVar() As String
			Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_177.OraVarColumn), dt740_177.OraVarColumn.ColumnName)
			End Get
			Set
                MyBase.SetField(MyBase.Item(dt740_177.OraVarColumn), Value, dt740_177.OraVarColumn.ColumnName)
			End Set
		End Property
		
		Public Property FlagEdit() As String
			Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_177.FlagEditColumn), dt740_177.FlagEditColumn.ColumnName)
			End Get
			Set
                MyBase.SetField(MyBase.Item(dt740_177.FlagEditColumn), Value, dt740_177.FlagEditColumn.ColumnName)
			End Set
		End Property
		
		Public Property ChiavePadreDic() As String
			Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_177.ChiavePadreDicColumn), dt740_177.ChiavePadreDicColumn.ColumnName)
			End Get
			Set
                MyBase.SetField(MyBase.Item(dt740_177.ChiavePadreDicColumn), Value, dt740_177.ChiavePadreDicColumn.ColumnName)
			End Set
		End Property
		
		Public Property ChiavePadreCustom() As String
			Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_177.ChiavePadreCustomColumn), dt740_177.ChiavePadreCustomColumn.ColumnName)
			End Get
			Set
                MyBase.SetField(MyBase.Item(dt740_177.ChiavePadreCustomColumn), Value, dt740_177.ChiavePadreCustomColumn.ColumnName)
			End Set
		End Property
		
		Public Property ChiavePadreMov() As String
			Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_177.ChiavePadreMovColumn), dt740_177.ChiavePadreMovColumn.ColumnName)
			End Get
			Set
                MyBase.SetField(MyBase.Item(dt740_177.ChiavePadreMovColumn), Value, dt740_177.ChiavePadreMovColumn.ColumnName)
			End Set
		End Property
		
		Public Property ChiaveCustom() As String
			Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_177.ChiaveCustomColumn), dt740_177.ChiaveCustomColumn.ColumnName)
			End Get
			Set
                MyBase.SetField(MyBase.Item(dt740_177.ChiaveCustomColumn), Value, dt740_177.ChiaveCustomColumn.ColumnName)
			End Set
		End Property
		
		Public Property Calcolo() As Short
			Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_177.CalcoloColumn), dt740_177.CalcoloColumn.ColumnName)
			End Get
			Set
                If ("0|1".Contains(Value.ToString)) Then
					MyBase.SetField(MyBase.Item(dt740_177.CalcoloColumn), Value, dt740_177.CalcoloColumn.ColumnName)
				Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 740_177", Value.ToString))
				End If
			End Set
		End Property
		
        Public Property R9c3() As Long
            Get
                Return MyBase.GetFieldLong(MyBase.Item(dt740_177.R9c3Column), dt740_177.R9c3Column.ColumnName)
            End Get
            Set(ByVal value As Long)                    
                MyBase.SetField(MyBase.Item(dt740_177.R9c3Column), value, dt740_177.R9c3Column.ColumnName)                
            End Set
        End Property

        Public ReadOnly Property R9c3(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldLong(MyBase.Item(dt740_177.R9c3Column), dt740_177.R9c3Column.ColumnName, bolNegative)
            End Get
        End Property
		
        Public Property R9c4() As Long
            Get
                Return MyBase.GetFieldLong(MyBase.Item(dt740_177.R9c4Column), dt740_177.R9c4Column.ColumnName)
            End Get
            Set(ByVal value As Long)                    
                MyBase.SetField(MyBase.Item(dt740_177.R9c4Column), value, dt740_177.R9c4Column.ColumnName)                
            End Set
        End Property

        Public ReadOnly Property R9c4(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldLong(MyBase.Item(dt740_177.R9c4Column), dt740_177.R9c4Column.ColumnName, bolNegative)
            End Get
        End Property
		
		Public Property R9c5() As String
			Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_177.R9c5Column), dt740_177.R9c5Column.ColumnName)
			End Get
			Set
                MyBase.SetField(MyBase.Item(dt740_177.R9c5Column), Value, dt740_177.R9c5Column.ColumnName)
			End Set
		End Property
		
		Public Property R9c6() As String
			Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_177.R9c6Column), dt740_177.R9c6Column.ColumnName)
			End Get
			Set
                MyBase.SetField(MyBase.Item(dt740_177.R9c6Column), Value, dt740_177.R9c6Column.ColumnName)
			End Set
		End Property
		
		Public Property R9c7() As String
			Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_177.R9c7Column), dt740_177.R9c7Column.ColumnName)
			End Get
			Set
                If (String.IsNullOrEmpty(Value) OrElse Array.IndexOf(" |E|F".Split("|"c), Value) >= 0) Then
					MyBase.SetField(MyBase.Item(dt740_177.R9c7Column), Value, dt740_177.R9c7Column.ColumnName)
				Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R9c7 della tabella 740_177", Value.ToString))
				End If
			End Set
		End Property
		
        Public Property R9c8() As Long
            Get
                Return MyBase.GetFieldLong(MyBase.Item(dt740_177.R9c8Column), dt740_177.R9c8Column.ColumnName)
            End Get
            Set(ByVal value As Long)                    
                MyBase.SetField(MyBase.Item(dt740_177.R9c8Column), value, dt740_177.R9c8Column.ColumnName)                
            End Set
        End Property

        Public ReadOnly Property R9c8(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldLong(MyBase.Item(dt740_177.R9c8Column), dt740_177.R9c8Column.ColumnName, bolNegative)
            End Get
        End Property
		
		Public Property R9c8Flag() As Short
			Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_177.R9c8FlagColumn), dt740_177.R9c8FlagColumn.ColumnName)
			End Get
			Set
                MyBase.SetField(MyBase.Item(dt740_177.R9c8FlagColumn), Value, dt740_177.R9c8FlagColumn.ColumnName)
			End Set
		End Property
		
		Public Property Sys_NumArc() As String
			Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_177.Sys_NumArcColumn), dt740_177.Sys_NumArcColumn.ColumnName)
			End Get
			Set
                MyBase.SetField(MyBase.Item(dt740_177.Sys_NumArcColumn), Value, dt740_177.Sys_NumArcColumn.ColumnName)
			End Set
		End Property
		
		Public Property Sys_Identity() As Integer
			Get
                Return MyBase.GetFieldInt(MyBase.Item(dt740_177.Sys_IdentityColumn), dt740_177.Sys_IdentityColumn.ColumnName)
			End Get
			Set
                MyBase.SetField(MyBase.Item(dt740_177.Sys_IdentityColumn), Value, dt740_177.Sys_IdentityColumn.ColumnName)
			End Set
		End Property
		
		Public Property Sys_NumDic() As Integer
			Get
                Return MyBase.GetFieldInt(MyBase.Item(dt740_177.Sys_NumDicColumn), dt740_177.Sys_NumDicColumn.ColumnName)
			End Get
			Set
                MyBase.SetField(MyBase.Item(dt740_177.Sys_NumDicColumn), Value, dt740_177.Sys_NumDicColumn.ColumnName)
			End Set
		End Property
		
		
	End Class
	
	
End Class
