Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_306
    Inherits DataSetBase
    
    Private dt740_306 As _740_306DataTable
    
    Public Sub New()
        MyBase.New()
        Me.InitClass
    End Sub
    
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("740_306")) Is Nothing) Then
                Me.Tables.Add(New _740_306DataTable(ds.Tables("740_306")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.InitClass
        End If
        MyBase.GetSerializationData(info, context)
    End Sub
    
    Friend Sub InitVars()
        Me.dt740_306 = CType(Me.Tables("740_306"),_740_306DataTable)
        If (Not (Me.dt740_306) Is Nothing) Then
            Me.dt740_306.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "ds740_306"
        Me.EnforceConstraints = true
        Me.dt740_306 = New _740_306DataTable
        Me.Tables.Add(Me.dt740_306)
    End Sub
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim table As DataTable
        For	Each  table In Me.Tables
            If (table.GetType Is objtype) Then
                Return table
            End If
        Next
        Return Nothing
    End Function
    
    Public ReadOnly Property _740_306() As _740_306DataTable
        Get
            Return Me.dt740_306
        End Get
    End Property
    
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_306 = CType(MyBase.Clone,ds740_306)
        cln.InitVars
        Return cln
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_306DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        
        Private dcFLAG As DataColumn
        
        Private dcDatVar As DataColumn
        
        Private dcOraVar As DataColumn
        
        Private dcFlagEdit As DataColumn
        
        Private dcChiavePadreDic As DataColumn
        
        Private dcChiavePadreCustom As DataColumn
        
        Private dcChiaveCustom As DataColumn
        
        Private dcChiaveMov As DataColumn
        
        Private dcCalcolo As DataColumn
        
        Private dcQ55c1 As DataColumn
        
        Private dcQ55c2 As DataColumn
        
        Private dcQ55c3 As DataColumn
        
        Private dcQ55c4 As DataColumn
        
        Private dcSys_NumArc As DataColumn
        
        Private dcSys_Identity As DataColumn
        
        Private dcSys_NumDic As DataColumn
        
        Friend Sub New()
            MyBase.New("740_306")
            Me.InitClass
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
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
            Me.dcCalcolo = MyBase.Columns("Calcolo")
            Me.dcQ55c1 = MyBase.Columns("Q55c1")
            Me.dcQ55c2 = MyBase.Columns("Q55c2")
            Me.dcQ55c3 = MyBase.Columns("Q55c3")
            Me.dcQ55c4 = MyBase.Columns("Q55c4")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub
        
        Private Sub InitClass()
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
            Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiaveMov)
            Me.dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcolo)
            Me.dcQ55c1 = New DataColumn("Q55c1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcQ55c1.MaxLength = 50
            MyBase.Columns.Add(Me.dcQ55c1)
            Me.dcQ55c2 = New DataColumn("Q55c2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcQ55c2.MaxLength = 16
            MyBase.Columns.Add(Me.dcQ55c2)
            Me.dcQ55c3 = New DataColumn("Q55c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcQ55c3)
            Me.dcQ55c4 = New DataColumn("Q55c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcQ55c4)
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
            Me.Constraints.Add(New UniqueConstraint("Uqc740_306", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc}, true))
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
        
        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return Me.dcChiaveMov
            End Get
        End Property
        
        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return Me.dcCalcolo
            End Get
        End Property
        
        Public ReadOnly Property Q55c1Column() As DataColumn
            Get
                Return Me.dcQ55c1
            End Get
        End Property
        
        Public ReadOnly Property Q55c2Column() As DataColumn
            Get
                Return Me.dcQ55c2
            End Get
        End Property
        
        Public ReadOnly Property Q55c3Column() As DataColumn
            Get
                Return Me.dcQ55c3
            End Get
        End Property
        
        Public ReadOnly Property Q55c4Column() As DataColumn
            Get
                Return Me.dcQ55c4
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
                Return MyBase.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_306Row
            Get
                Return CType(MyBase.Rows(index),_740_306Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_306DataTable = CType(MyBase.Clone,_740_306DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_740_306Row() As _740_306Row
            Return CType(MyBase.NewRow,_740_306Row)
        End Function
        
        Public Sub Remove_740_306Row(ByVal row As _740_306Row)
            MyBase.Rows.Remove(row)
        End Sub
        
        Public Sub Add_740_306Row(ByVal row As _740_306Row)
            MyBase.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_306Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_306Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_306Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}),_740_306Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_306Row
        Inherits DataRowBase
        
        Private dt740_306 As _740_306DataTable
        
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_306 = CType(Me.Table,_740_306DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_306.FLAGColumn), Me.dt740_306.FLAGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_306.FLAGColumn), value, Me.dt740_306.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_306.DatVarColumn), Me.dt740_306.DatVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_306.DatVarColumn), value, Me.dt740_306.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_306.OraVarColumn), Me.dt740_306.OraVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_306.OraVarColumn), value, Me.dt740_306.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_306.FlagEditColumn), Me.dt740_306.FlagEditColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_306.FlagEditColumn), value, Me.dt740_306.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_306.ChiavePadreDicColumn), Me.dt740_306.ChiavePadreDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_306.ChiavePadreDicColumn), value, Me.dt740_306.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_306.ChiavePadreCustomColumn), Me.dt740_306.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_306.ChiavePadreCustomColumn), value, Me.dt740_306.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_306.ChiaveCustomColumn), Me.dt740_306.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_306.ChiaveCustomColumn), value, Me.dt740_306.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveMov() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_306.ChiaveMovColumn), Me.dt740_306.ChiaveMovColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_306.ChiaveMovColumn), value, Me.dt740_306.ChiaveMovColumn.ColumnName)
            End Set
        End Property
        
        Public Property Calcolo() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_306.CalcoloColumn), Me.dt740_306.CalcoloColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_306.CalcoloColumn), value, Me.dt740_306.CalcoloColumn.ColumnName)
            End Set
        End Property
        
        Public Property Q55c1() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_306.Q55c1Column), Me.dt740_306.Q55c1Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_306.Q55c1Column), value, Me.dt740_306.Q55c1Column.ColumnName)
            End Set
        End Property
        
        Public Property Q55c2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_306.Q55c2Column), Me.dt740_306.Q55c2Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_306.Q55c2Column), value, Me.dt740_306.Q55c2Column.ColumnName)
            End Set
        End Property
        
        Public Property Q55c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_306.Q55c3Column), Me.dt740_306.Q55c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_306.Q55c3Column), value, Me.dt740_306.Q55c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q55c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_306.Q55c3Column), Me.dt740_306.Q55c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q55c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_306.Q55c4Column), Me.dt740_306.Q55c4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_306.Q55c4Column), value, Me.dt740_306.Q55c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q55c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_306.Q55c4Column), Me.dt740_306.Q55c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_306.Sys_NumArcColumn), Me.dt740_306.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_306.Sys_NumArcColumn), value, Me.dt740_306.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt740_306.Sys_IdentityColumn), Me.dt740_306.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Integer)(Me(Me.dt740_306.Sys_IdentityColumn), value, Me.dt740_306.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt740_306.Sys_NumDicColumn), Me.dt740_306.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Integer)(Me(Me.dt740_306.Sys_NumDicColumn), value, Me.dt740_306.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
