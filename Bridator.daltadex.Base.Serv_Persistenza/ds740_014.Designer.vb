Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(),
 System.Diagnostics.DebuggerStepThrough()>
Public Class ds740_014
  Inherits DataSetBase

#Region " Variabili "
  Private dt740_014 As _740_014DataTable
#End Region

#Region " Costruttori "
  Public Sub New()
    MyBase.New()
    InitClass()
  End Sub
#End Region

#Region " Metodi Protected "
  Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
    Dim XmlSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
    If Not (XmlSchema Is Nothing) Then
      Dim ds As New DataSet
      Dim rdr As New XmlTextReader(New IO.StringReader(XmlSchema))
      rdr.DtdProcessing = DtdProcessing.Prohibit
      rdr.XmlResolver = Nothing
      ds.ReadXmlSchema(rdr)
      If Not (ds.Tables("740_014") Is Nothing) Then _
          Me.Tables.Add(New _740_014DataTable(ds.Tables("740_014")))

      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      MyBase.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      InitVars()
    Else
      InitClass()
    End If
    MyBase.GetSerializationData(info, context)

  End Sub
#End Region

#Region " InitVars - InitClass "
  Friend Sub InitVars()
    Me.dt740_014 = CType(MyBase.Tables("740_014"), _740_014DataTable)
    If Not dt740_014 Is Nothing Then dt740_014.InitVars()
  End Sub

  Private Sub InitClass()
    Me.DataSetName = "ds740_014"
    Me.EnforceConstraints = True
    Me.dt740_014 = New _740_014DataTable
    Me.Tables.Add(dt740_014)
  End Sub

#End Region

#Region " Override "
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function
  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

#End Region

#Region " Metodi pubblici "
  Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
    Dim t As DataTable
    For Each t In Me.Tables
      If t.GetType().Equals(objtype) Then Return CType(t, DataTableBase)
    Next
    Return Nothing
  End Function
#End Region

#Region " Proprieta' tabelle "
  Public ReadOnly Property _740_014() As _740_014DataTable
    Get
      Return Me.dt740_014
    End Get
  End Property
#End Region

#Region " Clone "
  Overrides Function Clone() As DataSet
    Dim cln As ds740_014 = CType(MyBase.Clone, ds740_014)
    cln.InitVars()
    Return cln
  End Function

#End Region

#Region " Definizione DataTable "
  <System.Diagnostics.DebuggerStepThrough()>
  Public Class _740_014DataTable
    Inherits DataTableBase
    Implements System.Collections.IEnumerable

#Region " Variabili "
    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiavePadreDic As DataColumn
    Private dcChiavePadreCustom As DataColumn
    Private dcChiavePadreMov As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcDataVer As DataColumn
    Private dcTotContrVers As DataColumn
    Private dcDiCuiLav As DataColumn
    Private dcTrimRif As DataColumn
    Private dcM1_TotContr As DataColumn
    Private dcM1_RetrOraAAPrec As DataColumn
    Private dcM1_RetrOraAACorr As DataColumn
    Private dcM1_ContrOrarioCUAF As DataColumn
    Private dcM1_ContrLav As DataColumn
    Private dcM2_TotContr As DataColumn
    Private dcM2_RetrOraAAPrec As DataColumn
    Private dcM2_RetrOraAACorr As DataColumn
    Private dcM2_ContrOrarioCUAF As DataColumn
    Private dcM2_ContrLav As DataColumn
    Private dcM3_TotContr As DataColumn
    Private dcM3_RetrOraAAPrec As DataColumn
    Private dcM3_RetrOraAACorr As DataColumn
    Private dcM3_ContrOrarioCUAF As DataColumn
    Private dcM3_ContrLav As DataColumn
    Private dcVar_Data As DataColumn
    Private dcVar_Ora As DataColumn
    Private dcVar_SiglaOp As DataColumn
    Private dcCalcolo As DataColumn
    Private dcAnnota1 As DataColumn
    Private dcAnnota2 As DataColumn
    Private dcM1_TipoContr As DataColumn
    Private dcM2_TipoContr As DataColumn
    Private dcM3_TipoContr As DataColumn
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn
#End Region

#Region " Costruttori "
    Friend Sub New()
      MyBase.New("740_014")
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

#Region " InitVars - InitClass "
    Friend Sub InitVars()
      Me.dcFLAG = MyBase.Columns("FLAG")
      Me.dcDatVar = MyBase.Columns("DatVar")
      Me.dcOraVar = MyBase.Columns("OraVar")
      Me.dcFlagEdit = MyBase.Columns("FlagEdit")
      Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
      Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
      Me.dcChiavePadreMov = MyBase.Columns("ChiavePadreMov")
      Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
      Me.dcDataVer = MyBase.Columns("DataVer")
      Me.dcTotContrVers = MyBase.Columns("TotContrVers")
      Me.dcDiCuiLav = MyBase.Columns("DiCuiLav")
      Me.dcTrimRif = MyBase.Columns("TrimRif")
      Me.dcM1_TotContr = MyBase.Columns("M1_TotContr")
      Me.dcM1_RetrOraAAPrec = MyBase.Columns("M1_RetrOraAAPrec")
      Me.dcM1_RetrOraAACorr = MyBase.Columns("M1_RetrOraAACorr")
      Me.dcM1_ContrOrarioCUAF = MyBase.Columns("M1_ContrOrarioCUAF")
      Me.dcM1_ContrLav = MyBase.Columns("M1_ContrLav")
      Me.dcM2_TotContr = MyBase.Columns("M2_TotContr")
      Me.dcM2_RetrOraAAPrec = MyBase.Columns("M2_RetrOraAAPrec")
      Me.dcM2_RetrOraAACorr = MyBase.Columns("M2_RetrOraAACorr")
      Me.dcM2_ContrOrarioCUAF = MyBase.Columns("M2_ContrOrarioCUAF")
      Me.dcM2_ContrLav = MyBase.Columns("M2_ContrLav")
      Me.dcM3_TotContr = MyBase.Columns("M3_TotContr")
      Me.dcM3_RetrOraAAPrec = MyBase.Columns("M3_RetrOraAAPrec")
      Me.dcM3_RetrOraAACorr = MyBase.Columns("M3_RetrOraAACorr")
      Me.dcM3_ContrOrarioCUAF = MyBase.Columns("M3_ContrOrarioCUAF")
      Me.dcM3_ContrLav = MyBase.Columns("M3_ContrLav")
      Me.dcVar_Data = MyBase.Columns("Var_Data")
      Me.dcVar_Ora = MyBase.Columns("Var_Ora")
      Me.dcVar_SiglaOp = MyBase.Columns("Var_SiglaOp")
      Me.dcCalcolo = MyBase.Columns("Calcolo")
      Me.dcAnnota1 = MyBase.Columns("Annota1")
      Me.dcAnnota2 = MyBase.Columns("Annota2")
      Me.dcM1_TipoContr = MyBase.Columns("M1_TipoContr")
      Me.dcM2_TipoContr = MyBase.Columns("M2_TipoContr")
      Me.dcM3_TipoContr = MyBase.Columns("M3_TipoContr")
      Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
      Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
      Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
    End Sub

    Private Sub InitClass()
      Me.dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
      dcFLAG.MaxLength = 1
      MyBase.Columns.Add(Me.dcFLAG)

      Me.dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
      dcDatVar.MaxLength = 6
      MyBase.Columns.Add(Me.dcDatVar)

      Me.dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
      dcOraVar.MaxLength = 4
      MyBase.Columns.Add(Me.dcOraVar)

      Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
      dcFlagEdit.MaxLength = 1
      MyBase.Columns.Add(Me.dcFlagEdit)

      Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
      dcChiavePadreDic.MaxLength = 4
      dcChiavePadreDic.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcChiavePadreDic)

      Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
      dcChiavePadreCustom.MaxLength = 3
      dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcChiavePadreCustom)

      Me.dcChiavePadreMov = New DataColumn("ChiavePadreMov", GetType(String), Nothing, System.Data.MappingType.Element)
      dcChiavePadreMov.MaxLength = 4
      dcChiavePadreMov.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcChiavePadreMov)

      Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
      dcChiaveCustom.MaxLength = 3
      dcChiaveCustom.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcChiaveCustom)

      Me.dcDataVer = New DataColumn("DataVer", GetType(String), Nothing, System.Data.MappingType.Element)
      dcDataVer.MaxLength = 8
      dcDataVer.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcDataVer)

      Me.dcTotContrVers = New DataColumn("TotContrVers", GetType(Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcTotContrVers)

      Me.dcDiCuiLav = New DataColumn("DiCuiLav", GetType(Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcDiCuiLav)

      Me.dcTrimRif = New DataColumn("TrimRif", GetType(Short), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcTrimRif)

      Me.dcM1_TotContr = New DataColumn("M1_TotContr", GetType(Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcM1_TotContr)

      Me.dcM1_RetrOraAAPrec = New DataColumn("M1_RetrOraAAPrec", GetType(Short), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcM1_RetrOraAAPrec)

      Me.dcM1_RetrOraAACorr = New DataColumn("M1_RetrOraAACorr", GetType(Short), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcM1_RetrOraAACorr)

      Me.dcM1_ContrOrarioCUAF = New DataColumn("M1_ContrOrarioCUAF", GetType(Short), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcM1_ContrOrarioCUAF)

      Me.dcM1_ContrLav = New DataColumn("M1_ContrLav", GetType(Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcM1_ContrLav)

      Me.dcM2_TotContr = New DataColumn("M2_TotContr", GetType(Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcM2_TotContr)

      Me.dcM2_RetrOraAAPrec = New DataColumn("M2_RetrOraAAPrec", GetType(Short), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcM2_RetrOraAAPrec)

      Me.dcM2_RetrOraAACorr = New DataColumn("M2_RetrOraAACorr", GetType(Short), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcM2_RetrOraAACorr)

      Me.dcM2_ContrOrarioCUAF = New DataColumn("M2_ContrOrarioCUAF", GetType(Short), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcM2_ContrOrarioCUAF)

      Me.dcM2_ContrLav = New DataColumn("M2_ContrLav", GetType(Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcM2_ContrLav)

      Me.dcM3_TotContr = New DataColumn("M3_TotContr", GetType(Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcM3_TotContr)

      Me.dcM3_RetrOraAAPrec = New DataColumn("M3_RetrOraAAPrec", GetType(Short), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcM3_RetrOraAAPrec)

      Me.dcM3_RetrOraAACorr = New DataColumn("M3_RetrOraAACorr", GetType(Short), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcM3_RetrOraAACorr)

      Me.dcM3_ContrOrarioCUAF = New DataColumn("M3_ContrOrarioCUAF", GetType(Short), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcM3_ContrOrarioCUAF)

      Me.dcM3_ContrLav = New DataColumn("M3_ContrLav", GetType(Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcM3_ContrLav)

      Me.dcVar_Data = New DataColumn("Var_Data", GetType(String), Nothing, System.Data.MappingType.Element)
      dcVar_Data.MaxLength = 8
      MyBase.Columns.Add(Me.dcVar_Data)

      Me.dcVar_Ora = New DataColumn("Var_Ora", GetType(String), Nothing, System.Data.MappingType.Element)
      dcVar_Ora.MaxLength = 4
      MyBase.Columns.Add(Me.dcVar_Ora)

      Me.dcVar_SiglaOp = New DataColumn("Var_SiglaOp", GetType(String), Nothing, System.Data.MappingType.Element)
      dcVar_SiglaOp.MaxLength = 10
      MyBase.Columns.Add(Me.dcVar_SiglaOp)

      Me.dcCalcolo = New DataColumn("Calcolo", GetType(Short), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcCalcolo)

      Me.dcAnnota1 = New DataColumn("Annota1", GetType(String), Nothing, System.Data.MappingType.Element)
      dcAnnota1.MaxLength = 80
      MyBase.Columns.Add(Me.dcAnnota1)

      Me.dcAnnota2 = New DataColumn("Annota2", GetType(String), Nothing, System.Data.MappingType.Element)
      dcAnnota2.MaxLength = 80
      MyBase.Columns.Add(Me.dcAnnota2)

      Me.dcM1_TipoContr = New DataColumn("M1_TipoContr", GetType(Short), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcM1_TipoContr)

      Me.dcM2_TipoContr = New DataColumn("M2_TipoContr", GetType(Short), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcM2_TipoContr)

      Me.dcM3_TipoContr = New DataColumn("M3_TipoContr", GetType(Short), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcM3_TipoContr)

      Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
      dcSys_NumArc.MaxLength = 3
      MyBase.Columns.Add(Me.dcSys_NumArc)

      Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(Int32), Nothing, System.Data.MappingType.Element)
      dcSys_Identity.AllowDBNull = False
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1
      MyBase.Columns.Add(Me.dcSys_Identity)

      Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Int32), Nothing, System.Data.MappingType.Element)
      dcSys_NumDic.AllowDBNull = False
      MyBase.Columns.Add(Me.dcSys_NumDic)

      Constraints.Add(New UniqueConstraint("Uqc740_014", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiavePadreMov, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))

    End Sub
#End Region

#Region " Default Columns "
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

    Public ReadOnly Property ChiavePadreMovColumn() As DataColumn
      Get
        Return Me.dcChiavePadreMov
      End Get
    End Property

    Public ReadOnly Property ChiaveCustomColumn() As DataColumn
      Get
        Return Me.dcChiaveCustom
      End Get
    End Property

    Public ReadOnly Property DataVerColumn() As DataColumn
      Get
        Return Me.dcDataVer
      End Get
    End Property

    Public ReadOnly Property TotContrVersColumn() As DataColumn
      Get
        Return Me.dcTotContrVers
      End Get
    End Property

    Public ReadOnly Property DiCuiLavColumn() As DataColumn
      Get
        Return Me.dcDiCuiLav
      End Get
    End Property

    Public ReadOnly Property TrimRifColumn() As DataColumn
      Get
        Return Me.dcTrimRif
      End Get
    End Property

    Public ReadOnly Property M1_TotContrColumn() As DataColumn
      Get
        Return Me.dcM1_TotContr
      End Get
    End Property

    Public ReadOnly Property M1_RetrOraAAPrecColumn() As DataColumn
      Get
        Return Me.dcM1_RetrOraAAPrec
      End Get
    End Property

    Public ReadOnly Property M1_RetrOraAACorrColumn() As DataColumn
      Get
        Return Me.dcM1_RetrOraAACorr
      End Get
    End Property

    Public ReadOnly Property M1_ContrOrarioCUAFColumn() As DataColumn
      Get
        Return Me.dcM1_ContrOrarioCUAF
      End Get
    End Property

    Public ReadOnly Property M1_ContrLavColumn() As DataColumn
      Get
        Return Me.dcM1_ContrLav
      End Get
    End Property

    Public ReadOnly Property M2_TotContrColumn() As DataColumn
      Get
        Return Me.dcM2_TotContr
      End Get
    End Property

    Public ReadOnly Property M2_RetrOraAAPrecColumn() As DataColumn
      Get
        Return Me.dcM2_RetrOraAAPrec
      End Get
    End Property

    Public ReadOnly Property M2_RetrOraAACorrColumn() As DataColumn
      Get
        Return Me.dcM2_RetrOraAACorr
      End Get
    End Property

    Public ReadOnly Property M2_ContrOrarioCUAFColumn() As DataColumn
      Get
        Return Me.dcM2_ContrOrarioCUAF
      End Get
    End Property

    Public ReadOnly Property M2_ContrLavColumn() As DataColumn
      Get
        Return Me.dcM2_ContrLav
      End Get
    End Property

    Public ReadOnly Property M3_TotContrColumn() As DataColumn
      Get
        Return Me.dcM3_TotContr
      End Get
    End Property

    Public ReadOnly Property M3_RetrOraAAPrecColumn() As DataColumn
      Get
        Return Me.dcM3_RetrOraAAPrec
      End Get
    End Property

    Public ReadOnly Property M3_RetrOraAACorrColumn() As DataColumn
      Get
        Return Me.dcM3_RetrOraAACorr
      End Get
    End Property

    Public ReadOnly Property M3_ContrOrarioCUAFColumn() As DataColumn
      Get
        Return Me.dcM3_ContrOrarioCUAF
      End Get
    End Property

    Public ReadOnly Property M3_ContrLavColumn() As DataColumn
      Get
        Return Me.dcM3_ContrLav
      End Get
    End Property

    Public ReadOnly Property Var_DataColumn() As DataColumn
      Get
        Return Me.dcVar_Data
      End Get
    End Property

    Public ReadOnly Property Var_OraColumn() As DataColumn
      Get
        Return Me.dcVar_Ora
      End Get
    End Property

    Public ReadOnly Property Var_SiglaOpColumn() As DataColumn
      Get
        Return Me.dcVar_SiglaOp
      End Get
    End Property

    Public ReadOnly Property CalcoloColumn() As DataColumn
      Get
        Return Me.dcCalcolo
      End Get
    End Property

    Public ReadOnly Property Annota1Column() As DataColumn
      Get
        Return Me.dcAnnota1
      End Get
    End Property

    Public ReadOnly Property Annota2Column() As DataColumn
      Get
        Return Me.dcAnnota2
      End Get
    End Property

    Public ReadOnly Property M1_TipoContrColumn() As DataColumn
      Get
        Return Me.dcM1_TipoContr
      End Get
    End Property

    Public ReadOnly Property M2_TipoContrColumn() As DataColumn
      Get
        Return Me.dcM2_TipoContr
      End Get
    End Property

    Public ReadOnly Property M3_TipoContrColumn() As DataColumn
      Get
        Return Me.dcM3_TipoContr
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

#End Region

#Region " Proprieta' "
    Public ReadOnly Property Count() As Integer
      Get
        Return Me.Rows.Count
      End Get
    End Property

    Public Default ReadOnly Property Item(ByVal index As Integer) As _740_014Row
      Get
        Return CType(Me.Rows(index), _740_014Row)
      End Get
    End Property

#End Region

#Region " Funzioni di utita' "
    Overrides Function Clone() As DataTable
      Dim cln As _740_014DataTable = CType(MyBase.Clone, _740_014DataTable)
      cln.InitVars()
      Return cln
    End Function

    Public Function New_740_014Row() As _740_014Row
      Return CType(Me.NewRow, _740_014Row)
    End Function

    Public Sub Remove_740_014Row(ByVal row As _740_014Row)
      Rows.Remove(row)
    End Sub

    Public Sub Add_740_014Row(ByVal row As _740_014Row)
      Rows.Add(row)
    End Sub

    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return Me.Rows.GetEnumerator()
    End Function

    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New _740_014Row(builder)
    End Function

    Protected Overrides Function GetRowType() As Type
      Return GetType(_740_014Row)
    End Function

    Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiavePadreMov As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_014Row
      Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_014Row)
    End Function
#End Region

  End Class
#End Region

#Region " Definizione DataRow "
  <System.Diagnostics.DebuggerStepThrough()>
  Public Class _740_014Row
    Inherits DataRowBase

#Region " Variabili "
    Private dt740_014 As _740_014DataTable
#End Region

#Region " Costruttori "
    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      Me.dt740_014 = CType(Me.Table, _740_014DataTable)
    End Sub
#End Region

#Region " Proprieta' "

    Public Property FLAG() As String
      Get
        Return GetFieldString(MyBase.Item(Me.dt740_014.FLAGColumn), Me.dt740_014.FLAGColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(MyBase.Item(Me.dt740_014.FLAGColumn), Value, Me.dt740_014.FLAGColumn.ColumnName)
      End Set
    End Property

    Public Property DatVar() As String
      Get
        Return GetFieldString(MyBase.Item(Me.dt740_014.DatVarColumn), Me.dt740_014.DatVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(MyBase.Item(Me.dt740_014.DatVarColumn), Value, Me.dt740_014.DatVarColumn.ColumnName)
      End Set
    End Property

    Public Property OraVar() As String
      Get
        Return GetFieldString(MyBase.Item(Me.dt740_014.OraVarColumn), Me.dt740_014.OraVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(MyBase.Item(Me.dt740_014.OraVarColumn), Value, Me.dt740_014.OraVarColumn.ColumnName)
      End Set
    End Property

    Public Property FlagEdit() As String
      Get
        Return GetFieldString(MyBase.Item(Me.dt740_014.FlagEditColumn), Me.dt740_014.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(MyBase.Item(Me.dt740_014.FlagEditColumn), Value, Me.dt740_014.FlagEditColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreDic() As String
      Get
        Return GetFieldString(MyBase.Item(Me.dt740_014.ChiavePadreDicColumn), Me.dt740_014.ChiavePadreDicColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(MyBase.Item(Me.dt740_014.ChiavePadreDicColumn), Value, Me.dt740_014.ChiavePadreDicColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreCustom() As String
      Get
        Return GetFieldString(MyBase.Item(Me.dt740_014.ChiavePadreCustomColumn), Me.dt740_014.ChiavePadreCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(MyBase.Item(Me.dt740_014.ChiavePadreCustomColumn), Value, Me.dt740_014.ChiavePadreCustomColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreMov() As String
      Get
        Return GetFieldString(MyBase.Item(Me.dt740_014.ChiavePadreMovColumn), Me.dt740_014.ChiavePadreMovColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(MyBase.Item(Me.dt740_014.ChiavePadreMovColumn), Value, Me.dt740_014.ChiavePadreMovColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveCustom() As String
      Get
        Return GetFieldString(MyBase.Item(Me.dt740_014.ChiaveCustomColumn), Me.dt740_014.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(MyBase.Item(Me.dt740_014.ChiaveCustomColumn), Value, Me.dt740_014.ChiaveCustomColumn.ColumnName)
      End Set
    End Property

    Public Property DataVer() As String
      Get
        Return GetFieldString(MyBase.Item(Me.dt740_014.DataVerColumn), Me.dt740_014.DataVerColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(MyBase.Item(Me.dt740_014.DataVerColumn), Value, Me.dt740_014.DataVerColumn.ColumnName)
      End Set
    End Property

    Public Property TotContrVers() As Decimal
      Get
        Return GetFieldDec(MyBase.Item(Me.dt740_014.TotContrVersColumn), Me.dt740_014.TotContrVersColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        SetField(MyBase.Item(Me.dt740_014.TotContrVersColumn), Value, Me.dt740_014.TotContrVersColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property TotContrVers(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(MyBase.Item(Me.dt740_014.TotContrVersColumn), Me.dt740_014.TotContrVersColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property DiCuiLav() As Decimal
      Get
        Return GetFieldDec(MyBase.Item(Me.dt740_014.DiCuiLavColumn), Me.dt740_014.DiCuiLavColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        SetField(MyBase.Item(Me.dt740_014.DiCuiLavColumn), Value, Me.dt740_014.DiCuiLavColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property DiCuiLav(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(MyBase.Item(Me.dt740_014.DiCuiLavColumn), Me.dt740_014.DiCuiLavColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property TrimRif() As Short
      Get
        Return GetFieldShort(MyBase.Item(Me.dt740_014.TrimRifColumn), Me.dt740_014.TrimRifColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        If Not ("0|1|2|3|4").Contains(Value.ToString()) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TrimRif della tabella 740_014", Value.ToString))
          Exit Property
        End If
        SetField(MyBase.Item(Me.dt740_014.TrimRifColumn), Value, Me.dt740_014.TrimRifColumn.ColumnName)
      End Set
    End Property

    Public Property M1_TotContr() As Decimal
      Get
        Return GetFieldDec(MyBase.Item(Me.dt740_014.M1_TotContrColumn), Me.dt740_014.M1_TotContrColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        SetField(MyBase.Item(Me.dt740_014.M1_TotContrColumn), Value, Me.dt740_014.M1_TotContrColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property M1_TotContr(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(MyBase.Item(Me.dt740_014.M1_TotContrColumn), Me.dt740_014.M1_TotContrColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property M1_RetrOraAAPrec() As Short
      Get
        Return GetFieldShort(MyBase.Item(Me.dt740_014.M1_RetrOraAAPrecColumn), Me.dt740_014.M1_RetrOraAAPrecColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        If Not ("0|1|2|3|4").Contains(Value.ToString()) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna M1_RetrOraAAPrec della tabella 740_014", Value.ToString))
          Exit Property
        End If
        SetField(MyBase.Item(Me.dt740_014.M1_RetrOraAAPrecColumn), Value, Me.dt740_014.M1_RetrOraAAPrecColumn.ColumnName)
      End Set
    End Property

    Public Property M1_RetrOraAACorr() As Short
      Get
        Return GetFieldShort(MyBase.Item(Me.dt740_014.M1_RetrOraAACorrColumn), Me.dt740_014.M1_RetrOraAACorrColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        If Not ("0|1|2|3|4").Contains(Value.ToString()) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna M1_RetrOraAACorr della tabella 740_014", Value.ToString))
          Exit Property
        End If
        SetField(MyBase.Item(Me.dt740_014.M1_RetrOraAACorrColumn), Value, Me.dt740_014.M1_RetrOraAACorrColumn.ColumnName)
      End Set
    End Property

    Public Property M1_ContrOrarioCUAF() As Short
      Get
        Return GetFieldShort(MyBase.Item(Me.dt740_014.M1_ContrOrarioCUAFColumn), Me.dt740_014.M1_ContrOrarioCUAFColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        If Not ("0|1").Contains(Value.ToString()) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna M1_ContrOrarioCUAF della tabella 740_014", Value.ToString))
          Exit Property
        End If
        SetField(MyBase.Item(Me.dt740_014.M1_ContrOrarioCUAFColumn), Value, Me.dt740_014.M1_ContrOrarioCUAFColumn.ColumnName)
      End Set
    End Property

    Public Property M1_ContrLav() As Decimal
      Get
        Return GetFieldDec(MyBase.Item(Me.dt740_014.M1_ContrLavColumn), Me.dt740_014.M1_ContrLavColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        SetField(MyBase.Item(Me.dt740_014.M1_ContrLavColumn), Value, Me.dt740_014.M1_ContrLavColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property M1_ContrLav(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(MyBase.Item(Me.dt740_014.M1_ContrLavColumn), Me.dt740_014.M1_ContrLavColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property M2_TotContr() As Decimal
      Get
        Return GetFieldDec(MyBase.Item(Me.dt740_014.M2_TotContrColumn), Me.dt740_014.M2_TotContrColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        SetField(MyBase.Item(Me.dt740_014.M2_TotContrColumn), Value, Me.dt740_014.M2_TotContrColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property M2_TotContr(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(MyBase.Item(Me.dt740_014.M2_TotContrColumn), Me.dt740_014.M2_TotContrColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property M2_RetrOraAAPrec() As Short
      Get
        Return GetFieldShort(MyBase.Item(Me.dt740_014.M2_RetrOraAAPrecColumn), Me.dt740_014.M2_RetrOraAAPrecColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        If Not ("0|1|2|3|4").Contains(Value.ToString()) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna M2_RetrOraAAPrec della tabella 740_014", Value.ToString))
          Exit Property
        End If
        SetField(MyBase.Item(Me.dt740_014.M2_RetrOraAAPrecColumn), Value, Me.dt740_014.M2_RetrOraAAPrecColumn.ColumnName)
      End Set
    End Property

    Public Property M2_RetrOraAACorr() As Short
      Get
        Return GetFieldShort(MyBase.Item(Me.dt740_014.M2_RetrOraAACorrColumn), Me.dt740_014.M2_RetrOraAACorrColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        If Not ("0|1|2|3|4").Contains(Value.ToString()) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna M2_RetrOraAACorr della tabella 740_014", Value.ToString))
          Exit Property
        End If
        SetField(MyBase.Item(Me.dt740_014.M2_RetrOraAACorrColumn), Value, Me.dt740_014.M2_RetrOraAACorrColumn.ColumnName)
      End Set
    End Property

    Public Property M2_ContrOrarioCUAF() As Short
      Get
        Return GetFieldShort(MyBase.Item(Me.dt740_014.M2_ContrOrarioCUAFColumn), Me.dt740_014.M2_ContrOrarioCUAFColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        If Not ("0|1").Contains(Value.ToString()) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna M2_ContrOrarioCUAF della tabella 740_014", Value.ToString))
          Exit Property
        End If
        SetField(MyBase.Item(Me.dt740_014.M2_ContrOrarioCUAFColumn), Value, Me.dt740_014.M2_ContrOrarioCUAFColumn.ColumnName)
      End Set
    End Property

    Public Property M2_ContrLav() As Decimal
      Get
        Return GetFieldDec(MyBase.Item(Me.dt740_014.M2_ContrLavColumn), Me.dt740_014.M2_ContrLavColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        SetField(MyBase.Item(Me.dt740_014.M2_ContrLavColumn), Value, Me.dt740_014.M2_ContrLavColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property M2_ContrLav(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(MyBase.Item(Me.dt740_014.M2_ContrLavColumn), Me.dt740_014.M2_ContrLavColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property M3_TotContr() As Decimal
      Get
        Return GetFieldDec(MyBase.Item(Me.dt740_014.M3_TotContrColumn), Me.dt740_014.M3_TotContrColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        SetField(MyBase.Item(Me.dt740_014.M3_TotContrColumn), Value, Me.dt740_014.M3_TotContrColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property M3_TotContr(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(MyBase.Item(Me.dt740_014.M3_TotContrColumn), Me.dt740_014.M3_TotContrColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property M3_RetrOraAAPrec() As Short
      Get
        Return GetFieldShort(MyBase.Item(Me.dt740_014.M3_RetrOraAAPrecColumn), Me.dt740_014.M3_RetrOraAAPrecColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        If Not ("0|1|2|3|4").Contains(Value.ToString()) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna M3_RetrOraAAPrec della tabella 740_014", Value.ToString))
          Exit Property
        End If
        SetField(MyBase.Item(Me.dt740_014.M3_RetrOraAAPrecColumn), Value, Me.dt740_014.M3_RetrOraAAPrecColumn.ColumnName)
      End Set
    End Property

    Public Property M3_RetrOraAACorr() As Short
      Get
        Return GetFieldShort(MyBase.Item(Me.dt740_014.M3_RetrOraAACorrColumn), Me.dt740_014.M3_RetrOraAACorrColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        If Not ("0|1|2|3|4").Contains(Value.ToString()) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna M3_RetrOraAACorr della tabella 740_014", Value.ToString))
          Exit Property
        End If
        SetField(MyBase.Item(Me.dt740_014.M3_RetrOraAACorrColumn), Value, Me.dt740_014.M3_RetrOraAACorrColumn.ColumnName)
      End Set
    End Property

    Public Property M3_ContrOrarioCUAF() As Short
      Get
        Return GetFieldShort(MyBase.Item(Me.dt740_014.M3_ContrOrarioCUAFColumn), Me.dt740_014.M3_ContrOrarioCUAFColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        If Not ("0|1").Contains(Value.ToString()) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna M3_ContrOrarioCUAF della tabella 740_014", Value.ToString))
          Exit Property
        End If
        SetField(MyBase.Item(Me.dt740_014.M3_ContrOrarioCUAFColumn), Value, Me.dt740_014.M3_ContrOrarioCUAFColumn.ColumnName)
      End Set
    End Property

    Public Property M3_ContrLav() As Decimal
      Get
        Return GetFieldDec(MyBase.Item(Me.dt740_014.M3_ContrLavColumn), Me.dt740_014.M3_ContrLavColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        SetField(MyBase.Item(Me.dt740_014.M3_ContrLavColumn), Value, Me.dt740_014.M3_ContrLavColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property M3_ContrLav(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(MyBase.Item(Me.dt740_014.M3_ContrLavColumn), Me.dt740_014.M3_ContrLavColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property Var_Data() As String
      Get
        Return GetFieldString(MyBase.Item(Me.dt740_014.Var_DataColumn), Me.dt740_014.Var_DataColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(MyBase.Item(Me.dt740_014.Var_DataColumn), Value, Me.dt740_014.Var_DataColumn.ColumnName)
      End Set
    End Property

    Public Property Var_Ora() As String
      Get
        Return GetFieldString(MyBase.Item(Me.dt740_014.Var_OraColumn), Me.dt740_014.Var_OraColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(MyBase.Item(Me.dt740_014.Var_OraColumn), Value, Me.dt740_014.Var_OraColumn.ColumnName)
      End Set
    End Property

    Public Property Var_SiglaOp() As String
      Get
        Return GetFieldString(MyBase.Item(Me.dt740_014.Var_SiglaOpColumn), Me.dt740_014.Var_SiglaOpColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(MyBase.Item(Me.dt740_014.Var_SiglaOpColumn), Value, Me.dt740_014.Var_SiglaOpColumn.ColumnName)
      End Set
    End Property

    Public Property Calcolo() As Short
      Get
        Return GetFieldShort(MyBase.Item(Me.dt740_014.CalcoloColumn), Me.dt740_014.CalcoloColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        If Not ("0|1").Contains(Value.ToString()) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 740_014", Value.ToString))
          Exit Property
        End If
        SetField(MyBase.Item(Me.dt740_014.CalcoloColumn), Value, Me.dt740_014.CalcoloColumn.ColumnName)
      End Set
    End Property

    Public Property Annota1() As String
      Get
        Return GetFieldString(MyBase.Item(Me.dt740_014.Annota1Column), Me.dt740_014.Annota1Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(MyBase.Item(Me.dt740_014.Annota1Column), Value, Me.dt740_014.Annota1Column.ColumnName)
      End Set
    End Property

    Public Property Annota2() As String
      Get
        Return GetFieldString(MyBase.Item(Me.dt740_014.Annota2Column), Me.dt740_014.Annota2Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(MyBase.Item(Me.dt740_014.Annota2Column), Value, Me.dt740_014.Annota2Column.ColumnName)
      End Set
    End Property

    Public Property M1_TipoContr() As Short
      Get
        Return GetFieldShort(MyBase.Item(Me.dt740_014.M1_TipoContrColumn), Me.dt740_014.M1_TipoContrColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        If Not ("0|1").Contains(Value.ToString()) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna M1_TipoContr della tabella 740_014", Value.ToString))
          Exit Property
        End If
        SetField(MyBase.Item(Me.dt740_014.M1_TipoContrColumn), Value, Me.dt740_014.M1_TipoContrColumn.ColumnName)
      End Set
    End Property

    Public Property M2_TipoContr() As Short
      Get
        Return GetFieldShort(MyBase.Item(Me.dt740_014.M2_TipoContrColumn), Me.dt740_014.M2_TipoContrColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        If Not ("0|1|2").Contains(Value.ToString()) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna M2_TipoContr della tabella 740_014", Value.ToString))
          Exit Property
        End If
        SetField(MyBase.Item(Me.dt740_014.M2_TipoContrColumn), Value, Me.dt740_014.M2_TipoContrColumn.ColumnName)
      End Set
    End Property

    Public Property M3_TipoContr() As Short
      Get
        Return GetFieldShort(MyBase.Item(Me.dt740_014.M3_TipoContrColumn), Me.dt740_014.M3_TipoContrColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        If Not ("0|1|2").Contains(Value.ToString()) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna M3_TipoContr della tabella 740_014", Value.ToString))
          Exit Property
        End If
        SetField(MyBase.Item(Me.dt740_014.M3_TipoContrColumn), Value, Me.dt740_014.M3_TipoContrColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_NumArc() As String
      Get
        Return GetFieldString(MyBase.Item(Me.dt740_014.Sys_NumArcColumn), Me.dt740_014.Sys_NumArcColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(MyBase.Item(Me.dt740_014.Sys_NumArcColumn), Value, Me.dt740_014.Sys_NumArcColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_Identity() As Integer
      Get
        Return GetFieldInt(MyBase.Item(Me.dt740_014.Sys_IdentityColumn), Me.dt740_014.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        SetField(MyBase.Item(Me.dt740_014.Sys_IdentityColumn), Value, Me.dt740_014.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_NumDic() As Integer
      Get
        Return GetFieldInt(MyBase.Item(Me.dt740_014.Sys_NumDicColumn), Me.dt740_014.Sys_NumDicColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        SetField(MyBase.Item(Me.dt740_014.Sys_NumDicColumn), Value, Me.dt740_014.Sys_NumDicColumn.ColumnName)
      End Set
    End Property

#End Region


  End Class
#End Region

End Class
