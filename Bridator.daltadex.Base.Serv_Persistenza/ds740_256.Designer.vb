Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_256
    Inherits DataSetBase

    Private dt740_256 As _740_256DataTable

    Public Sub New()
        MyBase.New()

        Me.InitClass()
    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String

        strSchema = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As System.Data.DataSet

            ds = New System.Data.DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If Not ds.Tables("740_256") Is Nothing Then Me.Tables.Add(New _740_256DataTable(ds.Tables("740_256")))
            Me.DataSetName = (ds.DataSetName)
            Me.EnforceConstraints = (ds.EnforceConstraints)
            MyBase.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.InitClass()
        End If

        MyBase.GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()
        Me.dt740_256 = CType(MyBase.Tables.Item("740_256"), _740_256DataTable)
        If Not (Me.dt740_256 Is Nothing) Then Me.dt740_256.InitVars()
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds740_256"
        Me.EnforceConstraints = True

        Me.dt740_256 = New _740_256DataTable()
        Me.Tables.Add(Me.dt740_256)
    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim tbl As System.Data.DataTable

        For Each tbl In Me.Tables
            If Equals(tbl.GetType, objtype) Then Return CType(tbl, DataTableBase)
        Next

        Return Nothing
    End Function

#Region "Proprietà *********************************************************"
    Public ReadOnly Property _740_256() As _740_256DataTable
        Get
            Return Me.dt740_256
        End Get
    End Property
#End Region

    Public Overrides Function Clone() As System.Data.DataSet
        Dim ocopia As ds740_256 = CType(MyBase.Clone(), ds740_256)
        ocopia.InitVars()
        Return ocopia
    End Function

#Region "Classi ds740_256DataTable ********************************************"
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_256DataTable
        Inherits DataTableBase
        Implements IEnumerable

        Private dcFLAG As System.Data.DataColumn
        Private dcDatVar As System.Data.DataColumn
        Private dcOraVar As System.Data.DataColumn
        Private dcFlagEdit As System.Data.DataColumn
        Private dcChiavePadreDic As System.Data.DataColumn
        Private dcChiavePadreCustom As System.Data.DataColumn
        Private dcChiaveCustom As System.Data.DataColumn
        Private dcChiaveMov As System.Data.DataColumn
        Private dcCodFis As System.Data.DataColumn
        Private dcVoci As System.Data.DataColumn
        Private dcSaldo As System.Data.DataColumn
        Private dcSys_NumArc As System.Data.DataColumn
        Private dcSys_Identity As System.Data.DataColumn
        Private dcSys_NumDic As System.Data.DataColumn

        Friend Sub New()
            MyBase.New("740_256")

            Me.InitClass()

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
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
            Me.dcCodFis = MyBase.Columns("CodFis")
            Me.dcVoci = MyBase.Columns("Voci")
            Me.dcSaldo = MyBase.Columns("Saldo")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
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

            Me.dcChiavePadreDic = New System.Data.DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreDic)

            Me.dcChiavePadreCustom = New System.Data.DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)

            Me.dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)

            Me.dcChiaveMov = New System.Data.DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveMov)

            Me.dcCodFis = New System.Data.DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFis.MaxLength = 11
            MyBase.Columns.Add(Me.dcCodFis)

            Me.dcVoci = New System.Data.DataColumn("Voci", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVoci.MaxLength = 60
            MyBase.Columns.Add(Me.dcVoci)

            Me.dcSaldo = New System.Data.DataColumn("Saldo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSaldo)

            Me.dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)

            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)

            Me.dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)

            MyBase.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_256", New System.Data.DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc}, True))

        End Sub

#Region "Proprieta"

        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                Return dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property ChiavePadreDicColumn() As System.Data.DataColumn
            Get
                Return dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As System.Data.DataColumn
            Get
                Return dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveMovColumn() As System.Data.DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property CodFisColumn() As System.Data.DataColumn
            Get
                Return dcCodFis
            End Get
        End Property

        Public ReadOnly Property VociColumn() As System.Data.DataColumn
            Get
                Return dcVoci
            End Get
        End Property

        Public ReadOnly Property SaldoColumn() As System.Data.DataColumn
            Get
                Return dcSaldo
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As System.Data.DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_256Row
            Get
                Return CType(MyBase.Rows(index), _740_256Row)
            End Get
        End Property

#End Region

#Region "Methods"

        Public Overrides Function Clone() As System.Data.DataTable
            Dim ofatta As _740_256DataTable = CType(MyBase.Clone(), _740_256DataTable)
            ofatta.InitVars()
            Return ofatta
        End Function

        Public Function New_740_256Row() As _740_256Row
            Return CType(MyBase.NewRow(), _740_256Row)
        End Function

        Public Sub Remove_740_256Row(ByVal row As _740_256Row)
            MyBase.Rows.Remove(row)
        End Sub

        Public Sub Add_740_256Row(ByVal row As _740_256Row)
            MyBase.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _740_256Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_256Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_256Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_256Row)
        End Function

#End Region

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_256Row
        Inherits DataRowBase

        Private dt740_256 As _740_256DataTable

        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_256 = CType(MyBase.Table, _740_256DataTable)
        End Sub

#Region "Proprieta"

        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(Me.dt740_256.FLAGColumn), Me.dt740_256.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_256.FLAGColumn), Value, Me.dt740_256.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(Me.dt740_256.DatVarColumn), Me.dt740_256.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_256.DatVarColumn), Value, Me.dt740_256.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(Me.dt740_256.OraVarColumn), Me.dt740_256.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_256.OraVarColumn), Value, Me.dt740_256.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(Me.dt740_256.FlagEditColumn), Me.dt740_256.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_256.FlagEditColumn), Value, Me.dt740_256.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(Me.dt740_256.ChiavePadreDicColumn), Me.dt740_256.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_256.ChiavePadreDicColumn), Value, Me.dt740_256.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(Me.dt740_256.ChiavePadreCustomColumn), Me.dt740_256.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_256.ChiavePadreCustomColumn), Value, Me.dt740_256.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(Me.dt740_256.ChiaveCustomColumn), Me.dt740_256.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_256.ChiaveCustomColumn), Value, Me.dt740_256.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return GetFieldString(Me(Me.dt740_256.ChiaveMovColumn), Me.dt740_256.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_256.ChiaveMovColumn), Value, Me.dt740_256.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property CodFis() As String
            Get
                Return GetFieldString(Me(Me.dt740_256.CodFisColumn), Me.dt740_256.CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_256.CodFisColumn), Value, Me.dt740_256.CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property Voci() As String
            Get
                Return GetFieldString(Me(Me.dt740_256.VociColumn), Me.dt740_256.VociColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_256.VociColumn), Value, Me.dt740_256.VociColumn.ColumnName)
            End Set
        End Property

        Public Property Saldo() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_256.SaldoColumn), Me.dt740_256.SaldoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_256.SaldoColumn), Value, Me.dt740_256.SaldoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Saldo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_256.SaldoColumn), Me.dt740_256.SaldoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(Me.dt740_256.Sys_NumArcColumn), Me.dt740_256.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_256.Sys_NumArcColumn), Value, Me.dt740_256.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(Me.dt740_256.Sys_IdentityColumn), Me.dt740_256.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(Me.dt740_256.Sys_IdentityColumn), Value, Me.dt740_256.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(Me.dt740_256.Sys_NumDicColumn), Me.dt740_256.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(Me.dt740_256.Sys_NumDicColumn), Value, Me.dt740_256.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

#End Region
    End Class

#End Region
End Class
