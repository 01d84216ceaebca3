Imports Bridator.Framework.Base.Serv_DefBase
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml

<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Partial Public Class ds740_020
    Inherits DataSetBase
    
    Private dt740_020 As _740_020DataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
    End Sub
    
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)) With {.DtdProcessing = DtdProcessing.Prohibit})
            If (Not (ds.Tables("740_020")) Is Nothing) Then
                Me.Tables.Add(New _740_020DataTable(ds.Tables("740_020")))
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
        Me.dt740_020 = CType(Me.Tables("740_020"),_740_020DataTable)
        If (Not (Me.dt740_020) Is Nothing) Then
            Me.dt740_020.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "ds740_020"
        Me.EnforceConstraints = true
        Me.dt740_020 = New _740_020DataTable()
        Me.Tables.Add(Me.dt740_020)
    End Sub
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    Public Overloads Function GetTabellaByType(objtype As Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Me.Tables
            If Object.Equals(dt.GetType, objtype) Then
                Return CType(dt, DataTableBase)
            End If
        Next
        Return Nothing
    End Function
    
    Public ReadOnly Property _740_020() As _740_020DataTable
        Get
            Return Me.dt740_020
        End Get
    End Property
    
    Public Overrides Function Clone As DataSet
        Dim ds As ds740_020 = CType(MyBase.Clone,ds740_020)
        ds.InitVars
        Return ds
    End Function
End Class
