' A typed DataSet that holds a single table named "740_003" and exposes it through the `_740_003`
' property. The public constructor builds the table from scratch via `InitClass`. The
' serialization constructor instead rebuilds it from an XML schema, then merges in that schema's
' contents. `InitVars` must run whenever the table collection is rebuilt, so that the cached field
' points at the table actually held.
Imports Bridator.Framework.Base.Serv_DefBase


<Serializable(), _
System.Diagnostics.DebuggerStepThrough()> _
Partial Public Class ds740_003
    Inherits DataSetBase
    ''' <summary>
    ''' Cached typed reference returned by `_740_003`; it goes stale unless `InitVars` runs after
    ''' the tables change.
    ''' </summary>
    Private dt740_003 As _740_003DataTable


    Public Sub New()
        MyBase.New()
        Call InitClass()
    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' If no schema was stored under "XmlSchema", the else branch builds a fresh empty table
        ' instead.
        Dim schema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        If Not schema Is Nothing Then
            Dim ds As New DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(schema)))
            ' Only the table's name is taken here; `Merge` below adds its columns, plus any other
            ' tables the schema defines.
            If Not ds.Tables("740_003") Is Nothing Then Me.Tables.Add(New _740_003DataTable(ds.Tables("740_003")))
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Rebinds the field to the typed table that was just added.
            Call InitVars()
        Else
            Call InitClass()

        End If
        MyBase.GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()
        Me.dt740_003 = CType(Me.Tables("740_003"), _740_003DataTable)
        ' When no "740_003" table exists, the field stays Nothing.
        If Not Me.dt740_003 Is Nothing Then Me.dt740_003.InitVars()
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds740_003"
        Me.EnforceConstraints = True
        Me.dt740_003 = New _740_003DataTable
        Me.Tables.Add(Me.dt740_003)
    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function


    ''' <summary>
    ''' Matches the exact runtime type only, so a derived table type is not found; returns Nothing
    ''' when nothing matches.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim objtable As DataTable
        For Each objtable In Me.Tables
            If Object.Equals(objtable.GetType, objtype) Then Return CType(objtable, DataTableBase)
        Next
        Return Nothing
    End Function


    Public ReadOnly Property _740_003() As _740_003DataTable
        Get
            Return Me.dt740_003
        End Get
    End Property


    Public Overrides Function Clone() As DataSet
        ' The base clone builds new table objects, so the copy's cached field must be rebound.
        Dim x As ds740_003 = CType(MyBase.Clone(), ds740_003)
        x.InitVars()
        Return x
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _740_003DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable


        Friend Sub New()
            MyBase.New("740_003")
            Call InitClass()
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Skips `InitClass`, so this table starts with no columns of its own.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

    End Class


End Class
