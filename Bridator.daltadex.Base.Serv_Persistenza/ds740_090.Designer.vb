Imports Bridator.Framework.Base.Serv_DefBase

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_090
    Inherits DataSetBase
    
    Private dt740_090 As _740_090DataTable
    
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
            If (Not (ds.Tables("740_090")) Is Nothing) Then
                MyBase.Tables.Add(New _740_090DataTable(ds.Tables("740_090")))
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
        Me.dt740_090 = CType(MyBase.Tables("740_090"),_740_090DataTable)
        If (Not (Me.dt740_090) Is Nothing) Then
            Me.dt740_090.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "ds740_090"
        Me.EnforceConstraints = true
        Me.dt740_090 = New _740_090DataTable()
        MyBase.Tables.Add(Me.dt740_090)
    End Sub
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dt As Data.DataTable
        For Each dt In Me.Tables
            If Equals(dt.GetType(), objtype) Then
                Return CType(dt, DataTableBase)
            End If
        Next
        Return Nothing
    End Function
    
    Public ReadOnly Property _740_090() As _740_090DataTable
        Get
            Return Me.dt740_090
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ds740_090 = CType(MyBase.Clone,ds740_090)
        cln.InitVars
        Return cln
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_090DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        
        Private dcFLAG As Global.System.Data.DataColumn
        
        Private dcDatVar As Global.System.Data.DataColumn
        
        Private dcOraVar As Global.System.Data.DataColumn
        
        Private dcFlagEdit As Global.System.Data.DataColumn
        
        Private dcChiavePadreDic As Global.System.Data.DataColumn
        
        Private dcChiavePadreCustom As Global.System.Data.DataColumn
        
        Private dcChiaveCustom As Global.System.Data.DataColumn
        
        Private dcM81Quadro As Global.System.Data.DataColumn
        
        Private dcM81Rigo As Global.System.Data.DataColumn
        
        Private dcM81NumMod As Global.System.Data.DataColumn
        
        Private dcM81RitOrd As Global.System.Data.DataColumn
        
        Private dcM81Altro As Global.System.Data.DataColumn
        
        Private dcSys_NumArc As Global.System.Data.DataColumn
        
        Private dcSys_Identity As Global.System.Data.DataColumn
        
        Private dcSys_NumDic As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("740_090")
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
            Me.dcM81Quadro = MyBase.Columns("M81Quadro")
            Me.dcM81Rigo = MyBase.Columns("M81Rigo")
            Me.dcM81NumMod = MyBase.Columns("M81NumMod")
            Me.dcM81RitOrd = MyBase.Columns("M81RitOrd")
            Me.dcM81Altro = MyBase.Columns("M81Altro")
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
            Me.dcM81Quadro = New Global.System.Data.DataColumn("M81Quadro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcM81Quadro.MaxLength = 2
            MyBase.Columns.Add(Me.dcM81Quadro)
            Me.dcM81Rigo = New Global.System.Data.DataColumn("M81Rigo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM81Rigo)
            Me.dcM81NumMod = New Global.System.Data.DataColumn("M81NumMod", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM81NumMod)
            Me.dcM81RitOrd = New Global.System.Data.DataColumn("M81RitOrd", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM81RitOrd)
            Me.dcM81Altro = New Global.System.Data.DataColumn("M81Altro", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM81Altro)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Uqc740_090", New Global.System.Data.DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, true))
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
        
        Public ReadOnly Property M81QuadroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcM81Quadro
            End Get
        End Property
        
        Public ReadOnly Property M81RigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcM81Rigo
            End Get
        End Property
        
        Public ReadOnly Property M81NumModColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcM81NumMod
            End Get
        End Property
        
        Public ReadOnly Property M81RitOrdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcM81RitOrd
            End Get
        End Property
        
        Public ReadOnly Property M81AltroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcM81Altro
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
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_090Row
            Get
                Return CType(Me.Rows(index),_740_090Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _740_090DataTable = CType(MyBase.Clone,_740_090DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_740_090Row() As _740_090Row
            Return CType(Me.NewRow,_740_090Row)
        End Function
        
        Public Sub Remove_740_090Row(ByVal row As _740_090Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_740_090Row(ByVal row As _740_090Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _740_090Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_740_090Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_090Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}),_740_090Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_090Row
        Inherits DataRowBase
        
        Private dt740_090 As _740_090DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_090 = CType(Me.Table,_740_090DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Dim columnIndex As Global.System.Data.DataColumn = Me.dt740_090.FLAGColumn
                Dim pFLAG As Object = Me(columnIndex)
                FLAG = Me.GetFieldString(Of Object)(pFLAG, Me.dt740_090.FLAGColumn.ColumnName)
                If Not Object.Equals(Me(columnIndex), pFLAG) Then Me(columnIndex) = pFLAG
            End Get
            Set
                Dim columnIndex As Global.System.Data.DataColumn = Me.dt740_090.FLAGColumn
                Dim pFLAG As Object = Me(columnIndex)
                Me.SetField(Of String)(pFLAG, value, Me.dt740_090.FLAGColumn.ColumnName)
                Me(columnIndex) = pFLAG
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Dim columnIndex As Global.System.Data.DataColumn = Me.dt740_090.DatVarColumn
                Dim pDatVar As Object = Me(columnIndex)
                DatVar = Me.GetFieldString(Of Object)(pDatVar, Me.dt740_090.DatVarColumn.ColumnName)
                If Not Object.Equals(Me(columnIndex), pDatVar) Then Me(columnIndex) = pDatVar
            End Get
            Set
                Dim columnIndex As Global.System.Data.DataColumn = Me.dt740_090.DatVarColumn
                Dim pDatVar As Object = Me(columnIndex)
                Me.SetField(Of String)(pDatVar, value, Me.dt740_090.DatVarColumn.ColumnName)
                Me(columnIndex) = pDatVar
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Dim columnIndex As Global.System.Data.DataColumn = Me.dt740_090.OraVarColumn
                Dim pOraVar As Object = Me(columnIndex)
                OraVar = Me.GetFieldString(Of Object)(pOraVar, Me.dt740_090.OraVarColumn.ColumnName)
                If Not Object.Equals(Me(columnIndex), pOraVar) Then Me(columnIndex) = pOraVar
            End Get
            Set
                Dim columnIndex As Global.System.Data.DataColumn = Me.dt740_090.OraVarColumn
                Dim pOraVar As Object = Me(columnIndex)
                Me.SetField(Of String)(pOraVar, value, Me.dt740_090.OraVarColumn.ColumnName)
                Me(columnIndex) = pOraVar
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Dim columnIndex As Global.System.Data.DataColumn = Me.dt740_090.FlagEditColumn
                Dim pFlagEdit As Object = Me(columnIndex)
                FlagEdit = Me.GetFieldString(Of Object)(pFlagEdit, Me.dt740_090.FlagEditColumn.ColumnName)
                If Not Object.Equals(Me(columnIndex), pFlagEdit) Then Me(columnIndex) = pFlagEdit
            End Get
            Set
                Dim columnIndex As Global.System.Data.DataColumn = Me.dt740_090.FlagEditColumn
                Dim pFlagEdit As Object = Me(columnIndex)
                Me.SetField(Of String)(pFlagEdit, value, Me.dt740_090.FlagEditColumn.ColumnName)
                Me(columnIndex) = pFlagEdit
            End Set
        End Property
        
        Public Property ChiavePadreDic() As String
            Get
                Dim columnIndex As Global.System.Data.DataColumn = Me.dt740_090.ChiavePadreDicColumn
                Dim pChiavePadreDic As Object = Me(columnIndex)
                ChiavePadreDic = Me.GetFieldString(Of Object)(pChiavePadreDic, Me.dt740_090.ChiavePadreDicColumn.ColumnName)
                If Not Object.Equals(Me(columnIndex), pChiavePadreDic) Then Me(columnIndex) = pChiavePadreDic
            End Get
            Set
                Dim columnIndex As Global.System.Data.DataColumn = Me.dt740_090.ChiavePadreDicColumn
                Dim pChiavePadreDic As Object = Me(columnIndex)
                Me.SetField(Of String)(pChiavePadreDic, value, Me.dt740_090.ChiavePadreDicColumn.ColumnName)
                Me(columnIndex) = pChiavePadreDic
            End Set
        End Property
        
        Public Property ChiavePadreCustom() As String
            Get
                Dim columnIndex As Global.System.Data.DataColumn = Me.dt740_090.ChiavePadreCustomColumn
                Dim pChiavePadreCustom As Object = Me(columnIndex)
                ChiavePadreCustom = Me.GetFieldString(Of Object)(pChiavePadreCustom, Me.dt740_090.ChiavePadreCustomColumn.ColumnName)
                If Not Object.Equals(Me(columnIndex), pChiavePadreCustom) Then Me(columnIndex) = pChiavePadreCustom
            End Get
            Set
                Dim columnIndex As Global.System.Data.DataColumn = Me.dt740_090.ChiavePadreCustomColumn
                Dim pChiavePadreCustom As Object = Me(columnIndex)
                Me.SetField(Of String)(pChiavePadreCustom, value, Me.dt740_090.ChiavePadreCustomColumn.ColumnName)
                Me(columnIndex) = pChiavePadreCustom
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Dim columnIndex As Global.System.Data.DataColumn = Me.dt740_090.ChiaveCustomColumn
                Dim pChiaveCustom As Object = Me(columnIndex)
                ChiaveCustom = Me.GetFieldString(Of Object)(pChiaveCustom, Me.dt740_090.ChiaveCustomColumn.ColumnName)
                If Not Object.Equals(Me(columnIndex), pChiaveCustom) Then Me(columnIndex) = pChiaveCustom
            End Get
            Set
                Dim columnIndex As Global.System.Data.DataColumn = Me.dt740_090.ChiaveCustomColumn
                Dim pChiaveCustom As Object = Me(columnIndex)
                Me.SetField(Of String)(pChiaveCustom, value, Me.dt740_090.ChiaveCustomColumn.ColumnName)
                Me(columnIndex) = pChiaveCustom
            End Set
        End Property
        
        Public Property M81Quadro() As String
            Get
                Dim columnIndex As Global.System.Data.DataColumn = Me.dt740_090.M81QuadroColumn
                Dim pM81Quadro As Object = Me(columnIndex)
                M81Quadro = Me.GetFieldString(Of Object)(pM81Quadro, Me.dt740_090.M81QuadroColumn.ColumnName)
                If Not Object.Equals(Me(columnIndex), pM81Quadro) Then Me(columnIndex) = pM81Quadro
            End Get
            Set
                Dim columnIndex As Global.System.Data.DataColumn = Me.dt740_090.M81QuadroColumn
                Dim pM81Quadro As Object = Me(columnIndex)
                Me.SetField(Of String)(pM81Quadro, value, Me.dt740_090.M81QuadroColumn.ColumnName)
                Me(columnIndex) = pM81Quadro
            End Set
        End Property
        
        Public Property M81Rigo() As Short
            Get
                Dim columnIndex As Global.System.Data.DataColumn = Me.dt740_090.M81RigoColumn
                Dim pM81Rigo As Object = Me(columnIndex)
                M81Rigo = Me.GetFieldShort(Of Object)(pM81Rigo, Me.dt740_090.M81RigoColumn.ColumnName)
                If Not Object.Equals(Me(columnIndex), pM81Rigo) Then Me(columnIndex) = pM81Rigo
            End Get
            Set
                Dim columnIndex As Global.System.Data.DataColumn = Me.dt740_090.M81RigoColumn
                Dim pM81Rigo As Object = Me(columnIndex)
                Me.SetField(Of Short)(pM81Rigo, value, Me.dt740_090.M81RigoColumn.ColumnName)
                Me(columnIndex) = pM81Rigo
            End Set
        End Property
        
        Public Property M81NumMod() As Short
            Get
                Dim columnIndex As Global.System.Data.DataColumn = Me.dt740_090.M81NumModColumn
                Dim pM81NumMod As Object = Me(columnIndex)
                M81NumMod = Me.GetFieldShort(Of Object)(pM81NumMod, Me.dt740_090.M81NumModColumn.ColumnName)
                If Not Object.Equals(Me(columnIndex), pM81NumMod) Then Me(columnIndex) = pM81NumMod
            End Get
            Set
                Dim columnIndex As Global.System.Data.DataColumn = Me.dt740_090.M81NumModColumn
                Dim pM81NumMod As Object = Me(columnIndex)
                Me.SetField(Of Short)(pM81NumMod, value, Me.dt740_090.M81NumModColumn.ColumnName)
                Me(columnIndex) = pM81NumMod
            End Set
        End Property
        
        Public Property M81RitOrd() As Long
            Get
                Dim columnIndex As Global.System.Data.DataColumn = Me.dt740_090.M81RitOrdColumn
                Dim pM81RitOrd As Object = Me(columnIndex)
                M81RitOrd = Me.GetFieldlong(Of Object)(pM81RitOrd, Me.dt740_090.M81RitOrdColumn.ColumnName, false)
                If Not Object.Equals(Me(columnIndex), pM81RitOrd) Then Me(columnIndex) = pM81RitOrd
            End Get
            Set
                Dim columnIndex As Global.System.Data.DataColumn = Me.dt740_090.M81RitOrdColumn
                Dim pM81RitOrd As Object = Me(columnIndex)
                Me.SetField(Of Long)(pM81RitOrd, value, Me.dt740_090.M81RitOrdColumn.ColumnName)
                Me(columnIndex) = pM81RitOrd
            End Set
        End Property
        
        Public ReadOnly Property M81RitOrd(ByVal bolNegative As Boolean) As Long
            Get
                Dim columnIndex As Global.System.Data.DataColumn = Me.dt740_090.M81RitOrdColumn
                Dim pM81RitOrd As Object = Me(columnIndex)
                M81RitOrd = Me.GetFieldlong(Of Object)(pM81RitOrd, Me.dt740_090.M81RitOrdColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(columnIndex), pM81RitOrd) Then Me(columnIndex) = pM81RitOrd
            End Get
        End Property
        
        Public Property M81Altro() As Long
            Get
                Dim columnIndex As Global.System.Data.DataColumn = Me.dt740_090.M81AltroColumn
                Dim pM81Altro As Object = Me(columnIndex)
                M81Altro = Me.GetFieldlong(Of Object)(pM81Altro, Me.dt740_090.M81AltroColumn.ColumnName, false)
                If Not Object.Equals(Me(columnIndex), pM81Altro) Then Me(columnIndex) = pM81Altro
            End Get
            Set
                Dim columnIndex As Global.System.Data.DataColumn = Me.dt740_090.M81AltroColumn
                Dim pM81Altro As Object = Me(columnIndex)
                Me.SetField(Of Long)(pM81Altro, value, Me.dt740_090.M81AltroColumn.ColumnName)
                Me(columnIndex) = pM81Altro
            End Set
        End Property
        
        Public ReadOnly Property M81Altro(ByVal bolNegative As Boolean) As Long
            Get
                Dim columnIndex As Global.System.Data.DataColumn = Me.dt740_090.M81AltroColumn
                Dim pM81Altro As Object = Me(columnIndex)
                M81Altro = Me.GetFieldlong(Of Object)(pM81Altro, Me.dt740_090.M81AltroColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(columnIndex), pM81Altro) Then Me(columnIndex) = pM81Altro
            End Get
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                Dim columnIndex As Global.System.Data.DataColumn = Me.dt740_090.Sys_NumArcColumn
                Dim pSys_NumArc As Object = Me(columnIndex)
                Sys_NumArc = Me.GetFieldString(Of Object)(pSys_NumArc, Me.dt740_090.Sys_NumArcColumn.ColumnName)
                If Not Object.Equals(Me(columnIndex), pSys_NumArc) Then Me(columnIndex) = pSys_NumArc
            End Get
            Set
                Dim columnIndex As Global.System.Data.DataColumn = Me.dt740_090.Sys_NumArcColumn
                Dim pSys_NumArc As Object = Me(columnIndex)
                Me.SetField(Of String)(pSys_NumArc, value, Me.dt740_090.Sys_NumArcColumn.ColumnName)
                Me(columnIndex) = pSys_NumArc
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Dim columnIndex As Global.System.Data.DataColumn = Me.dt740_090.Sys_IdentityColumn
                Dim pSys_Identity As Object = Me(columnIndex)
                Sys_Identity = Me.GetFieldInt(Of Object)(pSys_Identity, Me.dt740_090.Sys_IdentityColumn.ColumnName)
                If Not Object.Equals(Me(columnIndex), pSys_Identity) Then Me(columnIndex) = pSys_Identity
            End Get
            Set
                Dim columnIndex As Global.System.Data.DataColumn = Me.dt740_090.Sys_IdentityColumn
                Dim pSys_Identity As Object = Me(columnIndex)
                Me.SetField(Of Integer)(pSys_Identity, value, Me.dt740_090.Sys_IdentityColumn.ColumnName)
                Me(columnIndex) = pSys_Identity
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                Dim columnIndex As Global.System.Data.DataColumn = Me.dt740_090.Sys_NumDicColumn
                Dim pSys_NumDic As Object = Me(columnIndex)
                Sys_NumDic = Me.GetFieldInt(Of Object)(pSys_NumDic, Me.dt740_090.Sys_NumDicColumn.ColumnName)
                If Not Object.Equals(Me(columnIndex), pSys_NumDic) Then Me(columnIndex) = pSys_NumDic
            End Get
            Set
                Dim columnIndex As Global.System.Data.DataColumn = Me.dt740_090.Sys_NumDicColumn
                Dim pSys_NumDic As Object = Me(columnIndex)
                Me.SetField(Of Integer)(pSys_NumDic, value, Me.dt740_090.Sys_NumDicColumn.ColumnName)
                Me(columnIndex) = pSys_NumDic
            End Set
        End Property
    End Class
    
End Class
