Imports System
Imports System.Runtime.Serialization
Imports System.IO
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.ComponentModel


<Serializable(), DebuggerStepThrough()> _
Public Class ds740_118
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


  Private dt740_118 As _740_118DataTable


#Region "Costruttori"
  Public Sub New()
    MyBase.New
    InitClass()
  End Sub

  Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
    Dim schema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
    If Not (schema Is Nothing) Then
      Dim ds As DataSet = New DataSet()
      ds.ReadXmlSchema(New XmlTextReader(New StringReader(schema)))
      If Not (ds.Tables("740_118") Is Nothing) Then
        MyBase.Tables.Add(New _740_118DataTable(ds.Tables("740_118")))
      End If
      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      Me.InitVars()
    Else
      Me.InitClass
    End If
    Me.GetSerializationData(info, context)
  End Sub

#End Region


#Region "Funzioni Ereditate obbligatorie"
  Friend Sub InitVars()
    Me.dt740_118 = CType(MyBase.Tables("740_118"), _740_118DataTable)

    If Not (Me.dt740_118 Is Nothing) Then
      Me.dt740_118.InitVars()
    End If
  End Sub

  Private Sub InitClass()
    MyBase.DataSetName = "ds740_118"
    MyBase.EnforceConstraints = True
    Me.dt740_118 = New _740_118DataTable()
    MyBase.Tables.Add(dt740_118)
  End Sub

  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function
#End Region

#Region "Ottiene DataTableBase dato il tipo di DataTableBase"
  Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
    For Each dt As DataTable In MyBase.Tables
      If Object.Equals(dt.GetType, objtype) Then
        Return CType(dt, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
      End If
    Next
    Return Nothing
  End Function

#End Region


#Region "Propietà DataTable"
  Public ReadOnly Property _740_118() As _740_118DataTable
    Get
      Return Me.dt740_118
    End Get
  End Property

#End Region

#Region "Funzione Clona"
  Public Overrides Function Clone() As System.Data.DataSet
    Dim ds As ds740_118 = CType(MyBase.Clone, ds740_118)
    ds.InitVars()
    Return ds
  End Function

#End Region

#Region "DataTable property"
  <DebuggerStepThrough()> _
  Public Class _740_118DataTable
      Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
      Implements System.Collections.IEnumerable

#Region "Membri"
      Private dcFLAG As DataColumn
      Private dcChiavePadre As DataColumn
      Private dcChiaveCustom As DataColumn
      Private dcChiaveMov As DataColumn
      Private dcCR10CodFis As DataColumn
      Private dcCR10Rata As DataColumn
      Private dcCR10TotCre As DataColumn
      Private dcCR10RataAnn As DataColumn
      Private dcCR10ResPrecDich As DataColumn
      Private dcSys_Identity As DataColumn
      Private dcSys_ProcessId As DataColumn
      Private dcSys_UserNumber As DataColumn

#End Region

#Region "Costruttori"
	  Friend Sub New()
      MyBase.New("740_118")
      Me.InitClass()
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

#End Region

#Region "Funzioni Ereditate obbligatorie"
		Friend Sub InitVars()
      Me.dcFLAG = MyBase.Columns("FLAG")
      Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
      Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
      Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
      Me.dcCR10CodFis = MyBase.Columns("CR10CodFis")
      Me.dcCR10Rata = MyBase.Columns("CR10Rata")
      Me.dcCR10TotCre = MyBase.Columns("CR10TotCre")
      Me.dcCR10RataAnn = MyBase.Columns("CR10RataAnn")
      Me.dcCR10ResPrecDich = MyBase.Columns("CR10ResPrecDich")
      Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
      Me.dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
      Me.dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
    End Sub

    Private Sub InitClass()
      Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcFLAG.MaxLength = 1
      MyBase.Columns.Add(Me.dcFLAG)
      Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcChiavePadre.MaxLength = 4
      Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcChiavePadre)
      Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcChiaveCustom.MaxLength = 3
      Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcChiaveCustom)
      Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcChiaveMov.MaxLength = 4
      Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcChiaveMov)
      Me.dcCR10CodFis = New DataColumn("CR10CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcCR10CodFis.MaxLength = 16
      MyBase.Columns.Add(Me.dcCR10CodFis)
      Me.dcCR10Rata = New DataColumn("CR10Rata", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcCR10Rata)
      Me.dcCR10TotCre = New DataColumn("CR10TotCre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcCR10TotCre)
      Me.dcCR10RataAnn = New DataColumn("CR10RataAnn", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcCR10RataAnn)
      Me.dcCR10ResPrecDich = New DataColumn("CR10ResPrecDich", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcCR10ResPrecDich)
      Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      Me.dcSys_Identity.AllowDBNull = False
      Me.dcSys_Identity.AutoIncrement = True
      Me.dcSys_Identity.AutoIncrementSeed = 1
      Me.dcSys_Identity.AutoIncrementStep = 1
      MyBase.Columns.Add(Me.dcSys_Identity)
      Me.dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcSys_ProcessId)
      Me.dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcSys_UserNumber)

      Dim uk As UniqueConstraint = New UniqueConstraint("Uqc740_118", New DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_ProcessId, Me.dcSys_UserNumber}, True)
      MyBase.Constraints.Add(uk)
    End Sub

#End Region

#Region "Proprieta Columns"
    Public ReadOnly Property FLAGColumn() As DataColumn
      Get
        Return Me.dcFLAG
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

    Public ReadOnly Property CR10CodFisColumn() As DataColumn
      Get
        Return Me.dcCR10CodFis
      End Get
    End Property

    Public ReadOnly Property CR10RataColumn() As DataColumn
      Get
        Return Me.dcCR10Rata
      End Get
    End Property

    Public ReadOnly Property CR10TotCreColumn() As DataColumn
      Get
        Return Me.dcCR10TotCre
      End Get
    End Property

    Public ReadOnly Property CR10RataAnnColumn() As DataColumn
      Get
        Return Me.dcCR10RataAnn
      End Get
    End Property

    Public ReadOnly Property CR10ResPrecDichColumn() As DataColumn
      Get
        Return Me.dcCR10ResPrecDich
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

#End Region

#Region "Funzioni Tabella"
    Public ReadOnly Property Count() As Integer
      Get
        Return MyBase.Rows.Count
      End Get
    End Property

    Public Default ReadOnly Property Item(ByVal index As Integer) As _740_118Row
      Get
        Return CType(MyBase.Rows(index), _740_118Row)
      End Get
    End Property

#End Region

#Region "Funzione Clona"
    Public Overrides Function Clone() As System.Data.DataTable
      Dim cln As _740_118DataTable = CType(MyBase.Clone, _740_118DataTable)
      cln.InitVars()
      Return cln
    End Function

#End Region

#Region "Funzioni Nuova Riga"
    Public Function New_740_118Row() As _740_118Row
      Return (CType(MyBase.NewRow, _740_118Row))
    End Function

#End Region

#Region "Funzioni Rimuovi Riga"
    Public Sub Remove_740_118Row(ByVal row As _740_118Row)
      MyBase.Rows.Remove(row)
    End Sub

#End Region

#Region "Funzioni Aggiungi Riga"
    Public Sub Add_740_118Row(ByVal row As _740_118Row)
      MyBase.Rows.Add(row)
    End Sub

#End Region

#Region "Funzione GetEnumerator"
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return MyBase.Rows.GetEnumerator
    End Function

#End Region

#Region "Funzione Crea DataTableBase"
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return (New _740_118Row(builder))
    End Function

#End Region

#Region "Funzione GetRowType"
    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_740_118Row)
    End Function

#End Region

#Region "Funzione di Estrazione per chiave"
      Public Function FindByKey(ByVal ChiavePadre As System.String, ByVal ChiaveCustom As System.String, ByVal ChiaveMov As System.String, ByVal Sys_ProcessId As System.Int32, ByVal Sys_UserNumber As System.Int32) As _740_118Row
        Return CType(MyBase.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}), _740_118Row)
      End Function

#End Region

  End Class

#End Region

#Region "Row property"
  <DebuggerStepThrough()> _
  Public Class _740_118Row
      Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region "Costruttori"
    Private dt740_118 As _740_118DataTable

	Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      Me.dt740_118 = CType(Me.Table, _740_118DataTable)
    End Sub

#End Region

#Region "Proprieta Righe"
    Public Property FLAG() As String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_118.FLAGColumn), Me.dt740_118.FLAGColumn.ColumnName)
      End Get
      Set(ByVal _myValue As String)
        MyBase.SetField(MyBase.Item(Me.dt740_118.FLAGColumn), _myValue, Me.dt740_118.FLAGColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadre() As String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_118.ChiavePadreColumn), Me.dt740_118.ChiavePadreColumn.ColumnName)
      End Get
      Set(ByVal _myValue As String)
        MyBase.SetField(MyBase.Item(Me.dt740_118.ChiavePadreColumn), _myValue, Me.dt740_118.ChiavePadreColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveCustom() As String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_118.ChiaveCustomColumn), Me.dt740_118.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal _myValue As String)
        MyBase.SetField(MyBase.Item(Me.dt740_118.ChiaveCustomColumn), _myValue, Me.dt740_118.ChiaveCustomColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveMov() As String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_118.ChiaveMovColumn), Me.dt740_118.ChiaveMovColumn.ColumnName)
      End Get
      Set(ByVal _myValue As String)
        MyBase.SetField(MyBase.Item(Me.dt740_118.ChiaveMovColumn), _myValue, Me.dt740_118.ChiaveMovColumn.ColumnName)
      End Set
    End Property

    Public Property CR10CodFis() As String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_118.CR10CodFisColumn), Me.dt740_118.CR10CodFisColumn.ColumnName)
      End Get
      Set(ByVal _myValue As String)
        MyBase.SetField(MyBase.Item(Me.dt740_118.CR10CodFisColumn), _myValue, Me.dt740_118.CR10CodFisColumn.ColumnName)
      End Set
    End Property

    Public Property CR10Rata() As Short
      Get
        Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_118.CR10RataColumn), Me.dt740_118.CR10RataColumn.ColumnName)
      End Get
      Set(ByVal _myValue As Short)
        MyBase.SetField(MyBase.Item(Me.dt740_118.CR10RataColumn), _myValue, Me.dt740_118.CR10RataColumn.ColumnName)
      End Set
    End Property

    Public Property CR10TotCre() As Long
      Get
        Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_118.CR10TotCreColumn), Me.dt740_118.CR10TotCreColumn.ColumnName, False)
      End Get
      Set(ByVal _myValue As Long)
        MyBase.SetField(MyBase.Item(Me.dt740_118.CR10TotCreColumn), _myValue, Me.dt740_118.CR10TotCreColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property CR10TotCre(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_118.CR10TotCreColumn), Me.dt740_118.CR10TotCreColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property CR10RataAnn() As Long
      Get
        Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_118.CR10RataAnnColumn), Me.dt740_118.CR10RataAnnColumn.ColumnName, False)
      End Get
      Set(ByVal _myValue As Long)
        MyBase.SetField(MyBase.Item(Me.dt740_118.CR10RataAnnColumn), _myValue, Me.dt740_118.CR10RataAnnColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property CR10RataAnn(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_118.CR10RataAnnColumn), Me.dt740_118.CR10RataAnnColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property CR10ResPrecDich() As Long
      Get
        Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_118.CR10ResPrecDichColumn), Me.dt740_118.CR10ResPrecDichColumn.ColumnName, False)
      End Get
      Set(ByVal _myValue As Long)
        MyBase.SetField(MyBase.Item(Me.dt740_118.CR10ResPrecDichColumn), _myValue, Me.dt740_118.CR10ResPrecDichColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property CR10ResPrecDich(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_118.CR10ResPrecDichColumn), Me.dt740_118.CR10ResPrecDichColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property Sys_Identity() As Integer
      Get
        Return MyBase.GetFieldInt(MyBase.Item(Me.dt740_118.Sys_IdentityColumn), Me.dt740_118.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal _myValue As Integer)
        MyBase.SetField(MyBase.Item(Me.dt740_118.Sys_IdentityColumn), _myValue, Me.dt740_118.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_ProcessId() As Integer
      Get
        Return MyBase.GetFieldInt(MyBase.Item(Me.dt740_118.Sys_ProcessIdColumn), Me.dt740_118.Sys_ProcessIdColumn.ColumnName)
      End Get
      Set(ByVal _myValue As Integer)
        MyBase.SetField(MyBase.Item(Me.dt740_118.Sys_ProcessIdColumn), _myValue, Me.dt740_118.Sys_ProcessIdColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_UserNumber() As Integer
      Get
        Return MyBase.GetFieldInt(MyBase.Item(Me.dt740_118.Sys_UserNumberColumn), Me.dt740_118.Sys_UserNumberColumn.ColumnName)
      End Get
      Set(ByVal _myValue As Integer)
        MyBase.SetField(MyBase.Item(Me.dt740_118.Sys_UserNumberColumn), _myValue, Me.dt740_118.Sys_UserNumberColumn.ColumnName)
      End Set
    End Property

#End Region

  End Class

#End Region

End Class
