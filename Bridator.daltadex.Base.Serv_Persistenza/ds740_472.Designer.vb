Imports Bridator.Framework.Base.Serv_DefBase

<System.Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_472
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Private dt740_472 As _740_472DataTable 
      
    Public Sub New()
        MyBase.New
        Me.InitClass
    End Sub
    
    Protected Sub New(info As System.Runtime.Serialization.SerializationInfo, context As System.Runtime.Serialization.StreamingContext)
        MyBase.New
        Dim strSchema as  String = CType(info.GetValue("XmlSchema", GetType(System.String)),  String)
        If IsNothing(strSchema) = false Then
            Dim ds as System.Data.DataSet = New System.Data.DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If IsNothing(ds.Tables("740_472")) = false Then 
                MyBase.Tables.Add(New _740_472DataTable(ds.Tables("740_472")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            MyBase.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.InitClass
        End If
        MyBase.GetSerializationData(info, context)
    End Sub
    
    Friend Sub InitVars() 
        dt740_472 = CType(MyBase.Tables("740_472"),_740_472DataTable) 
        If Not (dt740_472) Is Nothing Then
            dt740_472.InitVars
        End If
    End Sub
    
    Private Sub InitClass() 
       Me.DataSetName = "ds740_472"
      Me.EnforceConstraints = True
      
        dt740_472 = New _740_472DataTable()
        MyBase.Tables.Add(dt740_472)
    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    
    Public Function GetTabellaByType(objtype as Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim tb as DataTable
        
        For Each tb In MyBase.Tables
            If Equals(tb.GetType, objtype) Then
                Return CType(tb, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    
    Public ReadOnly Property _740_472() As _740_472DataTable
      Get
        Return Me.dt740_472
      End Get
    End Property
    
    public overrides Function Clone() as DataSet
		Dim cln as ds740_472 = CType(MyBase.Clone, ds740_472)
		cln.InitVars
		Return cln
	End Function    

    '*************************************************
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_472DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
            Implements System.Collections.IEnumerable
        
        Private dcFLAG as DataColumn
        Private dcDatVar as DataColumn
        Private dcOraVar as DataColumn
        Private dcFlagEdit as DataColumn
        Private dcChiavePadreDic as DataColumn
        Private dcChiavePadreCustom as DataColumn
        Private dcChiaveCustom as DataColumn
        Private dcS530Beni as DataColumn
        Private dcS530Personale as DataColumn
        Private dcS530Ammortamenti as DataColumn
        Private dcS530AltriCosti as DataColumn
        Private dcS530CostiExtra as DataColumn
        Private dcS530CodFisForn as DataColumn
        Private dcS530Comma10b as DataColumn
        Private dcS531Beni as DataColumn
        Private dcS531Personale as DataColumn
        Private dcS531Ammortamenti as DataColumn
        Private dcS531AltriCosti as DataColumn
        Private dcS531CostiExtra as DataColumn
        Private dcS531CodFisForn as DataColumn
        Private dcS531Comma10b as DataColumn
        Private dcS532Beni as DataColumn
        Private dcS532Personale as DataColumn
        Private dcS532Ammortamenti as DataColumn
        Private dcS532AltriCosti as DataColumn
        Private dcS532CostiExtra as DataColumn
        Private dcS532CodFisForn as DataColumn
        Private dcS532Comma10b as DataColumn
        Private dcSys_NumArc as DataColumn
        Private dcSys_Identity as DataColumn
        Private dcSys_NumDic as DataColumn
        
		Friend Sub New()
			MyBase.New("740_472")
			InitClass()
			MyBase.NomeDatabase="TELROTRO-2025"
			MyBase.YearForDbUnico="2025"
			MyBase.Schema=""
			MyBase.OrdineAggiornamento=0
			MyBase.ProgramNs="daltadex"
		End Sub
        
        Friend Sub New(ByVal table as DataTable)
			MyBase.New(table.TableName)
			MyBase.NomeDatabase="TELROTRO-2025"
			MyBase.YearForDbUnico="2025"
			MyBase.Schema=""
			MyBase.OrdineAggiornamento=0
			MyBase.ProgramNs="daltadex"
		End Sub
        
         Friend Sub InitVars() 
            
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcS530Beni = Me.Columns("S530Beni")
            dcS530Personale = Me.Columns("S530Personale")
            dcS530Ammortamenti = Me.Columns("S530Ammortamenti")
            dcS530AltriCosti = Me.Columns("S530AltriCosti")
            dcS530CostiExtra = Me.Columns("S530CostiExtra")
            dcS530CodFisForn = Me.Columns("S530CodFisForn")
            dcS530Comma10b = Me.Columns("S530Comma10b")
            dcS531Beni = Me.Columns("S531Beni")
            dcS531Personale = Me.Columns("S531Personale")
            dcS531Ammortamenti = Me.Columns("S531Ammortamenti")
            dcS531AltriCosti = Me.Columns("S531AltriCosti")
            dcS531CostiExtra = Me.Columns("S531CostiExtra")
            dcS531CodFisForn = Me.Columns("S531CodFisForn")
            dcS531Comma10b = Me.Columns("S531Comma10b")
            dcS532Beni = Me.Columns("S532Beni")
            dcS532Personale = Me.Columns("S532Personale")
            dcS532Ammortamenti = Me.Columns("S532Ammortamenti")
            dcS532AltriCosti = Me.Columns("S532AltriCosti")
            dcS532CostiExtra = Me.Columns("S532CostiExtra")
            dcS532CodFisForn = Me.Columns("S532CodFisForn")
            dcS532Comma10b = Me.Columns("S532Comma10b")
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub
        
        Private Sub InitClass() 
            dcFLAG  = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element) 
            dcFLAG.MaxLength =  1 
            Me.Columns.Add(dcFLAG )
            dcDatVar  = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element) 
            dcDatVar.MaxLength =  6 
            Me.Columns.Add(dcDatVar )
            dcOraVar  = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element) 
            dcOraVar.MaxLength =  4 
            Me.Columns.Add(dcOraVar )
            dcFlagEdit  = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element) 
            dcFlagEdit.MaxLength =  1 
            Me.Columns.Add(dcFlagEdit )
            dcChiavePadreDic  = New DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element) 
            dcChiavePadreDic.MaxLength =  4 
            dcChiavePadreDic.ExtendedProperties.Add("PK", true) 
           
            Me.Columns.Add(dcChiavePadreDic )
            dcChiavePadreCustom  = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element) 
            dcChiavePadreCustom.MaxLength =  3 
            dcChiavePadreCustom.ExtendedProperties.Add("PK", true) 
           
            Me.Columns.Add(dcChiavePadreCustom )
            dcChiaveCustom  = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element) 
            dcChiaveCustom.MaxLength =  3 
            dcChiaveCustom.ExtendedProperties.Add("PK", true) 
           
            Me.Columns.Add(dcChiaveCustom )
            dcS530Beni  = New DataColumn("S530Beni", GetType(Long), Nothing, System.Data.MappingType.Element) 
            Me.Columns.Add(dcS530Beni )
            dcS530Personale  = New DataColumn("S530Personale", GetType(Long), Nothing, System.Data.MappingType.Element) 
            Me.Columns.Add(dcS530Personale )
            dcS530Ammortamenti  = New DataColumn("S530Ammortamenti", GetType(Long), Nothing, System.Data.MappingType.Element) 
            Me.Columns.Add(dcS530Ammortamenti )
            dcS530AltriCosti  = New DataColumn("S530AltriCosti", GetType(Long), Nothing, System.Data.MappingType.Element) 
            Me.Columns.Add(dcS530AltriCosti )
            dcS530CostiExtra  = New DataColumn("S530CostiExtra", GetType(Long), Nothing, System.Data.MappingType.Element) 
            Me.Columns.Add(dcS530CostiExtra )
            dcS530CodFisForn  = New DataColumn("S530CodFisForn", GetType(String), Nothing, System.Data.MappingType.Element) 
            dcS530CodFisForn.MaxLength =  16 
            Me.Columns.Add(dcS530CodFisForn )
            dcS530Comma10b  = New DataColumn("S530Comma10b", GetType(String), Nothing, System.Data.MappingType.Element) 
            dcS530Comma10b.MaxLength =  1 
            Me.Columns.Add(dcS530Comma10b )
            dcS531Beni  = New DataColumn("S531Beni", GetType(Long), Nothing, System.Data.MappingType.Element) 
            Me.Columns.Add(dcS531Beni )
            dcS531Personale  = New DataColumn("S531Personale", GetType(Long), Nothing, System.Data.MappingType.Element) 
            Me.Columns.Add(dcS531Personale )
            dcS531Ammortamenti  = New DataColumn("S531Ammortamenti", GetType(Long), Nothing, System.Data.MappingType.Element) 
            Me.Columns.Add(dcS531Ammortamenti )
            dcS531AltriCosti  = New DataColumn("S531AltriCosti", GetType(Long), Nothing, System.Data.MappingType.Element) 
            Me.Columns.Add(dcS531AltriCosti )
            dcS531CostiExtra  = New DataColumn("S531CostiExtra", GetType(Long), Nothing, System.Data.MappingType.Element) 
            Me.Columns.Add(dcS531CostiExtra )
            dcS531CodFisForn  = New DataColumn("S531CodFisForn", GetType(String), Nothing, System.Data.MappingType.Element) 
            dcS531CodFisForn.MaxLength =  16 
            Me.Columns.Add(dcS531CodFisForn )
            dcS531Comma10b  = New DataColumn("S531Comma10b", GetType(String), Nothing, System.Data.MappingType.Element) 
            dcS531Comma10b.MaxLength =  1 
            Me.Columns.Add(dcS531Comma10b )
            dcS532Beni  = New DataColumn("S532Beni", GetType(Long), Nothing, System.Data.MappingType.Element) 
            Me.Columns.Add(dcS532Beni )
            dcS532Personale  = New DataColumn("S532Personale", GetType(Long), Nothing, System.Data.MappingType.Element) 
            Me.Columns.Add(dcS532Personale )
            dcS532Ammortamenti  = New DataColumn("S532Ammortamenti", GetType(Long), Nothing, System.Data.MappingType.Element) 
            Me.Columns.Add(dcS532Ammortamenti )
            dcS532AltriCosti  = New DataColumn("S532AltriCosti", GetType(Long), Nothing, System.Data.MappingType.Element) 
            Me.Columns.Add(dcS532AltriCosti )
            dcS532CostiExtra  = New DataColumn("S532CostiExtra", GetType(Long), Nothing, System.Data.MappingType.Element) 
            Me.Columns.Add(dcS532CostiExtra )
            dcS532CodFisForn  = New DataColumn("S532CodFisForn", GetType(String), Nothing, System.Data.MappingType.Element) 
            dcS532CodFisForn.MaxLength =  16 
            Me.Columns.Add(dcS532CodFisForn )
            dcS532Comma10b  = New DataColumn("S532Comma10b", GetType(String), Nothing, System.Data.MappingType.Element) 
            dcS532Comma10b.MaxLength =  1 
            Me.Columns.Add(dcS532Comma10b )
            dcSys_NumArc  = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element) 
            dcSys_NumArc.MaxLength =  3 
            Me.Columns.Add(dcSys_NumArc )
            dcSys_Identity  = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element) 
            dcSys_Identity.AllowDBNull = False 
            dcSys_Identity.AutoIncrement = True 
            dcSys_Identity.AutoIncrementSeed = 1 
            dcSys_Identity.AutoIncrementStep = 1 
            
            Me.Columns.Add(dcSys_Identity )
            dcSys_NumDic  = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element) 
            dcSys_NumDic.AllowDBNull = False 
           
            Me.Columns.Add(dcSys_NumDic )
            MyBase.Constraints.Add(new UniqueConstraint("Uqc740_472", new DataColumn() {dcChiavePadreDic,dcChiavePadreCustom,dcChiaveCustom,dcSys_NumArc,dcSys_Identity}, true))
          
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
         Public ReadOnly Property S530BeniColumn() As DataColumn
			Get
				Return dcS530Beni
			End Get
		End Property
         Public ReadOnly Property S530PersonaleColumn() As DataColumn
			Get
				Return dcS530Personale
			End Get
		End Property
         Public ReadOnly Property S530AmmortamentiColumn() As DataColumn
			Get
				Return dcS530Ammortamenti
			End Get
		End Property
         Public ReadOnly Property S530AltriCostiColumn() As DataColumn
			Get
				Return dcS530AltriCosti
			End Get
		End Property
         Public ReadOnly Property S530CostiExtraColumn() As DataColumn
			Get
				Return dcS530CostiExtra
			End Get
		End Property
         Public ReadOnly Property S530CodFisFornColumn() As DataColumn
			Get
				Return dcS530CodFisForn
			End Get
		End Property
         Public ReadOnly Property S530Comma10bColumn() As DataColumn
			Get
				Return dcS530Comma10b
			End Get
		End Property
         Public ReadOnly Property S531BeniColumn() As DataColumn
			Get
				Return dcS531Beni
			End Get
		End Property
         Public ReadOnly Property S531PersonaleColumn() As DataColumn
			Get
				Return dcS531Personale
			End Get
		End Property
         Public ReadOnly Property S531AmmortamentiColumn() As DataColumn
			Get
				Return dcS531Ammortamenti
			End Get
		End Property
         Public ReadOnly Property S531AltriCostiColumn() As DataColumn
			Get
				Return dcS531AltriCosti
			End Get
		End Property
         Public ReadOnly Property S531CostiExtraColumn() As DataColumn
			Get
				Return dcS531CostiExtra
			End Get
		End Property
         Public ReadOnly Property S531CodFisFornColumn() As DataColumn
			Get
				Return dcS531CodFisForn
			End Get
		End Property
         Public ReadOnly Property S531Comma10bColumn() As DataColumn
			Get
				Return dcS531Comma10b
			End Get
		End Property
         Public ReadOnly Property S532BeniColumn() As DataColumn
			Get
				Return dcS532Beni
			End Get
		End Property
         Public ReadOnly Property S532PersonaleColumn() As DataColumn
			Get
				Return dcS532Personale
			End Get
		End Property
         Public ReadOnly Property S532AmmortamentiColumn() As DataColumn
			Get
				Return dcS532Ammortamenti
			End Get
		End Property
         Public ReadOnly Property S532AltriCostiColumn() As DataColumn
			Get
				Return dcS532AltriCosti
			End Get
		End Property
         Public ReadOnly Property S532CostiExtraColumn() As DataColumn
			Get
				Return dcS532CostiExtra
			End Get
		End Property
         Public ReadOnly Property S532CodFisFornColumn() As DataColumn
			Get
				Return dcS532CodFisForn
			End Get
		End Property
         Public ReadOnly Property S532Comma10bColumn() As DataColumn
			Get
				Return dcS532Comma10b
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
				Return Me.Rows.Count
			End Get
		End Property
		
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_472Row
			Get
				Return CType(Me.Rows(index),_740_472Row)
			End Get
		End Property
		
        public overrides Function Clone() as DataTable
			dim cln as _740_472DataTable  = CType(MyBase.Clone,_740_472DataTable) 
			cln.InitVars 
			Return cln
		End Function
        
        Public Function New_740_472Row() As _740_472Row
			Return CType(MyBase.NewRow,_740_472Row)
		End Function
		
		Public Sub Remove_740_472Row(ByVal row As _740_472Row)
			Me.Rows.Remove(row)
		End Sub
        
        Public Sub Add_740_472Row(ByVal row As _740_472Row)
			Me.Rows.Add(row)
		End Sub
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
			Return Me.Rows.GetEnumerator
		End Function
		
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow 
            Return New _740_472Row(builder) 
        End Function
		
        Protected Overrides Function GetRowType() As System.Type
			Return GetType(_740_472Row)
		End Function
		
         Public Function FindByKey(ByVal ChiavePadreDic As String,ByVal ChiavePadreCustom As String,ByVal ChiaveCustom As String,ByVal Sys_NumArc As String,ByVal Sys_Identity As Integer) As _740_472Row 
            Return CType(Me.Rows.Find(New Object(){ChiavePadreDic,ChiavePadreCustom,ChiaveCustom,Sys_NumArc,Sys_Identity}), _740_472Row)
         End Function
        
    End Class
    
    '************************************************
    '*
	'* DataRow : _740_472
	'* 
	'************************************************
    <System.Diagnostics.DebuggerStepThrough()> _
	Public Class _740_472Row
        Inherits DataRowBase
            
        Private dt740_472 As _740_472DataTable
        
		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
            dt740_472 = CType(Me.Table,_740_472DataTable) 
		End Sub
		
        Public Property FLAG() As String
			Get
				Return Me.GetFieldString(MyBase.Item(dt740_472.FLAGColumn), dt740_472.FLAGColumn.ColumnName) 
			End Get
			Set
				Me.SetField(MyBase.Item(dt740_472.FLAGColumn), value, dt740_472.FLAGColumn.ColumnName)
			End Set
		End Property
		
        Public Property DatVar() As String
			Get
				Return Me.GetFieldString(MyBase.Item(dt740_472.DatVarColumn), dt740_472.DatVarColumn.ColumnName) 
			End Get
			Set
				Me.SetField(MyBase.Item(dt740_472.DatVarColumn), value, dt740_472.DatVarColumn.ColumnName)
			End Set
		End Property
		
        Public Property OraVar() As String
			Get
				Return Me.GetFieldString(MyBase.Item(dt740_472.OraVarColumn), dt740_472.OraVarColumn.ColumnName) 
			End Get
			Set
				Me.SetField(MyBase.Item(dt740_472.OraVarColumn), value, dt740_472.OraVarColumn.ColumnName)
			End Set
		End Property
		
        Public Property FlagEdit() As String
			Get
				Return Me.GetFieldString(MyBase.Item(dt740_472.FlagEditColumn), dt740_472.FlagEditColumn.ColumnName) 
			End Get
			Set
				Me.SetField(MyBase.Item(dt740_472.FlagEditColumn), value, dt740_472.FlagEditColumn.ColumnName)
			End Set
		End Property
		
        Public Property ChiavePadreDic() As String
			Get
				Return Me.GetFieldString(MyBase.Item(dt740_472.ChiavePadreDicColumn), dt740_472.ChiavePadreDicColumn.ColumnName) 
			End Get
			Set
				Me.SetField(MyBase.Item(dt740_472.ChiavePadreDicColumn), value, dt740_472.ChiavePadreDicColumn.ColumnName)
			End Set
		End Property
		
        Public Property ChiavePadreCustom() As String
			Get
				Return Me.GetFieldString(MyBase.Item(dt740_472.ChiavePadreCustomColumn), dt740_472.ChiavePadreCustomColumn.ColumnName) 
			End Get
			Set
				Me.SetField(MyBase.Item(dt740_472.ChiavePadreCustomColumn), value, dt740_472.ChiavePadreCustomColumn.ColumnName)
			End Set
		End Property
		
        Public Property ChiaveCustom() As String
			Get
				Return Me.GetFieldString(MyBase.Item(dt740_472.ChiaveCustomColumn), dt740_472.ChiaveCustomColumn.ColumnName) 
			End Get
			Set
				Me.SetField(MyBase.Item(dt740_472.ChiaveCustomColumn), value, dt740_472.ChiaveCustomColumn.ColumnName)
			End Set
		End Property
		
        Public Property S530Beni() As Long
			Get
				Return Me.GetFieldlong(MyBase.Item(dt740_472.S530BeniColumn), dt740_472.S530BeniColumn.ColumnName, False) 
			End Get
			Set
				Me.SetField(MyBase.Item(dt740_472.S530BeniColumn), value, dt740_472.S530BeniColumn.ColumnName)
			End Set
		End Property
		
        Public ReadOnly Property S530Beni(ByVal bolNegative as Boolean) As Long
			Get
				Return Me.GetFieldlong(MyBase.Item(dt740_472.S530BeniColumn), dt740_472.S530BeniColumn.ColumnName, bolNegative) 
			End Get
		End Property	
        Public Property S530Personale() As Long
			Get
				Return Me.GetFieldlong(MyBase.Item(dt740_472.S530PersonaleColumn), dt740_472.S530PersonaleColumn.ColumnName, False) 
			End Get
			Set
				Me.SetField(MyBase.Item(dt740_472.S530PersonaleColumn), value, dt740_472.S530PersonaleColumn.ColumnName)
			End Set
		End Property
		
        Public ReadOnly Property S530Personale(ByVal bolNegative as Boolean) As Long
			Get
				Return Me.GetFieldlong(MyBase.Item(dt740_472.S530PersonaleColumn), dt740_472.S530PersonaleColumn.ColumnName, bolNegative) 
			End Get
		End Property	
        Public Property S530Ammortamenti() As Long
			Get
				Return Me.GetFieldlong(MyBase.Item(dt740_472.S530AmmortamentiColumn), dt740_472.S530AmmortamentiColumn.ColumnName, False) 
			End Get
			Set
				Me.SetField(MyBase.Item(dt740_472.S530AmmortamentiColumn), value, dt740_472.S530AmmortamentiColumn.ColumnName)
			End Set
		End Property
		
        Public ReadOnly Property S530Ammortamenti(ByVal bolNegative as Boolean) As Long
			Get
				Return Me.GetFieldlong(MyBase.Item(dt740_472.S530AmmortamentiColumn), dt740_472.S530AmmortamentiColumn.ColumnName, bolNegative) 
			End Get
		End Property	
        Public Property S530AltriCosti() As Long
			Get
				Return Me.GetFieldlong(MyBase.Item(dt740_472.S530AltriCostiColumn), dt740_472.S530AltriCostiColumn.ColumnName, False) 
			End Get
			Set
				Me.SetField(MyBase.Item(dt740_472.S530AltriCostiColumn), value, dt740_472.S530AltriCostiColumn.ColumnName)
			End Set
		End Property
		
        Public ReadOnly Property S530AltriCosti(ByVal bolNegative as Boolean) As Long
			Get
				Return Me.GetFieldlong(MyBase.Item(dt740_472.S530AltriCostiColumn), dt740_472.S530AltriCostiColumn.ColumnName, bolNegative) 
			End Get
		End Property	
        Public Property S530CostiExtra() As Long
			Get
				Return Me.GetFieldlong(MyBase.Item(dt740_472.S530CostiExtraColumn), dt740_472.S530CostiExtraColumn.ColumnName, False) 
			End Get
			Set
				Me.SetField(MyBase.Item(dt740_472.S530CostiExtraColumn), value, dt740_472.S530CostiExtraColumn.ColumnName)
			End Set
		End Property
		
        Public ReadOnly Property S530CostiExtra(ByVal bolNegative as Boolean) As Long
			Get
				Return Me.GetFieldlong(MyBase.Item(dt740_472.S530CostiExtraColumn), dt740_472.S530CostiExtraColumn.ColumnName, bolNegative) 
			End Get
		End Property	
        Public Property S530CodFisForn() As String
			Get
				Return Me.GetFieldString(MyBase.Item(dt740_472.S530CodFisFornColumn), dt740_472.S530CodFisFornColumn.ColumnName) 
			End Get
			Set
				Me.SetField(MyBase.Item(dt740_472.S530CodFisFornColumn), value, dt740_472.S530CodFisFornColumn.ColumnName)
			End Set
		End Property
		
        Public Property S530Comma10b() As String
			Get
				Return Me.GetFieldString(MyBase.Item(dt740_472.S530Comma10bColumn), dt740_472.S530Comma10bColumn.ColumnName) 
			End Get
			Set
				Me.SetField(MyBase.Item(dt740_472.S530Comma10bColumn), value, dt740_472.S530Comma10bColumn.ColumnName)
			End Set
		End Property
		
        Public Property S531Beni() As Long
			Get
				Return Me.GetFieldlong(MyBase.Item(dt740_472.S531BeniColumn), dt740_472.S531BeniColumn.ColumnName, False) 
			End Get
			Set
				Me.SetField(MyBase.Item(dt740_472.S531BeniColumn), value, dt740_472.S531BeniColumn.ColumnName)
			End Set
		End Property
		
        Public ReadOnly Property S531Beni(ByVal bolNegative as Boolean) As Long
			Get
				Return Me.GetFieldlong(MyBase.Item(dt740_472.S531BeniColumn), dt740_472.S531BeniColumn.ColumnName, bolNegative) 
			End Get
		End Property	
        Public Property S531Personale() As Long
			Get
				Return Me.GetFieldlong(MyBase.Item(dt740_472.S531PersonaleColumn), dt740_472.S531PersonaleColumn.ColumnName, False) 
			End Get
			Set
				Me.SetField(MyBase.Item(dt740_472.S531PersonaleColumn), value, dt740_472.S531PersonaleColumn.ColumnName)
			End Set
		End Property
		
        Public ReadOnly Property S531Personale(ByVal bolNegative as Boolean) As Long
			Get
				Return Me.GetFieldlong(MyBase.Item(dt740_472.S531PersonaleColumn), dt740_472.S531PersonaleColumn.ColumnName, bolNegative) 
			End Get
		End Property	
        Public Property S531Ammortamenti() As Long
			Get
				Return Me.GetFieldlong(MyBase.Item(dt740_472.S531AmmortamentiColumn), dt740_472.S531AmmortamentiColumn.ColumnName, False) 
			End Get
			Set
				Me.SetField(MyBase.Item(dt740_472.S531AmmortamentiColumn), value, dt740_472.S531AmmortamentiColumn.ColumnName)
			End Set
		End Property
		
        Public ReadOnly Property S531Ammortamenti(ByVal bolNegative as Boolean) As Long
			Get
				Return Me.GetFieldlong(MyBase.Item(dt740_472.S531AmmortamentiColumn), dt740_472.S531AmmortamentiColumn.ColumnName, bolNegative) 
			End Get
		End Property	
        Public Property S531AltriCosti() As Long
			Get
				Return Me.GetFieldlong(MyBase.Item(dt740_472.S531AltriCostiColumn), dt740_472.S531AltriCostiColumn.ColumnName, False) 
			End Get
			Set
				Me.SetField(MyBase.Item(dt740_472.S531AltriCostiColumn), value, dt740_472.S531AltriCostiColumn.ColumnName)
			End Set
		End Property
		
        Public ReadOnly Property S531AltriCosti(ByVal bolNegative as Boolean) As Long
			Get
				Return Me.GetFieldlong(MyBase.Item(dt740_472.S531AltriCostiColumn), dt740_472.S531AltriCostiColumn.ColumnName, bolNegative) 
			End Get
		End Property	
        Public Property S531CostiExtra() As Long
			Get
				Return Me.GetFieldlong(MyBase.Item(dt740_472.S531CostiExtraColumn), dt740_472.S531CostiExtraColumn.ColumnName, False) 
			End Get
			Set
				Me.SetField(MyBase.Item(dt740_472.S531CostiExtraColumn), value, dt740_472.S531CostiExtraColumn.ColumnName)
			End Set
		End Property
		
        Public ReadOnly Property S531CostiExtra(ByVal bolNegative as Boolean) As Long
			Get
				Return Me.GetFieldlong(MyBase.Item(dt740_472.S531CostiExtraColumn), dt740_472.S531CostiExtraColumn.ColumnName, bolNegative) 
			End Get
		End Property	
        Public Property S531CodFisForn() As String
			Get
				Return Me.GetFieldString(MyBase.Item(dt740_472.S531CodFisFornColumn), dt740_472.S531CodFisFornColumn.ColumnName) 
			End Get
			Set
				Me.SetField(MyBase.Item(dt740_472.S531CodFisFornColumn), value, dt740_472.S531CodFisFornColumn.ColumnName)
			End Set
		End Property
		
        Public Property S531Comma10b() As String
			Get
				Return Me.GetFieldString(MyBase.Item(dt740_472.S531Comma10bColumn), dt740_472.S531Comma10bColumn.ColumnName) 
			End Get
			Set
				Me.SetField(MyBase.Item(dt740_472.S531Comma10bColumn), value, dt740_472.S531Comma10bColumn.ColumnName)
			End Set
		End Property
		
        Public Property S532Beni() As Long
			Get
				Return Me.GetFieldlong(MyBase.Item(dt740_472.S532BeniColumn), dt740_472.S532BeniColumn.ColumnName, False) 
			End Get
			Set
				Me.SetField(MyBase.Item(dt740_472.S532BeniColumn), value, dt740_472.S532BeniColumn.ColumnName)
			End Set
		End Property
		
        Public ReadOnly Property S532Beni(ByVal bolNegative as Boolean) As Long
			Get
				Return Me.GetFieldlong(MyBase.Item(dt740_472.S532BeniColumn), dt740_472.S532BeniColumn.ColumnName, bolNegative) 
			End Get
		End Property	
        Public Property S532Personale() As Long
			Get
				Return Me.GetFieldlong(MyBase.Item(dt740_472.S532PersonaleColumn), dt740_472.S532PersonaleColumn.ColumnName, False) 
			End Get
			Set
				Me.SetField(MyBase.Item(dt740_472.S532PersonaleColumn), value, dt740_472.S532PersonaleColumn.ColumnName)
			End Set
		End Property
		
        Public ReadOnly Property S532Personale(ByVal bolNegative as Boolean) As Long
			Get
				Return Me.GetFieldlong(MyBase.Item(dt740_472.S532PersonaleColumn), dt740_472.S532PersonaleColumn.ColumnName, bolNegative) 
			End Get
		End Property	
        Public Property S532Ammortamenti() As Long
			Get
				Return Me.GetFieldlong(MyBase.Item(dt740_472.S532AmmortamentiColumn), dt740_472.S532AmmortamentiColumn.ColumnName, False) 
			End Get
			Set
				Me.SetField(MyBase.Item(dt740_472.S532AmmortamentiColumn), value, dt740_472.S532AmmortamentiColumn.ColumnName)
			End Set
		End Property
		
        Public ReadOnly Property S532Ammortamenti(ByVal bolNegative as Boolean) As Long
			Get
				Return Me.GetFieldlong(MyBase.Item(dt740_472.S532AmmortamentiColumn), dt740_472.S532AmmortamentiColumn.ColumnName, bolNegative) 
			End Get
		End Property	
        Public Property S532AltriCosti() As Long
			Get
				Return Me.GetFieldlong(MyBase.Item(dt740_472.S532AltriCostiColumn), dt740_472.S532AltriCostiColumn.ColumnName, False) 
			End Get
			Set
				Me.SetField(MyBase.Item(dt740_472.S532AltriCostiColumn), value, dt740_472.S532AltriCostiColumn.ColumnName)
			End Set
		End Property
		
        Public ReadOnly Property S532AltriCosti(ByVal bolNegative as Boolean) As Long
			Get
				Return Me.GetFieldlong(MyBase.Item(dt740_472.S532AltriCostiColumn), dt740_472.S532AltriCostiColumn.ColumnName, bolNegative) 
			End Get
		End Property	
        Public Property S532CostiExtra() As Long
			Get
				Return Me.GetFieldlong(MyBase.Item(dt740_472.S532CostiExtraColumn), dt740_472.S532CostiExtraColumn.ColumnName, False) 
			End Get
			Set
				Me.SetField(MyBase.Item(dt740_472.S532CostiExtraColumn), value, dt740_472.S532CostiExtraColumn.ColumnName)
			End Set
		End Property
		
        Public ReadOnly Property S532CostiExtra(ByVal bolNegative as Boolean) As Long
			Get
				Return Me.GetFieldlong(MyBase.Item(dt740_472.S532CostiExtraColumn), dt740_472.S532CostiExtraColumn.ColumnName, bolNegative) 
			End Get
		End Property	
        Public Property S532CodFisForn() As String
			Get
				Return Me.GetFieldString(MyBase.Item(dt740_472.S532CodFisFornColumn), dt740_472.S532CodFisFornColumn.ColumnName) 
			End Get
			Set
				Me.SetField(MyBase.Item(dt740_472.S532CodFisFornColumn), value, dt740_472.S532CodFisFornColumn.ColumnName)
			End Set
		End Property
		
        Public Property S532Comma10b() As String
			Get
				Return Me.GetFieldString(MyBase.Item(dt740_472.S532Comma10bColumn), dt740_472.S532Comma10bColumn.ColumnName) 
			End Get
			Set
				Me.SetField(MyBase.Item(dt740_472.S532Comma10bColumn), value, dt740_472.S532Comma10bColumn.ColumnName)
			End Set
		End Property
		
        Public Property Sys_NumArc() As String
			Get
				Return Me.GetFieldString(MyBase.Item(dt740_472.Sys_NumArcColumn), dt740_472.Sys_NumArcColumn.ColumnName) 
			End Get
			Set
				Me.SetField(MyBase.Item(dt740_472.Sys_NumArcColumn), value, dt740_472.Sys_NumArcColumn.ColumnName)
			End Set
		End Property
		
        Public Property Sys_Identity() As Integer 
			Get
				Return Me.GetFieldInt(MyBase.Item(dt740_472.Sys_IdentityColumn), dt740_472.Sys_IdentityColumn.ColumnName) 
			End Get
			Set
                Me.SetField(MyBase.Item(dt740_472.Sys_IdentityColumn), value, dt740_472.Sys_IdentityColumn.ColumnName)
			End Set
		End Property
		
        Public Property Sys_NumDic() As Integer 
			Get
				Return Me.GetFieldInt(MyBase.Item(dt740_472.Sys_NumDicColumn), dt740_472.Sys_NumDicColumn.ColumnName) 
			End Get
			Set
                Me.SetField(MyBase.Item(dt740_472.Sys_NumDicColumn), value, dt740_472.Sys_NumDicColumn.ColumnName)
			End Set
		End Property
		
    End Class
    
End Class
