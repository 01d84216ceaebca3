Option Strict Off
Option Explicit On

<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Partial Public Class ds740_006
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Private dt740_006 As _740_006DataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        Dim strSchema As String = info.GetValue("XmlSchema", GetType(String))
        If (Not (strSchema) Is Nothing) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("740_006")) Is Nothing) Then
                Me.Tables.Add(New _740_006DataTable(ds.Tables("740_006")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            InitClass()
        End If
        Me.GetSerializationData(info, context)

    End Sub

    Friend Sub InitVars()
        dt740_006 = CType(Me.Tables("740_006"), _740_006DataTable)
        If (Not (dt740_006) Is Nothing) Then
            dt740_006.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds740_006"
        Me.EnforceConstraints = True

        dt740_006 = New _740_006DataTable
        Me.Tables.Add(dt740_006)

    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean

        Return False

    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean

        Return False

    End Function

    Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase

        Dim dt As System.Data.DataTable
        For Each dt In Me.Tables

            If (dt.GetType()).Equals(objtype) Then

                Return dt

            End If

        Next

        Return Nothing

    End Function

    Public ReadOnly Property _740_006() As _740_006DataTable
        Get
            Return dt740_006
        End Get
    End Property

    Public Overrides Function Clone() As System.Data.DataSet

        Dim objDs As ds740_006 = CType(MyBase.Clone(), ds740_006)
        objDs.InitVars()

        Return objDs
    End Function

End Class
