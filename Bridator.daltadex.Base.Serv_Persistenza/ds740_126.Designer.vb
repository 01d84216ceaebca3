Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_126
    Inherits DataSetBase

#Region " Schema and Constructor "

    Private dt740_126 As _740_126DataTable

    Public Sub New()

        InitClass()

    End Sub

    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim ds As DataSet
        Dim strSchema As String

        strSchema = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If Not (strSchema Is Nothing) Then
            ds = New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))

            If (Not (ds.Tables("740_126")) Is Nothing) Then _
                Me.Tables.Add(New _740_126DataTable(ds.Tables("740_126")))

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, MissingSchemaAction.Add)

            Me.InitVars()
        Else
            Me.InitClass()
        End If
        Me.GetSerializationData(info, context)

    End Sub

    Friend Sub InitVars()

        dt740_126 = CType(Me.Tables("740_126"), _740_126DataTable)
        If (Not (dt740_126) Is Nothing) Then dt740_126.InitVars()

    End Sub

    Private Sub InitClass()

        Me.DataSetName = "ds740_126"
        Me.EnforceConstraints = True

        dt740_126 = New _740_126DataTable()
        Me.Tables.Add(dt740_126)

    End Sub


    Protected Overrides Function ShouldSerializeTables() As Boolean

        Return False

    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean

        Return False

    End Function

    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase

        Dim tab As DataTable
        For Each tab In Me.Tables
            If Object.Equals(tab.GetType(), objtype) Then
                Return CType(tab, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _740_126() As _740_126DataTable
        Get
            Return dt740_126
        End Get
    End Property

    Public Overrides Function Clone() As DataSet

        Dim cln As ds740_126 = CType(MyBase.Clone, ds740_126)

        cln.InitVars()

        Return cln

    End Function


#End Region

#Region " Typed DataTables "

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_126DataTable
        Inherits DataTableBase

        Implements System.Collections.IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcCodCred As DataColumn
        Private dcAnnoRif As DataColumn
        Private dcAmmEcc As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        Friend Sub New()
            MyBase.New("740_126")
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

            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcChiaveMov = MyBase.Columns("ChiaveMov")
            dcCodCred = MyBase.Columns("CodCred")
            dcAnnoRif = MyBase.Columns("AnnoRif")
            dcAmmEcc = MyBase.Columns("AmmEcc")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()

            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveMov)
            dcCodCred = New DataColumn("CodCred", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodCred.MaxLength = 2
            MyBase.Columns.Add(dcCodCred)
            dcAnnoRif = New DataColumn("AnnoRif", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoRif.MaxLength = 4
            MyBase.Columns.Add(dcAnnoRif)
            dcAmmEcc = New DataColumn("AmmEcc", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAmmEcc)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)
            Me.Constraints.Add(New UniqueConstraint("Uqc740_126", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
        End Sub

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

        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property CodCredColumn() As DataColumn
            Get
                Return dcCodCred
            End Get
        End Property

        Public ReadOnly Property AnnoRifColumn() As DataColumn
            Get
                Return dcAnnoRif
            End Get
        End Property

        Public ReadOnly Property AmmEccColumn() As DataColumn
            Get
                Return dcAmmEcc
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

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_126Row
            Get
                Return CType(Me.Rows(index), _740_126Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable

            Dim cln As _740_126DataTable = CType(MyBase.Clone, _740_126DataTable)

            cln.InitVars()

            Return cln

        End Function

        Public Function New_740_126Row() As _740_126Row
            Return CType(Me.NewRow, _740_126Row)
        End Function

        Public Sub Remove_740_126Row(ByVal row As _740_126Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_740_126Row(ByVal row As _740_126Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_126Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_126Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal ChiaveMov As System.String, ByVal Sys_NumArc As System.String) As _740_126Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_126Row)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_126Row
        Inherits DataRowBase

        Private dt740_126 As _740_126DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)

            dt740_126 = CType(Me.Table, _740_126DataTable)
        End Sub

        Public Property FLAG() As System.String
            Get
                Return Me.GetFieldString(Me(dt740_126.FLAGColumn), dt740_126.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt740_126.FLAGColumn), Value, dt740_126.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As System.String
            Get
                Return Me.GetFieldString(Me(dt740_126.DatVarColumn), dt740_126.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt740_126.DatVarColumn), Value, dt740_126.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As System.String
            Get
                Return Me.GetFieldString(Me(dt740_126.OraVarColumn), dt740_126.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt740_126.OraVarColumn), Value, dt740_126.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As System.String
            Get
                Return Me.GetFieldString(Me(dt740_126.FlagEditColumn), dt740_126.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt740_126.FlagEditColumn), Value, dt740_126.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As System.String
            Get
                Return Me.GetFieldString(Me(dt740_126.ChiavePadreDicColumn), dt740_126.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt740_126.ChiavePadreDicColumn), Value, dt740_126.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As System.String
            Get
                Return Me.GetFieldString(Me(dt740_126.ChiavePadreCustomColumn), dt740_126.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt740_126.ChiavePadreCustomColumn), Value, dt740_126.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As System.String
            Get
                Return Me.GetFieldString(Me(dt740_126.ChiaveCustomColumn), dt740_126.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt740_126.ChiaveCustomColumn), Value, dt740_126.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As System.String
            Get
                Return Me.GetFieldString(Me(dt740_126.ChiaveMovColumn), dt740_126.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt740_126.ChiaveMovColumn), Value, dt740_126.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property CodCred() As System.String
            Get
                Return Me.GetFieldString(Me(dt740_126.CodCredColumn), dt740_126.CodCredColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt740_126.CodCredColumn), Value, dt740_126.CodCredColumn.ColumnName)
            End Set
        End Property

        Public Property AnnoRif() As System.String
            Get
                Return Me.GetFieldString(Me(dt740_126.AnnoRifColumn), dt740_126.AnnoRifColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt740_126.AnnoRifColumn), Value, dt740_126.AnnoRifColumn.ColumnName)
            End Set
        End Property

        Public Property AmmEcc() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_126.AmmEccColumn), dt740_126.AmmEccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_126.AmmEccColumn), Value, dt740_126.AmmEccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AmmEcc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_126.AmmEccColumn), dt740_126.AmmEccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As System.String
            Get
                Return Me.GetFieldString(Me(dt740_126.Sys_NumArcColumn), dt740_126.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt740_126.Sys_NumArcColumn), Value, dt740_126.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(dt740_126.Sys_IdentityColumn), dt740_126.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dt740_126.Sys_IdentityColumn), Value, dt740_126.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(dt740_126.Sys_NumDicColumn), dt740_126.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dt740_126.Sys_NumDicColumn), Value, dt740_126.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

#End Region

End Class
