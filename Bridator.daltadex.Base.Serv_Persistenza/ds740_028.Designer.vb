Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports System
Imports System.Collections
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_028
    Inherits DataSetBase

#Region "INIZIALIZZAZIONI"

    Private dt740_028 As _740_028DataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = info.GetValue("XmlSchema", GetType(System.String))

        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))

            If (Not (ds.Tables("740_028")) Is Nothing) Then
                Me.Tables.Add(New _740_028DataTable(ds.Tables("740_028")))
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

    Friend Sub InitVars()
        dt740_028 = CType(Me.Tables("740_028"), _740_028DataTable)

        If (Not (dt740_028) Is Nothing) Then
            dt740_028.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds740_028"
        Me.EnforceConstraints = True

        dt740_028 = New _740_028DataTable()
        Me.Tables.Add(dt740_028)
    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        For Each objtabella As DataTable In Me.Tables
            If (Object.Equals(objtabella.GetType, objtype)) Then
                Return CType(objtabella, DataTableBase)
            End If
        Next
        Return Nothing
    End Function
#End Region

#Region "METODI AGGIUNTI DAL GENERATORE: promossi oppure passati alla classe base"

    Public ReadOnly Property _740_028() As _740_028DataTable
        Get
            Return (Me.dt740_028)
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim objClone As ds740_028 = CType(MyBase.Clone(), ds740_028)

        objClone.InitVars()
        Return objClone
    End Function
#End Region

#Region " 740_028 DataTable "

    <System.Diagnostics.DebuggerStepThrough()> _
    Public class _740_028DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcC16ReddSettTur As DataColumn
        Private dcC16TassOrd As DataColumn
        Private dcC16ImpSost As DataColumn
        Private dcC16RitImpSost As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

#Region "INIZIALIZZAZIONI"

        Friend Sub New()
            MyBase.New("740_028")
            Me.InitClass()
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2025"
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
            dcC16ReddSettTur = MyBase.Columns("C16ReddSettTur")
            dcC16TassOrd = MyBase.Columns("C16TassOrd")
            dcC16ImpSost = MyBase.Columns("C16ImpSost")
            dcC16RitImpSost = MyBase.Columns("C16RitImpSost")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            Me.dcChiavePadreDic = New System.Data.DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)
            Me.dcChiavePadreCustom = New System.Data.DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)
            Me.dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            Me.dcC16ReddSettTur = New System.Data.DataColumn("C16ReddSettTur", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC16ReddSettTur)
            Me.dcC16TassOrd = New System.Data.DataColumn("C16TassOrd", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC16TassOrd)
            Me.dcC16ImpSost = New System.Data.DataColumn("C16ImpSost", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC16ImpSost)
            Me.dcC16RitImpSost = New System.Data.DataColumn("C16RitImpSost", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC16RitImpSost)
            Me.dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            Me.dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)
            Me.Constraints.Add(New UniqueConstraint("Uqc740_028", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
        End Sub

        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return (Me.dcFLAG)
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return (Me.dcDatVar)
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return (Me.dcOraVar)
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return (Me.dcFlagEdit)
            End Get
        End Property

        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return (Me.dcChiavePadreDic)
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return (Me.dcChiavePadreCustom)
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return (Me.dcChiaveCustom)
            End Get
        End Property

        Public ReadOnly Property C16ReddSettTurColumn() As DataColumn
            Get
                Return (Me.dcC16ReddSettTur)
            End Get
        End Property

        Public ReadOnly Property C16TassOrdColumn() As DataColumn
            Get
                Return (Me.dcC16TassOrd)
            End Get
        End Property

        Public ReadOnly Property C16ImpSostColumn() As DataColumn
            Get
                Return (Me.dcC16ImpSost)
            End Get
        End Property

        Public ReadOnly Property C16RitImpSostColumn() As DataColumn
            Get
                Return (Me.dcC16RitImpSost)
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return (Me.dcSys_NumArc)
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return (Me.dcSys_Identity)
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return (Me.dcSys_NumDic)
            End Get
        End Property
#End Region

#Region "METODI AGGIUNTI DAL GENERATORE: promossi oppure passati alla classe base"

        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_028Row
            Get
                Return CType(Me.Rows(index), _740_028Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim objClone As _740_028DataTable = CType(MyBase.Clone(), _740_028DataTable)

            objClone.InitVars()
            Return objClone
        End Function

        Public Function New_740_028Row() As _740_028Row
            Return CType(Me.NewRow(), _740_028Row)
        End Function

        Public Sub Remove_740_028Row(ByVal row As _740_028Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_740_028Row(ByVal row As _740_028Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _740_028Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_028Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_028Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_028Row)
        End Function

#End Region
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
     Public class _740_028Row
        Inherits DataRowBase

        Private dt740_028 As _740_028DataTable

#Region "INIZIALIZZAZIONI"

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_028 = CType(Me.Table, _740_028DataTable)
End Sub

#End Region

#Region "METODI AGGIUNTI DAL GENERATORE: promossi oppure passati alla classe base"

        Public Property FLAG() As String
            Get
                Dim objCol As DataColumn
                Dim objData As Object

                objCol = dt740_028.FLAGColumn
                objData = Me(objCol)

                Dim ret As String = GetFieldString(objData, dt740_028.FLAGColumn.ColumnName)

                If Not Object.Equals(Me(objCol), objData) Then Me(objCol) = objData

                Return ret
            End Get
            Set(ByVal value As String)
                Dim objCol As DataColumn
                Dim objData As Object

                objCol = dt740_028.FLAGColumn
                objData = Me(objCol)

                SetField(objData, value, dt740_028.FLAGColumn.ColumnName)

                Me(objCol) = objData
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Dim objCol As DataColumn
                Dim objData As Object

                objCol = dt740_028.DatVarColumn
                objData = Me(objCol)

                Dim ret As String = GetFieldString(objData, dt740_028.DatVarColumn.ColumnName)

                If Not Object.Equals(Me(objCol), objData) Then Me(objCol) = objData

                Return ret
            End Get
            Set(ByVal value As String)
                Dim objCol As DataColumn
                Dim objData As Object

                objCol = dt740_028.DatVarColumn
                objData = Me(objCol)

                SetField(objData, value, dt740_028.DatVarColumn.ColumnName)

                Me(objCol) = objData
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Dim objCol As DataColumn
                Dim objData As Object

                objCol = dt740_028.OraVarColumn
                objData = Me(objCol)

                Dim ret As String = GetFieldString(objData, dt740_028.OraVarColumn.ColumnName)

                If Not Object.Equals(Me(objCol), objData) Then Me(objCol) = objData

                Return ret
            End Get
            Set(ByVal value As String)
                Dim objCol As DataColumn
                Dim objData As Object

                objCol = dt740_028.OraVarColumn
                objData = Me(objCol)

                SetField(objData, value, dt740_028.OraVarColumn.ColumnName)

                Me(objCol) = objData
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Dim objCol As DataColumn
                Dim objData As Object

                objCol = dt740_028.FlagEditColumn
                objData = Me(objCol)

                Dim ret As String = GetFieldString(objData, dt740_028.FlagEditColumn.ColumnName)

                If Not Object.Equals(Me(objCol), objData) Then Me(objCol) = objData

                Return ret
            End Get
            Set(ByVal value As String)
                Dim objCol As DataColumn
                Dim objData As Object

                objCol = dt740_028.FlagEditColumn
                objData = Me(objCol)

                SetField(objData, value, dt740_028.FlagEditColumn.ColumnName)

                Me(objCol) = objData
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Dim objCol As DataColumn
                Dim objData As Object

                objCol = dt740_028.ChiavePadreDicColumn
                objData = Me(objCol)

                Dim ret As String = GetFieldString(objData, dt740_028.ChiavePadreDicColumn.ColumnName)

                If Not Object.Equals(Me(objCol), objData) Then Me(objCol) = objData

                Return ret
            End Get
            Set(ByVal value As String)
                Dim objCol As DataColumn
                Dim objData As Object

                objCol = dt740_028.ChiavePadreDicColumn
                objData = Me(objCol)

                SetField(objData, value, dt740_028.ChiavePadreDicColumn.ColumnName)

                Me(objCol) = objData
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Dim objCol As DataColumn
                Dim objData As Object

                objCol = dt740_028.ChiavePadreCustomColumn
                objData = Me(objCol)

                Dim ret As String = GetFieldString(objData, dt740_028.ChiavePadreCustomColumn.ColumnName)

                If Not Object.Equals(Me(objCol), objData) Then Me(objCol) = objData

                Return ret
            End Get
            Set(ByVal value As String)
                Dim objCol As DataColumn
                Dim objData As Object

                objCol = dt740_028.ChiavePadreCustomColumn
                objData = Me(objCol)

                SetField(objData, value, dt740_028.ChiavePadreCustomColumn.ColumnName)

                Me(objCol) = objData
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Dim objCol As DataColumn
                Dim objData As Object

                objCol = dt740_028.ChiaveCustomColumn
                objData = Me(objCol)

                Dim ret As String = GetFieldString(objData, dt740_028.ChiaveCustomColumn.ColumnName)

                If Not Object.Equals(Me(objCol), objData) Then Me(objCol) = objData

                Return ret
            End Get
            Set(ByVal value As String)
                Dim objCol As DataColumn
                Dim objData As Object

                objCol = dt740_028.ChiaveCustomColumn
                objData = Me(objCol)

                SetField(objData, value, dt740_028.ChiaveCustomColumn.ColumnName)

                Me(objCol) = objData
            End Set
        End Property

        Public Property C16ReddSettTur() As Int64
            Get
                Dim objCol As DataColumn
                Dim objData As Object

                objCol = dt740_028.C16ReddSettTurColumn
                objData = Me(objCol)

                Dim ret As Int64 = GetFieldlong(objData, dt740_028.C16ReddSettTurColumn.ColumnName, False)

                If Not Object.Equals(Me(objCol), objData) Then Me(objCol) = objData

                Return ret
            End Get
            Set(ByVal value As Int64)
                Dim objCol As DataColumn
                Dim objData As Object

                objCol = dt740_028.C16ReddSettTurColumn
                objData = Me(objCol)

                SetField(objData, value, dt740_028.C16ReddSettTurColumn.ColumnName)

                Me(objCol) = objData
            End Set
        End Property

        Public ReadOnly Property C16ReddSettTur(ByVal bolNegative As Boolean) As Int64
            Get
                Dim objCol As DataColumn
                Dim objData As Object

                objCol = dt740_028.C16ReddSettTurColumn
                objData = Me(objCol)

                Dim ret As Int64 = GetFieldlong(objData, dt740_028.C16ReddSettTurColumn.ColumnName, bolNegative)

                If Not Object.Equals(Me(objCol), objData) Then Me(objCol) = objData

                Return ret
            End Get
        End Property

        Public Property C16TassOrd() As Int64
            Get
                Dim objCol As DataColumn
                Dim objData As Object

                objCol = dt740_028.C16TassOrdColumn
                objData = Me(objCol)

                Dim ret As Int64 = GetFieldlong(objData, dt740_028.C16TassOrdColumn.ColumnName, False)

                If Not Object.Equals(Me(objCol), objData) Then Me(objCol) = objData

                Return ret
            End Get
            Set(ByVal value As Int64)
                Dim objCol As DataColumn
                Dim objData As Object

                objCol = dt740_028.C16TassOrdColumn
                objData = Me(objCol)

                SetField(objData, value, dt740_028.C16TassOrdColumn.ColumnName)

                Me(objCol) = objData
            End Set
        End Property

        Public ReadOnly Property C16TassOrd(ByVal bolNegative As Boolean) As Int64
            Get
                Dim objCol As DataColumn
                Dim objData As Object

                objCol = dt740_028.C16TassOrdColumn
                objData = Me(objCol)

                Dim ret As Int64 = GetFieldlong(objData, dt740_028.C16TassOrdColumn.ColumnName, bolNegative)

                If Not Object.Equals(Me(objCol), objData) Then Me(objCol) = objData

                Return ret
            End Get
        End Property

        Public Property C16ImpSost() As Int64
            Get
                Dim objCol As DataColumn
                Dim objData As Object

                objCol = dt740_028.C16ImpSostColumn
                objData = Me(objCol)

                Dim ret As Int64 = GetFieldlong(objData, dt740_028.C16ImpSostColumn.ColumnName, False)

                If Not Object.Equals(Me(objCol), objData) Then Me(objCol) = objData

                Return ret
            End Get
            Set(ByVal value As Int64)
                Dim objCol As DataColumn
                Dim objData As Object

                objCol = dt740_028.C16ImpSostColumn
                objData = Me(objCol)

                SetField(objData, value, dt740_028.C16ImpSostColumn.ColumnName)

                Me(objCol) = objData
            End Set
        End Property

        Public ReadOnly Property C16ImpSost(ByVal bolNegative As Boolean) As Int64
            Get
                Dim objCol As DataColumn
                Dim objData As Object

                objCol = dt740_028.C16ImpSostColumn
                objData = Me(objCol)

                Dim ret As Int64 = GetFieldlong(objData, dt740_028.C16ImpSostColumn.ColumnName, bolNegative)

                If Not Object.Equals(Me(objCol), objData) Then Me(objCol) = objData

                Return ret
            End Get
        End Property

        Public Property C16RitImpSost() As Int64
            Get
                Dim objCol As DataColumn
                Dim objData As Object

                objCol = dt740_028.C16RitImpSostColumn
                objData = Me(objCol)

                Dim ret As Int64 = GetFieldlong(objData, dt740_028.C16RitImpSostColumn.ColumnName, False)

                If Not Object.Equals(Me(objCol), objData) Then Me(objCol) = objData

                Return ret
            End Get
            Set(ByVal value As Int64)
                Dim objCol As DataColumn
                Dim objData As Object

                objCol = dt740_028.C16RitImpSostColumn
                objData = Me(objCol)

                SetField(objData, value, dt740_028.C16RitImpSostColumn.ColumnName)

                Me(objCol) = objData
            End Set
        End Property

        Public ReadOnly Property C16RitImpSost(ByVal bolNegative As Boolean) As Int64
            Get
                Dim objCol As DataColumn
                Dim objData As Object

                objCol = dt740_028.C16RitImpSostColumn
                objData = Me(objCol)

                Dim ret As Int64 = GetFieldlong(objData, dt740_028.C16RitImpSostColumn.ColumnName, bolNegative)

                If Not Object.Equals(Me(objCol), objData) Then Me(objCol) = objData

                Return ret
            End Get
        End Property

        Public Property Sys_NumArc() As String
            Get
                Dim objCol As DataColumn
                Dim objData As Object

                objCol = dt740_028.Sys_NumArcColumn
                objData = Me(objCol)

                Dim ret As String = GetFieldString(objData, dt740_028.Sys_NumArcColumn.ColumnName)

                If Not Object.Equals(Me(objCol), objData) Then Me(objCol) = objData

                Return ret
            End Get
            Set(ByVal value As String)
                Dim objCol As DataColumn
                Dim objData As Object

                objCol = dt740_028.Sys_NumArcColumn
                objData = Me(objCol)

                SetField(objData, value, dt740_028.Sys_NumArcColumn.ColumnName)

                Me(objCol) = objData
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Dim objCol As DataColumn
                Dim objData As Object

                objCol = dt740_028.Sys_IdentityColumn
                objData = Me(objCol)

                Dim ret As Integer = GetFieldInt(objData, dt740_028.Sys_IdentityColumn.ColumnName)

                If Not Object.Equals(Me(objCol), objData) Then Me(objCol) = objData

                Return ret
            End Get
            Set(ByVal value As Integer)
                Dim objCol As DataColumn
                Dim objData As Object

                objCol = dt740_028.Sys_IdentityColumn
                objData = Me(objCol)

                SetField(objData, value, dt740_028.Sys_IdentityColumn.ColumnName)

                Me(objCol) = objData
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Dim objCol As DataColumn
                Dim objData As Object

                objCol = dt740_028.Sys_NumDicColumn
                objData = Me(objCol)

                Dim ret As Integer = GetFieldInt(objData, dt740_028.Sys_NumDicColumn.ColumnName)

                If Not Object.Equals(Me(objCol), objData) Then Me(objCol) = objData

                Return ret
            End Get
            Set(ByVal value As Integer)
                Dim objCol As DataColumn
                Dim objData As Object

                objCol = dt740_028.Sys_NumDicColumn
                objData = Me(objCol)

                SetField(objData, value, dt740_028.Sys_NumDicColumn.ColumnName)

                Me(objCol) = objData
            End Set
        End Property

#End Region

    End Class
#End Region

End Class
