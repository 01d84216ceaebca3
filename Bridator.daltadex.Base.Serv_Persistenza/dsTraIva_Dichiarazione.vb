' Builds a typed DataSet of three tables in which IVA_001 is the parent of both IVA_011 and
' IVA_088 through a two-column key, with deletes and key changes cascading to the children. A new
' instance builds its tables, constraints and relations in InitClass. A deserialized instance
' instead rebuilds the tables from the stored XML schema, merges that schema in, and then binds
' its fields in InitVars. The private fields back the read-only table properties, so every path
' that creates or copies the set must end in InitClass or InitVars before those properties are
' used.
Imports Bridator.Framework.Base.Serv_DefBase

<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Partial Class dsTraIva_Dichiarazione
    Inherits DataSetBase

#Region " Class Member Declarations "
    Private dtIVA_001 As _IVA_001DataTable
    Private dtIVA_011 As _IVA_011DataTable
    Private dtIVA_088 As _IVA_088DataTable
    Private drlIVA_001IVA_011 As DataRelation
    Private drlIVA_001IVA_088 As DataRelation

#End Region

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' The schema travels as a string under the key "XmlSchema". When it is absent, the set is
        ' built from scratch instead.
        Dim strSchema As String = info.GetValue("XmlSchema", GetType(String))
        If Not (strSchema Is Nothing) Then
            Dim ds As New DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' Only tables named in the schema are recreated, so a table the schema lacks leaves
            ' its field Nothing after InitVars.
            If Not (ds.Tables("IVA_001") Is Nothing) Then Me.Tables.Add(New _IVA_001DataTable(ds.Tables("IVA_001")))
            If Not (ds.Tables("IVA_011") Is Nothing) Then Me.Tables.Add(New _IVA_011DataTable(ds.Tables("IVA_011")))
            If Not (ds.Tables("IVA_088") Is Nothing) Then Me.Tables.Add(New _IVA_088DataTable(ds.Tables("IVA_088")))
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With MissingSchemaAction.Add, the merge copies the schema's columns, constraints and
            ' relations into the typed tables, which the table-only constructor created without
            ' columns.
            Me.Merge(ds, False, MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If
        ' This loads the serialized rows into the structure built above, so it has to run after
        ' the tables exist.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds every field by table or relation name, for use after the structure was built by
    ''' something other than InitClass. A name that is not found leaves that field Nothing.
    ''' </summary>
    Friend Shadows Sub InitVars()
        dtIVA_001 = CType(Me.Tables("IVA_001"), _IVA_001DataTable)
        If Not (dtIVA_001 Is Nothing) Then dtIVA_001.InitVars()

        dtIVA_011 = CType(Me.Tables("IVA_011"), _IVA_011DataTable)
        If Not (dtIVA_011 Is Nothing) Then dtIVA_011.InitVars()

        dtIVA_088 = CType(Me.Tables("IVA_088"), _IVA_088DataTable)
        If Not (dtIVA_088 Is Nothing) Then dtIVA_088.InitVars()

        drlIVA_001IVA_011 = Me.Relations("IVA_001IVA_011")
        drlIVA_001IVA_088 = Me.Relations("IVA_001IVA_088")
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "dsTraIva_Dichiarazione"
        Me.EnforceConstraints = True

        ' The fields must be set before the constraints below, because the _IVA_00x properties
        ' read them to reach the key columns.
        dtIVA_001 = New _IVA_001DataTable()
        Me.Tables.Add(dtIVA_001)

        dtIVA_011 = New _IVA_011DataTable()
        Me.Tables.Add(dtIVA_011)

        dtIVA_088 = New _IVA_088DataTable()
        Me.Tables.Add(dtIVA_088)

        Dim fkc As ForeignKeyConstraint

        ' The composite parent key KeyDic plus Sys_NumArc must match ChiavePadre plus Sys_NumArc
        ' in the child. Deleting a parent row or changing its key cascades to the child rows,
        ' while AcceptChanges and RejectChanges on the parent do not.
        fkc = New ForeignKeyConstraint("IVA_001IVA_011", New DataColumn() {_IVA_001.KeyDicColumn, _IVA_001.Sys_NumArcColumn}, New DataColumn() {_IVA_011.ChiavePadreColumn, _IVA_011.Sys_NumArcColumn})
        dtIVA_011.Constraints.Add(fkc)
        fkc.AcceptRejectRule = AcceptRejectRule.None
        fkc.DeleteRule = Rule.Cascade
        fkc.UpdateRule = Rule.Cascade
        drlIVA_001IVA_011 = New DataRelation("IVA_001IVA_011", New DataColumn() {_IVA_001.KeyDicColumn, _IVA_001.Sys_NumArcColumn}, New DataColumn() {_IVA_011.ChiavePadreColumn, _IVA_011.Sys_NumArcColumn})
        Me.Relations.Add(drlIVA_001IVA_011)

        fkc = New ForeignKeyConstraint("IVA_001IVA_088", New DataColumn() {_IVA_001.KeyDicColumn, _IVA_001.Sys_NumArcColumn}, New DataColumn() {_IVA_088.ChiavePadreColumn, _IVA_088.Sys_NumArcColumn})
        dtIVA_088.Constraints.Add(fkc)
        fkc.AcceptRejectRule = AcceptRejectRule.None
        fkc.DeleteRule = Rule.Cascade
        fkc.UpdateRule = Rule.Cascade
        drlIVA_001IVA_088 = New DataRelation("IVA_001IVA_088", New DataColumn() {_IVA_001.KeyDicColumn, _IVA_001.Sys_NumArcColumn}, New DataColumn() {_IVA_088.ChiavePadreColumn, _IVA_088.Sys_NumArcColumn})
        Me.Relations.Add(drlIVA_001IVA_088)
    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Compares exact runtime types, so a subclass of objtype does not match. It returns the first
    ''' match in the Tables order, or Nothing when no table matches.
    ''' </summary>
    Public Function GetTabellaByType(objtype As Type) As DataTableBase
        For Each tbl As DataTable In Tables
            If Object.Equals(tbl.GetType, objtype) Then Return tbl
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _IVA_001() As _IVA_001DataTable
        Get
            Return dtIVA_001
        End Get
    End Property

    Public ReadOnly Property _IVA_011() As _IVA_011DataTable
        Get
            Return dtIVA_011
        End Get
    End Property

    Public ReadOnly Property _IVA_088() As _IVA_088DataTable
        Get
            Return dtIVA_088
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        ' The cast relies on the base Clone returning an instance of this same type. InitVars then
        ' points the fields at the copy's own tables and relations.
        Dim cln As dsTraIva_Dichiarazione = CType(MyBase.Clone(), dsTraIva_Dichiarazione)
        cln.InitVars()
        Return cln
    End Function

#Region "Table Structure"

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Partial Class _IVA_001DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

#Region " Class Member Declarations "

#End Region

        Friend Sub New()
            MyBase.New("IVA_001")
            Me.InitClass()
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Unlike the parameterless constructor, this one skips InitClass and takes only the source
        ''' table's name, leaving its columns to come from the merge.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub
    End Class

#End Region

End Class
