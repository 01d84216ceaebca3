<System.Serializable(), System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_165
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Private dt740_165 As _740_165DataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
    End Sub
    
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("740_165")) Is Nothing) Then
                Me.Tables.Add(New _740_165DataTable(ds.Tables("740_165")))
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
        Me.dt740_165 = CType(Me.Tables("740_165"),_740_165DataTable)
        If (Not (Me.dt740_165) Is Nothing) Then
            Me.dt740_165.InitVars
        End If
    End Sub
    
    Private Overloads Sub InitClass()
        Me.DataSetName = "ds740_165"
        Me.EnforceConstraints = true
        Me.dt740_165 = New _740_165DataTable()
        Me.Tables.Add(Me.dt740_165)
    End Sub
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        For Each dt As System.Data.DataTable In Me.Tables
            If (System.Object.Equals(dt.GetType, objtype)) Then
                Return CType(dt,Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function
    
    Public ReadOnly Property _740_165() As _740_165DataTable
        Get
            Return Me.dt740_165
        End Get
    End Property
    
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As ds740_165 = CType(MyBase.Clone,ds740_165)
        cln.InitVars
        Return cln
    End Function
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_165DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        Private dcFLAG As System.Data.DataColumn
        
        Private dcDatVar As System.Data.DataColumn
        
        Private dcOraVar As System.Data.DataColumn
        
        Private dcFlagEdit As System.Data.DataColumn
        
        Private dcCodDoc As System.Data.DataColumn
        
        Private dcTipoDoc As System.Data.DataColumn
        
        Private dcCodRigoP As System.Data.DataColumn
        
        Private dcSys_Identity As System.Data.DataColumn
        
        Private dcSys_ProcessId As System.Data.DataColumn
        
        Private dcSys_UserNumber As System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("740_165")
            Me.InitClass
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub
        
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub
        
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcCodDoc = MyBase.Columns("CodDoc")
            Me.dcTipoDoc = MyBase.Columns("TipoDoc")
            Me.dcCodRigoP = MyBase.Columns("CodRigoP")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
            Me.dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
        End Sub
        
        Private Sub InitClass()
            Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcCodDoc = New System.Data.DataColumn("CodDoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodDoc.MaxLength = 3
            Me.dcCodDoc.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcCodDoc)
            Me.dcTipoDoc = New System.Data.DataColumn("TipoDoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcTipoDoc.MaxLength = 70
            MyBase.Columns.Add(Me.dcTipoDoc)
            Me.dcCodRigoP = New System.Data.DataColumn("CodRigoP", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodRigoP.MaxLength = 5
            Me.dcCodRigoP.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcCodRigoP)
            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = false
            Me.dcSys_Identity.AutoIncrement = true
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_ProcessId = New System.Data.DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSys_ProcessId)
            Me.dcSys_UserNumber = New System.Data.DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSys_UserNumber)
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_165", New System.Data.DataColumn() {Me.dcCodDoc, Me.dcSys_ProcessId, Me.dcSys_UserNumber}, true))
        End Sub
        
        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property
        
        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property
        
        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property
        
        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
        
        Public ReadOnly Property CodDocColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodDoc
            End Get
        End Property
        
        Public ReadOnly Property TipoDocColumn() As System.Data.DataColumn
            Get
                Return Me.dcTipoDoc
            End Get
        End Property
        
        Public ReadOnly Property CodRigoPColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodRigoP
            End Get
        End Property
        
        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        
        Public ReadOnly Property Sys_ProcessIdColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_ProcessId
            End Get
        End Property
        
        Public ReadOnly Property Sys_UserNumberColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_UserNumber
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_165Row
            Get
                Return CType(MyBase.Rows(index),_740_165Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As System.Data.DataTable
            Dim dt As _740_165DataTable = CType(MyBase.Clone,_740_165DataTable)
            dt.InitVars
            Return dt
        End Function
        
        Public Function New_740_165Row() As _740_165Row
            Return CType(MyBase.NewRow,_740_165Row)
        End Function
        
        Public Sub Remove_740_165Row(ByVal row As _740_165Row)
            MyBase.Rows.Remove(row)
        End Sub
        
        Public Sub Add_740_165Row(ByVal row As _740_165Row)
            MyBase.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _740_165Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_165Row)
        End Function
        
        Public Function FindByKey(ByVal CodDoc As String, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _740_165Row
            Return CType(MyBase.Rows.Find(New Object() {CodDoc, Sys_ProcessId, Sys_UserNumber}),_740_165Row)
        End Function
    End Class
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_165Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt740_165 As _740_165DataTable
        
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_165 = CType(Me.Table,_740_165DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_165.FLAGColumn), Me.dt740_165.FLAGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_165.FLAGColumn), value, Me.dt740_165.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_165.DatVarColumn), Me.dt740_165.DatVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_165.DatVarColumn), value, Me.dt740_165.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_165.OraVarColumn), Me.dt740_165.OraVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_165.OraVarColumn), value, Me.dt740_165.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_165.FlagEditColumn), Me.dt740_165.FlagEditColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_165.FlagEditColumn), value, Me.dt740_165.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodDoc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_165.CodDocColumn), Me.dt740_165.CodDocColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_165.CodDocColumn), value, Me.dt740_165.CodDocColumn.ColumnName)
            End Set
        End Property
        
        Public Property TipoDoc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_165.TipoDocColumn), Me.dt740_165.TipoDocColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_165.TipoDocColumn), value, Me.dt740_165.TipoDocColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodRigoP() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_165.CodRigoPColumn), Me.dt740_165.CodRigoPColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_165.CodRigoPColumn), value, Me.dt740_165.CodRigoPColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt740_165.Sys_IdentityColumn), Me.dt740_165.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_165.Sys_IdentityColumn), value, Me.dt740_165.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_ProcessId() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt740_165.Sys_ProcessIdColumn), Me.dt740_165.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_165.Sys_ProcessIdColumn), value, Me.dt740_165.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_UserNumber() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt740_165.Sys_UserNumberColumn), Me.dt740_165.Sys_UserNumberColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_165.Sys_UserNumberColumn), value, Me.dt740_165.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
