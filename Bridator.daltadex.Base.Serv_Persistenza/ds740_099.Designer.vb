Option Strict Off
Option Explicit On

Imports System
Imports System.Runtime.Serialization
Imports System.Data
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), _
 DebuggerStepThrough()> _
Public Class ds740_099
    Inherits DataSetBase

    Private dt740_099 As _740_099DataTable

#Region "Init Dataset"

    Public Sub New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If Not strSchema Is Nothing Then
            Dim newDs As DataSet = New DataSet
            newDs.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            If Not (newDs.Tables("740_099") Is Nothing) Then
                Me.Tables.Add(New _740_099DataTable(newDs.Tables("740_099")))
            End If
            Me.DataSetName = newDs.DataSetName
            Me.EnforceConstraints = newDs.EnforceConstraints
            Me.Merge(newDs, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If
        Me.GetSerializationData(info, context)
    End Sub

    ' public to service
    Friend Sub InitVars()
        Me.dt740_099 = CType(Me.Tables("740_099"), _740_099DataTable)
        If Not (Me.dt740_099 Is Nothing) Then
            Me.dt740_099.InitVars()
        End If
    End Sub

    ' private to service
    Private Sub InitClass()
        Me.DataSetName = "ds740_099"
        Me.EnforceConstraints = True
        Me.dt740_099 = New _740_099DataTable
        Me.Tables.Add(Me.dt740_099)
    End Sub

    ' NOTE: must be overriden
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ' NOTE: must be overriden
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

#End Region

    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim table As DataTable
        For Each table In Me.Tables
            If Object.Equals(table.GetType(), objtype) Then
                Return CType(table, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _740_099() As _740_099DataTable
        Get
            Return Me.dt740_099
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_099 = CType(MyBase.Clone, ds740_099)
        cln.InitVars()
        Return cln
    End Function

#Region "facilities for Insert/Update/Delete parametric statements"
#End Region

    <DebuggerStepThrough()> _
    Public Class _740_099DataTable
        Inherits DataTableBase
        Implements IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcTitoloQuadro As DataColumn
        Private dcMsgCod As DataColumn
        Private dcMsgQuadro As DataColumn
        Private dcMsgTesto As DataColumn
        Private dcRecIdx As DataColumn
        Private dcFormPadre As DataColumn
        Private dcTipoErrore As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_ProcessId As DataColumn
        Private dcSys_UserNumber As DataColumn

        ' public to data layer
        Friend Sub New()
            MyBase.New("740_099")

            Me.InitClass()

            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"

        End Sub

        ' public to data layer
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ' public to service
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
            Me.dcTitoloQuadro = MyBase.Columns("TitoloQuadro")
            Me.dcMsgCod = MyBase.Columns("MsgCod")
            Me.dcMsgQuadro = MyBase.Columns("MsgQuadro")
            Me.dcMsgTesto = MyBase.Columns("MsgTesto")
            Me.dcRecIdx = MyBase.Columns("RecIdx")
            Me.dcFormPadre = MyBase.Columns("FormPadre")
            Me.dcTipoErrore = MyBase.Columns("TipoErrore")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
            Me.dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
        End Sub

        ' private to service
        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            Me.Columns.Add(Me.dcFLAG)

            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            Me.Columns.Add(Me.dcDatVar)

            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            Me.Columns.Add(Me.dcOraVar)

            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            Me.Columns.Add(Me.dcFlagEdit)

            Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 4
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadre)

            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiaveCustom)

            Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiaveMov)

            Me.dcTitoloQuadro = New DataColumn("TitoloQuadro", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcTitoloQuadro.MaxLength = 1
            Me.dcTitoloQuadro.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcTitoloQuadro)

            Me.dcMsgCod = New DataColumn("MsgCod", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcMsgCod.MaxLength = 2
            Me.dcMsgCod.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcMsgCod)

            Me.dcMsgQuadro = New DataColumn("MsgQuadro", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcMsgQuadro.MaxLength = 4
            Me.Columns.Add(Me.dcMsgQuadro)

            Me.dcMsgTesto = New DataColumn("MsgTesto", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcMsgTesto.MaxLength = 122
            Me.Columns.Add(Me.dcMsgTesto)

            Me.dcRecIdx = New DataColumn("RecIdx", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRecIdx.MaxLength = 4
            Me.Columns.Add(Me.dcRecIdx)

            Me.dcFormPadre = New DataColumn("FormPadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFormPadre.MaxLength = 8
            Me.Columns.Add(Me.dcFormPadre)

            Me.dcTipoErrore = New DataColumn("TipoErrore", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcTipoErrore.MaxLength = 1
            Me.Columns.Add(Me.dcTipoErrore)

            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(Me.dcSys_Identity)

            Me.dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSys_ProcessId)

            Me.dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSys_UserNumber)

            Me.Constraints.Add(New UniqueConstraint("Uqc740_099", New DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_ProcessId, Me.dcSys_UserNumber}, True))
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
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return Me.dcChiavePadre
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
        Public ReadOnly Property TitoloQuadroColumn() As DataColumn
            Get
                Return Me.dcTitoloQuadro
            End Get
        End Property
        Public ReadOnly Property MsgCodColumn() As DataColumn
            Get
                Return Me.dcMsgCod
            End Get
        End Property
        Public ReadOnly Property MsgQuadroColumn() As DataColumn
            Get
                Return Me.dcMsgQuadro
            End Get
        End Property
        Public ReadOnly Property MsgTestoColumn() As DataColumn
            Get
                Return Me.dcMsgTesto
            End Get
        End Property
        Public ReadOnly Property RecIdxColumn() As DataColumn
            Get
                Return Me.dcRecIdx
            End Get
        End Property
        Public ReadOnly Property FormPadreColumn() As DataColumn
            Get
                Return Me.dcFormPadre
            End Get
        End Property
        Public ReadOnly Property TipoErroreColumn() As DataColumn
            Get
                Return Me.dcTipoErrore
            End Get
        End Property
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
            Get
                Return Me.dcSys_ProcessId
            End Get
        End Property
        Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
            Get
                Return Me.dcSys_UserNumber
            End Get
        End Property


        Public ReadOnly Shadows Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        Public ReadOnly Default Property Item(ByVal index As Integer) As _740_099Row
            Get
                Return CType(Me.Rows(index), _740_099Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim cln As _740_099DataTable = CType(MyBase.Clone, _740_099DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_740_099Row() As _740_099Row
            Return CType(Me.NewRow, _740_099Row)
        End Function

        Public Sub Remove_740_099Row(ByVal row As _740_099Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_740_099Row(ByVal row As _740_099Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_099Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(_740_099Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _740_099Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}), _740_099Row)
        End Function

    End Class

    <DebuggerStepThrough()> _
    Public Class _740_099Row
        Inherits DataRowBase

        Private dt740_099 As _740_099DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_099 = CType(Me.Table, _740_099DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_099.FLAGColumn), Me.dt740_099.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt740_099.FLAGColumn), value, Me.dt740_099.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_099.DatVarColumn), Me.dt740_099.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt740_099.DatVarColumn), value, Me.dt740_099.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_099.OraVarColumn), Me.dt740_099.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt740_099.OraVarColumn), value, Me.dt740_099.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_099.FlagEditColumn), Me.dt740_099.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt740_099.FlagEditColumn), value, Me.dt740_099.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadre() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_099.ChiavePadreColumn), Me.dt740_099.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt740_099.ChiavePadreColumn), value, Me.dt740_099.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_099.ChiaveCustomColumn), Me.dt740_099.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt740_099.ChiaveCustomColumn), value, Me.dt740_099.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveMov() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_099.ChiaveMovColumn), Me.dt740_099.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt740_099.ChiaveMovColumn), value, Me.dt740_099.ChiaveMovColumn.ColumnName)
            End Set
        End Property
        Public Property TitoloQuadro() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_099.TitoloQuadroColumn), Me.dt740_099.TitoloQuadroColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt740_099.TitoloQuadroColumn), value, Me.dt740_099.TitoloQuadroColumn.ColumnName)
            End Set
        End Property
        Public Property MsgCod() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_099.MsgCodColumn), Me.dt740_099.MsgCodColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt740_099.MsgCodColumn), value, Me.dt740_099.MsgCodColumn.ColumnName)
            End Set
        End Property
        Public Property MsgQuadro() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_099.MsgQuadroColumn), Me.dt740_099.MsgQuadroColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt740_099.MsgQuadroColumn), value, Me.dt740_099.MsgQuadroColumn.ColumnName)
            End Set
        End Property
        Public Property MsgTesto() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_099.MsgTestoColumn), Me.dt740_099.MsgTestoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt740_099.MsgTestoColumn), value, Me.dt740_099.MsgTestoColumn.ColumnName)
            End Set
        End Property
        Public Property RecIdx() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_099.RecIdxColumn), Me.dt740_099.RecIdxColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt740_099.RecIdxColumn), value, Me.dt740_099.RecIdxColumn.ColumnName)
            End Set
        End Property
        Public Property FormPadre() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_099.FormPadreColumn), Me.dt740_099.FormPadreColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt740_099.FormPadreColumn), value, Me.dt740_099.FormPadreColumn.ColumnName)
            End Set
        End Property
        Public Property TipoErrore() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_099.TipoErroreColumn), Me.dt740_099.TipoErroreColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt740_099.TipoErroreColumn), value, Me.dt740_099.TipoErroreColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dt740_099.Sys_IdentityColumn), Me.dt740_099.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                MyBase.SetField(Me(Me.dt740_099.Sys_IdentityColumn), value, Me.dt740_099.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_ProcessId() As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dt740_099.Sys_ProcessIdColumn), Me.dt740_099.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                MyBase.SetField(Me(Me.dt740_099.Sys_ProcessIdColumn), value, Me.dt740_099.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_UserNumber() As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dt740_099.Sys_UserNumberColumn), Me.dt740_099.Sys_UserNumberColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                MyBase.SetField(Me(Me.dt740_099.Sys_UserNumberColumn), value, Me.dt740_099.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
