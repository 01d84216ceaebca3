<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Partial Public Class ds740_072
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Private dt740_072 As _740_072DataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
    End Sub
    
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New System.Data.DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("740_072")) Is Nothing) Then
                Me.Tables.Add(New _740_072DataTable(ds.Tables("740_072")))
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
        Me.dt740_072 = CType(Me.Tables("740_072"),_740_072DataTable)
        If (Not (Me.dt740_072) Is Nothing) Then
            Me.dt740_072.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "ds740_072"
        Me.EnforceConstraints = true
        Me.dt740_072 = New _740_072DataTable
        Me.Tables.Add(Me.dt740_072)
    End Sub
    
    Protected Overloads Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overloads Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim objTab As DataTable
        For Each objTab In Me.Tables
            If (objTab.GetType Is objtype) Then
                Return objTab
            End If
        Next
        Return Nothing
    End Function
    
    Public ReadOnly Property _740_072 As _740_072DataTable
        Get
            Return Me.dt740_072
        End Get
    End Property
    
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_072 = CType(MyBase.Clone,ds740_072)
        cln.InitVars
        Return cln
    End Function
    
End Class
