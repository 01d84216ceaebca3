Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.IO
Imports System.Collections
Imports System.Diagnostics


Imports Bridator.Framework.Base.Serv_DefBase


<Serializable(), _
 DebuggerStepThrough()> _
Public Class ds740_246
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
#Region " Schema "
  Private dt740_246 As _740_246DataTable

#End Region

#Region "Costruttori"
  Public Sub New()
    MyBase.New()
    InitClass()
  End Sub

  Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
    Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

    If strSchema IsNot Nothing Then
      Dim ds As New DataSet()

      ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
      If Not (ds.Tables("740_246") Is Nothing) Then
        Me.Tables.Add(New _740_246DataTable(ds.Tables("740_246")))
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
    Me.dt740_246 = CType(Me.Tables("740_246"), _740_246DataTable)

    If (Not (Me.dt740_246) Is Nothing) Then
      Me.dt740_246.InitVars()
    End If
  End Sub

  Private Sub InitClass()
    Me.DataSetName = "ds740_246"
    Me.EnforceConstraints = True

    Me.dt740_246 = New _740_246DataTable()
    Me.Tables.Add(Me.dt740_246)
  End Sub

  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
    Dim objTabella As DataTable

    For Each objTabella In Me.Tables
      If objTabella.GetType.Equals(objtype) Then
        Return CType(objTabella, DataTableBase)
      End If
    Next

    Return Nothing
  End Function
#End Region

#Region "Tabelle dataset "


  Public ReadOnly Property _740_246() As _740_246DataTable
    Get
      Return Me.dt740_246
    End Get
  End Property

#End Region

#Region "Subs e Funzioni dei Datasets "
  Public Overrides Function Clone() As DataSet
    Dim cln As ds740_246 = CType(MyBase.Clone, ds740_246)
    cln.InitVars()
    Return cln
  End Function

#End Region

#Region " Classi dei Datasets "

  ' ''     table 740_246     [Tabella di interscambio full compliance.]
  <DebuggerStepThrough()> Public Class _740_246DataTable
    Inherits DataTableBase
    Implements IEnumerable

#Region "Schema "
    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiavePadreDic As DataColumn
    Private dcChiavePadreCustom As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcCalcolo As DataColumn
    Private dcCodZES As DataColumn
    Private dcPerImp As DataColumn
    Private dcReddito As DataColumn
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn


#End Region

#Region "Cotruttori "
    Friend Sub New()
      MyBase.New("740_246")
      InitClass()

      'assegno gli attributi propri del dataset tipizzato
      MyBase.NomeDatabase = "TELROTRO-2025"
      MyBase.YearForDbUnico = "2025"

      MyBase.Schema = ""
      MyBase.OrdineAggiornamento = 0

      MyBase.ProgramNs = "daltadex"
    End Sub

    Friend Sub New(ByVal table As DataTable)
      MyBase.New(table.TableName)

      'assegno gli attributi propri del dataset tipizzato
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
      Me.dcCodZES = MyBase.Columns("CodZES")
      Me.dcPerImp = MyBase.Columns("PerImp")
      Me.dcReddito = MyBase.Columns("Reddito")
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

      Me.dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcCalcolo)

      Me.dcCodZES = New DataColumn("CodZES", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcCodZES.MaxLength = 2
      MyBase.Columns.Add(Me.dcCodZES)

      Me.dcPerImp = New DataColumn("PerImp", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcPerImp.MaxLength = 2
      MyBase.Columns.Add(Me.dcPerImp)

      Me.dcReddito = New DataColumn("Reddito", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcReddito)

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

      Me.Constraints.Add(New UniqueConstraint("Uqc740_246", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))

    End Sub

#End Region

#Region "Proprieta "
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

    Public ReadOnly Property CalcoloColumn() As DataColumn
      Get
        Return Me.dcCalcolo
      End Get
    End Property

    Public ReadOnly Property CodZESColumn() As DataColumn
      Get
        Return Me.dcCodZES
      End Get
    End Property

    Public ReadOnly Property PerImpColumn() As DataColumn
      Get
        Return Me.dcPerImp
      End Get
    End Property

    Public ReadOnly Property RedditoColumn() As DataColumn
      Get
        Return Me.dcReddito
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

    Public Default ReadOnly Property Item(ByVal index As Integer) As _740_246Row
      Get
        Return CType(Me.Rows(index), _740_246Row)
      End Get
    End Property
#End Region

#Region "Subs e Funzioni delle tabelle "
    Public Overrides Function Clone() As DataTable
      Dim cln As _740_246DataTable = CType(MyBase.Clone, _740_246DataTable)
      cln.InitVars()
      Return cln
    End Function

    Public Function New_740_246Row() As _740_246Row
      Return CType(Me.NewRow, _740_246Row)
    End Function


    Public Sub Add_740_246Row(ByVal row As _740_246Row)
      Me.Rows.Add(row)
    End Sub

    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return Me.Rows.GetEnumerator
    End Function

    Public Sub Remove_740_246Row(ByVal row As _740_246Row)
      Me.Rows.Remove(row)
    End Sub


    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New _740_246Row(builder)
    End Function

    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_740_246Row)
    End Function

#End Region

#Region "Find "
    Overloads Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_246Row
      Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_246Row)
    End Function
#End Region
  End Class

  ' ''     table 740_246     [Tabella di interscambio full compliance.]
  <DebuggerStepThrough()> Public Class _740_246Row
    Inherits DataRowBase


    Private dt740_246 As _740_246DataTable

    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)

      Me.dt740_246 = CType(Me.Table, _740_246DataTable)
    End Sub


    Public Property FLAG() As String
      Get
        Return GetFieldString(Me(Me.dt740_246.FLAGColumn), Me.dt740_246.FLAGColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt740_246.FLAGColumn), Value, Me.dt740_246.FLAGColumn.ColumnName)
      End Set
    End Property


    Public Property DatVar() As String
      Get
        Return GetFieldString(Me(Me.dt740_246.DatVarColumn), Me.dt740_246.DatVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt740_246.DatVarColumn), Value, Me.dt740_246.DatVarColumn.ColumnName)
      End Set
    End Property


    Public Property OraVar() As String
      Get
        Return GetFieldString(Me(Me.dt740_246.OraVarColumn), Me.dt740_246.OraVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt740_246.OraVarColumn), Value, Me.dt740_246.OraVarColumn.ColumnName)
      End Set
    End Property


    Public Property FlagEdit() As String
      Get
        Return GetFieldString(Me(Me.dt740_246.FlagEditColumn), Me.dt740_246.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt740_246.FlagEditColumn), Value, Me.dt740_246.FlagEditColumn.ColumnName)
      End Set
    End Property


    Public Property ChiavePadreDic() As String
      Get
        Return GetFieldString(Me(Me.dt740_246.ChiavePadreDicColumn), Me.dt740_246.ChiavePadreDicColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt740_246.ChiavePadreDicColumn), Value, Me.dt740_246.ChiavePadreDicColumn.ColumnName)
      End Set
    End Property


    Public Property ChiavePadreCustom() As String
      Get
        Return GetFieldString(Me(Me.dt740_246.ChiavePadreCustomColumn), Me.dt740_246.ChiavePadreCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt740_246.ChiavePadreCustomColumn), Value, Me.dt740_246.ChiavePadreCustomColumn.ColumnName)
      End Set
    End Property


    Public Property ChiaveCustom() As String
      Get
        Return GetFieldString(Me(Me.dt740_246.ChiaveCustomColumn), Me.dt740_246.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt740_246.ChiaveCustomColumn), Value, Me.dt740_246.ChiaveCustomColumn.ColumnName)
      End Set
    End Property


    Public Property Calcolo() As Short
      Get
        Return GetFieldShort(Me(Me.dt740_246.CalcoloColumn), Me.dt740_246.CalcoloColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        Me.SetField(Me(Me.dt740_246.CalcoloColumn), Value, Me.dt740_246.CalcoloColumn.ColumnName)
      End Set
    End Property


    Public Property CodZES() As String
      Get
        Return GetFieldString(Me(Me.dt740_246.CodZESColumn), Me.dt740_246.CodZESColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt740_246.CodZESColumn), Value, Me.dt740_246.CodZESColumn.ColumnName)
      End Set
    End Property


    Public Property PerImp() As String
      Get
        Return GetFieldString(Me(Me.dt740_246.PerImpColumn), Me.dt740_246.PerImpColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt740_246.PerImpColumn), Value, Me.dt740_246.PerImpColumn.ColumnName)
      End Set
    End Property


    Public Property Reddito() As Int64
      Get
        Return GetFieldlong(Me(Me.dt740_246.RedditoColumn), Me.dt740_246.RedditoColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        Me.SetField(Me(Me.dt740_246.RedditoColumn), Value, Me.dt740_246.RedditoColumn.ColumnName)
      End Set
    End Property


    Public ReadOnly Property Reddito(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(Me.dt740_246.RedditoColumn), Me.dt740_246.RedditoColumn.ColumnName, bolNegative)
      End Get
    End Property


    Public Property Sys_NumArc() As String
      Get
        Return GetFieldString(Me(Me.dt740_246.Sys_NumArcColumn), Me.dt740_246.Sys_NumArcColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt740_246.Sys_NumArcColumn), Value, Me.dt740_246.Sys_NumArcColumn.ColumnName)
      End Set
    End Property


    Public Property Sys_Identity() As Int32
      Get
        Return GetFieldInt(Me(Me.dt740_246.Sys_IdentityColumn), Me.dt740_246.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal Value As Int32)
        Me.SetField(Me(Me.dt740_246.Sys_IdentityColumn), Value, Me.dt740_246.Sys_IdentityColumn.ColumnName)
      End Set
    End Property


    Public Property Sys_NumDic() As Int32
      Get
        Return GetFieldInt(Me(Me.dt740_246.Sys_NumDicColumn), Me.dt740_246.Sys_NumDicColumn.ColumnName)
      End Get
      Set(ByVal Value As Int32)
        Me.SetField(Me(Me.dt740_246.Sys_NumDicColumn), Value, Me.dt740_246.Sys_NumDicColumn.ColumnName)
      End Set
    End Property

  End Class
#End Region

End Class
