'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_480
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Private dt740_480 As _740_480DataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
    End Sub
    
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("740_480")) Is Nothing) Then
                Me.Tables.Add(New _740_480DataTable(ds.Tables("740_480")))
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
        Me.dt740_480 = CType(MyBase.Tables("740_480"),_740_480DataTable)
        If (Not (Me.dt740_480) Is Nothing) Then
            Me.dt740_480.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "ds740_480"
        Me.EnforceConstraints = true
        Me.dt740_480 = New _740_480DataTable()
        Me.Tables.Add(Me.dt740_480)
    End Sub
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    Public Function GetTabellaByType(ByVal objtype As Global.System.Type) As Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        For Each table As Global.System.Data.DataTable In Me.Tables
            If (Global.System.Object.Equals(table.GetType, objtype)) Then
                Return CType(table,Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function
    
    Public ReadOnly Property _740_480() As _740_480DataTable
        Get
            Return Me.dt740_480
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ds740_480 = CType(MyBase.Clone,ds740_480)
        cln.InitVars
        Return cln
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_480DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Private dcFLAG As Global.System.Data.DataColumn
        Private dcDatVar As Global.System.Data.DataColumn
        Private dcOraVar As Global.System.Data.DataColumn
        Private dcFlagEdit As Global.System.Data.DataColumn
        Private dcChiavePadre As Global.System.Data.DataColumn
        Private dcChiaveCustom As Global.System.Data.DataColumn
        Private dcCodFis As Global.System.Data.DataColumn
        Private dcCognome As Global.System.Data.DataColumn
        Private dcNome As Global.System.Data.DataColumn
        Private dcSys_NumArc As Global.System.Data.DataColumn
        Private dcSys_Identity As Global.System.Data.DataColumn
        Private dcSys_NumDic As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("740_480")
            Me.InitClass
            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub
        
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcCodFis = MyBase.Columns("CodFis")
            Me.dcCognome = MyBase.Columns("Cognome")
            Me.dcNome = MyBase.Columns("Nome")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub
        
        Private Sub InitClass()
            Me.dcFLAG = New Global.System.Data.DataColumn("FLAG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New Global.System.Data.DataColumn("DatVar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New Global.System.Data.DataColumn("OraVar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New Global.System.Data.DataColumn("FlagEdit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadre = New Global.System.Data.DataColumn("ChiavePadre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 4
            Me.dcChiavePadre.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiavePadre)
            Me.dcChiaveCustom = New Global.System.Data.DataColumn("ChiaveCustom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcCodFis = New Global.System.Data.DataColumn("CodFis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodFis.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFis)
            Me.dcCognome = New Global.System.Data.DataColumn("Cognome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCognome.MaxLength = 24
            MyBase.Columns.Add(Me.dcCognome)
            Me.dcNome = New Global.System.Data.DataColumn("Nome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNome.MaxLength = 20
            MyBase.Columns.Add(Me.dcNome)
            Me.dcSys_NumArc = New Global.System.Data.DataColumn("Sys_NumArc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_Identity = New Global.System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = false
            Me.dcSys_Identity.AutoIncrement = true
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New Global.System.Data.DataColumn("Sys_NumDic", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = false
            MyBase.Columns.Add(Me.dcSys_NumDic)
            Dim pk(2) As Global.System.Data.DataColumn
            pk(0) = Me.dcChiavePadre
            pk(1) = Me.dcChiaveCustom
            pk(2) = Me.dcSys_NumArc
            Dim Uqc740_480 As Global.System.Data.UniqueConstraint
            Uqc740_480 = New System.Data.UniqueConstraint("Uqc740_480", pk, true)
            Me.Constraints.Add(Uqc740_480)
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
        
        Public ReadOnly Property CodFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodFis
            End Get
        End Property
        
        Public ReadOnly Property CognomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCognome
            End Get
        End Property
        
        Public ReadOnly Property NomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNome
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
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_480Row
            Get
                Return CType(Me.Rows(index),_740_480Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _740_480DataTable = CType(MyBase.Clone,_740_480DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_740_480Row() As _740_480Row
            Return CType(Me.NewRow,_740_480Row)
        End Function
        
        Public Sub Remove_740_480Row(ByVal row As _740_480Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_740_480Row(ByVal row As _740_480Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _740_480Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_740_480Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _740_480Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}),_740_480Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_480Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt740_480 As _740_480DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_480 = CType(Me.Table,_740_480DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt740_480.FLAGColumn), Me.dt740_480.FLAGColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_480.FLAGColumn), value, Me.dt740_480.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt740_480.DatVarColumn), Me.dt740_480.DatVarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_480.DatVarColumn), value, Me.dt740_480.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt740_480.OraVarColumn), Me.dt740_480.OraVarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_480.OraVarColumn), value, Me.dt740_480.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt740_480.FlagEditColumn), Me.dt740_480.FlagEditColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_480.FlagEditColumn), value, Me.dt740_480.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadre() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt740_480.ChiavePadreColumn), Me.dt740_480.ChiavePadreColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_480.ChiavePadreColumn), value, Me.dt740_480.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt740_480.ChiaveCustomColumn), Me.dt740_480.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_480.ChiaveCustomColumn), value, Me.dt740_480.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodFis() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt740_480.CodFisColumn), Me.dt740_480.CodFisColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_480.CodFisColumn), value, Me.dt740_480.CodFisColumn.ColumnName)
            End Set
        End Property
        
        Public Property Cognome() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt740_480.CognomeColumn), Me.dt740_480.CognomeColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_480.CognomeColumn), value, Me.dt740_480.CognomeColumn.ColumnName)
            End Set
        End Property
        
        Public Property Nome() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt740_480.NomeColumn), Me.dt740_480.NomeColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_480.NomeColumn), value, Me.dt740_480.NomeColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt740_480.Sys_NumArcColumn), Me.dt740_480.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_480.Sys_NumArcColumn), value, Me.dt740_480.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(Me.Item(Me.dt740_480.Sys_IdentityColumn), Me.dt740_480.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_480.Sys_IdentityColumn), value, Me.dt740_480.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                Return MyBase.GetFieldInt(Me.Item(Me.dt740_480.Sys_NumDicColumn), Me.dt740_480.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_480.Sys_NumDicColumn), value, Me.dt740_480.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
