<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class dsDB_TabCodZES
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Private dtDB_TabCodZES As _DB_TabCodZESDataTable

    Public Sub New()
        MyBase.New()

        InitClass()

    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = info.GetValue("XmlSchema", GetType(System.String))

        If strSchema IsNot Nothing Then
            Dim ds As New DataSet

            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader( _
                strSchema)))

            If ds.Tables("DB_TabCodZES") IsNot Nothing Then
                Tables.Add(New _DB_TabCodZESDataTable(ds.Tables("DB_TabCodZES")))
            End If

            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints
            Merge(ds, False, System.Data.MissingSchemaAction.Add)

            InitVars()
        Else
            InitClass()
        End If
        GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()
        dtDB_TabCodZES = CType(Tables("DB_TabCodZES"), _DB_TabCodZESDataTable)

        If dtDB_TabCodZES IsNot Nothing Then
            dtDB_TabCodZES.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        DataSetName = "dsDB_TabCodZES"
        EnforceConstraints = True

        dtDB_TabCodZES = New _DB_TabCodZESDataTable
        Tables.Add(dtDB_TabCodZES)

    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(ByVal objtype As Type) As Framework.Base.Serv_DefBase.DataTableBase
        For Each table As DataTable In Tables
            If table.GetType.Equals(objtype) Then
                Return CType(table, Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _DB_TabCodZES() As _DB_TabCodZESDataTable
        Get
            Return dtDB_TabCodZES
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim cln As dsDB_TabCodZES = CType(MyBase.Clone, dsDB_TabCodZES)

        cln.InitVars()

        Return cln
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _DB_TabCodZESDataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        Private dcFLAG As DataColumn
        Private dcCodice As DataColumn
        Private dcDescr As DataColumn
        Private dcManuale As DataColumn
        Private dcDataVar As DataColumn
        Private dcSys_Identity As DataColumn

        Friend Sub New()
            MyBase.New("DB_TabCodZES")
            InitClass()
            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcCodice = MyBase.Columns("Codice")
            dcDescr = MyBase.Columns("Descr")
            dcManuale = MyBase.Columns("Manuale")
            dcDataVar = MyBase.Columns("DataVar")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
        End Sub

        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)
            dcCodice = New DataColumn("Codice", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodice.MaxLength = 2
            Columns.Add(dcCodice)
            dcDescr = New DataColumn("Descr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDescr.MaxLength = 40
            Columns.Add(dcDescr)
            dcManuale = New DataColumn("Manuale", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcManuale.MaxLength = 1
            Columns.Add(dcManuale)
            dcDataVar = New DataColumn("DataVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDataVar.MaxLength = 8
            Columns.Add(dcDataVar)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            Constraints.Add(New UniqueConstraint("UqcDB_TabCodZES", New DataColumn() {dcCodice}, True))

        End Sub

        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        Public ReadOnly Property CodiceColumn() As DataColumn
            Get
                Return dcCodice
            End Get
        End Property

        Public ReadOnly Property DescrColumn() As DataColumn
            Get
                Return dcDescr
            End Get
        End Property

        Public ReadOnly Property ManualeColumn() As DataColumn
            Get
                Return dcManuale
            End Get
        End Property

        Public ReadOnly Property DataVarColumn() As DataColumn
            Get
                Return dcDataVar
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _DB_TabCodZESRow
            Get
                Return CType(Rows(index), _DB_TabCodZESRow)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim cln As _DB_TabCodZESDataTable = CType(MyBase.Clone, _DB_TabCodZESDataTable)

            cln.InitVars()

            Return cln
        End Function

        Public Function New_DB_TabCodZESRow() As _DB_TabCodZESRow
            Return CType(NewRow, _DB_TabCodZESRow)
        End Function

        Public Sub Remove_DB_TabCodZESRow(ByVal row As _DB_TabCodZESRow)
            Rows.Remove(row)
        End Sub

        Public Sub Add_DB_TabCodZESRow(ByVal row As _DB_TabCodZESRow)
            Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _DB_TabCodZESRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_DB_TabCodZESRow)
        End Function

        Public Function FindByKey(ByVal Codice As String) As _DB_TabCodZESRow
            Return CType(Rows.Find(New Object() {Codice}), _DB_TabCodZESRow)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _DB_TabCodZESRow
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dtDB_TabCodZES As _DB_TabCodZESDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)

            dtDB_TabCodZES = CType(Table, _DB_TabCodZESDataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(Me(dtDB_TabCodZES.FLAGColumn), dtDB_TabCodZES.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtDB_TabCodZES.FLAGColumn), Value, dtDB_TabCodZES.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property Codice() As String
            Get
                Return MyBase.GetFieldString(Me(dtDB_TabCodZES.CodiceColumn), dtDB_TabCodZES.CodiceColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtDB_TabCodZES.CodiceColumn), Value, dtDB_TabCodZES.CodiceColumn.ColumnName)
            End Set
        End Property

        Public Property Descr() As String
            Get
                Return MyBase.GetFieldString(Me(dtDB_TabCodZES.DescrColumn), dtDB_TabCodZES.DescrColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtDB_TabCodZES.DescrColumn), Value, dtDB_TabCodZES.DescrColumn.ColumnName)
            End Set
        End Property

        Public Property Manuale() As String
            Get
                Return MyBase.GetFieldString(Me(dtDB_TabCodZES.ManualeColumn), dtDB_TabCodZES.ManualeColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtDB_TabCodZES.ManualeColumn), Value, dtDB_TabCodZES.ManualeColumn.ColumnName)
            End Set
        End Property

        Public Property DataVar() As String
            Get
                Return MyBase.GetFieldString(Me(dtDB_TabCodZES.DataVarColumn), dtDB_TabCodZES.DataVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtDB_TabCodZES.DataVarColumn), Value, dtDB_TabCodZES.DataVarColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(Me(dtDB_TabCodZES.Sys_IdentityColumn), dtDB_TabCodZES.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(Me(dtDB_TabCodZES.Sys_IdentityColumn), Value, dtDB_TabCodZES.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
