'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_753
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Private dt740_753 As _740_753DataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
    End Sub
    
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        Dim strSchema = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("740_753")) Is Nothing) Then
                Me.Tables.Add(New _740_753DataTable(ds.Tables("740_753")))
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
    
    Friend Sub InitVars()
        Me.dt740_753 = CType(Me.Tables("740_753"),_740_753DataTable)
        If (Not (Me.dt740_753) Is Nothing) Then
            Me.dt740_753.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "ds740_753"
        Me.EnforceConstraints = true
        Me.dt740_753 = New _740_753DataTable()
        Me.Tables.Add(Me.dt740_753)
    End Sub
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    Public Function GetTabellaByType(ByVal objtype As System.Type) As Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim dt As DataTable
        For Each dt In Me.Tables
            If Object.Equals(dt.GetType(), objtype) Then
                Return CType(dt, Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        
        Return Nothing
    End Function
    
    Public ReadOnly Property _740_753() As _740_753DataTable
        Get
            Return Me.dt740_753
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ds740_753 = CType(MyBase.Clone,ds740_753)
        cln.InitVars
        Return cln
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_753DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Private dcFLAG As Global.System.Data.DataColumn
        
        Private dcDatVar As Global.System.Data.DataColumn
        
        Private dcOraVar As Global.System.Data.DataColumn
        
        Private dcFlagEdit As Global.System.Data.DataColumn
        
        Private dcChiavePadreDic As Global.System.Data.DataColumn
        
        Private dcChiavePadreCustom As Global.System.Data.DataColumn
        
        Private dcChiaveCustom As Global.System.Data.DataColumn
        
        Private dcChiaveMov As Global.System.Data.DataColumn
        
        Private dcCheckRigo As Global.System.Data.DataColumn
        
        Private dcDescrizione As Global.System.Data.DataColumn
        
        Private dcImporto As Global.System.Data.DataColumn
        
        Private dcProvenienza As Global.System.Data.DataColumn
        
        Private dcConto As Global.System.Data.DataColumn
        
        Private dcSys_NumArc As Global.System.Data.DataColumn
        
        Private dcSys_Identity As Global.System.Data.DataColumn
        
        Private dcSys_NumDic As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("740_753")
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
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
            Me.dcCheckRigo = MyBase.Columns("CheckRigo")
            Me.dcDescrizione = MyBase.Columns("Descrizione")
            Me.dcImporto = MyBase.Columns("Importo")
            Me.dcProvenienza = MyBase.Columns("Provenienza")
            Me.dcConto = MyBase.Columns("Conto")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub
        
        Private Sub InitClass()
            Me.dcFLAG = New Global.System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New Global.System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New Global.System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New Global.System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New Global.System.Data.DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New Global.System.Data.DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New Global.System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcChiaveMov = New Global.System.Data.DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiaveMov)
            Me.dcCheckRigo = New Global.System.Data.DataColumn("CheckRigo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCheckRigo.MaxLength = 1
            MyBase.Columns.Add(Me.dcCheckRigo)
            Me.dcDescrizione = New Global.System.Data.DataColumn("Descrizione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDescrizione.MaxLength = 95
            MyBase.Columns.Add(Me.dcDescrizione)
            Me.dcImporto = New Global.System.Data.DataColumn("Importo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImporto)
            Me.dcProvenienza = New Global.System.Data.DataColumn("Provenienza", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcProvenienza.MaxLength = 30
            MyBase.Columns.Add(Me.dcProvenienza)
            Me.dcConto = New Global.System.Data.DataColumn("Conto", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcConto.MaxLength = 10
            MyBase.Columns.Add(Me.dcConto)
            Me.dcSys_NumArc = New Global.System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_Identity = New Global.System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = false
            Me.dcSys_Identity.AutoIncrement = true
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New Global.System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = false
            MyBase.Columns.Add(Me.dcSys_NumDic)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Uqc740_753", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc}, true))
        End Sub
        
        Public ReadOnly Property FLAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property
        
        Public ReadOnly Property DatVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property
        
        Public ReadOnly Property OraVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property
        
        Public ReadOnly Property FlagEditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
        
        Public ReadOnly Property ChiavePadreDicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property
        
        Public ReadOnly Property ChiavePadreCustomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiavePadreCustom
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
        
        Public ReadOnly Property CheckRigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCheckRigo
            End Get
        End Property
        
        Public ReadOnly Property DescrizioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDescrizione
            End Get
        End Property
        
        Public ReadOnly Property ImportoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImporto
            End Get
        End Property
        
        Public ReadOnly Property ProvenienzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcProvenienza
            End Get
        End Property
        
        Public ReadOnly Property ContoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcConto
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumArcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property
        
        Public ReadOnly Property Sys_IdentityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumDicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_753Row
            Get
                Return CType(Me.Rows(index),_740_753Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _740_753DataTable = CType(MyBase.Clone,_740_753DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_740_753Row() As _740_753Row
            Return CType(Me.NewRow,_740_753Row)
        End Function
        
        Public Sub Remove_740_753Row(ByVal row As _740_753Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_740_753Row(ByVal row As _740_753Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _740_753Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_740_753Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_753Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}),_740_753Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_753Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt740_753 As _740_753DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_753 = CType(Me.Table,_740_753DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Dim col As Global.System.Data.DataColumn
                col = Me.dt740_753.FLAGColumn
                Dim obj As Object = Me.Item(col)
                Dim ris As String = MyBase.GetFieldString(Of Object)(obj, Me.dt740_753.FLAGColumn.ColumnName)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ris
            End Get
            Set
                Dim col As Global.System.Data.DataColumn
                col = Me.dt740_753.FLAGColumn
                Dim obj As Object = Me.Item(col)
                MyBase.SetField(Of String)(obj, value, Me.dt740_753.FLAGColumn.ColumnName)
                Me.Item(col) = obj
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Dim col As Global.System.Data.DataColumn
                col = Me.dt740_753.DatVarColumn
                Dim obj As Object = Me.Item(col)
                Dim ris As String = MyBase.GetFieldString(Of Object)(obj, Me.dt740_753.DatVarColumn.ColumnName)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ris
            End Get
            Set
                Dim col As Global.System.Data.DataColumn
                col = Me.dt740_753.DatVarColumn
                Dim obj As Object = Me.Item(col)
                MyBase.SetField(Of String)(obj, value, Me.dt740_753.DatVarColumn.ColumnName)
                Me.Item(col) = obj
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Dim col As Global.System.Data.DataColumn
                col = Me.dt740_753.OraVarColumn
                Dim obj As Object = Me.Item(col)
                Dim ris As String = MyBase.GetFieldString(Of Object)(obj, Me.dt740_753.OraVarColumn.ColumnName)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ris
            End Get
            Set
                Dim col As Global.System.Data.DataColumn
                col = Me.dt740_753.OraVarColumn
                Dim obj As Object = Me.Item(col)
                MyBase.SetField(Of String)(obj, value, Me.dt740_753.OraVarColumn.ColumnName)
                Me.Item(col) = obj
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Dim col As Global.System.Data.DataColumn
                col = Me.dt740_753.FlagEditColumn
                Dim obj As Object = Me.Item(col)
                Dim ris As String = MyBase.GetFieldString(Of Object)(obj, Me.dt740_753.FlagEditColumn.ColumnName)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ris
            End Get
            Set
                Dim col As Global.System.Data.DataColumn
                col = Me.dt740_753.FlagEditColumn
                Dim obj As Object = Me.Item(col)
                MyBase.SetField(Of String)(obj, value, Me.dt740_753.FlagEditColumn.ColumnName)
                Me.Item(col) = obj
            End Set
        End Property
        
        Public Property ChiavePadreDic() As String
            Get
                Dim col As Global.System.Data.DataColumn
                col = Me.dt740_753.ChiavePadreDicColumn
                Dim obj As Object = Me.Item(col)
                Dim ris As String = MyBase.GetFieldString(Of Object)(obj, Me.dt740_753.ChiavePadreDicColumn.ColumnName)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ris
            End Get
            Set
                Dim col As Global.System.Data.DataColumn
                col = Me.dt740_753.ChiavePadreDicColumn
                Dim obj As Object = Me.Item(col)
                MyBase.SetField(Of String)(obj, value, Me.dt740_753.ChiavePadreDicColumn.ColumnName)
                Me.Item(col) = obj
            End Set
        End Property
        
        Public Property ChiavePadreCustom() As String
            Get
                Dim col As Global.System.Data.DataColumn
                col = Me.dt740_753.ChiavePadreCustomColumn
                Dim obj As Object = Me.Item(col)
                Dim ris As String = MyBase.GetFieldString(Of Object)(obj, Me.dt740_753.ChiavePadreCustomColumn.ColumnName)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ris
            End Get
            Set
                Dim col As Global.System.Data.DataColumn
                col = Me.dt740_753.ChiavePadreCustomColumn
                Dim obj As Object = Me.Item(col)
                MyBase.SetField(Of String)(obj, value, Me.dt740_753.ChiavePadreCustomColumn.ColumnName)
                Me.Item(col) = obj
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Dim col As Global.System.Data.DataColumn
                col = Me.dt740_753.ChiaveCustomColumn
                Dim obj As Object = Me.Item(col)
                Dim ris As String = MyBase.GetFieldString(Of Object)(obj, Me.dt740_753.ChiaveCustomColumn.ColumnName)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ris
            End Get
            Set
                Dim col As Global.System.Data.DataColumn
                col = Me.dt740_753.ChiaveCustomColumn
                Dim obj As Object = Me.Item(col)
                MyBase.SetField(Of String)(obj, value, Me.dt740_753.ChiaveCustomColumn.ColumnName)
                Me.Item(col) = obj
            End Set
        End Property
        
        Public Property ChiaveMov() As String
            Get
                Dim col As Global.System.Data.DataColumn
                col = Me.dt740_753.ChiaveMovColumn
                Dim obj As Object = Me.Item(col)
                Dim ris As String = MyBase.GetFieldString(Of Object)(obj, Me.dt740_753.ChiaveMovColumn.ColumnName)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ris
            End Get
            Set
                Dim col As Global.System.Data.DataColumn
                col = Me.dt740_753.ChiaveMovColumn
                Dim obj As Object = Me.Item(col)
                MyBase.SetField(Of String)(obj, value, Me.dt740_753.ChiaveMovColumn.ColumnName)
                Me.Item(col) = obj
            End Set
        End Property
        
        Public Property CheckRigo() As String
            Get
                Dim col As Global.System.Data.DataColumn
                col = Me.dt740_753.CheckRigoColumn
                Dim obj As Object = Me.Item(col)
                Dim ris As String = MyBase.GetFieldString(Of Object)(obj, Me.dt740_753.CheckRigoColumn.ColumnName)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ris
            End Get
            Set
                Dim col As Global.System.Data.DataColumn
                col = Me.dt740_753.CheckRigoColumn
                Dim obj As Object = Me.Item(col)
                MyBase.SetField(Of String)(obj, value, Me.dt740_753.CheckRigoColumn.ColumnName)
                Me.Item(col) = obj
            End Set
        End Property
        
        Public Property Descrizione() As String
            Get
                Dim col As Global.System.Data.DataColumn
                col = Me.dt740_753.DescrizioneColumn
                Dim obj As Object = Me.Item(col)
                Dim ris As String = MyBase.GetFieldString(Of Object)(obj, Me.dt740_753.DescrizioneColumn.ColumnName)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ris
            End Get
            Set
                Dim col As Global.System.Data.DataColumn
                col = Me.dt740_753.DescrizioneColumn
                Dim obj As Object = Me.Item(col)
                MyBase.SetField(Of String)(obj, value, Me.dt740_753.DescrizioneColumn.ColumnName)
                Me.Item(col) = obj
            End Set
        End Property
        
        Public Property Importo() As Decimal
            Get
                Dim col As Global.System.Data.DataColumn
                col = Me.dt740_753.ImportoColumn
                Dim obj As Object = Me.Item(col)
                Dim ris As Decimal = MyBase.GetFieldDec(Of Object)(obj, Me.dt740_753.ImportoColumn.ColumnName, false)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ris
            End Get
            Set
                Dim col As Global.System.Data.DataColumn
                col = Me.dt740_753.ImportoColumn
                Dim obj As Object = Me.Item(col)
                MyBase.SetField(Of Decimal)(obj, value, Me.dt740_753.ImportoColumn.ColumnName)
                Me.Item(col) = obj
            End Set
        End Property
        
        Public ReadOnly Property Importo(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim col As Global.System.Data.DataColumn
                col = Me.dt740_753.ImportoColumn
                Dim obj As Object = Me.Item(col)
                Dim ris As Decimal = MyBase.GetFieldDec(Of Object)(obj, Me.dt740_753.ImportoColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ris
            End Get
        End Property
        
        Public Property Provenienza() As String
            Get
                Dim col As Global.System.Data.DataColumn
                col = Me.dt740_753.ProvenienzaColumn
                Dim obj As Object = Me.Item(col)
                Dim ris As String = MyBase.GetFieldString(Of Object)(obj, Me.dt740_753.ProvenienzaColumn.ColumnName)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ris
            End Get
            Set
                Dim col As Global.System.Data.DataColumn
                col = Me.dt740_753.ProvenienzaColumn
                Dim obj As Object = Me.Item(col)
                MyBase.SetField(Of String)(obj, value, Me.dt740_753.ProvenienzaColumn.ColumnName)
                Me.Item(col) = obj
            End Set
        End Property
        
        Public Property Conto() As String
            Get
                Dim col As Global.System.Data.DataColumn
                col = Me.dt740_753.ContoColumn
                Dim obj As Object = Me.Item(col)
                Dim ris As String = MyBase.GetFieldString(Of Object)(obj, Me.dt740_753.ContoColumn.ColumnName)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ris
            End Get
            Set
                Dim col As Global.System.Data.DataColumn
                col = Me.dt740_753.ContoColumn
                Dim obj As Object = Me.Item(col)
                MyBase.SetField(Of String)(obj, value, Me.dt740_753.ContoColumn.ColumnName)
                Me.Item(col) = obj
            End Set
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                Dim col As Global.System.Data.DataColumn
                col = Me.dt740_753.Sys_NumArcColumn
                Dim obj As Object = Me.Item(col)
                Dim ris As String = MyBase.GetFieldString(Of Object)(obj, Me.dt740_753.Sys_NumArcColumn.ColumnName)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ris
            End Get
            Set
                Dim col As Global.System.Data.DataColumn
                col = Me.dt740_753.Sys_NumArcColumn
                Dim obj As Object = Me.Item(col)
                MyBase.SetField(Of String)(obj, value, Me.dt740_753.Sys_NumArcColumn.ColumnName)
                Me.Item(col) = obj
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Dim col As Global.System.Data.DataColumn
                col = Me.dt740_753.Sys_IdentityColumn
                Dim obj As Object = Me.Item(col)
                Dim ris As Integer = MyBase.GetFieldInt(Of Object)(obj, Me.dt740_753.Sys_IdentityColumn.ColumnName)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ris
            End Get
            Set
                Dim col As Global.System.Data.DataColumn
                col = Me.dt740_753.Sys_IdentityColumn
                Dim obj As Object = Me.Item(col)
                MyBase.SetField(Of Integer)(obj, value, Me.dt740_753.Sys_IdentityColumn.ColumnName)
                Me.Item(col) = obj
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                Dim col As Global.System.Data.DataColumn
                col = Me.dt740_753.Sys_NumDicColumn
                Dim obj As Object = Me.Item(col)
                Dim ris As Integer = MyBase.GetFieldInt(Of Object)(obj, Me.dt740_753.Sys_NumDicColumn.ColumnName)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ris
            End Get
            Set
                Dim col As Global.System.Data.DataColumn
                col = Me.dt740_753.Sys_NumDicColumn
                Dim obj As Object = Me.Item(col)
                MyBase.SetField(Of Integer)(obj, value, Me.dt740_753.Sys_NumDicColumn.ColumnName)
                Me.Item(col) = obj
            End Set
        End Property
        
    End Class
    
End Class
