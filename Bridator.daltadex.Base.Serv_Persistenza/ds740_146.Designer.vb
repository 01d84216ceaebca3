Option Strict Off
Option Explicit On


Imports System
Imports System.Data
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.IO
Imports System.Collections
Imports System.ComponentModel
Imports System.Runtime.Serialization

<System.Serializable(), System.Diagnostics.DebuggerStepThrough()>
Public Class ds740_146
     Inherits DataSetBase

  Private dt740_146 As _740_146DataTable

  Public Sub New()
    MyClass.InitClass()

  End Sub 'New   
  
  Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
    Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
    If Not strSchema Is Nothing Then
      Dim ds As New DataSet()
      ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
      If Not (ds.Tables("740_146") Is Nothing) Then
        Me.Tables.Add(New _740_146DataTable(ds.Tables("740_146")))
      End If
      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      Me.InitVars()
    Else
      Me.InitClass()
    End If
    Me.GetSerializationData(info, context)
  End Sub 'New 

  Friend Sub InitVars()
    Me.dt740_146 = CType(Me.Tables("740_146"), _740_146DataTable)

    If (Not (Me.dt740_146) Is Nothing) Then
      Me.dt740_146.InitVars()
    End If
  
  End Sub 'InitVars
 
  Private Sub InitClass()
    Me.DataSetName = "ds740_146"
    Me.EnforceConstraints = True

    Me.dt740_146 = New _740_146DataTable()
    Me.Tables.Add(Me.dt740_146)
  End Sub 'InitClass
 
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function 'ShouldSerializeTables    
  
  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function 'ShouldSerializeRelations 

  Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
    For Each tb As DataTable In Tables
      If Object.Equals(tb.GetType, objtype) Then
        Return CType(tb, DataTableBase)
      End If
    Next
    Return Nothing
  End Function 'GetTabellaByType 
 
  Public ReadOnly Property _740_146() As _740_146DataTable
    Get
      Return Me.dt740_146
    End Get
  End Property 

  Public Overrides Function Clone() As DataSet
    Dim dsClone As ds740_146 = CType(MyBase.Clone, ds740_146)
    dsClone.InitVars()
    Return dsClone
  End Function 'Clone 
 
  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _740_146DataTable
       Inherits DataTableBase
    Implements IEnumerable
    
    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiavePadreDic As DataColumn
    Private dcChiavePadreCustom As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcChiaveMov As DataColumn
    Private dcCalcolo As DataColumn
    Private dcDenomDip As DataColumn
    Private dcDatPart As DataColumn
    Private dcDatArr As DataColumn
    Private dcNumGG As DataColumn
    Private dcEstremiDoc As DataColumn
    Private dcCodComDest As DataColumn
    Private dcComDest As DataColumn
    Private dcProDest As DataColumn
    Private dcCapDest As DataColumn
    Private dcIndDest As DataColumn
    Private dcTipo As DataColumn
    Private dcProvenienza As DataColumn
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn

    Friend Sub New()
      MyBase.New("740_146")
      Me.InitClass()
      Me.NomeDatabase = "TELROTRO-2025"
      Me.YearForDbUnico = "2025"
      Me.Schema = ""
      Me.OrdineAggiornamento = CType(0, Short)
      Me.ProgramNs = "daltadex"
    End Sub 'New 

    Friend Sub New(ByVal table As DataTable)
      MyBase.New(table.TableName)
      Me.NomeDatabase = "TELROTRO-2025"
      Me.YearForDbUnico = "2025"
      Me.Schema = ""
      Me.OrdineAggiornamento = CType(0, Short)
      Me.ProgramNs = "daltadex"
    End Sub 'New    

    Friend Sub InitVars()
      Me.dcFLAG = Me.Columns("FLAG")
      Me.dcDatVar = Me.Columns("DatVar")
      Me.dcOraVar = Me.Columns("OraVar")
      Me.dcFlagEdit = Me.Columns("FlagEdit")
      Me.dcChiavePadreDic = Me.Columns("ChiavePadreDic")
      Me.dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
      Me.dcChiaveCustom = Me.Columns("ChiaveCustom")
      Me.dcChiaveMov = Me.Columns("ChiaveMov")
      Me.dcCalcolo = Me.Columns("Calcolo")
      Me.dcDenomDip = Me.Columns("DenomDip")
      Me.dcDatPart = Me.Columns("DatPart")
      Me.dcDatArr = Me.Columns("DatArr")
      Me.dcNumGG = Me.Columns("NumGG")
      Me.dcEstremiDoc = Me.Columns("EstremiDoc")
      Me.dcCodComDest = Me.Columns("CodComDest")
      Me.dcComDest = Me.Columns("ComDest")
      Me.dcProDest = Me.Columns("ProDest")
      Me.dcCapDest = Me.Columns("CapDest")
      Me.dcIndDest = Me.Columns("IndDest")
      Me.dcTipo = Me.Columns("Tipo")
      Me.dcProvenienza = Me.Columns("Provenienza")
      Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
      Me.dcSys_Identity = Me.Columns("Sys_Identity")
      Me.dcSys_NumDic = Me.Columns("Sys_NumDic")
    End Sub 'InitVars 
    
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

      Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcChiavePadreDic.MaxLength = 4
      Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
      Me.Columns.Add(Me.dcChiavePadreDic)

      Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcChiavePadreCustom.MaxLength = 3
      Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
      Me.Columns.Add(Me.dcChiavePadreCustom)

      Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcChiaveCustom.MaxLength = 3
      Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
      Me.Columns.Add(Me.dcChiaveCustom)

      Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcChiaveMov.MaxLength = 4
      Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
      Me.Columns.Add(Me.dcChiaveMov)

      Me.dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.dcCalcolo)

      Me.dcDenomDip = New DataColumn("DenomDip", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcDenomDip.MaxLength = 60
      Me.dcDenomDip.ExtendedProperties.Add("PK", True)
      Me.Columns.Add(Me.dcDenomDip)

      Me.dcDatPart = New DataColumn("DatPart", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcDatPart.MaxLength = 8
      Me.Columns.Add(Me.dcDatPart)

      Me.dcDatArr = New DataColumn("DatArr", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcDatArr.MaxLength = 8
      Me.Columns.Add(Me.dcDatArr)

      Me.dcNumGG = New DataColumn("NumGG", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.dcNumGG)

      Me.dcEstremiDoc = New DataColumn("EstremiDoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcEstremiDoc.MaxLength = 10
      Me.Columns.Add(Me.dcEstremiDoc)

      Me.dcCodComDest = New DataColumn("CodComDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcCodComDest.MaxLength = 4
      Me.Columns.Add(Me.dcCodComDest)

      Me.dcComDest = New DataColumn("ComDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcComDest.MaxLength = 28
      Me.Columns.Add(Me.dcComDest)

      Me.dcProDest = New DataColumn("ProDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcProDest.MaxLength = 2
      Me.Columns.Add(Me.dcProDest)

      Me.dcCapDest = New DataColumn("CapDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcCapDest.MaxLength = 5
      Me.Columns.Add(Me.dcCapDest)

      Me.dcIndDest = New DataColumn("IndDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcIndDest.MaxLength = 30
      Me.Columns.Add(Me.dcIndDest)

      Me.dcTipo = New DataColumn("Tipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.dcTipo)

      Me.dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.dcProvenienza)

      Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcSys_NumArc.MaxLength = 3
      Me.Columns.Add(Me.dcSys_NumArc)

      Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      Me.dcSys_Identity.AllowDBNull = False
      Me.dcSys_Identity.AutoIncrement = True
      Me.dcSys_Identity.AutoIncrementSeed = 1
      Me.dcSys_Identity.AutoIncrementStep = 1
      Me.Columns.Add(Me.dcSys_Identity)

      Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      Me.dcSys_NumDic.AllowDBNull = False
      Me.Columns.Add(Me.dcSys_NumDic)

      MyBase.Constraints.Add(New UniqueConstraint("Uqc740_146", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc}, True))
    End Sub 'InitClass
    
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
   
    Public ReadOnly Property CalcoloColumn() As DataColumn
      Get
        Return Me.dcCalcolo
      End Get
    End Property
   
    Public ReadOnly Property DenomDipColumn() As DataColumn
      Get
        Return Me.dcDenomDip
      End Get
    End Property
   
    Public ReadOnly Property DatPartColumn() As DataColumn
      Get
        Return Me.dcDatPart
      End Get
    End Property
   
    Public ReadOnly Property DatArrColumn() As DataColumn
      Get
        Return Me.dcDatArr
      End Get
    End Property
   
    Public ReadOnly Property NumGGColumn() As DataColumn
      Get
        Return Me.dcNumGG
      End Get
    End Property
   
    Public ReadOnly Property EstremiDocColumn() As DataColumn
      Get
        Return Me.dcEstremiDoc
      End Get
    End Property
   
    Public ReadOnly Property CodComDestColumn() As DataColumn
      Get
        Return Me.dcCodComDest
      End Get
    End Property
   
    Public ReadOnly Property ComDestColumn() As DataColumn
      Get
        Return Me.dcComDest
      End Get
    End Property
   
    Public ReadOnly Property ProDestColumn() As DataColumn
      Get
        Return Me.dcProDest
      End Get
    End Property
   
    Public ReadOnly Property CapDestColumn() As DataColumn
      Get
        Return Me.dcCapDest
      End Get
    End Property
   
    Public ReadOnly Property IndDestColumn() As DataColumn
      Get
        Return Me.dcIndDest
      End Get
    End Property
   
    Public ReadOnly Property TipoColumn() As DataColumn
      Get
        Return Me.dcTipo
      End Get
    End Property
   
    Public ReadOnly Property ProvenienzaColumn() As DataColumn
      Get
        Return Me.dcProvenienza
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
   
    Default Public ReadOnly Property Item(ByVal index As Integer) As _740_146Row
      Get
        Return CType(Me.Rows(index), _740_146Row)
      End Get
    End Property
   
    Public Overloads Overrides Function Clone() As DataTable
      Dim dtClone As _740_146DataTable = CType(MyBase.Clone, _740_146DataTable)
      dtClone.InitVars()
      Return dtClone
    End Function 'Clone
    
    Public Function New_740_146Row() As _740_146Row
      Return CType(Me.NewRow, _740_146Row)
    End Function 'New_740_146Row
    
    Public Sub Remove_740_146Row(ByVal row As _740_146Row)
      Me.Rows.Remove(row)
    End Sub 'Remove_740_146Row
    
    Public Sub Add_740_146Row(ByVal row As _740_146Row)
      Me.Rows.Add(row)
    End Sub 'Add_740_146Row
    
    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
      Return Me.Rows.GetEnumerator
    End Function 'GetEnumerator
    
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New _740_146Row(builder)
    End Function 'NewRowFromBuilder
    
    Protected Overrides Function GetRowType() As Type
      Return GetType(_740_146Row)
    End Function 'GetRowType
    
    Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_146Row
      Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_146Row)
    End Function
   
  End Class
 
  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _740_146Row
       Inherits DataRowBase
    
    Private dt740_146 As _740_146DataTable

    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      Me.dt740_146 = CType(Me.Table, _740_146DataTable)
    End Sub 'New
    
    Public Property FLAG() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_146.FLAGColumn), Me.dt740_146.FLAGColumn.ColumnName)
      End Get
      Set
        MyBase.SetField(Me(Me.dt740_146.FLAGColumn), Value, Me.dt740_146.FLAGColumn.ColumnName)
      End Set
    End Property
    
    Public Property DatVar() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_146.DatVarColumn), Me.dt740_146.DatVarColumn.ColumnName)
      End Get
      Set
        MyBase.SetField(Me(Me.dt740_146.DatVarColumn), Value, Me.dt740_146.DatVarColumn.ColumnName)
      End Set
    End Property
    
    Public Property OraVar() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_146.OraVarColumn), Me.dt740_146.OraVarColumn.ColumnName)
      End Get
      Set
        MyBase.SetField(Me(Me.dt740_146.OraVarColumn), Value, Me.dt740_146.OraVarColumn.ColumnName)
      End Set
    End Property
    
    Public Property FlagEdit() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_146.FlagEditColumn), Me.dt740_146.FlagEditColumn.ColumnName)
      End Get
      Set
        MyBase.SetField(Me(Me.dt740_146.FlagEditColumn), Value, Me.dt740_146.FlagEditColumn.ColumnName)
      End Set
    End Property
    
    Public Property ChiavePadreDic() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_146.ChiavePadreDicColumn), Me.dt740_146.ChiavePadreDicColumn.ColumnName)
      End Get
      Set
        MyBase.SetField(Me(Me.dt740_146.ChiavePadreDicColumn), Value, Me.dt740_146.ChiavePadreDicColumn.ColumnName)
      End Set
    End Property
    
    Public Property ChiavePadreCustom() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_146.ChiavePadreCustomColumn), Me.dt740_146.ChiavePadreCustomColumn.ColumnName)
      End Get
      Set
        MyBase.SetField(Me(Me.dt740_146.ChiavePadreCustomColumn), Value, Me.dt740_146.ChiavePadreCustomColumn.ColumnName)
      End Set
    End Property
    
    Public Property ChiaveCustom() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_146.ChiaveCustomColumn), Me.dt740_146.ChiaveCustomColumn.ColumnName)
      End Get
      Set
        MyBase.SetField(Me(Me.dt740_146.ChiaveCustomColumn), Value, Me.dt740_146.ChiaveCustomColumn.ColumnName)
      End Set
    End Property
    
    Public Property ChiaveMov() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_146.ChiaveMovColumn), Me.dt740_146.ChiaveMovColumn.ColumnName)
      End Get
      Set
        MyBase.SetField(Me(Me.dt740_146.ChiaveMovColumn), Value, Me.dt740_146.ChiaveMovColumn.ColumnName)
      End Set
    End Property
    
    Public Property Calcolo() As Short
      Get
        Return Me.GetFieldShort(Me(Me.dt740_146.CalcoloColumn), Me.dt740_146.CalcoloColumn.ColumnName)
      End Get
      Set
        If Not "0|1".Contains(Value.ToString) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 740_146", Value.ToString))
        Else
          MyBase.SetField(Me(Me.dt740_146.CalcoloColumn), Value, Me.dt740_146.CalcoloColumn.ColumnName)
        End If
      End Set
    End Property
    
    Public Property DenomDip() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_146.DenomDipColumn), Me.dt740_146.DenomDipColumn.ColumnName)
      End Get
      Set
        MyBase.SetField(Me(Me.dt740_146.DenomDipColumn), Value, Me.dt740_146.DenomDipColumn.ColumnName)
      End Set
    End Property
    
    Public Property DatPart() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_146.DatPartColumn), Me.dt740_146.DatPartColumn.ColumnName)
      End Get
      Set
        MyBase.SetField(Me(Me.dt740_146.DatPartColumn), Value, Me.dt740_146.DatPartColumn.ColumnName)
      End Set
    End Property
    
    Public Property DatArr() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_146.DatArrColumn), Me.dt740_146.DatArrColumn.ColumnName)
      End Get
      Set
        MyBase.SetField(Me(Me.dt740_146.DatArrColumn), Value, Me.dt740_146.DatArrColumn.ColumnName)
      End Set
    End Property
    
    Public Property NumGG() As Short
      Get
        Return Me.GetFieldShort(Me(Me.dt740_146.NumGGColumn), Me.dt740_146.NumGGColumn.ColumnName)
      End Get
      Set
        MyBase.SetField(Me(Me.dt740_146.NumGGColumn), Value, Me.dt740_146.NumGGColumn.ColumnName)
      End Set
    End Property
    
    Public Property EstremiDoc() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_146.EstremiDocColumn), Me.dt740_146.EstremiDocColumn.ColumnName)
      End Get
      Set
        MyBase.SetField(Me(Me.dt740_146.EstremiDocColumn), Value, Me.dt740_146.EstremiDocColumn.ColumnName)
      End Set
    End Property
    
    Public Property CodComDest() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_146.CodComDestColumn), Me.dt740_146.CodComDestColumn.ColumnName)
      End Get
      Set
        MyBase.SetField(Me(Me.dt740_146.CodComDestColumn), Value, Me.dt740_146.CodComDestColumn.ColumnName)
      End Set
    End Property
    
    Public Property ComDest() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_146.ComDestColumn), Me.dt740_146.ComDestColumn.ColumnName)
      End Get
      Set
        MyBase.SetField(Me(Me.dt740_146.ComDestColumn), Value, Me.dt740_146.ComDestColumn.ColumnName)
      End Set
    End Property
    
    Public Property ProDest() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_146.ProDestColumn), Me.dt740_146.ProDestColumn.ColumnName)
      End Get
      Set
        MyBase.SetField(Me(Me.dt740_146.ProDestColumn), Value, Me.dt740_146.ProDestColumn.ColumnName)
      End Set
    End Property
    
    Public Property CapDest() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_146.CapDestColumn), Me.dt740_146.CapDestColumn.ColumnName)
      End Get
      Set
        MyBase.SetField(Me(Me.dt740_146.CapDestColumn), Value, Me.dt740_146.CapDestColumn.ColumnName)
      End Set
    End Property
    
    Public Property IndDest() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_146.IndDestColumn), Me.dt740_146.IndDestColumn.ColumnName)
      End Get
      Set
        MyBase.SetField(Me(Me.dt740_146.IndDestColumn), Value, Me.dt740_146.IndDestColumn.ColumnName)
      End Set
    End Property
    
    Public Property Tipo() As Short
      Get
        Return Me.GetFieldShort(Me(Me.dt740_146.TipoColumn), Me.dt740_146.TipoColumn.ColumnName)
      End Get
      Set
        If Not "0|1|2".Contains(Value.ToString) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Tipo della tabella 740_146", Value.ToString))
        Else
          MyBase.SetField(Me(Me.dt740_146.TipoColumn), Value, Me.dt740_146.TipoColumn.ColumnName)
        End If
      End Set
    End Property
    
    Public Property Provenienza() As Short
      Get
        Return Me.GetFieldShort(Me(Me.dt740_146.ProvenienzaColumn), Me.dt740_146.ProvenienzaColumn.ColumnName)
      End Get
      Set
        MyBase.SetField(Me(Me.dt740_146.ProvenienzaColumn), Value, Me.dt740_146.ProvenienzaColumn.ColumnName)
      End Set
    End Property
    
    Public Property Sys_NumArc() As String
      Get
        Return Me.GetFieldString(Me(Me.dt740_146.Sys_NumArcColumn), Me.dt740_146.Sys_NumArcColumn.ColumnName)
      End Get
      Set
        MyBase.SetField(Me(Me.dt740_146.Sys_NumArcColumn), Value, Me.dt740_146.Sys_NumArcColumn.ColumnName)
      End Set
    End Property
    
    Public Property Sys_Identity() As Integer
      Get
        Return Me.GetFieldInt(Me(Me.dt740_146.Sys_IdentityColumn), Me.dt740_146.Sys_IdentityColumn.ColumnName)
      End Get
      Set
        MyBase.SetField(Me(Me.dt740_146.Sys_IdentityColumn), Value, Me.dt740_146.Sys_IdentityColumn.ColumnName)
      End Set
    End Property
    
    Public Property Sys_NumDic() As Integer
      Get
        Return Me.GetFieldInt(Me(Me.dt740_146.Sys_NumDicColumn), Me.dt740_146.Sys_NumDicColumn.ColumnName)
      End Get
      Set
        MyBase.SetField(Me(Me.dt740_146.Sys_NumDicColumn), Value, Me.dt740_146.Sys_NumDicColumn.ColumnName)
      End Set
    End Property
    
  End Class
      
End Class 'ds740_146
 
