Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_364
    Inherits DataSetBase
    
    Private dt740_364      As _740_364DataTable
    
    Public Sub New()
        MyBase.New()
        Me.InitClass
    End Sub
    
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim xmlSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If (Not (xmlSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(xmlSchema)))
            If (Not (ds.Tables("740_364")) Is Nothing) Then
                Me.Tables.Add(New _740_364DataTable(ds.Tables("740_364")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, MissingSchemaAction.Add)
            Me.InitVars
        Else 
            Me.InitClass
        End If
        Me.GetSerializationData(info, context)
    End Sub
    
    Friend Overloads Sub InitVars()
        Me.dt740_364 = CType(MyBase.Tables("740_364"),_740_364DataTable)
        If (Not (Me.dt740_364) Is Nothing) Then
            Me.dt740_364.InitVars
        End If
    End Sub
    
    Private Overloads Sub InitClass()
        Me.DataSetName = "ds740_364"
        Me.EnforceConstraints = true
        Me.dt740_364 = New _740_364DataTable()
        MyBase.Tables.Add(Me.dt740_364)
    End Sub
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim tabella As DataTable
        Dim tabellaObject As DataTableBase
        For  Each tabella In MyBase.Tables 
            If (tabella.GetType Is objtype) Then
                tabellaObject = CType(tabella,DataTableBase)
                Return (tabellaObject)
            End If
        Next
        Return Nothing
    End Function
    
    Public ReadOnly Property _740_364() As _740_364DataTable
        Get
            Return Me.dt740_364
        End Get
    End Property
    
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_364 = CType(MyBase.Clone,ds740_364)
        cln.InitVars
        Return cln
    End Function
    
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_364DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        
        Private dcFLAG As DataColumn
        
        Private dcDatVar As DataColumn
        
        Private dcOraVar As DataColumn
        
        Private dcFlagEdit As DataColumn
        
        Private dcChiavePadreDic As DataColumn
        
        Private dcChiavePadreCustom As DataColumn
        
        Private dcChiaveCustom As DataColumn
        
        Private dcCalc_T As DataColumn
        
        Private dcT28c1 As DataColumn
        
        Private dcT28c2 As DataColumn
        
        Private dcSys_NumArc As DataColumn
        
        Private dcSys_Identity As DataColumn
        
        Private dcSys_NumDic As DataColumn
        
        Friend Sub New()
            MyBase.New("740_364")
            Me.InitClass
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub
        
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub
        
        Friend Overloads Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcCalc_T = MyBase.Columns("Calc_T")
            Me.dcT28c1 = MyBase.Columns("T28c1")
            Me.dcT28c2 = MyBase.Columns("T28c2")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub
        
        Private Overloads Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcCalc_T = New DataColumn("Calc_T", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalc_T)
            Me.dcT28c1 = New DataColumn("T28c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT28c1)
            Me.dcT28c2 = New DataColumn("T28c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcT28c2)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = false
            Me.dcSys_Identity.AutoIncrement = true
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = false
            MyBase.Columns.Add(Me.dcSys_NumDic)
            Dim pk(4) As DataColumn
            pk(0) = Me.dcChiavePadreDic
            pk(1) = Me.dcChiavePadreCustom
            pk(2) = Me.dcChiaveCustom
            pk(3) = Me.dcSys_NumArc
            pk(4) = Me.dcSys_Identity
            Dim constr As UniqueConstraint = New UniqueConstraint("Uqc740_364", pk, true)
            MyBase.Constraints.Add(constr)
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
        
        Public ReadOnly Property Calc_TColumn() As DataColumn
            Get
                Return Me.dcCalc_T
            End Get
        End Property
        
        Public ReadOnly Property T28c1Column() As DataColumn
            Get
                Return Me.dcT28c1
            End Get
        End Property
        
        Public ReadOnly Property T28c2Column() As DataColumn
            Get
                Return Me.dcT28c2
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
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_364Row
            Get
                Return CType(Me.Rows(index),_740_364Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_364DataTable = CType(MyBase.Clone,_740_364DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_740_364Row() As _740_364Row
            Return CType(Me.NewRow,_740_364Row)
        End Function
        
        Public Sub Remove_740_364Row(ByVal row As _740_364Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_740_364Row(ByVal row As _740_364Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_364Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_364Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Int32) As _740_364Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}),_740_364Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_364Row
        Inherits DataRowBase
        
        Private dt740_364      As _740_364DataTable
        
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_364 = CType(Me.Table,_740_364DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_364.FLAGColumn), Me.dt740_364.FLAGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_364.FLAGColumn), value, Me.dt740_364.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_364.DatVarColumn), Me.dt740_364.DatVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_364.DatVarColumn), value, Me.dt740_364.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_364.OraVarColumn), Me.dt740_364.OraVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_364.OraVarColumn), value, Me.dt740_364.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_364.FlagEditColumn), Me.dt740_364.FlagEditColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_364.FlagEditColumn), value, Me.dt740_364.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_364.ChiavePadreDicColumn), Me.dt740_364.ChiavePadreDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_364.ChiavePadreDicColumn), value, Me.dt740_364.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_364.ChiavePadreCustomColumn), Me.dt740_364.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_364.ChiavePadreCustomColumn), value, Me.dt740_364.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_364.ChiaveCustomColumn), Me.dt740_364.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_364.ChiaveCustomColumn), value, Me.dt740_364.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property Calc_T() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_364.Calc_TColumn), Me.dt740_364.Calc_TColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_364.Calc_TColumn), value, Me.dt740_364.Calc_TColumn.ColumnName)
            End Set
        End Property
        
        Public Property T28c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_364.T28c1Column), Me.dt740_364.T28c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_364.T28c1Column), value, Me.dt740_364.T28c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T28c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_364.T28c1Column), Me.dt740_364.T28c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T28c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_364.T28c2Column), Me.dt740_364.T28c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_364.T28c2Column), value, Me.dt740_364.T28c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T28c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_364.T28c2Column), Me.dt740_364.T28c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_364.Sys_NumArcColumn), Me.dt740_364.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_364.Sys_NumArcColumn), value, Me.dt740_364.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity() As Int32
            Get
                Return Me.GetFieldInt(Me(Me.dt740_364.Sys_IdentityColumn), Me.dt740_364.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_364.Sys_IdentityColumn), value, Me.dt740_364.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumDic() As Int32
            Get
                Return Me.GetFieldInt(Me(Me.dt740_364.Sys_NumDicColumn), Me.dt740_364.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_364.Sys_NumDicColumn), value, Me.dt740_364.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
