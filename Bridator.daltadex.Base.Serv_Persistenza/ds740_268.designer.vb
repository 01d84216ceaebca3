Option Strict Off
Option Explicit On


Imports Bridator.Framework.Base.Serv_DefBase

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Diagnostics.DebuggerStepThrough(),  _
 Serializable()>  _
Public Class ds740_268
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Private dt740_268 As _740_268DataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
    End Sub
    
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("740_268")) Is Nothing) Then
                    Me.Tables.Add(New _740_268DataTable(ds.Tables("740_268")))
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
    
    Friend Sub InitVars()
        Me.dt740_268 = CType(Me.Tables("740_268"),_740_268DataTable)
        If (Not (Me.dt740_268) Is Nothing) Then
            Me.dt740_268.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "ds740_268"
        Me.EnforceConstraints = true
        Me.dt740_268 = New _740_268DataTable()
        Me.Tables.Add(Me.dt740_268)
    End Sub
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim t As DataTable
        For Each t In Me.Tables
            If object.Equals(t.GetType, objtype) Then
                Return CType(t,DataTableBase)
            End If
        Next
        Return Nothing
    End Function
    
    Public ReadOnly Property [_740_268] As _740_268DataTable
        Get
            Return Me.dt740_268
        End Get
    End Property
    
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_268 = CType(MyBase.Clone,ds740_268)
        cln.InitVars
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_268DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        Private dcFLAG As DataColumn
        
        Private dcDatVar As DataColumn
        
        Private dcOraVar As DataColumn
        
        Private dcFlagEdit As DataColumn
        
        Private dcChiavePadreDic As DataColumn
        
        Private dcChiavePadreCustom As DataColumn
        
        Private dcChiaveCustom As DataColumn
        
        Private dcCodIde_c1 As DataColumn
        
        Private dcCodIde_c2 As DataColumn
        
        Private dcCodIde_c3 As DataColumn
        
        Private dcCodIde_c4 As DataColumn
        
        Private dcCodIde_c5 As DataColumn
        
        Private dcCodIde_c6 As DataColumn
        
        Private dcSys_NumArc As DataColumn
        
        Private dcSys_Identity As DataColumn
        
        Private dcSys_NumDic As DataColumn
        
        Friend Sub New()
            MyBase.New("740_268")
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
            Me.dcFLAG = Me.Columns("FLAG")
            Me.dcDatVar = Me.Columns("DatVar")
            Me.dcOraVar = Me.Columns("OraVar")
            Me.dcFlagEdit = Me.Columns("FlagEdit")
            Me.dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = Me.Columns("ChiaveCustom")
            Me.dcCodIde_c1 = Me.Columns("CodIde_c1")
            Me.dcCodIde_c2 = Me.Columns("CodIde_c2")
            Me.dcCodIde_c3 = Me.Columns("CodIde_c3")
            Me.dcCodIde_c4 = Me.Columns("CodIde_c4")
            Me.dcCodIde_c5 = Me.Columns("CodIde_c5")
            Me.dcCodIde_c6 = Me.Columns("CodIde_c6")
            Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
            Me.dcSys_Identity = Me.Columns("Sys_Identity")
            Me.dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub
        
        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            Me.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            Me.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            Me.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            Me.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", true)
            Me.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", true)
            Me.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", true)
            Me.Columns.Add(Me.dcChiaveCustom)
            Me.dcCodIde_c1 = New DataColumn("CodIde_c1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodIde_c1.MaxLength = 18
            Me.Columns.Add(Me.dcCodIde_c1)
            Me.dcCodIde_c2 = New DataColumn("CodIde_c2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodIde_c2.MaxLength = 18
            Me.Columns.Add(Me.dcCodIde_c2)
            Me.dcCodIde_c3 = New DataColumn("CodIde_c3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodIde_c3.MaxLength = 18
            Me.Columns.Add(Me.dcCodIde_c3)
            Me.dcCodIde_c4 = New DataColumn("CodIde_c4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodIde_c4.MaxLength = 18
            Me.Columns.Add(Me.dcCodIde_c4)
            Me.dcCodIde_c5 = New DataColumn("CodIde_c5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodIde_c5.MaxLength = 18
            Me.Columns.Add(Me.dcCodIde_c5)
            Me.dcCodIde_c6 = New DataColumn("CodIde_c6", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodIde_c6.MaxLength = 18
            Me.Columns.Add(Me.dcCodIde_c6)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = false
            Me.dcSys_Identity.AutoIncrement = true
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = false
            Me.Columns.Add(Me.dcSys_NumDic)
            Me.Constraints.Add(New UniqueConstraint("Uqc740_268", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, true))
        End Sub
        
        Public ReadOnly Property FLAGColumn As DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property
        
        Public ReadOnly Property DatVarColumn As DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property
        
        Public ReadOnly Property OraVarColumn As DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property
        
        Public ReadOnly Property FlagEditColumn As DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
        
        Public ReadOnly Property ChiavePadreDicColumn As DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property
        
        Public ReadOnly Property ChiavePadreCustomColumn As DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property
        
        Public ReadOnly Property ChiaveCustomColumn As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
        
        Public ReadOnly Property CodIde_c1Column As DataColumn
            Get
                Return Me.dcCodIde_c1
            End Get
        End Property
        
        Public ReadOnly Property CodIde_c2Column As DataColumn
            Get
                Return Me.dcCodIde_c2
            End Get
        End Property
        
        Public ReadOnly Property CodIde_c3Column As DataColumn
            Get
                Return Me.dcCodIde_c3
            End Get
        End Property
        
        Public ReadOnly Property CodIde_c4Column As DataColumn
            Get
                Return Me.dcCodIde_c4
            End Get
        End Property
        
        Public ReadOnly Property CodIde_c5Column As DataColumn
            Get
                Return Me.dcCodIde_c5
            End Get
        End Property
        
        Public ReadOnly Property CodIde_c6Column As DataColumn
            Get
                Return Me.dcCodIde_c6
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumArcColumn As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property
        
        Public ReadOnly Property Sys_IdentityColumn As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumDicColumn As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property
        
        Public ReadOnly Property Count As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_268Row
            Get
                Return CType(Me.Rows(index),_740_268Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_268DataTable = CType(MyBase.Clone,_740_268DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_740_268Row() As _740_268Row
            Return CType(Me.NewRow,_740_268Row)
        End Function
        
        Public Sub Remove_740_268Row(ByVal row As _740_268Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Overloads Sub Add_740_268Row(ByVal row As _740_268Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_268Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Type
            Return GetType(_740_268Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_268Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}),_740_268Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_268Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt740_268 As _740_268DataTable
        
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_268 = CType(Me.Table,_740_268DataTable)
        End Sub
        
        Public Property FLAG As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_268.FLAGColumn), Me.dt740_268.FLAGColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_268.FLAGColumn), value, Me.dt740_268.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_268.DatVarColumn), Me.dt740_268.DatVarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_268.DatVarColumn), value, Me.dt740_268.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_268.OraVarColumn), Me.dt740_268.OraVarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_268.OraVarColumn), value, Me.dt740_268.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_268.FlagEditColumn), Me.dt740_268.FlagEditColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_268.FlagEditColumn), value, Me.dt740_268.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreDic As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_268.ChiavePadreDicColumn), Me.dt740_268.ChiavePadreDicColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_268.ChiavePadreDicColumn), value, Me.dt740_268.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreCustom As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_268.ChiavePadreCustomColumn), Me.dt740_268.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_268.ChiavePadreCustomColumn), value, Me.dt740_268.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_268.ChiaveCustomColumn), Me.dt740_268.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_268.ChiaveCustomColumn), value, Me.dt740_268.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodIde_c1 As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_268.CodIde_c1Column), Me.dt740_268.CodIde_c1Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_268.CodIde_c1Column), value, Me.dt740_268.CodIde_c1Column.ColumnName)
            End Set
        End Property
        
        Public Property CodIde_c2 As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_268.CodIde_c2Column), Me.dt740_268.CodIde_c2Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_268.CodIde_c2Column), value, Me.dt740_268.CodIde_c2Column.ColumnName)
            End Set
        End Property
        
        Public Property CodIde_c3 As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_268.CodIde_c3Column), Me.dt740_268.CodIde_c3Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_268.CodIde_c3Column), value, Me.dt740_268.CodIde_c3Column.ColumnName)
            End Set
        End Property
        
        Public Property CodIde_c4 As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_268.CodIde_c4Column), Me.dt740_268.CodIde_c4Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_268.CodIde_c4Column), value, Me.dt740_268.CodIde_c4Column.ColumnName)
            End Set
        End Property
        
        Public Property CodIde_c5 As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_268.CodIde_c5Column), Me.dt740_268.CodIde_c5Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_268.CodIde_c5Column), value, Me.dt740_268.CodIde_c5Column.ColumnName)
            End Set
        End Property
        
        Public Property CodIde_c6 As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_268.CodIde_c6Column), Me.dt740_268.CodIde_c6Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_268.CodIde_c6Column), value, Me.dt740_268.CodIde_c6Column.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumArc As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_268.Sys_NumArcColumn), Me.dt740_268.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_268.Sys_NumArcColumn), value, Me.dt740_268.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dt740_268.Sys_IdentityColumn), Me.dt740_268.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of Integer)(Me(Me.dt740_268.Sys_IdentityColumn), value, Me.dt740_268.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumDic As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dt740_268.Sys_NumDicColumn), Me.dt740_268.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of Integer)(Me(Me.dt740_268.Sys_NumDicColumn), value, Me.dt740_268.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
