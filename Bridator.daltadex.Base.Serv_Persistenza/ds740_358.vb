' Defines a typed DataSet holding one table named 740_358, which is reached through the _740_358
' property or looked up by exact type with GetTabellaByType. A new instance builds an empty table
' and registers it. When deserialized, the instance is rebuilt from the XML schema string stored
' under "XmlSchema"; without that schema it falls back to the same empty setup. InitVars must run
' whenever Tables changes so the cached table field stays in step.
<Serializable(), System.Diagnostics.DebuggerStepThrough()>
Partial Public Class ds740_358
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Private dt740_358 As _740_358DataTable

    Public Sub New()
        MyBase.New()
        Call InitClass()
    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If Not (strSchema Is Nothing) Then
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New Xml.XmlTextReader(New IO.StringReader(strSchema)))
            ' If the schema has no table of this name, nothing is added, and InitVars later leaves
            ' the cached field as Nothing.
            If (Not (ds.Tables("740_358")) Is Nothing) Then
                Me.Tables.Add(New _740_358DataTable(ds.Tables("740_358")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The table added above starts without columns; merging with MissingSchemaAction.Add
            ' copies in its columns from the schema.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        Me.GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()
        Me.dt740_358 = CType(Me.Tables("740_358"), _740_358DataTable)
        If (Not (Me.dt740_358) Is Nothing) Then
            Me.dt740_358.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds740_358"
        Me.EnforceConstraints = True
        Me.dt740_358 = New _740_358DataTable()
        Me.Tables.Add(Me.dt740_358)
    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Only an exact type match counts, so a subclass of objtype is not found. With no match the
    ''' function returns Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As Framework.Base.Serv_DefBase.DataTableBase
        Dim dt As DataTable
        For Each dt In Tables
            If Object.Equals(dt.GetType(), objtype) Then
                Return CType(dt, Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _740_358() As _740_358DataTable
        Get
            Return Me.dt740_358
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_358 = CType(MyBase.Clone(), ds740_358)
        ' Rebinds the cached field to the clone's own table.
        cln.InitVars()
        Return cln
    End Function

    <System.Diagnostics.DebuggerStepThrough()> Partial Public Class _740_358DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements IEnumerable


        Friend Sub New()
            MyBase.New("740_358")
            InitClass()
            MyBase.NomeDatabase = "TELROTRO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Copies only the table name and skips InitClass; the columns arrive later through Merge.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            MyBase.NomeDatabase = "TELROTRO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"

        End Sub

    End Class

End Class
