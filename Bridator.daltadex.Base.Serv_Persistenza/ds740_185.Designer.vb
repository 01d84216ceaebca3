'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_185
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Private dt740_185 As _740_185DataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
    End Sub
    
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("740_185")) Is Nothing) Then
                Me.Tables.Add(New _740_185DataTable(ds.Tables("740_185")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.InitClass
        End If
        Me.GetSerializationData(info, context)
    End Sub
    
    Friend Sub InitVars()
        Me.dt740_185 = CType(Me.Tables("740_185"),_740_185DataTable)
        If (Not (Me.dt740_185) Is Nothing) Then
            Me.dt740_185.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "ds740_185"
        Me.EnforceConstraints = true
        Me.dt740_185 = New _740_185DataTable
        Me.Tables.Add(Me.dt740_185)
    End Sub
    
    Protected Overrides Function ShouldSerializeTables()As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations()As Boolean
        Return false
    End Function
    
    
    Public Function GetTabellaByType(ByVal objtype As System.Type) As Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        For Each dtb As Global.System.Data.DataTable In (Me.Tables)
            If Object.Equals(dtb.GetType(), objtype) Then
                Return CType(dtb,Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function
    
    Public ReadOnly Property _740_185() As _740_185DataTable
        Get
            Return Me.dt740_185
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ds740_185 = CType(MyBase.Clone,ds740_185)
        cln.InitVars
        Return cln
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_185DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Private dcFLAG As Global.System.Data.DataColumn
        
        Private dcChiavePadre As Global.System.Data.DataColumn
        
        Private dcChiaveCustom As Global.System.Data.DataColumn
        
        Private dcChiaveMov As Global.System.Data.DataColumn
        
        Private dcP57_NRata As Global.System.Data.DataColumn
        
        Private dcP57_ImportoC2 As Global.System.Data.DataColumn
        
        Private dcP57_ImpoRata As Global.System.Data.DataColumn
        
        Private dcP57_NRata_2 As Global.System.Data.DataColumn
        
        Private dcP57_ImportoC2_2 As Global.System.Data.DataColumn
        
        Private dcP57_ImpoRata_2 As Global.System.Data.DataColumn
        
        Private dcSys_Identity As Global.System.Data.DataColumn
        
        Private dcSys_ProcessId As Global.System.Data.DataColumn
        
        Private dcSys_UserNumber As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("740_185")
            Me.InitClass
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub
        
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
            Me.dcP57_NRata = MyBase.Columns("P57_NRata")
            Me.dcP57_ImportoC2 = MyBase.Columns("P57_ImportoC2")
            Me.dcP57_ImpoRata = MyBase.Columns("P57_ImpoRata")
            Me.dcP57_NRata_2 = MyBase.Columns("P57_NRata_2")
            Me.dcP57_ImportoC2_2 = MyBase.Columns("P57_ImportoC2_2")
            Me.dcP57_ImpoRata_2 = MyBase.Columns("P57_ImpoRata_2")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
            Me.dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
        End Sub
        
        Private Sub InitClass()
            Me.dcFLAG = New Global.System.Data.DataColumn("FLAG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcChiavePadre = New Global.System.Data.DataColumn("ChiavePadre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 4
            Me.dcChiavePadre.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiavePadre)
            Me.dcChiaveCustom = New Global.System.Data.DataColumn("ChiaveCustom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcChiaveMov = New Global.System.Data.DataColumn("ChiaveMov", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiaveMov)
            Me.dcP57_NRata = New Global.System.Data.DataColumn("P57_NRata", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP57_NRata)
            Me.dcP57_ImportoC2 = New Global.System.Data.DataColumn("P57_ImportoC2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP57_ImportoC2)
            Me.dcP57_ImpoRata = New Global.System.Data.DataColumn("P57_ImpoRata", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP57_ImpoRata)
            Me.dcP57_NRata_2 = New Global.System.Data.DataColumn("P57_NRata_2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP57_NRata_2)
            Me.dcP57_ImportoC2_2 = New Global.System.Data.DataColumn("P57_ImportoC2_2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP57_ImportoC2_2)
            Me.dcP57_ImpoRata_2 = New Global.System.Data.DataColumn("P57_ImpoRata_2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP57_ImpoRata_2)
            Me.dcSys_Identity = New Global.System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = false
            Me.dcSys_Identity.AutoIncrement = true
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_ProcessId = New Global.System.Data.DataColumn("Sys_ProcessId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSys_ProcessId)
            Me.dcSys_UserNumber = New Global.System.Data.DataColumn("Sys_UserNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSys_UserNumber)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Uqc740_185", New Global.System.Data.DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_ProcessId, Me.dcSys_UserNumber}, true))
        End Sub
        
        Public ReadOnly Property FLAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property
        
        Public ReadOnly Property ChiavePadreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property
        
        Public ReadOnly Property ChiaveCustomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
        
        Public ReadOnly Property ChiaveMovColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiaveMov
            End Get
        End Property
        
        Public ReadOnly Property P57_NRataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP57_NRata
            End Get
        End Property
        
        Public ReadOnly Property P57_ImportoC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP57_ImportoC2
            End Get
        End Property
        
        Public ReadOnly Property P57_ImpoRataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP57_ImpoRata
            End Get
        End Property
        
        Public ReadOnly Property P57_NRata_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP57_NRata_2
            End Get
        End Property
        
        Public ReadOnly Property P57_ImportoC2_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP57_ImportoC2_2
            End Get
        End Property
        
        Public ReadOnly Property P57_ImpoRata_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP57_ImpoRata_2
            End Get
        End Property
        
        Public ReadOnly Property Sys_IdentityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        
        Public ReadOnly Property Sys_ProcessIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_ProcessId
            End Get
        End Property
        
        Public ReadOnly Property Sys_UserNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_UserNumber
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_185Row
            Get
                Return CType(Me.Rows(index),_740_185Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _740_185DataTable = CType(MyBase.Clone,_740_185DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_740_185Row() As _740_185Row
            Return CType(Me.NewRow,_740_185Row)
        End Function
        
        Public Sub Remove_740_185Row(ByVal row As _740_185Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_740_185Row(ByVal row As _740_185Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _740_185Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_740_185Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _740_185Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}),_740_185Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_185Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt740_185 As _740_185DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_185 = CType(Me.Table,_740_185DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Dim dc As Global.System.Data.DataColumn = Me.dt740_185.FLAGColumn
                Dim o As Object = Me.Item(dc)
                Dim s As String = Me.GetFieldString(o, dc.ColumnName)
                If Not Object.Equals(Me.Item(dc), o) Then Me.Item(dc) = o
                Return s
            End Get
            Set
                Dim dc As Global.System.Data.DataColumn = Me.dt740_185.FLAGColumn
                Dim o As Object = Me.Item(dc)
                Me.SetField(o, value, dc.ColumnName)
                Me.Item(dc) = o
            End Set
        End Property
        
        Public Property ChiavePadre() As String
            Get
                Dim dc As Global.System.Data.DataColumn = Me.dt740_185.ChiavePadreColumn
                Dim o As Object = Me.Item(dc)
                Dim s As String = Me.GetFieldString(o, dc.ColumnName)
                If Not Object.Equals(Me.Item(dc), o) Then Me.Item(dc) = o
                Return s
            End Get
            Set
                Dim dc As Global.System.Data.DataColumn = Me.dt740_185.ChiavePadreColumn
                Dim o As Object = Me.Item(dc)
                Me.SetField(o, value, dc.ColumnName)
                Me.Item(dc) = o
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Dim dc As Global.System.Data.DataColumn = Me.dt740_185.ChiaveCustomColumn
                Dim o As Object = Me.Item(dc)
                Dim s As String = Me.GetFieldString(o, dc.ColumnName)
                If Not Object.Equals(Me.Item(dc), o) Then Me.Item(dc) = o
                Return s
            End Get
            Set
                Dim dc As Global.System.Data.DataColumn = Me.dt740_185.ChiaveCustomColumn
                Dim o As Object = Me.Item(dc)
                Me.SetField(o, value, dc.ColumnName)
                Me.Item(dc) = o
            End Set
        End Property
        
        Public Property ChiaveMov() As String
            Get
                Dim dc As Global.System.Data.DataColumn = Me.dt740_185.ChiaveMovColumn
                Dim o As Object = Me.Item(dc)
                Dim s As String = Me.GetFieldString(o, dc.ColumnName)
                If Not Object.Equals(Me.Item(dc), o) Then Me.Item(dc) = o
                Return s
            End Get
            Set
                Dim dc As Global.System.Data.DataColumn = Me.dt740_185.ChiaveMovColumn
                Dim o As Object = Me.Item(dc)
                Me.SetField(o, value, dc.ColumnName)
                Me.Item(dc) = o
            End Set
        End Property
        
        Public Property P57_NRata() As Short
            Get
                Dim dc As Global.System.Data.DataColumn = Me.dt740_185.P57_NRataColumn
                Dim o As Object = Me.Item(dc)
                Dim s As Short = Me.GetFieldShort(o, dc.ColumnName)
                If Not Object.Equals(Me.Item(dc), o) Then Me.Item(dc) = o
                Return s
            End Get
            Set
                Dim dc As Global.System.Data.DataColumn = Me.dt740_185.P57_NRataColumn
                Dim o As Object = Me.Item(dc)
                Me.SetField(o, value, dc.ColumnName)
                Me.Item(dc) = o
            End Set
        End Property
        
        Public Property P57_ImportoC2() As Long
            Get
                Dim dc As Global.System.Data.DataColumn = Me.dt740_185.P57_ImportoC2Column
                Dim o As Object = Me.Item(dc)
                Dim s As Long = Me.GetFieldlong(o, dc.ColumnName, false)
                If Not Object.Equals(Me.Item(dc), o) Then Me.Item(dc) = o
                Return s
            End Get
            Set
                Dim dc As Global.System.Data.DataColumn = Me.dt740_185.P57_ImportoC2Column
                Dim o As Object = Me.Item(dc)
                Me.SetField(o, value, dc.ColumnName)
                Me.Item(dc) = o
            End Set
        End Property
        
        Public ReadOnly Property P57_ImportoC2(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As Global.System.Data.DataColumn = Me.dt740_185.P57_ImportoC2Column
                Dim o As Object = Me.Item(dc)
                Dim s As Long = Me.GetFieldlong(o, dc.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(dc), o) Then Me.Item(dc) = o
                Return s
            End Get
        End Property
        
        Public Property P57_ImpoRata() As Long
            Get
                Dim dc As Global.System.Data.DataColumn = Me.dt740_185.P57_ImpoRataColumn
                Dim o As Object = Me.Item(dc)
                Dim s As Long = Me.GetFieldlong(o, dc.ColumnName, false)
                If Not Object.Equals(Me.Item(dc), o) Then Me.Item(dc) = o
                Return s
            End Get
            Set
                Dim dc As Global.System.Data.DataColumn = Me.dt740_185.P57_ImpoRataColumn
                Dim o As Object = Me.Item(dc)
                Me.SetField(o, value, dc.ColumnName)
                Me.Item(dc) = o
            End Set
        End Property
        
        Public ReadOnly Property P57_ImpoRata(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As Global.System.Data.DataColumn = Me.dt740_185.P57_ImpoRataColumn
                Dim o As Object = Me.Item(dc)
                Dim s As Long = Me.GetFieldlong(o, dc.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(dc), o) Then Me.Item(dc) = o
                Return s
            End Get
        End Property
        
        Public Property P57_NRata_2() As Short
            Get
                Dim dc As Global.System.Data.DataColumn = Me.dt740_185.P57_NRata_2Column
                Dim o As Object = Me.Item(dc)
                Dim s As Short = Me.GetFieldShort(o, dc.ColumnName)
                If Not Object.Equals(Me.Item(dc), o) Then Me.Item(dc) = o
                Return s
            End Get
            Set
                Dim dc As Global.System.Data.DataColumn = Me.dt740_185.P57_NRata_2Column
                Dim o As Object = Me.Item(dc)
                Me.SetField(o, value, dc.ColumnName)
                Me.Item(dc) = o
            End Set
        End Property
        
        Public Property P57_ImportoC2_2() As Long
            Get
                Dim dc As Global.System.Data.DataColumn = Me.dt740_185.P57_ImportoC2_2Column
                Dim o As Object = Me.Item(dc)
                Dim s As Long = Me.GetFieldlong(o, dc.ColumnName, false)
                If Not Object.Equals(Me.Item(dc), o) Then Me.Item(dc) = o
                Return s
            End Get
            Set
                Dim dc As Global.System.Data.DataColumn = Me.dt740_185.P57_ImportoC2_2Column
                Dim o As Object = Me.Item(dc)
                Me.SetField(o, value, dc.ColumnName)
                Me.Item(dc) = o
            End Set
        End Property
        
        Public ReadOnly Property P57_ImportoC2_2(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As Global.System.Data.DataColumn = Me.dt740_185.P57_ImportoC2_2Column
                Dim o As Object = Me.Item(dc)
                Dim s As Long = Me.GetFieldlong(o, dc.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(dc), o) Then Me.Item(dc) = o
                Return s
            End Get
        End Property
        
        Public Property P57_ImpoRata_2() As Long
            Get
                Dim dc As Global.System.Data.DataColumn = Me.dt740_185.P57_ImpoRata_2Column
                Dim o As Object = Me.Item(dc)
                Dim s As Long = Me.GetFieldlong(o, dc.ColumnName, false)
                If Not Object.Equals(Me.Item(dc), o) Then Me.Item(dc) = o
                Return s
            End Get
            Set
                Dim dc As Global.System.Data.DataColumn = Me.dt740_185.P57_ImpoRata_2Column
                Dim o As Object = Me.Item(dc)
                Me.SetField(o, value, dc.ColumnName)
                Me.Item(dc) = o
            End Set
        End Property
        
        Public ReadOnly Property P57_ImpoRata_2(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As Global.System.Data.DataColumn = Me.dt740_185.P57_ImpoRata_2Column
                Dim o As Object = Me.Item(dc)
                Dim s As Long = Me.GetFieldlong(o, dc.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(dc), o) Then Me.Item(dc) = o
                Return s
            End Get
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Dim dc As Global.System.Data.DataColumn = Me.dt740_185.Sys_IdentityColumn
                Dim o As Object = Me.Item(dc)
                Dim s As Integer = Me.GetFieldInt(o, dc.ColumnName)
                If Not Object.Equals(Me.Item(dc), o) Then Me.Item(dc) = o
                Return s
            End Get
            Set
                Dim dc As Global.System.Data.DataColumn = Me.dt740_185.Sys_IdentityColumn
                Dim o As Object = Me.Item(dc)
                Me.SetField(o, value, dc.ColumnName)
                Me.Item(dc) = o
            End Set
        End Property
        
        Public Property Sys_ProcessId() As Integer
            Get
                Dim dc As Global.System.Data.DataColumn = Me.dt740_185.Sys_ProcessIdColumn
                Dim o As Object = Me.Item(dc)
                Dim s As Integer = Me.GetFieldInt(o, dc.ColumnName)
                If Not Object.Equals(Me.Item(dc), o) Then Me.Item(dc) = o
                Return s
            End Get
            Set
                Dim dc As Global.System.Data.DataColumn = Me.dt740_185.Sys_ProcessIdColumn
                Dim o As Object = Me.Item(dc)
                Me.SetField(o, value, dc.ColumnName)
                Me.Item(dc) = o
            End Set
        End Property
        
        Public Property Sys_UserNumber() As Integer
            Get
                Dim dc As Global.System.Data.DataColumn = Me.dt740_185.Sys_UserNumberColumn
                Dim o As Object = Me.Item(dc)
                Dim s As Integer = Me.GetFieldInt(o, dc.ColumnName)
                If Not Object.Equals(Me.Item(dc), o) Then Me.Item(dc) = o
                Return s
            End Get
            Set
                Dim dc As Global.System.Data.DataColumn = Me.dt740_185.Sys_UserNumberColumn
                Dim o As Object = Me.Item(dc)
                Me.SetField(o, value, dc.ColumnName)
                Me.Item(dc) = o
            End Set
        End Property
        
    End Class
    
End Class
