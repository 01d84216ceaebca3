'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(), _
 Global.System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_211
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Private dt740_211 As _740_211DataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If (Not strSchema Is Nothing) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not ds.Tables("740_211") Is Nothing) Then Tables.Add(New _740_211DataTable(ds.Tables("740_211")))
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If
        Me.GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()
        Me.dt740_211 = CType(Tables("740_211"), _740_211DataTable)
        If (Not Me.dt740_211 Is Nothing) Then Me.dt740_211.InitVars()
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds740_211"
        Me.EnforceConstraints = True
        Me.dt740_211 = New _740_211DataTable()
        Tables.Add(Me.dt740_211)
    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim Dt As DataTable
        For Each Dt In Me.Tables
            If Equals(Dt.GetType, objtype) Then
                Return Dt
            End If
        Next
        Return Nothing
    End Function


    Public ReadOnly Property _740_211() As _740_211DataTable
        Get
            Return Me.dt740_211
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_211 = CType(MyBase.Clone(), ds740_211)
        cln.InitVars()
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_211DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcVoci As DataColumn
        Private dcImpIres As DataColumn
        Private dcImpIrap As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        Friend Sub New()
            MyBase.New("740_211")
            InitClass()
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        Friend Sub New(ByVal table As DataTable)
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
            Me.dcVoci = MyBase.Columns("Voci")
            Me.dcImpIres = MyBase.Columns("ImpIres")
            Me.dcImpIrap = MyBase.Columns("ImpIrap")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveMov)
            Me.dcVoci = New DataColumn("Voci", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVoci.MaxLength = 60
            MyBase.Columns.Add(Me.dcVoci)
            Me.dcImpIres = New DataColumn("ImpIres", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImpIres)
            Me.dcImpIrap = New DataColumn("ImpIrap", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImpIrap)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)
            Me.Constraints.Add(New UniqueConstraint("Uqc740_211", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc}, True))
        End Sub

        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return Me.dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property VociColumn() As DataColumn
            Get
                Return Me.dcVoci
            End Get
        End Property

        Public ReadOnly Property ImpIresColumn() As DataColumn
            Get
                Return Me.dcImpIres
            End Get
        End Property

        Public ReadOnly Property ImpIrapColumn() As DataColumn
            Get
                Return Me.dcImpIrap
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_211Row
            Get
                Return CType(Me.Rows(index), _740_211Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim cln As _740_211DataTable = CType(MyBase.Clone(), _740_211DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_740_211Row() As _740_211Row
            Return CType(Me.NewRow(), _740_211Row)
        End Function

        Public Sub Remove_740_211Row(ByVal row As _740_211Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_740_211Row(ByVal row As _740_211Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_211Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_211Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_211Row
            Return DirectCast(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_211Row)
        End Function

    End Class

    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_211Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dt740_211 As _740_211DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_211 = CType(Me.Table, _740_211DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_211.FLAGColumn), Me.dt740_211.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_211.FLAGColumn), Value, Me.dt740_211.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_211.DatVarColumn), Me.dt740_211.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_211.DatVarColumn), Value, Me.dt740_211.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_211.OraVarColumn), Me.dt740_211.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_211.OraVarColumn), Value, Me.dt740_211.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_211.FlagEditColumn), Me.dt740_211.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_211.FlagEditColumn), Value, Me.dt740_211.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_211.ChiavePadreDicColumn), Me.dt740_211.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_211.ChiavePadreDicColumn), Value, Me.dt740_211.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_211.ChiavePadreCustomColumn), Me.dt740_211.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_211.ChiavePadreCustomColumn), Value, Me.dt740_211.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_211.ChiaveCustomColumn), Me.dt740_211.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_211.ChiaveCustomColumn), Value, Me.dt740_211.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_211.ChiaveMovColumn), Me.dt740_211.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_211.ChiaveMovColumn), Value, Me.dt740_211.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property Voci() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_211.VociColumn), Me.dt740_211.VociColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_211.VociColumn), Value, Me.dt740_211.VociColumn.ColumnName)
            End Set
        End Property

        Public Property ImpIres() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_211.ImpIresColumn), Me.dt740_211.ImpIresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_211.ImpIresColumn), Value, Me.dt740_211.ImpIresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpIres(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_211.ImpIresColumn), Me.dt740_211.ImpIresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpIrap() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_211.ImpIrapColumn), Me.dt740_211.ImpIrapColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_211.ImpIrapColumn), Value, Me.dt740_211.ImpIrapColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpIrap(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_211.ImpIrapColumn), Me.dt740_211.ImpIrapColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_211.Sys_NumArcColumn), Me.dt740_211.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_211.Sys_NumArcColumn), Value, Me.dt740_211.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt740_211.Sys_IdentityColumn), Me.dt740_211.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(Me.dt740_211.Sys_IdentityColumn), Value, Me.dt740_211.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt740_211.Sys_NumDicColumn), Me.dt740_211.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(Me.dt740_211.Sys_NumDicColumn), Value, Me.dt740_211.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
