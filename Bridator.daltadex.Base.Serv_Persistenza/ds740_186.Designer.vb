Option Strict Off
Option Explicit On

'''<summary>
'''Represents strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_186
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Private dt740_186 As _740_186DataTable
    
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
            If (Not (ds.Tables("740_186")) Is Nothing) Then
                MyBase.Tables.Add(New _740_186DataTable(ds.Tables("740_186")))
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
        Me.dt740_186 = CType(MyBase.Tables("740_186"),_740_186DataTable)
        If (Not (Me.dt740_186) Is Nothing) Then
            Me.dt740_186.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "ds740_186"
        Me.EnforceConstraints = true
        Me.dt740_186 = New _740_186DataTable()
        MyBase.Tables.Add(Me.dt740_186)
    End Sub
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    Public Function GetTabellaByType(objtype As System.Type) As Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        For Each Tabella As Global.System.Data.DataTable In MyBase.Tables
            If object.equals(Tabella.GetType,objtype ) Then
                Return CType(Tabella,Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function
    
    Public ReadOnly Property _740_186() As _740_186DataTable
        Get
            Return Me.dt740_186
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ds740_186 = CType(MyBase.Clone,ds740_186)
        cln.InitVars
        Return cln
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_186DataTable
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
        
        Private dcCalcolo As Global.System.Data.DataColumn
        
        Private dcAnnoForm As Global.System.Data.DataColumn
        
        Private dcCodCred As Global.System.Data.DataColumn
        
        Private dcAnnoRif As Global.System.Data.DataColumn
        
        Private dcResiduo As Global.System.Data.DataColumn
        
        Private dcCreUtil As Global.System.Data.DataColumn
        
        Private dcResiduo3112 As Global.System.Data.DataColumn
        
        Private dcCalResiduo3112 As Global.System.Data.DataColumn
        
        Private dcSys_NumArc As Global.System.Data.DataColumn
        
        Private dcSys_Identity As Global.System.Data.DataColumn
        
        Private dcSys_NumDic As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("740_186")
            Me.InitClass
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub
        
        Friend Sub New(table As Global.System.Data.DataTable)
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
            Me.dcCalcolo = MyBase.Columns("Calcolo")
            Me.dcAnnoForm = MyBase.Columns("AnnoForm")
            Me.dcCodCred = MyBase.Columns("CodCred")
            Me.dcAnnoRif = MyBase.Columns("AnnoRif")
            Me.dcResiduo = MyBase.Columns("Residuo")
            Me.dcCreUtil = MyBase.Columns("CreUtil")
            Me.dcResiduo3112 = MyBase.Columns("Residuo3112")
            Me.dcCalResiduo3112 = MyBase.Columns("CalResiduo3112")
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
            Me.dcChiaveMov = New Global.System.Data.DataColumn("ChiaveMov", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiaveMov)
            Me.dcCalcolo = New Global.System.Data.DataColumn("Calcolo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcolo)
            Me.dcAnnoForm = New Global.System.Data.DataColumn("AnnoForm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcAnnoForm.MaxLength = 4
            MyBase.Columns.Add(Me.dcAnnoForm)
            Me.dcCodCred = New Global.System.Data.DataColumn("CodCred", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodCred.MaxLength = 2
            MyBase.Columns.Add(Me.dcCodCred)
            Me.dcAnnoRif = New Global.System.Data.DataColumn("AnnoRif", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcAnnoRif.MaxLength = 4
            MyBase.Columns.Add(Me.dcAnnoRif)
            Me.dcResiduo = New Global.System.Data.DataColumn("Residuo", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcResiduo)
            Me.dcCreUtil = New Global.System.Data.DataColumn("CreUtil", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCreUtil)
            Me.dcResiduo3112 = New Global.System.Data.DataColumn("Residuo3112", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcResiduo3112)
            Me.dcCalResiduo3112 = New Global.System.Data.DataColumn("CalResiduo3112", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalResiduo3112)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Uqc740_186", New Global.System.Data.DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc}, true))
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
        
        Public ReadOnly Property CalcoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalcolo
            End Get
        End Property
        
        Public ReadOnly Property AnnoFormColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoForm
            End Get
        End Property
        
        Public ReadOnly Property CodCredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodCred
            End Get
        End Property
        
        Public ReadOnly Property AnnoRifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnnoRif
            End Get
        End Property
        
        Public ReadOnly Property ResiduoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcResiduo
            End Get
        End Property
        
        Public ReadOnly Property CreUtilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreUtil
            End Get
        End Property
        
        Public ReadOnly Property Residuo3112Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcResiduo3112
            End Get
        End Property
        
        Public ReadOnly Property CalResiduo3112Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalResiduo3112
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
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_186Row
            Get
                Return CType(Me.Rows(index),_740_186Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _740_186DataTable = CType(MyBase.Clone,_740_186DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_740_186Row() As _740_186Row
            Return CType(Me.NewRow,_740_186Row)
        End Function
        
        Public Sub Remove_740_186Row(ByVal row As _740_186Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_740_186Row(ByVal row As _740_186Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _740_186Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_740_186Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_186Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}),_740_186Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_186Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt740_186 As _740_186DataTable
        
        Friend Sub New(rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_186 = CType(Me.Table,_740_186DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Dim tmp As Object = Me(Me.dt740_186.FLAGColumn)
                FLAG = MyBase.GetFieldString(tmp,Me.dt740_186.FLAGColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_186.FLAGColumn), tmp) Then Me(Me.dt740_186.FLAGColumn) = tmp
            End Get
            Set
                Dim tmp As Object = Me(Me.dt740_186.FLAGColumn)
                MyBase.SetField(Of String)(tmp, value,Me.dt740_186.FLAGColumn.ColumnName)
                Me(Me.dt740_186.FLAGColumn) = tmp
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Dim tmp As Object = Me(Me.dt740_186.DatVarColumn)
                DatVar = MyBase.GetFieldString(tmp,Me.dt740_186.DatVarColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_186.DatVarColumn), tmp) Then Me(Me.dt740_186.DatVarColumn) = tmp
            End Get
            Set
                Dim tmp As Object = Me(Me.dt740_186.DatVarColumn)
                MyBase.SetField(Of String)(tmp, value,Me.dt740_186.DatVarColumn.ColumnName)
                Me(Me.dt740_186.DatVarColumn) = tmp
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Dim tmp As Object = Me(Me.dt740_186.OraVarColumn)
                OraVar = MyBase.GetFieldString(tmp,Me.dt740_186.OraVarColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_186.OraVarColumn), tmp) Then Me(Me.dt740_186.OraVarColumn) = tmp
            End Get
            Set
                Dim tmp As Object = Me(Me.dt740_186.OraVarColumn)
                MyBase.SetField(Of String)(tmp, value,Me.dt740_186.OraVarColumn.ColumnName)
                Me(Me.dt740_186.OraVarColumn) = tmp
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Dim tmp As Object = Me(Me.dt740_186.FlagEditColumn)
                FlagEdit = MyBase.GetFieldString(tmp,Me.dt740_186.FlagEditColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_186.FlagEditColumn), tmp) Then Me(Me.dt740_186.FlagEditColumn) = tmp
            End Get
            Set
                Dim tmp As Object = Me(Me.dt740_186.FlagEditColumn)
                MyBase.SetField(Of String)(tmp, value,Me.dt740_186.FlagEditColumn.ColumnName)
                Me(Me.dt740_186.FlagEditColumn) = tmp
            End Set
        End Property
        
        Public Property ChiavePadreDic() As String
            Get
                Dim tmp As Object = Me(Me.dt740_186.ChiavePadreDicColumn)
                ChiavePadreDic = MyBase.GetFieldString(tmp,Me.dt740_186.ChiavePadreDicColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_186.ChiavePadreDicColumn), tmp) Then Me(Me.dt740_186.ChiavePadreDicColumn) = tmp
            End Get
            Set
                Dim tmp As Object = Me(Me.dt740_186.ChiavePadreDicColumn)
                MyBase.SetField(Of String)(tmp, value,Me.dt740_186.ChiavePadreDicColumn.ColumnName)
                Me(Me.dt740_186.ChiavePadreDicColumn) = tmp
            End Set
        End Property
        
        Public Property ChiavePadreCustom() As String
            Get
                Dim tmp As Object = Me(Me.dt740_186.ChiavePadreCustomColumn)
                ChiavePadreCustom = MyBase.GetFieldString(tmp,Me.dt740_186.ChiavePadreCustomColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_186.ChiavePadreCustomColumn), tmp) Then Me(Me.dt740_186.ChiavePadreCustomColumn) = tmp
            End Get
            Set
                Dim tmp As Object = Me(Me.dt740_186.ChiavePadreCustomColumn)
                MyBase.SetField(Of String)(tmp, value,Me.dt740_186.ChiavePadreCustomColumn.ColumnName)
                Me(Me.dt740_186.ChiavePadreCustomColumn) = tmp
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Dim tmp As Object = Me(Me.dt740_186.ChiaveCustomColumn)
                ChiaveCustom = MyBase.GetFieldString(tmp,Me.dt740_186.ChiaveCustomColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_186.ChiaveCustomColumn), tmp) Then Me(Me.dt740_186.ChiaveCustomColumn) = tmp
            End Get
            Set
                Dim tmp As Object = Me(Me.dt740_186.ChiaveCustomColumn)
                MyBase.SetField(Of String)(tmp, value,Me.dt740_186.ChiaveCustomColumn.ColumnName)
                Me(Me.dt740_186.ChiaveCustomColumn) = tmp
            End Set
        End Property
        
        Public Property ChiaveMov() As String
            Get
                Dim tmp As Object = Me(Me.dt740_186.ChiaveMovColumn)
                ChiaveMov = MyBase.GetFieldString(tmp,Me.dt740_186.ChiaveMovColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_186.ChiaveMovColumn), tmp) Then Me(Me.dt740_186.ChiaveMovColumn) = tmp
            End Get
            Set
                Dim tmp As Object = Me(Me.dt740_186.ChiaveMovColumn)
                MyBase.SetField(Of String)(tmp, value,Me.dt740_186.ChiaveMovColumn.ColumnName)
                Me(Me.dt740_186.ChiaveMovColumn) = tmp
            End Set
        End Property
        
        Public Property Calcolo() As Short
            Get
                Dim tmp As Object = Me(Me.dt740_186.CalcoloColumn)
                Calcolo = MyBase.GetFieldShort(tmp,Me.dt740_186.CalcoloColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_186.CalcoloColumn), tmp) Then Me(Me.dt740_186.CalcoloColumn) = tmp
            End Get
            Set
                Dim tmp As Object = Me(Me.dt740_186.CalcoloColumn)
                MyBase.SetField(Of Short)(tmp, value,Me.dt740_186.CalcoloColumn.ColumnName)
                Me(Me.dt740_186.CalcoloColumn) = tmp
            End Set
        End Property
        
        Public Property AnnoForm() As String
            Get
                Dim tmp As Object = Me(Me.dt740_186.AnnoFormColumn)
                AnnoForm = MyBase.GetFieldString(tmp,Me.dt740_186.AnnoFormColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_186.AnnoFormColumn), tmp) Then Me(Me.dt740_186.AnnoFormColumn) = tmp
            End Get
            Set
                Dim tmp As Object = Me(Me.dt740_186.AnnoFormColumn)
                MyBase.SetField(Of String)(tmp, value,Me.dt740_186.AnnoFormColumn.ColumnName)
                Me(Me.dt740_186.AnnoFormColumn) = tmp
            End Set
        End Property
        
        Public Property CodCred() As String
            Get
                Dim tmp As Object = Me(Me.dt740_186.CodCredColumn)
                CodCred = MyBase.GetFieldString(tmp,Me.dt740_186.CodCredColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_186.CodCredColumn), tmp) Then Me(Me.dt740_186.CodCredColumn) = tmp
            End Get
            Set
                Dim tmp As Object = Me(Me.dt740_186.CodCredColumn)
                MyBase.SetField(Of String)(tmp, value,Me.dt740_186.CodCredColumn.ColumnName)
                Me(Me.dt740_186.CodCredColumn) = tmp
            End Set
        End Property
        
        Public Property AnnoRif() As String
            Get
                Dim tmp As Object = Me(Me.dt740_186.AnnoRifColumn)
                AnnoRif = MyBase.GetFieldString(tmp,Me.dt740_186.AnnoRifColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_186.AnnoRifColumn), tmp) Then Me(Me.dt740_186.AnnoRifColumn) = tmp
            End Get
            Set
                Dim tmp As Object = Me(Me.dt740_186.AnnoRifColumn)
                MyBase.SetField(Of String)(tmp, value,Me.dt740_186.AnnoRifColumn.ColumnName)
                Me(Me.dt740_186.AnnoRifColumn) = tmp
            End Set
        End Property
        
        Public Overloads Property Residuo() As Long
            Get
                Dim tmp As Object = Me(Me.dt740_186.ResiduoColumn)
                Residuo = MyBase.GetFieldlong(tmp,Me.dt740_186.ResiduoColumn.ColumnName,False)
                If Not Object.Equals(Me(Me.dt740_186.ResiduoColumn), tmp) Then Me(Me.dt740_186.ResiduoColumn) = tmp
            End Get
            Set
                Dim tmp As Object = Me(Me.dt740_186.ResiduoColumn)
                MyBase.SetField(Of Long)(tmp, value,Me.dt740_186.ResiduoColumn.ColumnName)
                Me(Me.dt740_186.ResiduoColumn) = tmp
            End Set
        End Property
        
        <Global.System.Runtime.CompilerServices.IndexerName("Residuo")>  _
        Public Overloads ReadOnly Property Residuo(ByVal bolNegative As Boolean) As Long
            Get
                Dim tmp As Object = Me(Me.dt740_186.ResiduoColumn)
                Residuo = MyBase.GetFieldlong(tmp,Me.dt740_186.ResiduoColumn.ColumnName,bolNegative)
                If Not Object.Equals(Me(Me.dt740_186.ResiduoColumn), tmp) Then Me(Me.dt740_186.ResiduoColumn) = tmp
            End Get
        End Property
        
        Public Overloads Property CreUtil() As Long
            Get
                Dim tmp As Object = Me(Me.dt740_186.CreUtilColumn)
                CreUtil = MyBase.GetFieldlong(tmp,Me.dt740_186.CreUtilColumn.ColumnName,False)
                If Not Object.Equals(Me(Me.dt740_186.CreUtilColumn), tmp) Then Me(Me.dt740_186.CreUtilColumn) = tmp
            End Get
            Set
                Dim tmp As Object = Me(Me.dt740_186.CreUtilColumn)
                MyBase.SetField(Of Long)(tmp, value,Me.dt740_186.CreUtilColumn.ColumnName)
                Me(Me.dt740_186.CreUtilColumn) = tmp
            End Set
        End Property
        
        Public Overloads ReadOnly Property CreUtil(ByVal bolNegative As Boolean) As Long
            Get
                Dim tmp As Object = Me(Me.dt740_186.CreUtilColumn)
                CreUtil = MyBase.GetFieldlong(tmp,Me.dt740_186.CreUtilColumn.ColumnName,bolNegative)
                If Not Object.Equals(Me(Me.dt740_186.CreUtilColumn), tmp) Then Me(Me.dt740_186.CreUtilColumn) = tmp
            End Get
        End Property
        
        Public Overloads Property Residuo3112() As Long
            Get
                Dim tmp As Object = Me(Me.dt740_186.Residuo3112Column)
                Residuo3112 = MyBase.GetFieldlong(tmp,Me.dt740_186.Residuo3112Column.ColumnName,False)
                If Not Object.Equals(Me(Me.dt740_186.Residuo3112Column), tmp) Then Me(Me.dt740_186.Residuo3112Column) = tmp
            End Get
            Set
                Dim tmp As Object = Me(Me.dt740_186.Residuo3112Column)
                MyBase.SetField(Of Long)(tmp, value,Me.dt740_186.Residuo3112Column.ColumnName)
                Me(Me.dt740_186.Residuo3112Column) = tmp
            End Set
        End Property
        
        Public Overloads ReadOnly Property Residuo3112(ByVal bolNegative As Boolean) As Long
            Get
                Dim tmp As Object = Me(Me.dt740_186.Residuo3112Column)
                Residuo3112 = MyBase.GetFieldlong(tmp,Me.dt740_186.Residuo3112Column.ColumnName,bolNegative)
                If Not Object.Equals(Me(Me.dt740_186.Residuo3112Column), tmp) Then Me(Me.dt740_186.Residuo3112Column) = tmp
            End Get
        End Property
        
        Public Property CalResiduo3112() As Short
            Get
                Dim tmp As Object = Me(Me.dt740_186.CalResiduo3112Column)
                CalResiduo3112 = MyBase.GetFieldShort(tmp,Me.dt740_186.CalResiduo3112Column.ColumnName)
                If Not Object.Equals(Me(Me.dt740_186.CalResiduo3112Column), tmp) Then Me(Me.dt740_186.CalResiduo3112Column) = tmp
            End Get
            Set
                Dim tmp As Object = Me(Me.dt740_186.CalResiduo3112Column)
                MyBase.SetField(Of Short)(tmp, value,Me.dt740_186.CalResiduo3112Column.ColumnName)
                Me(Me.dt740_186.CalResiduo3112Column) = tmp
            End Set
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                Dim tmp As Object = Me(Me.dt740_186.Sys_NumArcColumn)
                Sys_NumArc = MyBase.GetFieldString(tmp,Me.dt740_186.Sys_NumArcColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_186.Sys_NumArcColumn), tmp) Then Me(Me.dt740_186.Sys_NumArcColumn) = tmp
            End Get
            Set
                Dim tmp As Object = Me(Me.dt740_186.Sys_NumArcColumn)
                MyBase.SetField(Of String)(tmp, value,Me.dt740_186.Sys_NumArcColumn.ColumnName)
                Me(Me.dt740_186.Sys_NumArcColumn) = tmp
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Dim tmp As Object = Me(Me.dt740_186.Sys_IdentityColumn)
                Sys_Identity = MyBase.GetFieldInt(tmp,Me.dt740_186.Sys_IdentityColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_186.Sys_IdentityColumn), tmp) Then Me(Me.dt740_186.Sys_IdentityColumn) = tmp
            End Get
            Set
                Dim tmp As Object = Me(Me.dt740_186.Sys_IdentityColumn)
                MyBase.SetField(Of Integer)(tmp, value,Me.dt740_186.Sys_IdentityColumn.ColumnName)
                Me(Me.dt740_186.Sys_IdentityColumn) = tmp
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                Dim tmp As Object = Me(Me.dt740_186.Sys_NumDicColumn)
                Sys_NumDic = MyBase.GetFieldInt(tmp,Me.dt740_186.Sys_NumDicColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_186.Sys_NumDicColumn), tmp) Then Me(Me.dt740_186.Sys_NumDicColumn) = tmp
            End Get
            Set
                Dim tmp As Object = Me(Me.dt740_186.Sys_NumDicColumn)
                MyBase.SetField(Of Integer)(tmp, value,Me.dt740_186.Sys_NumDicColumn.ColumnName)
                Me(Me.dt740_186.Sys_NumDicColumn) = tmp
            End Set
        End Property
    End Class
    
End Class
