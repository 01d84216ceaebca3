Option Strict Off
Option Explicit On
Imports System
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.IO
Imports Bridator.Framework.Base.Serv_DefBase


<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_686
    Inherits DataSetBase
    
    Private dt740_686 As _740_686DataTable
    
    Public Sub New()
        MyBase.New
        InitClass
    End Sub
    
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
            If (Not (ds.Tables("740_686")) Is Nothing) Then
                Me.Tables.Add(New _740_686DataTable(ds.Tables("740_686")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            InitVars
        Else
            InitClass
        End If
        Me.GetSerializationData(info, context)
    End Sub
    
    <System.Diagnostics.DebuggerStepThrough()>  _
Friend Sub InitVars()
        Me.dt740_686 = CType(Me.Tables("740_686"),_740_686DataTable)
        If (Not (Me.dt740_686) Is Nothing) Then
            Me.dt740_686.InitVars
        End If
    End Sub
    
    <System.Diagnostics.DebuggerStepThrough()>  _
Private Sub InitClass()
        Me.DataSetName = "ds740_686"
        Me.EnforceConstraints = true
        Me.dt740_686 = New _740_686DataTable
        Me.Tables.Add(Me.dt740_686)
    End Sub
    
    <System.Diagnostics.DebuggerStepThrough()>  _
Protected Overrides Function ShouldSerializeTables() As System.Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerStepThrough()>  _
Protected Overrides Function ShouldSerializeRelations() As System.Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerStepThrough()>  _
Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        
        For Each dt As DataTable In Me.Tables
            
            If (Object.Equals(dt.GetType(), objtype)) Then
                Return CType(dt, DataTableBase)
            End If
            
        Next
        
        Return Nothing
        
    End Function
    
Public ReadOnly Property _740_686() As _740_686DataTable
        Get
            Return Me.dt740_686
        End Get
    End Property
    
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_686 = CType(MyBase.Clone,ds740_686)
        cln.InitVars
        Return cln
    End Function
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_686DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        
        Private dcFLAG As DataColumn
        
        Private dcDatVar As DataColumn
        
        Private dcOraVar As DataColumn
        
        Private dcFlagEdit As DataColumn
        
        Private dcChiavePadreDic As DataColumn
        
        Private dcChiavePadreCustom As DataColumn
        
        Private dcChiaveCustom As DataColumn
        
        Private dcKeyCodFis As DataColumn
        
        Private dcCalc_M As DataColumn
        
        Private dcM63c1 As DataColumn
        
        Private dcM63c2 As DataColumn
        
        Private dcM63c3 As DataColumn
        
        Private dcSys_NumArc As DataColumn
        
        Private dcSys_Identity As DataColumn
        
        Private dcSys_NumDic As DataColumn
        
        <System.Diagnostics.DebuggerStepThrough()>  _
Friend Sub New()
            MyBase.New("740_686")
            Me.InitClass
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub
        
        <System.Diagnostics.DebuggerStepThrough()>  _
Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub
        
        <System.Diagnostics.DebuggerStepThrough()>  _
Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcKeyCodFis = MyBase.Columns("KeyCodFis")
            Me.dcCalc_M = MyBase.Columns("Calc_M")
            Me.dcM63c1 = MyBase.Columns("M63c1")
            Me.dcM63c2 = MyBase.Columns("M63c2")
            Me.dcM63c3 = MyBase.Columns("M63c3")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub
        
        <System.Diagnostics.DebuggerStepThrough()>  _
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
            Me.dcKeyCodFis = New DataColumn("KeyCodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcKeyCodFis.MaxLength = 16
            Me.dcKeyCodFis.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcKeyCodFis)
            Me.dcCalc_M = New DataColumn("Calc_M", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalc_M)
            Me.dcM63c1 = New DataColumn("M63c1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcM63c1.MaxLength = 16
            MyBase.Columns.Add(Me.dcM63c1)
            Me.dcM63c2 = New DataColumn("M63c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM63c2)
            Me.dcM63c3 = New DataColumn("M63c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM63c3)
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
            Me.Constraints.Add(New UniqueConstraint("Uqc740_686", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, true))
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
        
Public ReadOnly Property KeyCodFisColumn() As DataColumn
            Get
                Return Me.dcKeyCodFis
            End Get
        End Property
        
Public ReadOnly Property Calc_MColumn() As DataColumn
            Get
                Return Me.dcCalc_M
            End Get
        End Property
        
Public ReadOnly Property M63c1Column() As DataColumn
            Get
                Return Me.dcM63c1
            End Get
        End Property
        
Public ReadOnly Property M63c2Column() As DataColumn
            Get
                Return Me.dcM63c2
            End Get
        End Property
        
Public ReadOnly Property M63c3Column() As DataColumn
            Get
                Return Me.dcM63c3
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
        
Public Default ReadOnly Property Item(ByVal index As Integer) As _740_686Row
            Get
                Return CType(Me.Rows(index),_740_686Row)
            End Get
        End Property
        
        <System.Diagnostics.DebuggerStepThrough()>  _
Public Overrides Function Clone() As DataTable
            Dim cln As _740_686DataTable = CType(MyBase.Clone,_740_686DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerStepThrough()>  _
Public Function New_740_686Row() As _740_686Row
            Return CType(Me.NewRow,_740_686Row)
        End Function
        
        <System.Diagnostics.DebuggerStepThrough()>  _
Public Sub Remove_740_686Row(ByVal row As _740_686Row)
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerStepThrough()>  _
Public Sub Add_740_686Row(ByVal row As _740_686Row)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerStepThrough()>  _
Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <System.Diagnostics.DebuggerStepThrough()>  _
Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_686Row(builder)
        End Function
        
        <System.Diagnostics.DebuggerStepThrough()>  _
Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_686Row)
        End Function
        
        <System.Diagnostics.DebuggerStepThrough()>  _
Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_686Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}),_740_686Row)
        End Function
    End Class
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_686Row
        Inherits DataRowBase
        
        Private dt740_686 As _740_686DataTable
        
        <System.Diagnostics.DebuggerStepThrough()>  _
Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_686 = CType(Me.Table,_740_686DataTable)
        End Sub
        
Public Property FLAG() As String
            Get
                Dim column As DataColumn = Me.dt740_686.FLAGColumn
                Return MyBase.GetFieldString(Me(column), Me.dt740_686.FLAGColumn.ColumnName)
            End Get
            Set
                Dim column As DataColumn = Me.dt740_686.FLAGColumn
                MyBase.SetField(Me(column), value, Me.dt740_686.FLAGColumn.ColumnName)
            End Set
        End Property
        
Public Property DatVar() As String
            Get
                Dim column As DataColumn = Me.dt740_686.DatVarColumn
                Return MyBase.GetFieldString(Me(column), Me.dt740_686.DatVarColumn.ColumnName)
            End Get
            Set
                Dim column As DataColumn = Me.dt740_686.DatVarColumn
                MyBase.SetField(Me(column), value, Me.dt740_686.DatVarColumn.ColumnName)
            End Set
        End Property
        
Public Property OraVar() As String
            Get
                Dim column As DataColumn = Me.dt740_686.OraVarColumn
                Return MyBase.GetFieldString(Me(column), Me.dt740_686.OraVarColumn.ColumnName)
            End Get
            Set
                Dim column As DataColumn = Me.dt740_686.OraVarColumn
                MyBase.SetField(Me(column), value, Me.dt740_686.OraVarColumn.ColumnName)
            End Set
        End Property
        
Public Property FlagEdit() As String
            Get
                Dim column As DataColumn = Me.dt740_686.FlagEditColumn
                Return MyBase.GetFieldString(Me(column), Me.dt740_686.FlagEditColumn.ColumnName)
            End Get
            Set
                Dim column As DataColumn = Me.dt740_686.FlagEditColumn
                MyBase.SetField(Me(column), value, Me.dt740_686.FlagEditColumn.ColumnName)
            End Set
        End Property
        
Public Property ChiavePadreDic() As String
            Get
                Dim column As DataColumn = Me.dt740_686.ChiavePadreDicColumn
                Return MyBase.GetFieldString(Me(column), Me.dt740_686.ChiavePadreDicColumn.ColumnName)
            End Get
            Set
                Dim column As DataColumn = Me.dt740_686.ChiavePadreDicColumn
                MyBase.SetField(Me(column), value, Me.dt740_686.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        
Public Property ChiavePadreCustom() As String
            Get
                Dim column As DataColumn = Me.dt740_686.ChiavePadreCustomColumn
                Return MyBase.GetFieldString(Me(column), Me.dt740_686.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set
                Dim column As DataColumn = Me.dt740_686.ChiavePadreCustomColumn
                MyBase.SetField(Me(column), value, Me.dt740_686.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        
Public Property ChiaveCustom() As String
            Get
                Dim column As DataColumn = Me.dt740_686.ChiaveCustomColumn
                Return MyBase.GetFieldString(Me(column), Me.dt740_686.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                Dim column As DataColumn = Me.dt740_686.ChiaveCustomColumn
                MyBase.SetField(Me(column), value, Me.dt740_686.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
Public Property KeyCodFis() As String
            Get
                Dim column As DataColumn = Me.dt740_686.KeyCodFisColumn
                Return MyBase.GetFieldString(Me(column), Me.dt740_686.KeyCodFisColumn.ColumnName)
            End Get
            Set
                Dim column As DataColumn = Me.dt740_686.KeyCodFisColumn
                MyBase.SetField(Me(column), value, Me.dt740_686.KeyCodFisColumn.ColumnName)
            End Set
        End Property
        
Public Property Calc_M() As Short
            Get
                Dim column As DataColumn = Me.dt740_686.Calc_MColumn
                Return MyBase.GetFieldShort(Me(column), Me.dt740_686.Calc_MColumn.ColumnName)
            End Get
            Set
                Dim column As DataColumn = Me.dt740_686.Calc_MColumn
                MyBase.SetField(Me(column), value, Me.dt740_686.Calc_MColumn.ColumnName)
            End Set
        End Property
        
Public Property M63c1() As String
            Get
                Dim column As DataColumn = Me.dt740_686.M63c1Column
                Return MyBase.GetFieldString(Me(column), Me.dt740_686.M63c1Column.ColumnName)
            End Get
            Set
                Dim column As DataColumn = Me.dt740_686.M63c1Column
                MyBase.SetField(Me(column), value, Me.dt740_686.M63c1Column.ColumnName)
            End Set
        End Property
        
Public Property M63c2() As Long
            Get
                Dim column As DataColumn = Me.dt740_686.M63c2Column
                Return MyBase.GetFieldlong(Me(column), Me.dt740_686.M63c2Column.ColumnName, false)
            End Get
            Set
                Dim column As DataColumn = Me.dt740_686.M63c2Column
                MyBase.SetField(Me(column), value, Me.dt740_686.M63c2Column.ColumnName)
            End Set
        End Property
        
Public ReadOnly Property M63c2(ByVal bolNegative As Boolean) As Long
            Get
                Dim column As DataColumn = Me.dt740_686.M63c2Column
                Return MyBase.GetFieldlong(Me(column), Me.dt740_686.M63c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
Public Property M63c3() As Long
            Get
                Dim column As DataColumn = Me.dt740_686.M63c3Column
                Return MyBase.GetFieldlong(Me(column), Me.dt740_686.M63c3Column.ColumnName, false)
            End Get
            Set
                Dim column As DataColumn = Me.dt740_686.M63c3Column
                MyBase.SetField(Me(column), value, Me.dt740_686.M63c3Column.ColumnName)
            End Set
        End Property
        
Public ReadOnly Property M63c3(ByVal bolNegative As Boolean) As Long
            Get
                Dim column As DataColumn = Me.dt740_686.M63c3Column
                Return MyBase.GetFieldlong(Me(column), Me.dt740_686.M63c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
Public Property Sys_NumArc() As String
            Get
                Dim column As DataColumn = Me.dt740_686.Sys_NumArcColumn
                Return MyBase.GetFieldString(Me(column), Me.dt740_686.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                Dim column As DataColumn = Me.dt740_686.Sys_NumArcColumn
                MyBase.SetField(Me(column), value, Me.dt740_686.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
Public Property Sys_Identity() As Integer
            Get
                Dim column As DataColumn = Me.dt740_686.Sys_IdentityColumn
                Return MyBase.GetFieldInt(Me(column), Me.dt740_686.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Dim column As DataColumn = Me.dt740_686.Sys_IdentityColumn
                MyBase.SetField(Me(column), value, Me.dt740_686.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
Public Property Sys_NumDic() As Integer
            Get
                Dim column As DataColumn = Me.dt740_686.Sys_NumDicColumn
                Return MyBase.GetFieldInt(Me(column), Me.dt740_686.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                Dim column As DataColumn = Me.dt740_686.Sys_NumDicColumn
                MyBase.SetField(Me(column), value, Me.dt740_686.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
