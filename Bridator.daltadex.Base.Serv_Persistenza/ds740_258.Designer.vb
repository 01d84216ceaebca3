Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_258
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Private dt740_258 As _740_258DataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
    End Sub
    
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As Data.DataSet = New Data.DataSet()
            ds.ReadXmlSchema(New Xml.XmlTextReader(New IO.StringReader(strSchema)))
            If (Not (ds.Tables("740_258")) Is Nothing) Then
                Me.Tables.Add(New _740_258DataTable(ds.Tables("740_258")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.InitClass
        End If
        MyBase.GetSerializationData(info, context)
    End Sub
    
    Friend Overloads Sub InitVars()
        Me.dt740_258 = CType(Me.Tables("740_258"),_740_258DataTable)
        If (Not (Me.dt740_258) Is Nothing) Then
            Me.dt740_258.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "ds740_258"
        Me.EnforceConstraints = true
        Me.dt740_258 = New _740_258DataTable()
        Me.Tables.Add(Me.dt740_258)
    End Sub
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    Public Function GetTabellaByType(ByVal objtype As Type) As Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim tb As Data.DataTable
        For Each tb In Tables
            If Object.Equals(tb.GetType, objtype) Then
                Return CType(tb, Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function
    
    Public ReadOnly Property _740_258() As _740_258DataTable
        Get
            Return Me.dt740_258
        End Get
    End Property
    
    Public Overrides Function Clone() As Data.DataSet
        Dim cln As ds740_258 = CType(MyBase.Clone,ds740_258)
        cln.InitVars
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_258DataTable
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
        
        Private dcS_CodFis As Global.System.Data.DataColumn
        
        Private dcS_Cod As Global.System.Data.DataColumn
        
        Private dcS_Data As Global.System.Data.DataColumn
        
        Private dcS_Imp As Global.System.Data.DataColumn
        
        Private dcSys_NumArc As Global.System.Data.DataColumn
        
        Private dcSys_Identity As Global.System.Data.DataColumn
        
        Private dcSys_NumDic As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("740_258")
            Me.InitClass
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2025"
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
            Me.dcS_CodFis = MyBase.Columns("S_CodFis")
            Me.dcS_Cod = MyBase.Columns("S_Cod")
            Me.dcS_Data = MyBase.Columns("S_Data")
            Me.dcS_Imp = MyBase.Columns("S_Imp")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub
        
        Private Sub InitClass()
            Me.dcFLAG = New Global.System.Data.DataColumn("FLAG", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New Global.System.Data.DataColumn("DatVar", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New Global.System.Data.DataColumn("OraVar", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New Global.System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New Global.System.Data.DataColumn("ChiavePadreDic", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New Global.System.Data.DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New Global.System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcChiaveMov = New Global.System.Data.DataColumn("ChiaveMov", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiaveMov)
            Me.dcS_CodFis = New Global.System.Data.DataColumn("S_CodFis", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcS_CodFis.MaxLength = 11
            MyBase.Columns.Add(Me.dcS_CodFis)
            Me.dcS_Cod = New Global.System.Data.DataColumn("S_Cod", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcS_Cod)
            Me.dcS_Data = New Global.System.Data.DataColumn("S_Data", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcS_Data.MaxLength = 8
            MyBase.Columns.Add(Me.dcS_Data)
            Me.dcS_Imp = New Global.System.Data.DataColumn("S_Imp", GetType(System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcS_Imp)
            Me.dcSys_NumArc = New Global.System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_Identity = New Global.System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = false
            Me.dcSys_Identity.AutoIncrement = true
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New Global.System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = false
            MyBase.Columns.Add(Me.dcSys_NumDic)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Uqc740_258", New Global.System.Data.DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc}, true))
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
        
        Public ReadOnly Property S_CodFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS_CodFis
            End Get
        End Property
        
        Public ReadOnly Property S_CodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS_Cod
            End Get
        End Property
        
        Public ReadOnly Property S_DataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS_Data
            End Get
        End Property
        
        Public ReadOnly Property S_ImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS_Imp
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
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_258Row
            Get
                Return CType(Me.Rows(index),_740_258Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _740_258DataTable = CType(MyBase.Clone,_740_258DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_740_258Row() As _740_258Row
            Return CType(Me.NewRow,_740_258Row)
        End Function
        
        Public Sub Remove_740_258Row(ByVal row As _740_258Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_740_258Row(ByVal row As _740_258Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _740_258Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_740_258Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_258Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}),_740_258Row)
        End Function
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_258Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt740_258 As _740_258DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_258 = CType(Me.Table,_740_258DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Dim strCol As Data.DataColumn = Me.dt740_258.FLAGColumn
                Dim objReturn As Object = MyBase.Item(strCol)
                Dim strReturn As String = MyBase.GetFieldString(objReturn,Me.dt740_258.FLAGColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(strCol), objReturn) Then MyBase.Item(strCol) = objReturn
                Return strReturn
            End Get
            Set
                Dim strCol As Data.DataColumn = Me.dt740_258.FLAGColumn
                Dim objTarget As Object = MyBase.Item(strCol)
                MyBase.SetField(objTarget, value, Me.dt740_258.FLAGColumn.ColumnName)
                MyBase.Item(strCol) = objTarget
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Dim strCol As Data.DataColumn = Me.dt740_258.DatVarColumn
                Dim objReturn As Object = MyBase.Item(strCol)
                Dim strReturn As String = MyBase.GetFieldString(objReturn,Me.dt740_258.DatVarColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(strCol), objReturn) Then MyBase.Item(strCol) = objReturn
                Return strReturn
            End Get
            Set
                Dim strCol As Data.DataColumn = Me.dt740_258.DatVarColumn
                Dim objTarget As Object = MyBase.Item(strCol)
                MyBase.SetField(objTarget, value, Me.dt740_258.DatVarColumn.ColumnName)
                MyBase.Item(strCol) = objTarget
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Dim strCol As Data.DataColumn = Me.dt740_258.OraVarColumn
                Dim objReturn As Object = MyBase.Item(strCol)
                Dim strReturn As String = MyBase.GetFieldString(objReturn,Me.dt740_258.OraVarColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(strCol), objReturn) Then MyBase.Item(strCol) = objReturn
                Return strReturn
            End Get
            Set
                Dim strCol As Data.DataColumn = Me.dt740_258.OraVarColumn
                Dim objTarget As Object = MyBase.Item(strCol)
                MyBase.SetField(objTarget, value, Me.dt740_258.OraVarColumn.ColumnName)
                MyBase.Item(strCol) = objTarget
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Dim strCol As Data.DataColumn = Me.dt740_258.FlagEditColumn
                Dim objReturn As Object = MyBase.Item(strCol)
                Dim strReturn As String = MyBase.GetFieldString(objReturn,Me.dt740_258.FlagEditColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(strCol), objReturn) Then MyBase.Item(strCol) = objReturn
                Return strReturn
            End Get
            Set
                Dim strCol As Data.DataColumn = Me.dt740_258.FlagEditColumn
                Dim objTarget As Object = MyBase.Item(strCol)
                MyBase.SetField(objTarget, value, Me.dt740_258.FlagEditColumn.ColumnName)
                MyBase.Item(strCol) = objTarget
            End Set
        End Property
        
        Public Property ChiavePadreDic() As String
            Get
                Dim strCol As Data.DataColumn = Me.dt740_258.ChiavePadreDicColumn
                Dim objReturn As Object = MyBase.Item(strCol)
                Dim strReturn As String = MyBase.GetFieldString(objReturn,Me.dt740_258.ChiavePadreDicColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(strCol), objReturn) Then MyBase.Item(strCol) = objReturn
                Return strReturn
            End Get
            Set
                Dim strCol As Data.DataColumn = Me.dt740_258.ChiavePadreDicColumn
                Dim objTarget As Object = MyBase.Item(strCol)
                MyBase.SetField(objTarget, value, Me.dt740_258.ChiavePadreDicColumn.ColumnName)
                MyBase.Item(strCol) = objTarget
            End Set
        End Property
        
        Public Property ChiavePadreCustom() As String
            Get
                Dim strCol As Data.DataColumn = Me.dt740_258.ChiavePadreCustomColumn
                Dim objReturn As Object = MyBase.Item(strCol)
                Dim strReturn As String = MyBase.GetFieldString(objReturn,Me.dt740_258.ChiavePadreCustomColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(strCol), objReturn) Then MyBase.Item(strCol) = objReturn
                Return strReturn
            End Get
            Set
                Dim strCol As Data.DataColumn = Me.dt740_258.ChiavePadreCustomColumn
                Dim objTarget As Object = MyBase.Item(strCol)
                MyBase.SetField(objTarget, value, Me.dt740_258.ChiavePadreCustomColumn.ColumnName)
                MyBase.Item(strCol) = objTarget
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Dim strCol As Data.DataColumn = Me.dt740_258.ChiaveCustomColumn
                Dim objReturn As Object = MyBase.Item(strCol)
                Dim strReturn As String = MyBase.GetFieldString(objReturn,Me.dt740_258.ChiaveCustomColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(strCol), objReturn) Then MyBase.Item(strCol) = objReturn
                Return strReturn
            End Get
            Set
                Dim strCol As Data.DataColumn = Me.dt740_258.ChiaveCustomColumn
                Dim objTarget As Object = MyBase.Item(strCol)
                MyBase.SetField(objTarget, value, Me.dt740_258.ChiaveCustomColumn.ColumnName)
                MyBase.Item(strCol) = objTarget
            End Set
        End Property
        
        Public Property ChiaveMov() As String
            Get
                Dim strCol As Data.DataColumn = Me.dt740_258.ChiaveMovColumn
                Dim objReturn As Object = MyBase.Item(strCol)
                Dim strReturn As String = MyBase.GetFieldString(objReturn,Me.dt740_258.ChiaveMovColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(strCol), objReturn) Then MyBase.Item(strCol) = objReturn
                Return strReturn
            End Get
            Set
                Dim strCol As Data.DataColumn = Me.dt740_258.ChiaveMovColumn
                Dim objTarget As Object = MyBase.Item(strCol)
                MyBase.SetField(objTarget, value, Me.dt740_258.ChiaveMovColumn.ColumnName)
                MyBase.Item(strCol) = objTarget
            End Set
        End Property
        
        Public Property S_CodFis() As String
            Get
                Dim strCol As Data.DataColumn = Me.dt740_258.S_CodFisColumn
                Dim objReturn As Object = MyBase.Item(strCol)
                Dim strReturn As String = MyBase.GetFieldString(objReturn,Me.dt740_258.S_CodFisColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(strCol), objReturn) Then MyBase.Item(strCol) = objReturn
                Return strReturn
            End Get
            Set
                Dim strCol As Data.DataColumn = Me.dt740_258.S_CodFisColumn
                Dim objTarget As Object = MyBase.Item(strCol)
                MyBase.SetField(objTarget, value, Me.dt740_258.S_CodFisColumn.ColumnName)
                MyBase.Item(strCol) = objTarget
            End Set
        End Property
        
        Public Property S_Cod() As Short
            Get
                Dim strCol As Data.DataColumn = Me.dt740_258.S_CodColumn
                Dim objReturn As Object = MyBase.Item(strCol)
                Dim strReturn As Short = MyBase.GetFieldShort(objReturn,Me.dt740_258.S_CodColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(strCol), objReturn) Then MyBase.Item(strCol) = objReturn
                Return strReturn
            End Get
            Set
                Dim ValoriPossibili As String = "0|1|2"
                If Not (ValoriPossibili.Contains(value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S_Cod della tabella 740_258", value.ToString))
                Else
                    Dim strCol As Data.DataColumn = Me.dt740_258.S_CodColumn
                    Dim objTarget As Object = MyBase.Item(strCol)
                    MyBase.SetField(objTarget, value, Me.dt740_258.S_CodColumn.ColumnName)
                    MyBase.Item(strCol) = objTarget
                End If
            End Set
        End Property
        
        Public Property S_Data() As String
            Get
                Dim strCol As Data.DataColumn = Me.dt740_258.S_DataColumn
                Dim objReturn As Object = MyBase.Item(strCol)
                Dim strReturn As String = MyBase.GetFieldString(objReturn,Me.dt740_258.S_DataColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(strCol), objReturn) Then MyBase.Item(strCol) = objReturn
                Return strReturn
            End Get
            Set
                Dim strCol As Data.DataColumn = Me.dt740_258.S_DataColumn
                Dim objTarget As Object = MyBase.Item(strCol)
                MyBase.SetField(objTarget, value, Me.dt740_258.S_DataColumn.ColumnName)
                MyBase.Item(strCol) = objTarget
            End Set
        End Property
        
        Public Property S_Imp() As Long
            Get
                Dim strCol As Data.DataColumn = Me.dt740_258.S_ImpColumn
                Dim objReturn As Object = MyBase.Item(strCol)
                Dim strReturn As Long = MyBase.GetFieldlong(objReturn,Me.dt740_258.S_ImpColumn.ColumnName,False)
                If Not Object.Equals(MyBase.Item(strCol), objReturn) Then MyBase.Item(strCol) = objReturn
                Return strReturn
            End Get
            Set
                Dim strCol As Data.DataColumn = Me.dt740_258.S_ImpColumn
                Dim objTarget As Object = MyBase.Item(strCol)
                MyBase.SetField(objTarget, value, Me.dt740_258.S_ImpColumn.ColumnName)
                MyBase.Item(strCol) = objTarget
            End Set
        End Property
        
        Public ReadOnly Property S_Imp(ByVal bolNegative As Boolean) As Long
            Get
                Dim strCol As Data.DataColumn = Me.dt740_258.S_ImpColumn
                Dim objReturn As Object = MyBase.Item(strCol)
                Dim strReturn As Long = MyBase.GetFieldlong(objReturn,Me.dt740_258.S_ImpColumn.ColumnName,bolNegative)
                If Not Object.Equals(MyBase.Item(strCol), objReturn) Then MyBase.Item(strCol) = objReturn
                Return strReturn
            End Get
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                Dim strCol As Data.DataColumn = Me.dt740_258.Sys_NumArcColumn
                Dim objReturn As Object = MyBase.Item(strCol)
                Dim strReturn As String = MyBase.GetFieldString(objReturn,Me.dt740_258.Sys_NumArcColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(strCol), objReturn) Then MyBase.Item(strCol) = objReturn
                Return strReturn
            End Get
            Set
                Dim strCol As Data.DataColumn = Me.dt740_258.Sys_NumArcColumn
                Dim objTarget As Object = MyBase.Item(strCol)
                MyBase.SetField(objTarget, value, Me.dt740_258.Sys_NumArcColumn.ColumnName)
                MyBase.Item(strCol) = objTarget
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Dim strCol As Data.DataColumn = Me.dt740_258.Sys_IdentityColumn
                Dim objReturn As Object = MyBase.Item(strCol)
                Dim strReturn As Integer = MyBase.GetFieldInt(objReturn,Me.dt740_258.Sys_IdentityColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(strCol), objReturn) Then MyBase.Item(strCol) = objReturn
                Return strReturn
            End Get
            Set
                Dim strCol As Data.DataColumn = Me.dt740_258.Sys_IdentityColumn
                Dim objTarget As Object = MyBase.Item(strCol)
                MyBase.SetField(objTarget, value, Me.dt740_258.Sys_IdentityColumn.ColumnName)
                MyBase.Item(strCol) = objTarget
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                Dim strCol As Data.DataColumn = Me.dt740_258.Sys_NumDicColumn
                Dim objReturn As Object = MyBase.Item(strCol)
                Dim strReturn As Integer = MyBase.GetFieldInt(objReturn,Me.dt740_258.Sys_NumDicColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(strCol), objReturn) Then MyBase.Item(strCol) = objReturn
                Return strReturn
            End Get
            Set
                Dim strCol As Data.DataColumn = Me.dt740_258.Sys_NumDicColumn
                Dim objTarget As Object = MyBase.Item(strCol)
                MyBase.SetField(objTarget, value, Me.dt740_258.Sys_NumDicColumn.ColumnName)
                MyBase.Item(strCol) = objTarget
            End Set
        End Property
        
    End Class
    
End Class
