Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_241
    Inherits DataSetBase
    
    Private dt740_241 As _740_241DataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
    End Sub
    
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("740_241")) Is Nothing) Then
                Me.Tables.Add(New _740_241DataTable(ds.Tables("740_241")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.InitClass
        End If
        MyBase.GetSerializationData(info, context)
    End Sub
    
    Friend Sub InitVars()
        Me.dt740_241 = CType(Me.Tables("740_241"),_740_241DataTable)
        If (Not (Me.dt740_241) Is Nothing) Then
            Me.dt740_241.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "ds740_241"
        Me.EnforceConstraints = true
        Me.dt740_241 = New _740_241DataTable
        Me.Tables.Add(Me.dt740_241)
    End Sub
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Me.Tables
            If System.Object.Equals(dt.GetType(), objtype) Then
                Return CType(dt,DataTableBase)
            End If
        Next
        Return Nothing
    End Function
    
    Public ReadOnly Property _740_241() As _740_241DataTable
        Get
            Return Me.dt740_241
        End Get
    End Property
    
    Public Overrides Function Clone() As DataSet
        Dim ds740_241 As ds740_241 = CType(MyBase.Clone,ds740_241)
        ds740_241.InitVars
        Return ds740_241
    End Function
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_241DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        
        Private dcFLAG As DataColumn
        
        Private dcDatVar As DataColumn
        
        Private dcOraVar As DataColumn
        
        Private dcFlagEdit As DataColumn
        
        Private dcChiavePadreDic As DataColumn
        
        Private dcChiavePadreCustom As DataColumn
        
        Private dcChiaveCustom As DataColumn
        
        Private dcS36CodFis As DataColumn
        
        Private dcS36CredAttr As DataColumn
        
        Private dcProvenienza As DataColumn
        
        Private dcStato As DataColumn
        
        Private dcSys_NumArc As DataColumn
        
        Private dcSys_Identity As DataColumn
        
        Private dcSys_NumDic As DataColumn
        
        Friend Sub New()
            MyBase.New("740_241")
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
        
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcS36CodFis = MyBase.Columns("S36CodFis")
            Me.dcS36CredAttr = MyBase.Columns("S36CredAttr")
            Me.dcProvenienza = MyBase.Columns("Provenienza")
            Me.dcStato = MyBase.Columns("Stato")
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
            Me.dcS36CodFis = New DataColumn("S36CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcS36CodFis.MaxLength = 16
            MyBase.Columns.Add(Me.dcS36CodFis)
            Me.dcS36CredAttr = New DataColumn("S36CredAttr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcS36CredAttr)
            Me.dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcProvenienza)
            Me.dcStato = New DataColumn("Stato", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStato)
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
            Me.Constraints.Add(New UniqueConstraint("Uqc740_241", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, true))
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
        
        Public ReadOnly Property S36CodFisColumn() As DataColumn
            Get
                Return Me.dcS36CodFis
            End Get
        End Property
        
        Public ReadOnly Property S36CredAttrColumn() As DataColumn
            Get
                Return Me.dcS36CredAttr
            End Get
        End Property
        
        Public ReadOnly Property ProvenienzaColumn() As DataColumn
            Get
                Return Me.dcProvenienza
            End Get
        End Property
        
        Public ReadOnly Property StatoColumn() As DataColumn
            Get
                Return Me.dcStato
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
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_241Row
            Get
                Return CType(Me.Rows(index),_740_241Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As DataTable
            Dim table740_241 As _740_241DataTable = CType(MyBase.Clone,_740_241DataTable)
            table740_241.InitVars
            Return table740_241
        End Function
        
        Public Function New_740_241Row() As _740_241Row
            Return CType(Me.NewRow,_740_241Row)
        End Function
        
        Public Sub Remove_740_241Row(ByVal row As _740_241Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_740_241Row(ByVal row As _740_241Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_241Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_241Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_241Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}),_740_241Row)
        End Function
    End Class
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_241Row
        Inherits DataRowBase
        
        Private dt740_241 As _740_241DataTable
        
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_241 = CType(Me.Table,_740_241DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_241.FLAGColumn), dt740_241.FLAGColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_241.FLAGColumn), value, dt740_241.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_241.DatVarColumn), dt740_241.DatVarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_241.DatVarColumn), value, dt740_241.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_241.OraVarColumn), dt740_241.OraVarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_241.OraVarColumn), value, dt740_241.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_241.FlagEditColumn), dt740_241.FlagEditColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_241.FlagEditColumn), value, dt740_241.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_241.ChiavePadreDicColumn), dt740_241.ChiavePadreDicColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_241.ChiavePadreDicColumn), value, dt740_241.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_241.ChiavePadreCustomColumn), dt740_241.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_241.ChiavePadreCustomColumn), value, dt740_241.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_241.ChiaveCustomColumn), dt740_241.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_241.ChiaveCustomColumn), value, dt740_241.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property S36CodFis() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_241.S36CodFisColumn), dt740_241.S36CodFisColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_241.S36CodFisColumn), value, dt740_241.S36CodFisColumn.ColumnName)
            End Set
        End Property
        
        Public Property S36CredAttr() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_241.S36CredAttrColumn), dt740_241.S36CredAttrColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_241.S36CredAttrColumn), value, dt740_241.S36CredAttrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [S36CredAttr](ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_241.S36CredAttrColumn), dt740_241.S36CredAttrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Provenienza() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_241.ProvenienzaColumn), dt740_241.ProvenienzaColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_241.ProvenienzaColumn), value, dt740_241.ProvenienzaColumn.ColumnName)
            End Set
        End Property
        
        Public Property Stato() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_241.StatoColumn), dt740_241.StatoColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_241.StatoColumn), value, dt740_241.StatoColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_241.Sys_NumArcColumn), dt740_241.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_241.Sys_NumArcColumn), value, dt740_241.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dt740_241.Sys_IdentityColumn), dt740_241.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_241.Sys_IdentityColumn), value, dt740_241.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dt740_241.Sys_NumDicColumn), dt740_241.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_241.Sys_NumDicColumn), value, dt740_241.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
