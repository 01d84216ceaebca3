Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_050
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Private dt740_050 As _740_050DataTable
    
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
            If (Not (ds.Tables("740_050")) Is Nothing) Then
                MyBase.Tables.Add(New _740_050DataTable(ds.Tables("740_050")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            MyBase.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.InitClass
        End If
        Me.GetSerializationData(info, context)
    End Sub
    
    Friend Sub InitVars()
        Me.dt740_050 = CType(MyBase.Tables("740_050"),_740_050DataTable)
        If (Not (Me.dt740_050) Is Nothing) Then
            Me.dt740_050.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "ds740_050"
        Me.EnforceConstraints = true
        Me.dt740_050 = New _740_050DataTable
        MyBase.Tables.Add(Me.dt740_050)
    End Sub
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    Public Function GetTabellaByType(ByVal objtype As System.Type) As Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim obj As System.Data.DataTable
        For Each obj In MyBase.Tables
            If Object.Equals(obj.GetType(), objtype) Then
                Return CType(obj, Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function
    
    Public ReadOnly Property _740_050() As _740_050DataTable
        Get
            Return Me.dt740_050
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ds740_050 = CType(MyBase.Clone,ds740_050)
        cln.InitVars
        Return cln
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_050DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Private dcFLAG As Global.System.Data.DataColumn
        
        Private dcDatVar As Global.System.Data.DataColumn
        
        Private dcOraVar As Global.System.Data.DataColumn
        
        Private dcFlagEdit As Global.System.Data.DataColumn
        
        Private dcChiavePadreDic As Global.System.Data.DataColumn
        
        Private dcChiavePadreCustom As Global.System.Data.DataColumn
        
        Private dcChiaveCustom As Global.System.Data.DataColumn
        
        Private dcCalcolo As Global.System.Data.DataColumn
        
        Private dcP14DataLeasing As Global.System.Data.DataColumn
        
        Private dcP14Anni As Global.System.Data.DataColumn
        
        Private dcP14ImportoMan As Global.System.Data.DataColumn
        
        Private dcP14Importo As Global.System.Data.DataColumn
        
        Private dcP14PrezzoMan As Global.System.Data.DataColumn
        
        Private dcP14Prezzo As Global.System.Data.DataColumn
        
        Private dcSys_NumArc As Global.System.Data.DataColumn
        
        Private dcSys_Identity As Global.System.Data.DataColumn
        
        Private dcSys_NumDic As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("740_050")
            Me.InitClass
            MyBase.NomeDatabase = "TELROTRO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            MyBase.NomeDatabase = "TELROTRO-2025"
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
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcCalcolo = MyBase.Columns("Calcolo")
            Me.dcP14DataLeasing = MyBase.Columns("P14DataLeasing")
            Me.dcP14Anni = MyBase.Columns("P14Anni")
            Me.dcP14ImportoMan = MyBase.Columns("P14ImportoMan")
            Me.dcP14Importo = MyBase.Columns("P14Importo")
            Me.dcP14PrezzoMan = MyBase.Columns("P14PrezzoMan")
            Me.dcP14Prezzo = MyBase.Columns("P14Prezzo")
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
            Me.dcChiavePadreDic = New Global.System.Data.DataColumn("ChiavePadreDic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New Global.System.Data.DataColumn("ChiavePadreCustom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New Global.System.Data.DataColumn("ChiaveCustom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcCalcolo = New Global.System.Data.DataColumn("Calcolo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcolo)
            Me.dcP14DataLeasing = New Global.System.Data.DataColumn("P14DataLeasing", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcP14DataLeasing.MaxLength = 8
            MyBase.Columns.Add(Me.dcP14DataLeasing)
            Me.dcP14Anni = New Global.System.Data.DataColumn("P14Anni", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP14Anni)
            Me.dcP14ImportoMan = New Global.System.Data.DataColumn("P14ImportoMan", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP14ImportoMan)
            Me.dcP14Importo = New Global.System.Data.DataColumn("P14Importo", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP14Importo)
            Me.dcP14PrezzoMan = New Global.System.Data.DataColumn("P14PrezzoMan", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP14PrezzoMan)
            Me.dcP14Prezzo = New Global.System.Data.DataColumn("P14Prezzo", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP14Prezzo)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Uqc740_050", New Global.System.Data.DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, true))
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
        
        Public ReadOnly Property CalcoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalcolo
            End Get
        End Property
        
        Public ReadOnly Property P14DataLeasingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP14DataLeasing
            End Get
        End Property
        
        Public ReadOnly Property P14AnniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP14Anni
            End Get
        End Property
        
        Public ReadOnly Property P14ImportoManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP14ImportoMan
            End Get
        End Property
        
        Public ReadOnly Property P14ImportoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP14Importo
            End Get
        End Property
        
        Public ReadOnly Property P14PrezzoManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP14PrezzoMan
            End Get
        End Property
        
        Public ReadOnly Property P14PrezzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP14Prezzo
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
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_050Row
            Get
                Return CType(Me.Rows(index),_740_050Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _740_050DataTable = CType(MyBase.Clone,_740_050DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_740_050Row() As _740_050Row
            Return CType(Me.NewRow,_740_050Row)
        End Function
        
        Public Sub Remove_740_050Row(ByVal row As _740_050Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_740_050Row(ByVal row As _740_050Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _740_050Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_740_050Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_050Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}),_740_050Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_050Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt740_050 As _740_050DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_050 = CType(Me.Table,_740_050DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt740_050.FLAGColumn), Me.dt740_050.FLAGColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_050.FLAGColumn), value, Me.dt740_050.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt740_050.DatVarColumn), Me.dt740_050.DatVarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_050.DatVarColumn), value, Me.dt740_050.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt740_050.OraVarColumn), Me.dt740_050.OraVarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_050.OraVarColumn), value, Me.dt740_050.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt740_050.FlagEditColumn), Me.dt740_050.FlagEditColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_050.FlagEditColumn), value, Me.dt740_050.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt740_050.ChiavePadreDicColumn), Me.dt740_050.ChiavePadreDicColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_050.ChiavePadreDicColumn), value, Me.dt740_050.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt740_050.ChiavePadreCustomColumn), Me.dt740_050.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_050.ChiavePadreCustomColumn), value, Me.dt740_050.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt740_050.ChiaveCustomColumn), Me.dt740_050.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_050.ChiaveCustomColumn), value, Me.dt740_050.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property Calcolo() As Short
            Get
                Return MyBase.GetFieldShort(Me.Item(Me.dt740_050.CalcoloColumn), Me.dt740_050.CalcoloColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_050.CalcoloColumn), value, Me.dt740_050.CalcoloColumn.ColumnName)
            End Set
        End Property
        
        Public Property P14DataLeasing() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt740_050.P14DataLeasingColumn), Me.dt740_050.P14DataLeasingColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_050.P14DataLeasingColumn), value, Me.dt740_050.P14DataLeasingColumn.ColumnName)
            End Set
        End Property
        
        Public Property P14Anni() As Short
            Get
                Return MyBase.GetFieldShort(Me.Item(Me.dt740_050.P14AnniColumn), Me.dt740_050.P14AnniColumn.ColumnName)
            End Get
            Set
                If Not "0|5|6|7|8|9".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P14Anni della tabella 740_050", value.ToString()))
                Else
                    MyBase.SetField(Me.Item(Me.dt740_050.P14AnniColumn), value, Me.dt740_050.P14AnniColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property P14ImportoMan() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_050.P14ImportoManColumn), Me.dt740_050.P14ImportoManColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_050.P14ImportoManColumn), value, Me.dt740_050.P14ImportoManColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P14ImportoMan(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_050.P14ImportoManColumn), Me.dt740_050.P14ImportoManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P14Importo() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_050.P14ImportoColumn), Me.dt740_050.P14ImportoColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_050.P14ImportoColumn), value, Me.dt740_050.P14ImportoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P14Importo(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_050.P14ImportoColumn), Me.dt740_050.P14ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P14PrezzoMan() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_050.P14PrezzoManColumn), Me.dt740_050.P14PrezzoManColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_050.P14PrezzoManColumn), value, Me.dt740_050.P14PrezzoManColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P14PrezzoMan(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_050.P14PrezzoManColumn), Me.dt740_050.P14PrezzoManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P14Prezzo() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_050.P14PrezzoColumn), Me.dt740_050.P14PrezzoColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_050.P14PrezzoColumn), value, Me.dt740_050.P14PrezzoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P14Prezzo(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_050.P14PrezzoColumn), Me.dt740_050.P14PrezzoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt740_050.Sys_NumArcColumn), Me.dt740_050.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_050.Sys_NumArcColumn), value, Me.dt740_050.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(Me.Item(Me.dt740_050.Sys_IdentityColumn), Me.dt740_050.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_050.Sys_IdentityColumn), value, Me.dt740_050.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                Return MyBase.GetFieldInt(Me.Item(Me.dt740_050.Sys_NumDicColumn), Me.dt740_050.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_050.Sys_NumDicColumn), value, Me.dt740_050.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
