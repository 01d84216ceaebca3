Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Imports Bridator.Framework.Base
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), DebuggerStepThrough()> _
Public Class ds740_315
    Inherits DataSetBase

    Private dt740_315 As _740_315DataTable

#Region "Costruttori"
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            If Not (ds.Tables("740_315") Is Nothing) Then
                Tables.Add(New _740_315DataTable(ds.Tables("740_315")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        Me.GetSerializationData(info, context)
    End Sub

#End Region

#Region "Init e Clear"
    Friend Sub InitVars()
        dt740_315 = CType(Tables("740_315"), _740_315DataTable)
        If Not dt740_315 Is Nothing Then dt740_315.InitVars()
    End Sub

    Private Sub InitClass()
        DataSetName = "ds740_315"
        EnforceConstraints = True
        dt740_315 = New _740_315DataTable()
        Tables.Add(dt740_315)
    End Sub
#End Region

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(ByVal objtype As System.Type) As Serv_DefBase.DataTableBase
        Dim tb As DataTable
        For Each tb In Tables
            If tb.GetType.Equals(objtype) Then
                Return CType(tb, Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function

#Region "Proprieta' Tabelle"
    Public ReadOnly Property _740_315() As _740_315DataTable
        Get
            Return dt740_315
        End Get
    End Property
#End Region

    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As ds740_315 = CType(MyBase.Clone(), ds740_315)
        cln.InitVars()
        Return (cln)
    End Function

#Region "Definizione Tabelle"
    <DebuggerStepThrough()> Public Class _740_315DataTable
        Inherits Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

#Region "Columns"
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcRipContab As DataColumn
        Private dcTotaleErog As DataColumn
        Private dcErogLibLettA As DataColumn
        Private dcErogLibLettB As DataColumn
        Private dcErogLibLettD As DataColumn
        Private dcErogLibLettG As DataColumn
        Private dcErogLibLettH As DataColumn
        Private dcErogLibLettO As DataColumn
        Private dcErogLibLettDed As DataColumn
        Private dcForzaQuadro As DataColumn
        Private dcErogLibLettO_ter As DataColumn
        Private dcErogLib17bis As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
#End Region

#Region "Costruttori"
        Friend Sub New()
            MyBase.New("740_315")

            InitClass()
            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0

            ProgramNs = "daltadex"

        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0

            ProgramNs = "daltadex"

        End Sub
#End Region

#Region "Init e Clear"
        Friend Sub InitVars()
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadreDic = Columns("ChiavePadreDic")
            dcChiavePadreCustom = Columns("ChiavePadreCustom")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcRipContab = Columns("RipContab")
            dcTotaleErog = Columns("TotaleErog")
            dcErogLibLettA = Columns("ErogLibLettA")
            dcErogLibLettB = Columns("ErogLibLettB")
            dcErogLibLettD = Columns("ErogLibLettD")
            dcErogLibLettG = Columns("ErogLibLettG")
            dcErogLibLettH = Columns("ErogLibLettH")
            dcErogLibLettO = Columns("ErogLibLettO")
            dcErogLibLettDed = Columns("ErogLibLettDed")
            dcForzaQuadro = Columns("ForzaQuadro")
            dcErogLibLettO_ter = Columns("ErogLibLettO_ter")
            dcErogLib17bis = Columns("ErogLib17bis")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)
            dcRipContab = New DataColumn("RipContab", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRipContab.MaxLength = 1
            Columns.Add(dcRipContab)
            dcTotaleErog = New DataColumn("TotaleErog", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotaleErog)
            dcErogLibLettA = New DataColumn("ErogLibLettA", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcErogLibLettA)
            dcErogLibLettB = New DataColumn("ErogLibLettB", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcErogLibLettB)
            dcErogLibLettD = New DataColumn("ErogLibLettD", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcErogLibLettD)
            dcErogLibLettG = New DataColumn("ErogLibLettG", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcErogLibLettG)
            dcErogLibLettH = New DataColumn("ErogLibLettH", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcErogLibLettH)
            dcErogLibLettO = New DataColumn("ErogLibLettO", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcErogLibLettO)
            dcErogLibLettDed = New DataColumn("ErogLibLettDed", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcErogLibLettDed)
            dcForzaQuadro = New DataColumn("ForzaQuadro", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcForzaQuadro.MaxLength = 1
            Columns.Add(dcForzaQuadro)
            dcErogLibLettO_ter = New DataColumn("ErogLibLettO_ter", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcErogLibLettO_ter)
            dcErogLib17bis = New DataColumn("ErogLib17bis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcErogLib17bis)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)
            '-----------------Constraint---------------------
            Constraints.Add(New UniqueConstraint("Uqc740_315", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc}, True))
        End Sub

#End Region

#Region "Proprieta' Colonne"
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property RipContabColumn() As DataColumn
            Get
                Return dcRipContab
            End Get
        End Property

        Public ReadOnly Property TotaleErogColumn() As DataColumn
            Get
                Return dcTotaleErog
            End Get
        End Property

        Public ReadOnly Property ErogLibLettAColumn() As DataColumn
            Get
                Return dcErogLibLettA
            End Get
        End Property

        Public ReadOnly Property ErogLibLettBColumn() As DataColumn
            Get
                Return dcErogLibLettB
            End Get
        End Property

        Public ReadOnly Property ErogLibLettDColumn() As DataColumn
            Get
                Return dcErogLibLettD
            End Get
        End Property

        Public ReadOnly Property ErogLibLettGColumn() As DataColumn
            Get
                Return dcErogLibLettG
            End Get
        End Property

        Public ReadOnly Property ErogLibLettHColumn() As DataColumn
            Get
                Return dcErogLibLettH
            End Get
        End Property

        Public ReadOnly Property ErogLibLettOColumn() As DataColumn
            Get
                Return dcErogLibLettO
            End Get
        End Property

        Public ReadOnly Property ErogLibLettDedColumn() As DataColumn
            Get
                Return dcErogLibLettDed
            End Get
        End Property

        Public ReadOnly Property ForzaQuadroColumn() As DataColumn
            Get
                Return dcForzaQuadro
            End Get
        End Property

        Public ReadOnly Property ErogLibLettO_terColumn() As DataColumn
            Get
                Return dcErogLibLettO_ter
            End Get
        End Property

        Public ReadOnly Property ErogLib17bisColumn() As DataColumn
            Get
                Return dcErogLib17bis
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property

#End Region

#Region "count, ClonedTable, NewRow, Add ed Enumerator"
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_315Row
            Get
                Return CType(Me.Rows(index), _740_315Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim cln As DataTable
            cln = CType(MyBase.Clone, _740_315DataTable)
            CType(cln, _740_315DataTable).InitVars()
            Return (cln)
        End Function

        Public Function New_740_315Row() As _740_315Row
            Return CType(NewRow, _740_315Row)
        End Function

        Public Sub Remove_740_315Row(ByVal row As _740_315Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_740_315Row(ByVal row As _740_315Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

#End Region

#Region "New, GetRowType"
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_315Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_315Row)
        End Function

#End Region

#Region "Find"
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _740_315Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc}), _740_315Row)
        End Function
#End Region

    End Class
#End Region

#Region "Definizione Righe"
    <DebuggerStepThrough()> Public Class _740_315Row
        Inherits Serv_DefBase.DataRowBase

        Private dt740_315 As _740_315DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt740_315 = CType(Me.Table, _740_315DataTable)
        End Sub

#Region "Proprieta'"
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(dt740_315.FLAGColumn), dt740_315.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_315.FLAGColumn), Value, dt740_315.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(dt740_315.DatVarColumn), dt740_315.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_315.DatVarColumn), Value, dt740_315.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(dt740_315.OraVarColumn), dt740_315.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_315.OraVarColumn), Value, dt740_315.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(dt740_315.FlagEditColumn), dt740_315.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_315.FlagEditColumn), Value, dt740_315.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(dt740_315.ChiavePadreDicColumn), dt740_315.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_315.ChiavePadreDicColumn), Value, dt740_315.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(dt740_315.ChiavePadreCustomColumn), dt740_315.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_315.ChiavePadreCustomColumn), Value, dt740_315.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(dt740_315.ChiaveCustomColumn), dt740_315.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_315.ChiaveCustomColumn), Value, dt740_315.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property RipContab() As String
            Get
                Return Me.GetFieldString(Me(dt740_315.RipContabColumn), dt740_315.RipContabColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_315.RipContabColumn), Value, dt740_315.RipContabColumn.ColumnName)
            End Set
        End Property

        Public Property TotaleErog() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_315.TotaleErogColumn), dt740_315.TotaleErogColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_315.TotaleErogColumn), Value, dt740_315.TotaleErogColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotaleErog(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_315.TotaleErogColumn), dt740_315.TotaleErogColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ErogLibLettA() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_315.ErogLibLettAColumn), dt740_315.ErogLibLettAColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_315.ErogLibLettAColumn), Value, dt740_315.ErogLibLettAColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ErogLibLettA(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_315.ErogLibLettAColumn), dt740_315.ErogLibLettAColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ErogLibLettB() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_315.ErogLibLettBColumn), dt740_315.ErogLibLettBColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_315.ErogLibLettBColumn), Value, dt740_315.ErogLibLettBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ErogLibLettB(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_315.ErogLibLettBColumn), dt740_315.ErogLibLettBColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ErogLibLettD() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_315.ErogLibLettDColumn), dt740_315.ErogLibLettDColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_315.ErogLibLettDColumn), Value, dt740_315.ErogLibLettDColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ErogLibLettD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_315.ErogLibLettDColumn), dt740_315.ErogLibLettDColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ErogLibLettG() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_315.ErogLibLettGColumn), dt740_315.ErogLibLettGColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_315.ErogLibLettGColumn), Value, dt740_315.ErogLibLettGColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ErogLibLettG(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_315.ErogLibLettGColumn), dt740_315.ErogLibLettGColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ErogLibLettH() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_315.ErogLibLettHColumn), dt740_315.ErogLibLettHColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_315.ErogLibLettHColumn), Value, dt740_315.ErogLibLettHColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ErogLibLettH(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_315.ErogLibLettHColumn), dt740_315.ErogLibLettHColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ErogLibLettO() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_315.ErogLibLettOColumn), dt740_315.ErogLibLettOColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_315.ErogLibLettOColumn), Value, dt740_315.ErogLibLettOColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ErogLibLettO(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_315.ErogLibLettOColumn), dt740_315.ErogLibLettOColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ErogLibLettDed() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_315.ErogLibLettDedColumn), dt740_315.ErogLibLettDedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_315.ErogLibLettDedColumn), Value, dt740_315.ErogLibLettDedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ErogLibLettDed(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_315.ErogLibLettDedColumn), dt740_315.ErogLibLettDedColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ForzaQuadro() As String
            Get
                Return Me.GetFieldString(Me(dt740_315.ForzaQuadroColumn), dt740_315.ForzaQuadroColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_315.ForzaQuadroColumn), Value, dt740_315.ForzaQuadroColumn.ColumnName)
            End Set
        End Property

        Public Property ErogLibLettO_ter() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_315.ErogLibLettO_terColumn), dt740_315.ErogLibLettO_terColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_315.ErogLibLettO_terColumn), Value, dt740_315.ErogLibLettO_terColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ErogLibLettO_ter(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_315.ErogLibLettO_terColumn), dt740_315.ErogLibLettO_terColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ErogLib17bis() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_315.ErogLib17bisColumn), dt740_315.ErogLib17bisColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_315.ErogLib17bisColumn), Value, dt740_315.ErogLib17bisColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ErogLib17bis(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_315.ErogLib17bisColumn), dt740_315.ErogLib17bisColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(dt740_315.Sys_NumArcColumn), dt740_315.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_315.Sys_NumArcColumn), Value, dt740_315.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(dt740_315.Sys_IdentityColumn), dt740_315.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dt740_315.Sys_IdentityColumn), Value, dt740_315.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(dt740_315.Sys_NumDicColumn), dt740_315.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dt740_315.Sys_NumDicColumn), Value, dt740_315.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
#End Region

    End Class
#End Region

End Class
