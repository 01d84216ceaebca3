Imports Bridator.Framework.Base.Serv_DefBase

<System.Serializable(), System.Diagnostics.DebuggerStepThrough()>
Partial Public Class ds740_009
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Private dt740_009 As _740_009DataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If (strSchema IsNot Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If Not (ds.Tables("740_009") Is Nothing) Then Tables.Add(New _740_009DataTable(ds.Tables("740_009")))
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If
        GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()
        dt740_009 = CType(Me.Tables("740_009"), _740_009DataTable)
        If Not (dt740_009 Is Nothing) Then dt740_009.InitVars()
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds740_009"
        Me.EnforceConstraints = True

        dt740_009 = New _740_009DataTable()
        MyBase.Tables.Add(dt740_009)
    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        For Each objtable As DataTable In Tables
            If System.Type.Equals(objtable.GetType(), objtype) Then
                Return CType(objtable, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _740_009() As _740_009DataTable
        Get
            Return dt740_009
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_009 = CType(MyBase.Clone, ds740_009)
        cln.InitVars()
        Return cln
    End Function

End Class
