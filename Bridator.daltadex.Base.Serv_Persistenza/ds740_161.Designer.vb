Option Strict Off
Option Explicit On

Imports System
Imports System.Collections
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Serialization
Imports Bridator.Framework.Base.Serv_DefBase 
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_161
    Inherits DataSetBase
    
    Private dt740_161 As _740_161DataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
    End Sub
    
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New
        Dim XmlSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
        If (Not (XmlSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(XmlSchema)))
            If (Not (ds.Tables("740_161")) Is Nothing) Then
                Me.Tables.Add(New _740_161DataTable(ds.Tables("740_161")))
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
    
    Friend Overloads Sub InitVars()
        Me.dt740_161 = CType(Me.Tables("740_161"),_740_161DataTable)
        If (Not (Me.dt740_161) Is Nothing) Then
            Me.dt740_161.InitVars
        End If
    End Sub
    
    Private Overloads Sub InitClass()
        Me.DataSetName = "ds740_161"
        Me.EnforceConstraints = true
        Me.dt740_161 = New _740_161DataTable()
        Me.Tables.Add(Me.dt740_161)
    End Sub
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    Public Function GetTabellaByType(objtype as Type) as DataTableBase
        Dim lDT As DataTable 
        For Each lDT In Me.Tables 
           If Object.Equals(lDT.GetType , objtype) Then
              Return CType(lDT,DataTableBase)
           End If
        Next lDT 

        Return Nothing
    End Function
    
    Public ReadOnly Property [_740_161]() As _740_161DataTable
        Get
            Return Me.dt740_161
        End Get
    End Property
    
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_161 = CType(MyBase.Clone,ds740_161)
        cln.InitVars
        Return cln
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_161DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        
        Private dcFLAG As DataColumn
        
        Private dcDatVar As DataColumn
        
        Private dcOraVar As DataColumn
        
        Private dcFlagEdit As DataColumn
        
        Private dcChiavePadre As DataColumn

        Private dcChiaveCustom As DataColumn

        Private dcChiaveMov As DataColumn
        
        Private dcNumOrdine As DataColumn
        
        Private dcModNumero As DataColumn
        
        Private dcCodCIN As DataColumn
        
        Private dcSys_Identity As DataColumn
        
        Private dcSys_ProcessId As DataColumn
        
        Private dcSys_UserNumber As DataColumn
        
        Friend Sub New()
            MyBase.New("740_161")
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
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
            Me.dcNumOrdine = MyBase.Columns("NumOrdine")
            Me.dcModNumero = MyBase.Columns("ModNumero")
            Me.dcCodCIN = MyBase.Columns("CodCIN")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
            Me.dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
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
            Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 4
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadre)

            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)

            Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveMov)
            Me.dcNumOrdine = New DataColumn("NumOrdine", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumOrdine)
            Me.dcModNumero = New DataColumn("ModNumero", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcModNumero)
            Me.dcCodCIN = New DataColumn("CodCIN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodCIN.MaxLength = 18
            MyBase.Columns.Add(Me.dcCodCIN)
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = false
            Me.dcSys_Identity.AutoIncrement = true
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSys_ProcessId)
            Me.dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSys_UserNumber)
            Me.Constraints.Add(New UniqueConstraint("Uqc740_161", New DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_ProcessId, Me.dcSys_UserNumber}, true))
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

        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return Me.dcChiavePadre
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
        
        Public ReadOnly Property NumOrdineColumn() As DataColumn
            Get
                Return Me.dcNumOrdine
            End Get
        End Property
        
        Public ReadOnly Property ModNumeroColumn() As DataColumn
            Get
                Return Me.dcModNumero
            End Get
        End Property
        
        Public ReadOnly Property CodCINColumn() As DataColumn
            Get
                Return Me.dcCodCIN
            End Get
        End Property
        
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        
        Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
            Get
                Return Me.dcSys_ProcessId
            End Get
        End Property
        
        Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
            Get
                Return Me.dcSys_UserNumber
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_161Row
            Get
                Return CType(Me.Rows(index),_740_161Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_161DataTable = CType(MyBase.Clone,_740_161DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_740_161Row() As _740_161Row
            Return CType(Me.NewRow,_740_161Row)
        End Function
        
        Public Sub Remove_740_161Row(ByVal row As _740_161Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_740_161Row(ByVal row As _740_161Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_161Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_161Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _740_161Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov,Sys_ProcessId, Sys_UserNumber}),_740_161Row)
        End Function
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_161Row
        Inherits DataRowBase
        
        Private dt740_161 As _740_161DataTable
        
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_161 = CType(Me.Table,_740_161DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(dt740_161.FLAGColumn), dt740_161.FLAGColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dt740_161.FLAGColumn), value, dt740_161.FLAGColumn.ColumnName )
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(dt740_161.DatVarColumn), dt740_161.DatVarColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dt740_161.DatVarColumn), value, dt740_161.DatVarColumn.ColumnName )
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(dt740_161.OraVarColumn), dt740_161.OraVarColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dt740_161.OraVarColumn), value, dt740_161.OraVarColumn.ColumnName )
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(dt740_161.FlagEditColumn), dt740_161.FlagEditColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dt740_161.FlagEditColumn), value, dt740_161.FlagEditColumn.ColumnName )
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me(dt740_161.ChiavePadreColumn), dt740_161.ChiavePadreColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dt740_161.ChiavePadreColumn), value, dt740_161.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(dt740_161.ChiaveCustomColumn), dt740_161.ChiaveCustomColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dt740_161.ChiaveCustomColumn), value, dt740_161.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return Me.GetFieldString(Me(dt740_161.ChiaveMovColumn), dt740_161.ChiaveMovColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dt740_161.ChiaveMovColumn), value, dt740_161.ChiaveMovColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumOrdine() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_161.NumOrdineColumn), dt740_161.NumOrdineColumn.ColumnName)
            End Get
            Set(value As Short)
                Me.SetField(Me(dt740_161.NumOrdineColumn), value, dt740_161.NumOrdineColumn.ColumnName )
            End Set
        End Property
        
        Public Property ModNumero() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_161.ModNumeroColumn), dt740_161.ModNumeroColumn.ColumnName)
            End Get
            Set(value As Short)
                Me.SetField(Me(dt740_161.ModNumeroColumn), value, dt740_161.ModNumeroColumn.ColumnName )
            End Set
        End Property
        
        Public Property CodCIN() As String
            Get
                Return Me.GetFieldString(Me(dt740_161.CodCINColumn), dt740_161.CodCINColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dt740_161.CodCINColumn), value, dt740_161.CodCINColumn.ColumnName )
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(dt740_161.Sys_IdentityColumn), dt740_161.Sys_IdentityColumn.ColumnName)
            End Get
            Set(value As Integer)
                Me.SetField(Me(dt740_161.Sys_IdentityColumn), value, dt740_161.Sys_IdentityColumn.ColumnName )
            End Set
        End Property
        
        Public Property Sys_ProcessId() As Integer
            Get
                Return Me.GetFieldInt(Me(dt740_161.Sys_ProcessIdColumn), dt740_161.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set(value As Integer)
                Me.SetField(Me(dt740_161.Sys_ProcessIdColumn), value, dt740_161.Sys_ProcessIdColumn.ColumnName )
            End Set
        End Property
        
        Public Property Sys_UserNumber() As Integer
            Get
                Return Me.GetFieldInt(Me(dt740_161.Sys_UserNumberColumn), dt740_161.Sys_UserNumberColumn.ColumnName)
            End Get
            Set(value As Integer)
                Me.SetField(Me(dt740_161.Sys_UserNumberColumn), value, dt740_161.Sys_UserNumberColumn.ColumnName )
            End Set
        End Property
        
    End Class
    
End Class
