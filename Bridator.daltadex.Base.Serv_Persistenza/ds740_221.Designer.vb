Option Strict Off
Option Explicit On

Imports System.Xml

<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Partial Public Class ds740_221
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Private dt740_221 As _740_221DataTable

    Public Sub New()
        MyBase.New()
        Me.InitClass()
    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()

        Dim schema As String
        schema = info.GetValue("XmlSchema", GetType(String))

        If (schema IsNot Nothing) Then
            Dim ds As Global.System.Data.DataSet
            ds = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New XmlTextReader(New IO.StringReader(schema)))

            If (ds.Tables("740_221") IsNot Nothing) Then
                Me.Tables.Add(New _740_221DataTable(ds.Tables("740_221")))
            End If

            Me.DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints

            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.InitClass()
        End If

        MyBase.GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()
        Me.dt740_221 = CType(MyBase.Tables("740_221"), _740_221DataTable)

        If Not (Me.dt740_221 Is Nothing) Then
            Me.dt740_221.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        MyBase.DataSetName = "ds740_221"

        MyBase.EnforceConstraints = True

        Me.dt740_221 = New _740_221DataTable
        Me.Tables.Add(Me.dt740_221)
    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        'This override should return true if you add a DataTable to your DataSet at design time and you want
        'It to get serialized along with the DataSet. The call to ReadXml works for tables added through
        ' code, adding FK reletions and the like.
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim tb As DataTable
        For Each tb In Me.Tables
            If Object.Equals(tb.GetType, objtype) Then
                Return tb
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _740_221() As _740_221DataTable
        Get
            Return Me.dt740_221
        End Get
    End Property
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ds740_221 = CType(MyBase.Clone, ds740_221)
        cln.InitVars()
        Return cln
    End Function

End Class 'End of Class ds740_221
