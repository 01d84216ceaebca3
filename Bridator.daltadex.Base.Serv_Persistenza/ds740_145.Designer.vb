Option Explicit Off
Option Strict Off

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

<Serializable(), DebuggerStepThrough()>  _
Public Class ds740_145
  Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
  
  Private dt740_145 As _740_145DataTable
  
  Public Sub New()
    MyBase.New
    Me.InitClass
  End Sub
 
  Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
    Dim sSchema As String = info.GetValue("XmlSchema", GetType(System.String))
    If Not (sSchema Is Nothing) Then
      Dim ds As New DataSet
      ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(sSchema)))
      If (ds.Tables("740_145") IsNot Nothing) Then
        Me.Tables.Add(New _740_145DataTable(ds.Tables("740_145")))
      End If
      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      Me.InitVars
    Else
      Me.InitClass
    End If
    Me.GetSerializationData(info, context)
  End Sub
  
  Friend Sub InitVars()
    Me.dt740_145 = CType(Me.Tables("740_145"), _740_145DataTable)
    If (Not (Me.dt740_145) Is Nothing) Then
      Me.dt740_145.InitVars
    End If
  End Sub
  
  Private Sub InitClass()
    Me.DataSetName = "ds740_145"
    Me.EnforceConstraints = true
    Me.dt740_145 = New _740_145DataTable
    Me.Tables.Add(Me.dt740_145)
  End Sub
  
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function
  
  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function
  
  Public Function GetTabellaByType(objtype As Type) As Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
    Dim objTable As DataTable
    For Each objTable In Me.Tables
      If (Object.Equals(objTable.GetType(), objtype)) Then
        Return objTable
      End If
    Next
    Return Nothing
  End Function
  
  Public ReadOnly Property _740_145() As _740_145DataTable
    Get
      Return Me.dt740_145
    End Get
  End Property
  
  Public Overrides Function Clone() As DataSet
    Dim value As ds740_145
    value = CType(MyBase.Clone,ds740_145)
    value.InitVars()
    Return value
  End Function
  
  <DebuggerStepThrough()> _
  Public Class _740_145DataTable
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
    Implements System.Collections.IEnumerable
    
    Private dcFLAG As DataColumn
    
    Private dcDatVar As DataColumn
    
    Private dcOraVar As DataColumn
    
    Private dcFlagEdit As DataColumn
    
    Private dcChiavePadreDic As DataColumn
    
    Private dcChiavePadreCustom As DataColumn
    
    Private dcChiaveCustom As DataColumn
    
    Private dcValore As DataColumn
    
    Private dcImposta As DataColumn
    
    Private dcImpostaVers As DataColumn
    
    Private dcImpostaDaVers As DataColumn
    
    Private dcRate As DataColumn
    
    Private dcVersamento As DataColumn
    
    Private dcCalc_T As DataColumn
    
    Private dcVersRataI As DataColumn
    
    Private dcRataI As DataColumn
    
    Private dcRataII As DataColumn
    
    Private dcRataIIInt As DataColumn
    
    Private dcRataIITot As DataColumn
    
    Private dcRataIII As DataColumn
    
    Private dcRataIIIInt As DataColumn
    
    Private dcRataIIITot As DataColumn
    
    Private dcSys_NumArc As DataColumn
    
    Private dcSys_Identity As DataColumn
    
    Private dcSys_NumDic As DataColumn
    
    Friend Sub New()
      MyBase.New("740_145")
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
    
    Friend Sub InitVars()
      Me.dcFLAG = MyBase.Columns("FLAG")
      Me.dcDatVar = MyBase.Columns("DatVar")
      Me.dcOraVar = MyBase.Columns("OraVar")
      Me.dcFlagEdit = MyBase.Columns("FlagEdit")
      Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
      Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
      Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
      Me.dcValore = MyBase.Columns("Valore")
      Me.dcImposta = MyBase.Columns("Imposta")
      Me.dcImpostaVers = MyBase.Columns("ImpostaVers")
      Me.dcImpostaDaVers = MyBase.Columns("ImpostaDaVers")
      Me.dcRate = MyBase.Columns("Rate")
      Me.dcVersamento = MyBase.Columns("Versamento")
      Me.dcCalc_T = MyBase.Columns("Calc_T")
      Me.dcVersRataI = MyBase.Columns("VersRataI")
      Me.dcRataI = MyBase.Columns("RataI")
      Me.dcRataII = MyBase.Columns("RataII")
      Me.dcRataIIInt = MyBase.Columns("RataIIInt")
      Me.dcRataIITot = MyBase.Columns("RataIITot")
      Me.dcRataIII = MyBase.Columns("RataIII")
      Me.dcRataIIIInt = MyBase.Columns("RataIIIInt")
      Me.dcRataIIITot = MyBase.Columns("RataIIITot")
      Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
      Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
      Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
    End Sub
    
    Private Sub InitClass()
      Me.dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
      Me.dcFLAG.MaxLength = 1
      MyBase.Columns.Add(Me.dcFLAG)
      Me.dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
      Me.dcDatVar.MaxLength = 6
      MyBase.Columns.Add(Me.dcDatVar)
      Me.dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
      Me.dcOraVar.MaxLength = 4
      MyBase.Columns.Add(Me.dcOraVar)
      Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
      Me.dcFlagEdit.MaxLength = 1
      MyBase.Columns.Add(Me.dcFlagEdit)
      Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
      Me.dcChiavePadreDic.MaxLength = 4
      Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcChiavePadreDic)
      Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
      Me.dcChiavePadreCustom.MaxLength = 3
      Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcChiavePadreCustom)
      Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
      Me.dcChiaveCustom.MaxLength = 3
      Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcChiaveCustom)
      Me.dcValore = New DataColumn("Valore", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcValore)
      Me.dcImposta = New DataColumn("Imposta", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcImposta)
      Me.dcImpostaVers = New DataColumn("ImpostaVers", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcImpostaVers)
      Me.dcImpostaDaVers = New DataColumn("ImpostaDaVers", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcImpostaDaVers)
      Me.dcRate = New DataColumn("Rate", GetType(String), Nothing, System.Data.MappingType.Element)
      Me.dcRate.MaxLength = 1
      MyBase.Columns.Add(Me.dcRate)
      Me.dcVersamento = New DataColumn("Versamento", GetType(String), Nothing, System.Data.MappingType.Element)
      Me.dcVersamento.MaxLength = 1
      MyBase.Columns.Add(Me.dcVersamento)
      Me.dcCalc_T = New DataColumn("Calc_T", GetType(Short), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcCalc_T)
      Me.dcVersRataI = New DataColumn("VersRataI", GetType(String), Nothing, System.Data.MappingType.Element)
      Me.dcVersRataI.MaxLength = 1
      MyBase.Columns.Add(Me.dcVersRataI)
      Me.dcRataI = New DataColumn("RataI", GetType(Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcRataI)
      Me.dcRataII = New DataColumn("RataII", GetType(Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcRataII)
      Me.dcRataIIInt = New DataColumn("RataIIInt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcRataIIInt)
      Me.dcRataIITot = New DataColumn("RataIITot", GetType(Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcRataIITot)
      Me.dcRataIII = New DataColumn("RataIII", GetType(Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcRataIII)
      Me.dcRataIIIInt = New DataColumn("RataIIIInt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcRataIIIInt)
      Me.dcRataIIITot = New DataColumn("RataIIITot", GetType(Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcRataIIITot)
      Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
      Me.dcSys_NumArc.MaxLength = 3
      MyBase.Columns.Add(Me.dcSys_NumArc)
      Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
      Me.dcSys_Identity.AllowDBNull = false
      Me.dcSys_Identity.AutoIncrement = true
      Me.dcSys_Identity.AutoIncrementSeed = 1
      Me.dcSys_Identity.AutoIncrementStep = 1
      MyBase.Columns.Add(Me.dcSys_Identity)
      Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
      Me.dcSys_NumDic.AllowDBNull = false
      MyBase.Columns.Add(Me.dcSys_NumDic)
      Dim UniqueConstraint_RA() As DataColumn = {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}
      MyBase.Constraints.Add(New UniqueConstraint("Uqc740_145", UniqueConstraint_RA, true))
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
    
    Public ReadOnly Property ValoreColumn() As DataColumn
      Get
        Return Me.dcValore
      End Get
    End Property
    
    Public ReadOnly Property ImpostaColumn() As DataColumn
      Get
        Return Me.dcImposta
      End Get
    End Property
    
    Public ReadOnly Property ImpostaVersColumn() As DataColumn
      Get
        Return Me.dcImpostaVers
      End Get
    End Property
    
    Public ReadOnly Property ImpostaDaVersColumn() As DataColumn
      Get
        Return Me.dcImpostaDaVers
      End Get
    End Property
    
    Public ReadOnly Property RateColumn() As DataColumn
      Get
        Return Me.dcRate
      End Get
    End Property
    
    Public ReadOnly Property VersamentoColumn() As DataColumn
      Get
        Return Me.dcVersamento
      End Get
    End Property
    
    Public ReadOnly Property Calc_TColumn() As DataColumn
      Get
        Return Me.dcCalc_T
      End Get
    End Property
    
    Public ReadOnly Property VersRataIColumn() As DataColumn
      Get
        Return Me.dcVersRataI
      End Get
    End Property
    
    Public ReadOnly Property RataIColumn() As DataColumn
      Get
        Return Me.dcRataI
      End Get
    End Property
    
    Public ReadOnly Property RataIIColumn() As DataColumn
      Get
        Return Me.dcRataII
      End Get
    End Property
    
    Public ReadOnly Property RataIIIntColumn() As DataColumn
      Get
        Return Me.dcRataIIInt
      End Get
    End Property
    
    Public ReadOnly Property RataIITotColumn() As DataColumn
      Get
        Return Me.dcRataIITot
      End Get
    End Property
    
    Public ReadOnly Property RataIIIColumn() As DataColumn
      Get
        Return Me.dcRataIII
      End Get
    End Property
    
    Public ReadOnly Property RataIIIIntColumn() As DataColumn
      Get
        Return Me.dcRataIIIInt
      End Get
    End Property
    
    Public ReadOnly Property RataIIITotColumn() As DataColumn
      Get
        Return Me.dcRataIIITot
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
        Return MyBase.Rows.Count
      End Get
    End Property
    
    Default Public ReadOnly Property Item(ByVal index As Integer) As _740_145Row
      Get
        Return CType(MyBase.Rows(index), _740_145Row)
      End Get
    End Property
    
    Public Overrides Function Clone() As DataTable
      Dim value As _740_145DataTable
      value = CType(MyBase.Clone,_740_145DataTable)
      value.InitVars()
      Return value
    End Function
    
    Public Function New_740_145Row() As _740_145Row
      Return CType(MyBase.NewRow,_740_145Row)
    End Function
    
    Public Sub Remove_740_145Row(ByVal row As _740_145Row)
      MyBase.Rows.Remove(row)
    End Sub
    
    Public Sub Add_740_145Row(ByVal row As _740_145Row)
      MyBase.Rows.Add(row)
    End Sub
    
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return MyBase.Rows.GetEnumerator
    End Function
    
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New _740_145Row(builder)
    End Function
    
    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_740_145Row)
    End Function
    
    Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_145Row
      Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}),_740_145Row)
    End Function
  End Class
  
  <DebuggerStepThrough()> _
  Public Class _740_145Row
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
    
    Private dt740_145 As _740_145DataTable
    
    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      Me.dt740_145 = CType(Me.Table,_740_145DataTable)
    End Sub
    
    Public Property FLAG() As String
      Get
        Dim col As DataColumn = dt740_145.FLAGColumn
        Dim objValue As Object = Me(col)
        Dim f As String = Me.GetFieldString(objValue, dt740_145.FLAGColumn.ColumnName)
        If Not Object.Equals(Me(col), objValue) Then Me(col) = objValue
        Return f
      End Get
      Set
        Dim col As DataColumn = dt740_145.FLAGColumn
        Dim objValue As Object = Me(col)
        Me.SetField(objValue, value, dt740_145.FLAGColumn.ColumnName)
        Me(col) = objValue
      End Set
    End Property
    
    Public Property DatVar() As String
      Get
        Dim col As DataColumn = dt740_145.DatVarColumn
        Dim objValue As Object = Me(col)
        Dim f As String = Me.GetFieldString(objValue, dt740_145.DatVarColumn.ColumnName)
        If Not Object.Equals(Me(col), objValue) Then Me(col) = objValue
        Return f
      End Get
      Set
        Dim col As DataColumn = dt740_145.DatVarColumn
        Dim objValue As Object = Me(col)
        Me.SetField(objValue, value, dt740_145.DatVarColumn.ColumnName)
        Me(col) = objValue
      End Set
    End Property
    
    Public Property OraVar() As String
      Get
        Dim col As DataColumn = dt740_145.OraVarColumn
        Dim objValue As Object = Me(col)
        Dim f As String = Me.GetFieldString(objValue, dt740_145.OraVarColumn.ColumnName)
        If Not Object.Equals(Me(col), objValue) Then Me(col) = objValue
        Return f
      End Get
      Set
        Dim col As DataColumn = dt740_145.OraVarColumn
        Dim objValue As Object = Me(col)
        Me.SetField(objValue, value, dt740_145.OraVarColumn.ColumnName)
        Me(col) = objValue
      End Set
    End Property
    
    Public Property FlagEdit() As String
      Get
        Dim col As DataColumn = dt740_145.FlagEditColumn
        Dim objValue As Object = Me(col)
        Dim f As String = Me.GetFieldString(objValue, dt740_145.FlagEditColumn.ColumnName)
        If Not Object.Equals(Me(col), objValue) Then Me(col) = objValue
        Return f
      End Get
      Set
        Dim col As DataColumn = dt740_145.FlagEditColumn
        Dim objValue As Object = Me(col)
        Me.SetField(objValue, value, dt740_145.FlagEditColumn.ColumnName)
        Me(col) = objValue
      End Set
    End Property
    
    Public Property ChiavePadreDic() As String
      Get
        Dim col As DataColumn = dt740_145.ChiavePadreDicColumn
        Dim objValue As Object = Me(col)
        Dim f As String = Me.GetFieldString(objValue, dt740_145.ChiavePadreDicColumn.ColumnName)
        If Not Object.Equals(Me(col), objValue) Then Me(col) = objValue
        Return f
      End Get
      Set
        Dim col As DataColumn = dt740_145.ChiavePadreDicColumn
        Dim objValue As Object = Me(col)
        Me.SetField(objValue, value, dt740_145.ChiavePadreDicColumn.ColumnName)
        Me(col) = objValue
      End Set
    End Property
    
    Public Property ChiavePadreCustom() As String
      Get
        Dim col As DataColumn = dt740_145.ChiavePadreCustomColumn
        Dim objValue As Object = Me(col)
        Dim f As String = Me.GetFieldString(objValue, dt740_145.ChiavePadreCustomColumn.ColumnName)
        If Not Object.Equals(Me(col), objValue) Then Me(col) = objValue
        Return f
      End Get
      Set
        Dim col As DataColumn = dt740_145.ChiavePadreCustomColumn
        Dim objValue As Object = Me(col)
        Me.SetField(objValue, value, dt740_145.ChiavePadreCustomColumn.ColumnName)
        Me(col) = objValue
      End Set
    End Property
    
    Public Property ChiaveCustom() As String
      Get
        Dim col As DataColumn = dt740_145.ChiaveCustomColumn
        Dim objValue As Object = Me(col)
        Dim f As String = Me.GetFieldString(objValue, dt740_145.ChiaveCustomColumn.ColumnName)
        If Not Object.Equals(Me(col), objValue) Then Me(col) = objValue
        Return f
      End Get
      Set
        Dim col As DataColumn = dt740_145.ChiaveCustomColumn
        Dim objValue As Object = Me(col)
        Me.SetField(objValue, value, dt740_145.ChiaveCustomColumn.ColumnName)
        Me(col) = objValue
      End Set
    End Property
    
    Public Property Valore() As Long
      Get
        Dim col As DataColumn = dt740_145.ValoreColumn
        Dim objValue As Object = Me(col)
        Dim f As Long = Me.GetFieldlong(objValue, dt740_145.ValoreColumn.ColumnName, False)
        If Not Object.Equals(Me(col), objValue) Then Me(col) = objValue
        Return f
      End Get
      Set
        Dim col As DataColumn = dt740_145.ValoreColumn
        Dim objValue As Object = Me(col)
        Me.SetField(objValue, value, dt740_145.ValoreColumn.ColumnName)
        Me(col) = objValue
      End Set
    End Property
    
    Public ReadOnly Property Valore(bolNegative As Boolean) As Long
      Get
        Dim col As DataColumn = dt740_145.ValoreColumn
        Dim objValue As Object = Me(col)
        Dim f As Long = Me.GetFieldlong(objValue, dt740_145.ValoreColumn.ColumnName, bolNegative)
        If Not Object.Equals(Me(col), objValue) Then Me(col) = objValue
        Return f
      End Get
    End Property
    
    Public Property Imposta() As Long
      Get
        Dim col As DataColumn = dt740_145.ImpostaColumn
        Dim objValue As Object = Me(col)
        Dim f As Long = Me.GetFieldlong(objValue, dt740_145.ImpostaColumn.ColumnName, False)
        If Not Object.Equals(Me(col), objValue) Then Me(col) = objValue
        Return f
      End Get
      Set
        Dim col As DataColumn = dt740_145.ImpostaColumn
        Dim objValue As Object = Me(col)
        Me.SetField(objValue, value, dt740_145.ImpostaColumn.ColumnName)
        Me(col) = objValue
      End Set
    End Property
    
    Public ReadOnly Property Imposta(bolNegative As Boolean) As Long
      Get
        Dim col As DataColumn = dt740_145.ImpostaColumn
        Dim objValue As Object = Me(col)
        Dim f As Long = Me.GetFieldlong(objValue, dt740_145.ImpostaColumn.ColumnName, bolNegative)
        If Not Object.Equals(Me(col), objValue) Then Me(col) = objValue
        Return f
      End Get
    End Property
    
    Public Property ImpostaVers() As Long
      Get
        Dim col As DataColumn = dt740_145.ImpostaVersColumn
        Dim objValue As Object = Me(col)
        Dim f As Long = Me.GetFieldlong(objValue, dt740_145.ImpostaVersColumn.ColumnName, False)
        If Not Object.Equals(Me(col), objValue) Then Me(col) = objValue
        Return f
      End Get
      Set
        Dim col As DataColumn = dt740_145.ImpostaVersColumn
        Dim objValue As Object = Me(col)
        Me.SetField(objValue, value, dt740_145.ImpostaVersColumn.ColumnName)
        Me(col) = objValue
      End Set
    End Property
    
    Public ReadOnly Property ImpostaVers(bolNegative As Boolean) As Long
      Get
        Dim col As DataColumn = dt740_145.ImpostaVersColumn
        Dim objValue As Object = Me(col)
        Dim f As Long = Me.GetFieldlong(objValue, dt740_145.ImpostaVersColumn.ColumnName, bolNegative)
        If Not Object.Equals(Me(col), objValue) Then Me(col) = objValue
        Return f
      End Get
    End Property
    
    Public Property ImpostaDaVers() As Long
      Get
        Dim col As DataColumn = dt740_145.ImpostaDaVersColumn
        Dim objValue As Object = Me(col)
        Dim f As Long = Me.GetFieldlong(objValue, dt740_145.ImpostaDaVersColumn.ColumnName, False)
        If Not Object.Equals(Me(col), objValue) Then Me(col) = objValue
        Return f
      End Get
      Set
        Dim col As DataColumn = dt740_145.ImpostaDaVersColumn
        Dim objValue As Object = Me(col)
        Me.SetField(objValue, value, dt740_145.ImpostaDaVersColumn.ColumnName)
        Me(col) = objValue
      End Set
    End Property
    
    Public ReadOnly Property ImpostaDaVers(bolNegative As Boolean) As Long
      Get
        Dim col As DataColumn = dt740_145.ImpostaDaVersColumn
        Dim objValue As Object = Me(col)
        Dim f As Long = Me.GetFieldlong(objValue, dt740_145.ImpostaDaVersColumn.ColumnName, bolNegative)
        If Not Object.Equals(Me(col), objValue) Then Me(col) = objValue
        Return f
      End Get
    End Property
    
    Public Property Rate() As String
      Get
        Dim col As DataColumn = dt740_145.RateColumn
        Dim objValue As Object = Me(col)
        Dim f As String = Me.GetFieldString(objValue, dt740_145.RateColumn.ColumnName)
        If Not Object.Equals(Me(col), objValue) Then Me(col) = objValue
        Return f
      End Get
      Set
        Dim col As DataColumn = dt740_145.RateColumn
        Dim objValue As Object = Me(col)
        Me.SetField(objValue, value, dt740_145.RateColumn.ColumnName)
        Me(col) = objValue
      End Set
    End Property
    
    Public Property Versamento() As String
      Get
        Dim col As DataColumn = dt740_145.VersamentoColumn
        Dim objValue As Object = Me(col)
        Dim f As String = Me.GetFieldString(objValue, dt740_145.VersamentoColumn.ColumnName)
        If Not Object.Equals(Me(col), objValue) Then Me(col) = objValue
        Return f
      End Get
      Set
        Dim col As DataColumn = dt740_145.VersamentoColumn
        Dim objValue As Object = Me(col)
        Me.SetField(objValue, value, dt740_145.VersamentoColumn.ColumnName)
        Me(col) = objValue
      End Set
    End Property
    
    Public Property Calc_T() As Short
      Get
        Dim col As DataColumn = dt740_145.Calc_TColumn
        Dim objValue As Object = Me(col)
        Dim f As Short = Me.GetFieldShort(objValue, dt740_145.Calc_TColumn.ColumnName)
        If Not Object.Equals(Me(col), objValue) Then Me(col) = objValue
        Return f
      End Get
      Set
        If Not ("0|1".Contains(value.ToString())) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_T della tabella 740_145", value.ToString()))
        Else
          Dim col As DataColumn = dt740_145.Calc_TColumn
          Dim objValue As Object = Me(col)
          Me.SetField(objValue, value, dt740_145.Calc_TColumn.ColumnName)
          Me(col) = objValue
        End If
      End Set
    End Property
    
    Public Property VersRataI() As String
      Get
        Dim col As DataColumn = dt740_145.VersRataIColumn
        Dim objValue As Object = Me(col)
        Dim f As String = Me.GetFieldString(objValue, dt740_145.VersRataIColumn.ColumnName)
        If Not Object.Equals(Me(col), objValue) Then Me(col) = objValue
        Return f
      End Get
      Set
        Dim col As DataColumn = dt740_145.VersRataIColumn
        Dim objValue As Object = Me(col)
        Me.SetField(objValue, value, dt740_145.VersRataIColumn.ColumnName)
        Me(col) = objValue
      End Set
    End Property
    
    Public Property RataI() As Decimal
      Get
        Dim col As DataColumn = dt740_145.RataIColumn
        Dim objValue As Object = Me(col)
        Dim f As Decimal = Me.GetFieldDec(objValue, dt740_145.RataIColumn.ColumnName, False)
        If Not Object.Equals(Me(col), objValue) Then Me(col) = objValue
        Return f
      End Get
      Set
        Dim col As DataColumn = dt740_145.RataIColumn
        Dim objValue As Object = Me(col)
        Me.SetField(objValue, value, dt740_145.RataIColumn.ColumnName)
        Me(col) = objValue
      End Set
    End Property
    
    Public ReadOnly Property RataI(bolNegative As Boolean) As Decimal
      Get
        Dim col As DataColumn = dt740_145.RataIColumn
        Dim objValue As Object = Me(col)
        Dim f As Decimal = Me.GetFieldDec(objValue, dt740_145.RataIColumn.ColumnName, bolNegative)
        If Not Object.Equals(Me(col), objValue) Then Me(col) = objValue
        Return f
      End Get
    End Property
    
    Public Property RataII() As Decimal
      Get
        Dim col As DataColumn = dt740_145.RataIIColumn
        Dim objValue As Object = Me(col)
        Dim f As Decimal = Me.GetFieldDec(objValue, dt740_145.RataIIColumn.ColumnName, False)
        If Not Object.Equals(Me(col), objValue) Then Me(col) = objValue
        Return f
      End Get
      Set
        Dim col As DataColumn = dt740_145.RataIIColumn
        Dim objValue As Object = Me(col)
        Me.SetField(objValue, value, dt740_145.RataIIColumn.ColumnName)
        Me(col) = objValue
      End Set
    End Property
    
    Public ReadOnly Property RataII(bolNegative As Boolean) As Decimal
      Get
        Dim col As DataColumn = dt740_145.RataIIColumn
        Dim objValue As Object = Me(col)
        Dim f As Decimal = Me.GetFieldDec(objValue, dt740_145.RataIIColumn.ColumnName, bolNegative)
        If Not Object.Equals(Me(col), objValue) Then Me(col) = objValue
        Return f
      End Get
    End Property
    
    Public Property RataIIInt() As Decimal
      Get
        Dim col As DataColumn = dt740_145.RataIIIntColumn
        Dim objValue As Object = Me(col)
        Dim f As Decimal = Me.GetFieldDec(objValue, dt740_145.RataIIIntColumn.ColumnName, False)
        If Not Object.Equals(Me(col), objValue) Then Me(col) = objValue
        Return f
      End Get
      Set
        Dim col As DataColumn = dt740_145.RataIIIntColumn
        Dim objValue As Object = Me(col)
        Me.SetField(objValue, value, dt740_145.RataIIIntColumn.ColumnName)
        Me(col) = objValue
      End Set
    End Property
    
    Public ReadOnly Property RataIIInt(bolNegative As Boolean) As Decimal
      Get
        Dim col As DataColumn = dt740_145.RataIIIntColumn
        Dim objValue As Object = Me(col)
        Dim f As Decimal = Me.GetFieldDec(objValue, dt740_145.RataIIIntColumn.ColumnName, bolNegative)
        If Not Object.Equals(Me(col), objValue) Then Me(col) = objValue
        Return f
      End Get
    End Property
    
    Public Property RataIITot() As Decimal
      Get
        Dim col As DataColumn = dt740_145.RataIITotColumn
        Dim objValue As Object = Me(col)
        Dim f As Decimal = Me.GetFieldDec(objValue, dt740_145.RataIITotColumn.ColumnName, False)
        If Not Object.Equals(Me(col), objValue) Then Me(col) = objValue
        Return f
      End Get
      Set
        Dim col As DataColumn = dt740_145.RataIITotColumn
        Dim objValue As Object = Me(col)
        Me.SetField(objValue, value, dt740_145.RataIITotColumn.ColumnName)
        Me(col) = objValue
      End Set
    End Property
    
    Public ReadOnly Property RataIITot(bolNegative As Boolean) As Decimal
      Get
        Dim col As DataColumn = dt740_145.RataIITotColumn
        Dim objValue As Object = Me(col)
        Dim f As Decimal = Me.GetFieldDec(objValue, dt740_145.RataIITotColumn.ColumnName, bolNegative)
        If Not Object.Equals(Me(col), objValue) Then Me(col) = objValue
        Return f
      End Get
    End Property
    
    Public Property RataIII() As Decimal
      Get
        Dim col As DataColumn = dt740_145.RataIIIColumn
        Dim objValue As Object = Me(col)
        Dim f As Decimal = Me.GetFieldDec(objValue, dt740_145.RataIIIColumn.ColumnName, False)
        If Not Object.Equals(Me(col), objValue) Then Me(col) = objValue
        Return f
      End Get
      Set
        Dim col As DataColumn = dt740_145.RataIIIColumn
        Dim objValue As Object = Me(col)
        Me.SetField(objValue, value, dt740_145.RataIIIColumn.ColumnName)
        Me(col) = objValue
      End Set
    End Property
    
    Public ReadOnly Property RataIII(bolNegative As Boolean) As Decimal
      Get
        Dim col As DataColumn = dt740_145.RataIIIColumn
        Dim objValue As Object = Me(col)
        Dim f As Decimal = Me.GetFieldDec(objValue, dt740_145.RataIIIColumn.ColumnName, bolNegative)
        If Not Object.Equals(Me(col), objValue) Then Me(col) = objValue
        Return f
      End Get
    End Property
    
    Public Property RataIIIInt() As Decimal
      Get
        Dim col As DataColumn = dt740_145.RataIIIIntColumn
        Dim objValue As Object = Me(col)
        Dim f As Decimal = Me.GetFieldDec(objValue, dt740_145.RataIIIIntColumn.ColumnName, False)
        If Not Object.Equals(Me(col), objValue) Then Me(col) = objValue
        Return f
      End Get
      Set
        Dim col As DataColumn = dt740_145.RataIIIIntColumn
        Dim objValue As Object = Me(col)
        Me.SetField(objValue, value, dt740_145.RataIIIIntColumn.ColumnName)
        Me(col) = objValue
      End Set
    End Property
    
    Public ReadOnly Property RataIIIInt(bolNegative As Boolean) As Decimal
      Get
        Dim col As DataColumn = dt740_145.RataIIIIntColumn
        Dim objValue As Object = Me(col)
        Dim f As Decimal = Me.GetFieldDec(objValue, dt740_145.RataIIIIntColumn.ColumnName, bolNegative)
        If Not Object.Equals(Me(col), objValue) Then Me(col) = objValue
        Return f
      End Get
    End Property
    
    Public Property RataIIITot() As Decimal
      Get
        Dim col As DataColumn = dt740_145.RataIIITotColumn
        Dim objValue As Object = Me(col)
        Dim f As Decimal = Me.GetFieldDec(objValue, dt740_145.RataIIITotColumn.ColumnName, False)
        If Not Object.Equals(Me(col), objValue) Then Me(col) = objValue
        Return f
      End Get
      Set
        Dim col As DataColumn = dt740_145.RataIIITotColumn
        Dim objValue As Object = Me(col)
        Me.SetField(objValue, value, dt740_145.RataIIITotColumn.ColumnName)
        Me(col) = objValue
      End Set
    End Property
    
    Public ReadOnly Property RataIIITot(bolNegative As Boolean) As Decimal
      Get
        Dim col As DataColumn = dt740_145.RataIIITotColumn
        Dim objValue As Object = Me(col)
        Dim f As Decimal = Me.GetFieldDec(objValue, dt740_145.RataIIITotColumn.ColumnName, bolNegative)
        If Not Object.Equals(Me(col), objValue) Then Me(col) = objValue
        Return f
      End Get
    End Property
    
    Public Property Sys_NumArc() As String
      Get
        Dim col As DataColumn = dt740_145.Sys_NumArcColumn
        Dim objValue As Object = Me(col)
        Dim f As String = Me.GetFieldString(objValue, dt740_145.Sys_NumArcColumn.ColumnName)
        If Not Object.Equals(Me(col), objValue) Then Me(col) = objValue
        Return f
      End Get
      Set
        Dim col As DataColumn = dt740_145.Sys_NumArcColumn
        Dim objValue As Object = Me(col)
        Me.SetField(objValue, value, dt740_145.Sys_NumArcColumn.ColumnName)
        Me(col) = objValue
      End Set
    End Property
    
    Public Property Sys_Identity() As Integer
      Get
        Dim col As DataColumn = dt740_145.Sys_IdentityColumn
        Dim objValue As Object = Me(col)
        Dim f As Integer = Me.GetFieldInt(objValue, dt740_145.Sys_IdentityColumn.ColumnName)
        If Not Object.Equals(Me(col), objValue) Then Me(col) = objValue
        Return f
      End Get
      Set
        Dim col As DataColumn = dt740_145.Sys_IdentityColumn
        Dim objValue As Object = Me(col)
        Me.SetField(objValue, value, dt740_145.Sys_IdentityColumn.ColumnName)
        Me(col) = objValue
      End Set
    End Property
    
    Public Property Sys_NumDic() As Integer
      Get
        Dim col As DataColumn = dt740_145.Sys_NumDicColumn
        Dim objValue As Object = Me(col)
        Dim f As Integer = Me.GetFieldInt(objValue, dt740_145.Sys_NumDicColumn.ColumnName)
        If Not Object.Equals(Me(col), objValue) Then Me(col) = objValue
        Return f
      End Get
      Set
        Dim col As DataColumn = dt740_145.Sys_NumDicColumn
        Dim objValue As Object = Me(col)
        Me.SetField(objValue, value, dt740_145.Sys_NumDicColumn.ColumnName)
        Me(col) = objValue
      End Set
    End Property
    
  End Class
  
End Class
