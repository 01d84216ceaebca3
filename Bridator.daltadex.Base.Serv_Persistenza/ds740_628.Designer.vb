Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Collections
 
<Serializable(), _
DebuggerStepThrough()> _
Public Class ds740_628
    Inherits DataSetBase
  
    Public Sub New()
      Call InitClass()
    End Sub
    
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
      Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
      If (Not (strSchema) Is Nothing) Then
        Dim ds As DataSet = New DataSet
        ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
        If (Not (ds.Tables("740_628")) Is Nothing) Then
          Me.Tables.Add(New _740_628DataTable(ds.Tables("740_628")))
        End If
        Me.DataSetName = ds.DataSetName
        Me.EnforceConstraints = ds.EnforceConstraints
        Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
        Me.InitVars()
      Else
        Call InitClass()
      End If
      Me.GetSerializationData(info, context)
    End Sub
    
    Friend Shadows Sub InitVars()
      Me.dt740_628 = CType(Me.Tables.Item("740_628"), _740_628DataTable)
      If (Not (Me.dt740_628) Is Nothing) Then
        Me.dt740_628.InitVars
      End If
    End Sub
    
    Private Sub InitClass()
      Me.DataSetName = "ds740_628"
      Me.EnforceConstraints = true

      Me.dt740_628 = New _740_628DataTable()
      Me.Tables.Add(Me.dt740_628)

    End Sub
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
      Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
      Return false
    End Function

    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase

      For Each dt As DataTable In Tables
        If dt.GetType Is objtype Then Return CType(dt, DataTableBase)
      Next

      Return Nothing

    End Function


    Private dt740_628 As _740_628DataTable
    
    Public ReadOnly Property _740_628 As _740_628DataTable

      Get
        Return Me.dt740_628
      End Get
      
    End Property
    

    Public Overrides Function Clone() As DataSet
      Dim cln As ds740_628 = CType(MyBase.Clone, ds740_628)
      cln.InitVars
      Return cln
    End Function

  <DebuggerStepThrough()> Public Class _740_628DataTable
    
    Inherits DataTableBase

    Implements IEnumerable

    Friend Sub New()
      MyBase.New("740_628")
      Call InitClass()
      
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
    
    Friend Shadows Sub InitVars()
      Me.dcFLAG = Me.Columns("FLAG")
      Me.dcDatVar = Me.Columns("DatVar")
      Me.dcOraVar = Me.Columns("OraVar")
      Me.dcFlagEdit = Me.Columns("FlagEdit")
      Me.dcChiavePadreDic = Me.Columns("ChiavePadreDic")
      Me.dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
      Me.dcChiaveCustom = Me.Columns("ChiaveCustom")
      Me.dcCalcolo = Me.Columns("Calcolo")
      Me.dcP34ParIva = Me.Columns("P34ParIva")
      Me.dcP34Imp = Me.Columns("P34Imp")
      Me.dcP34Provenienza = Me.Columns("P34Provenienza")
      Me.dcP34ProStato = Me.Columns("P34ProStato")
      Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
      Me.dcSys_Identity = Me.Columns("Sys_Identity")
      Me.dcSys_NumDic = Me.Columns("Sys_NumDic")
    End Sub
    
    Private Sub InitClass()
      Me.dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
      Me.dcFLAG.MaxLength = 1
      Me.Columns.Add(Me.dcFLAG)
      Me.dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
      Me.dcDatVar.MaxLength = 6
      Me.Columns.Add(Me.dcDatVar)
      Me.dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
      Me.dcOraVar.MaxLength = 4
      Me.Columns.Add(Me.dcOraVar)
      Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
      Me.dcFlagEdit.MaxLength = 1
      Me.Columns.Add(Me.dcFlagEdit)
      Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
      Me.dcChiavePadreDic.MaxLength = 4
      Me.dcChiavePadreDic.ExtendedProperties.Add("PK", true)

      Me.Columns.Add(Me.dcChiavePadreDic)
      Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
      Me.dcChiavePadreCustom.MaxLength = 3
      Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", true)

      Me.Columns.Add(Me.dcChiavePadreCustom)
      Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
      Me.dcChiaveCustom.MaxLength = 3
      Me.dcChiaveCustom.ExtendedProperties.Add("PK", true)

      Me.Columns.Add(Me.dcChiaveCustom)
      Me.dcCalcolo = New DataColumn("Calcolo", GetType(Short), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.dcCalcolo)
      Me.dcP34ParIva = New DataColumn("P34ParIva", GetType(String), Nothing, System.Data.MappingType.Element)
      Me.dcP34ParIva.MaxLength = 11
      Me.Columns.Add(Me.dcP34ParIva)
      Me.dcP34Imp = New DataColumn("P34Imp", GetType(Long), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.dcP34Imp)
      Me.dcP34Provenienza = New DataColumn("P34Provenienza", GetType(Short), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.dcP34Provenienza)
      Me.dcP34ProStato = New DataColumn("P34ProStato", GetType(Short), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.dcP34ProStato)
      Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
      Me.dcSys_NumArc.MaxLength = 3
      Me.Columns.Add(Me.dcSys_NumArc)
      Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
      Me.dcSys_Identity.AllowDBNull = false
      Me.dcSys_Identity.AutoIncrement = true
      Me.dcSys_Identity.AutoIncrementSeed = 1
      Me.dcSys_Identity.AutoIncrementStep = 1
      Me.Columns.Add(Me.dcSys_Identity)
      Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
      Me.dcSys_NumDic.AllowDBNull = false

      Me.Columns.Add(Me.dcSys_NumDic)

      Me.Constraints.Add(New UniqueConstraint("Uqc740_628", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, true))

    End Sub
    
    Private dcFLAG As DataColumn
    
    Private dcDatVar As DataColumn
    
    Private dcOraVar As DataColumn
    
    Private dcFlagEdit As DataColumn
    
    Private dcChiavePadreDic As DataColumn
    
    Private dcChiavePadreCustom As DataColumn
    
    Private dcChiaveCustom As DataColumn
    
    Private dcCalcolo As DataColumn
    
    Private dcP34ParIva As DataColumn
    
    Private dcP34Imp As DataColumn
    
    Private dcP34Provenienza As DataColumn
    
    Private dcP34ProStato As DataColumn
    
    Private dcSys_NumArc As DataColumn
    
    Private dcSys_Identity As DataColumn
    
    Private dcSys_NumDic As DataColumn
    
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
    
    Public ReadOnly Property P34ParIvaColumn() As DataColumn
      
      Get 
        Return Me.dcP34ParIva
      End Get
      
    End Property
    
    Public ReadOnly Property P34ImpColumn() As DataColumn
      
      Get 
        Return Me.dcP34Imp
      End Get
      
    End Property
    
    Public ReadOnly Property P34ProvenienzaColumn() As DataColumn
      
      Get 
        Return Me.dcP34Provenienza
      End Get
      
    End Property
    
    Public ReadOnly Property P34ProStatoColumn() As DataColumn
      
      Get 
        Return Me.dcP34ProStato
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

    Default Public ReadOnly Property Item(ByVal index As Integer) As _740_628Row
      
      Get
        Return CType(Me.Rows(index), _740_628Row)
      End Get
      
    End Property
    
    Public Overrides Function Clone() As DataTable
      Dim cln As _740_628DataTable = CType(MyBase.Clone, _740_628DataTable)
      cln.InitVars
      Return cln
    End Function
    
    Public Function New_740_628Row() As _740_628Row
      
      Return CType(Me.NewRow, _740_628Row)

    End Function
    
    Public Sub Remove_740_628Row(ByVal row As _740_628Row)
      
      Me.Rows.Remove(row)

    End Sub
    
    Public Sub Add_740_628Row(ByVal row As _740_628Row)
      
      Me.Rows.Add(row)

    End Sub

    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
      
      Return Me.Rows.GetEnumerator()

    End Function
    
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New _740_628Row(builder)
    End Function
    
    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_740_628Row)
    End Function
    
    Public Function FindByKey(ByVal ChiavePadreDic As string, ByVal ChiavePadreCustom As string, ByVal ChiaveCustom As string, ByVal Sys_NumArc As string, ByVal Sys_Identity As Integer) As _740_628Row
      
      Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_628Row)

    End Function
    
  End Class
  
  <DebuggerStepThrough()> Public Class _740_628Row
    Inherits DataRowBase
    
    Private dt740_628 As _740_628DataTable
    
    Friend Sub New(ByVal rb As DataRowBuilder)
      
      MyBase.New(rb)
      Me.dt740_628 = CType(Me.Table, _740_628DataTable)

    End Sub
    
    Public Property FLAG() As String

      Get 
        Return MyBase.GetFieldString(Me.Item(Me.dt740_628.FLAGColumn), Me.dt740_628.FLAGColumn.ColumnName)
      End Get
      
      Set
        Me.SetField(Me.Item(Me.dt740_628.FLAGColumn), Value, Me.dt740_628.FLAGColumn.ColumnName)
      End Set
      
    End Property
    
    Public Property DatVar() As String

      Get 
        Return MyBase.GetFieldString(Me.Item(Me.dt740_628.DatVarColumn), Me.dt740_628.DatVarColumn.ColumnName)
      End Get
      
      Set
        Me.SetField(Me.Item(Me.dt740_628.DatVarColumn), Value, Me.dt740_628.DatVarColumn.ColumnName)
      End Set
      
    End Property
    
    Public Property OraVar() As String

      Get 
        Return MyBase.GetFieldString(Me.Item(Me.dt740_628.OraVarColumn), Me.dt740_628.OraVarColumn.ColumnName)
      End Get
      
      Set
        Me.SetField(Me.Item(Me.dt740_628.OraVarColumn), Value, Me.dt740_628.OraVarColumn.ColumnName)
      End Set
      
    End Property
    
    Public Property FlagEdit() As String

      Get 
        Return MyBase.GetFieldString(Me.Item(Me.dt740_628.FlagEditColumn), Me.dt740_628.FlagEditColumn.ColumnName)
      End Get
      
      Set
        Me.SetField(Me.Item(Me.dt740_628.FlagEditColumn), Value, Me.dt740_628.FlagEditColumn.ColumnName)
      End Set
      
    End Property
    
    Public Property ChiavePadreDic() As String

      Get 
        Return MyBase.GetFieldString(Me.Item(Me.dt740_628.ChiavePadreDicColumn), Me.dt740_628.ChiavePadreDicColumn.ColumnName)
      End Get
      
      Set
        Me.SetField(Me.Item(Me.dt740_628.ChiavePadreDicColumn), Value, Me.dt740_628.ChiavePadreDicColumn.ColumnName)
      End Set
      
    End Property
    
    Public Property ChiavePadreCustom() As String

      Get 
        Return MyBase.GetFieldString(Me.Item(Me.dt740_628.ChiavePadreCustomColumn), Me.dt740_628.ChiavePadreCustomColumn.ColumnName)
      End Get
      
      Set
        Me.SetField(Me.Item(Me.dt740_628.ChiavePadreCustomColumn), Value, Me.dt740_628.ChiavePadreCustomColumn.ColumnName)
      End Set
      
    End Property
    
    Public Property ChiaveCustom() As String

      Get 
        Return MyBase.GetFieldString(Me.Item(Me.dt740_628.ChiaveCustomColumn), Me.dt740_628.ChiaveCustomColumn.ColumnName)
      End Get
      
      Set
        Me.SetField(Me.Item(Me.dt740_628.ChiaveCustomColumn), Value, Me.dt740_628.ChiaveCustomColumn.ColumnName)
      End Set
      
    End Property
    
    Public Property Calcolo() As Short

      Get 
        Return MyBase.GetFieldShort(Me.Item(Me.dt740_628.CalcoloColumn), Me.dt740_628.CalcoloColumn.ColumnName)
      End Get
      
      Set
        Me.SetField(Me.Item(Me.dt740_628.CalcoloColumn), Value, Me.dt740_628.CalcoloColumn.ColumnName)
      End Set
      
    End Property
    
    Public Property P34ParIva() As String

      Get 
        Return MyBase.GetFieldString(Me.Item(Me.dt740_628.P34ParIvaColumn), Me.dt740_628.P34ParIvaColumn.ColumnName)
      End Get
      
      Set
        Me.SetField(Me.Item(Me.dt740_628.P34ParIvaColumn), Value, Me.dt740_628.P34ParIvaColumn.ColumnName)
      End Set
      
    End Property
    
    Public Property P34Imp() As Long

      Get 
        Return MyBase.GetFieldlong(Me.Item(Me.dt740_628.P34ImpColumn), Me.dt740_628.P34ImpColumn.ColumnName, False)
      End Get
      
      Set
        Me.SetField(Me.Item(Me.dt740_628.P34ImpColumn), Value, Me.dt740_628.P34ImpColumn.ColumnName)
      End Set
      
    End Property
    
    Public ReadOnly Property P34Imp(ByVal bolNegative As Boolean) As Long
      
      Get 
        Return MyBase.GetFieldlong(Me.Item(Me.dt740_628.P34ImpColumn), Me.dt740_628.P34ImpColumn.ColumnName, bolNegative)
      End Get
      
    End Property
    
    Public Property P34Provenienza() As Short

      Get 
        Return MyBase.GetFieldShort(Me.Item(Me.dt740_628.P34ProvenienzaColumn), Me.dt740_628.P34ProvenienzaColumn.ColumnName)
      End Get
      
      Set
        Me.SetField(Me.Item(Me.dt740_628.P34ProvenienzaColumn), Value, Me.dt740_628.P34ProvenienzaColumn.ColumnName)
      End Set
      
    End Property
    
    Public Property P34ProStato() As Short

      Get 
        Return MyBase.GetFieldShort(Me.Item(Me.dt740_628.P34ProStatoColumn), Me.dt740_628.P34ProStatoColumn.ColumnName)
      End Get
      
      Set
        Me.SetField(Me.Item(Me.dt740_628.P34ProStatoColumn), Value, Me.dt740_628.P34ProStatoColumn.ColumnName)
      End Set
      
    End Property
    
    Public Property Sys_NumArc() As String

      Get 
        Return MyBase.GetFieldString(Me.Item(Me.dt740_628.Sys_NumArcColumn), Me.dt740_628.Sys_NumArcColumn.ColumnName)
      End Get
      
      Set
        Me.SetField(Me.Item(Me.dt740_628.Sys_NumArcColumn), Value, Me.dt740_628.Sys_NumArcColumn.ColumnName)
      End Set
      
    End Property
    
    Public Property Sys_Identity() As Integer

      Get 
        Return MyBase.GetFieldInt(Me.Item(Me.dt740_628.Sys_IdentityColumn), Me.dt740_628.Sys_IdentityColumn.ColumnName)
      End Get
      
      Set
        Me.SetField(Me.Item(Me.dt740_628.Sys_IdentityColumn), Value, Me.dt740_628.Sys_IdentityColumn.ColumnName)
      End Set
      
    End Property
    
    Public Property Sys_NumDic() As Integer

      Get 
        Return MyBase.GetFieldInt(Me.Item(Me.dt740_628.Sys_NumDicColumn), Me.dt740_628.Sys_NumDicColumn.ColumnName)
      End Get
      
      Set
        Me.SetField(Me.Item(Me.dt740_628.Sys_NumDicColumn), Value, Me.dt740_628.Sys_NumDicColumn.ColumnName)
      End Set
      
    End Property
    
  End Class
  

End Class
