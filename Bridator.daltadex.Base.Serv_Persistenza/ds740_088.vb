' A typed dataset holding one table named "740_088", which a field binds so the property can
' return it. A normal construction builds the table directly. Deserialization instead rebuilds it
' from a stored XML schema, merges that schema in, then re-binds the field. Clone re-binds the
' field the same way.
Imports System.IO
Imports System.Xml.Serialization
Imports System.Runtime.Serialization

<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Partial Public Class ds740_088
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Private dt740_088 As _740_088DataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' When the "XmlSchema" entry is present, the table is recreated from that schema rather than
    ''' built fresh by InitClass.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New Xml.XmlTextReader(New StringReader(strSchema)))

            If (ds.Tables("740_088") IsNot Nothing) Then
                Me.Tables.Add(New _740_088DataTable(ds.Tables("740_088")))
            End If

            MyBase.DataSetName = ds.DataSetName
            MyBase.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add also brings in any other tables and columns the schema
            ' dataset holds.
            MyBase.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' This must follow the merge so the field points at the table now in the collection.
            Me.InitVars()
        Else
            Me.InitClass()
        End If

        MyBase.GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()
        ' If no table named "740_088" exists, the field becomes Nothing, and so does the property.
        dt740_088 = CType(Me.Tables("740_088"), _740_088DataTable)

        If (dt740_088 IsNot Nothing) Then
            dt740_088.InitVars()

        End If

    End Sub

    Private Sub InitClass()
        MyBase.DataSetName = "ds740_088"
        MyBase.EnforceConstraints = True

        dt740_088 = New _740_088DataTable
        Me.Tables.Add(dt740_088)

    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(ByVal objtype As System.Type) As Framework.Base.Serv_DefBase.DataTableBase
        Dim Table As DataTable

        For Each Table In Me.Tables
            ' This matches the exact runtime type only, so subclasses of objtype are skipped. It
            ' returns the first match, or Nothing.
            If Table.GetType Is objtype Then
                Return CType(Table, Framework.Base.Serv_DefBase.DataTableBase)
            End If

        Next

        Return Nothing
    End Function

    Public ReadOnly Property _740_088() As _740_088DataTable
        Get
            Return dt740_088
        End Get
    End Property


    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_088 = CType(MyBase.Clone, ds740_088)

        ' Re-binds the field to the table held in the clone's own collection.
        cln.InitVars()

        Return cln

    End Function


End Class
