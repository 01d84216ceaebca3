Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase


<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Partial Public Class ds740_620
    Inherits DataSetBase
    
    Private dt740_620 As _740_620DataTable
    
    Public Sub New()
      MyBase.New
      Me.InitClass
    End Sub
    
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
      MyBase.New
      Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
      If (Not (strSchema) Is Nothing) Then
        Dim ds As System.Data.DataSet = New System.Data.DataSet
        ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
        If (Not (ds.Tables("740_620")) Is Nothing) Then
          Me.Tables.Add(New _740_620DataTable(ds.Tables("740_620")))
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
      Me.dt740_620 = CType(Me.Tables("740_620"),_740_620DataTable)
      If (Not (Me.dt740_620) Is Nothing) Then
        Me.dt740_620.InitVars
      End If
    End Sub
    
    Private Sub InitClass()
      Me.DataSetName = "ds740_620"
      Me.EnforceConstraints = true
      Me.dt740_620 = New _740_620DataTable
      Me.Tables.Add(Me.dt740_620)
    End Sub
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
      Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
      Return false
    End Function
    
    Public Function GetTabellaByType(objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
      For Each table As DataTable In Me.Tables
        If Object.Equals(table.GetType, objtype) Then
          Return CType(table,DataTableBase)
        End If
      Next
      Return Nothing
    End Function
    
    Public ReadOnly Property _740_620 As _740_620DataTable
      Get
        Return Me.dt740_620
      End Get
    End Property
    
    Public Overrides Function Clone() As System.Data.DataSet
      Dim cln As ds740_620 = CType(MyBase.Clone,ds740_620)
      cln.InitVars
      Return cln
    End Function
End Class
