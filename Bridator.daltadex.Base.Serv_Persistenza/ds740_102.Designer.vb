Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

<Serializable()> <Global.System.Diagnostics.DebuggerStepThrough()> Public Class ds740_102
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

  Private dt740_102 As _740_102DataTable

  Public Sub New()
    MyBase.New()
    InitClass()
  End Sub

  Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
    Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
    If Not (strSchema Is Nothing) Then
      Dim ds As System.Data.DataSet = New System.Data.DataSet
      ds.ReadXmlSchema(New System.Xml.XmlTextReader(New IO.StringReader(strSchema)))
      If (Not (ds.Tables("740_102")) Is Nothing) Then
        Me.Tables.Add(New _740_102DataTable(ds.Tables("740_102")))
      End If
      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      InitVars()

    Else
      InitClass()
    End If
    Me.GetSerializationData(info, context)
  End Sub

  Friend Sub InitVars()
    dt740_102 = CType(Me.Tables("740_102"), _740_102DataTable)
    If Not (dt740_102 Is Nothing) Then
      dt740_102.InitVars()
    End If
  End Sub

  Private Sub InitClass()
    Me.DataSetName = "ds740_102"
    Me.EnforceConstraints = True
    dt740_102 = New _740_102DataTable
    Me.Tables.Add(dt740_102)
  End Sub

  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
    For Each objDT As System.Data.DataTable In Tables
      If Equals(objDT.GetType(), objtype) Then
        Return objDT
      End If
    Next
    Return Nothing
  End Function

  Public ReadOnly Property _740_102() As _740_102DataTable
    Get
      Return dt740_102
    End Get
  End Property

  Public Overrides Function Clone() As System.Data.DataSet
    Dim cln As ds740_102 = CType(MyBase.Clone, ds740_102)
    cln.InitVars()
    Return cln
  End Function

  <Global.System.Diagnostics.DebuggerStepThrough()> Public Class _740_102DataTable
    Inherits DataTableBase
    Implements System.Collections.IEnumerable

    Private dcFLAG As System.Data.DataColumn
    Private dcDatVar As System.Data.DataColumn
    Private dcOraVar As System.Data.DataColumn
    Private dcFlagEdit As System.Data.DataColumn
    Private dcChiavePadreDic As System.Data.DataColumn
    Private dcChiavePadreCustom As System.Data.DataColumn
    Private dcChiaveCustom As System.Data.DataColumn
    Private dcCalcolo As System.Data.DataColumn
    Private dcNRata As System.Data.DataColumn
    Private dcImporto As System.Data.DataColumn
    Private dcImpRata As System.Data.DataColumn
    Private dcSys_NumArc As System.Data.DataColumn
    Private dcSys_Identity As System.Data.DataColumn
    Private dcSys_NumDic As System.Data.DataColumn

    Friend Sub New()
      MyBase.New("740_102")
      InitClass()
      NomeDatabase = "BNSTUDIO-2025"
      YearForDbUnico = "2025"
      Schema = ""
      OrdineAggiornamento = 0
      ProgramNs = "daltadex"
    End Sub

    Friend Sub New(ByVal table As System.Data.DataTable)
      MyBase.New(table.TableName)
      NomeDatabase = "BNSTUDIO-2025"
      YearForDbUnico = "2025"
      Schema = ""
      OrdineAggiornamento = 0
      ProgramNs = "daltadex"
    End Sub

    Friend Sub InitVars()
      dcFLAG = MyBase.Columns("FLAG")
      dcDatVar = MyBase.Columns("DatVar")
      dcOraVar = MyBase.Columns("OraVar")
      dcFlagEdit = MyBase.Columns("FlagEdit")
      dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
      dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
      dcChiaveCustom = MyBase.Columns("ChiaveCustom")
      dcCalcolo = MyBase.Columns("Calcolo")
      dcNRata = MyBase.Columns("NRata")
      dcImporto = MyBase.Columns("Importo")
      dcImpRata = MyBase.Columns("ImpRata")
      dcSys_NumArc = MyBase.Columns("Sys_NumArc")
      dcSys_Identity = MyBase.Columns("Sys_Identity")
      dcSys_NumDic = MyBase.Columns("Sys_NumDic")
    End Sub

    Private Sub InitClass()
      dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcFLAG.MaxLength = 1
      MyBase.Columns.Add(dcFLAG)
      dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcDatVar.MaxLength = 6
      MyBase.Columns.Add(dcDatVar)
      dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcOraVar.MaxLength = 4
      MyBase.Columns.Add(dcOraVar)
      dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcFlagEdit.MaxLength = 1
      MyBase.Columns.Add(dcFlagEdit)
      dcChiavePadreDic = New System.Data.DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiavePadreDic.MaxLength = 4
      dcChiavePadreDic.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiavePadreDic)
      dcChiavePadreCustom = New System.Data.DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiavePadreCustom.MaxLength = 3
      dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiavePadreCustom)
      dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiaveCustom.MaxLength = 3
      dcChiaveCustom.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiaveCustom)
      dcCalcolo = New System.Data.DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcCalcolo)
      dcNRata = New System.Data.DataColumn("NRata", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcNRata)
      dcImporto = New System.Data.DataColumn("Importo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcImporto)
      dcImpRata = New System.Data.DataColumn("ImpRata", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcImpRata)
      dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcSys_NumArc.MaxLength = 3
      MyBase.Columns.Add(dcSys_NumArc)
      dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      dcSys_Identity.AllowDBNull = False
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1
      MyBase.Columns.Add(dcSys_Identity)
      dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      dcSys_NumDic.AllowDBNull = False
      MyBase.Columns.Add(dcSys_NumDic)
      Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_102", New System.Data.DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
    End Sub

    Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
      Get
        Return dcFLAG
      End Get
    End Property

    Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
      Get
        Return dcDatVar
      End Get
    End Property

    Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
      Get
        Return dcOraVar
      End Get
    End Property

    Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
      Get
        Return dcFlagEdit
      End Get
    End Property

    Public ReadOnly Property ChiavePadreDicColumn() As System.Data.DataColumn
      Get
        Return dcChiavePadreDic
      End Get
    End Property

    Public ReadOnly Property ChiavePadreCustomColumn() As System.Data.DataColumn
      Get
        Return dcChiavePadreCustom
      End Get
    End Property

    Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
      Get
        Return dcChiaveCustom
      End Get
    End Property

    Public ReadOnly Property CalcoloColumn() As System.Data.DataColumn
      Get
        Return dcCalcolo
      End Get
    End Property

    Public ReadOnly Property NRataColumn() As System.Data.DataColumn
      Get
        Return dcNRata
      End Get
    End Property

    Public ReadOnly Property ImportoColumn() As System.Data.DataColumn
      Get
        Return dcImporto
      End Get
    End Property

    Public ReadOnly Property ImpRataColumn() As System.Data.DataColumn
      Get
        Return dcImpRata
      End Get
    End Property

    Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
      Get
        Return dcSys_NumArc
      End Get
    End Property

    Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
      Get
        Return dcSys_Identity
      End Get
    End Property

    Public ReadOnly Property Sys_NumDicColumn() As System.Data.DataColumn
      Get
        Return dcSys_NumDic
      End Get
    End Property

    Public ReadOnly Property Count() As Integer
      Get
        Return MyBase.Rows.Count
      End Get
    End Property

    Public Default ReadOnly Property Item(ByVal index As Integer) As _740_102Row
      Get
        Return CType(Me.Rows(index), _740_102Row)
      End Get
    End Property

    Public Overrides Function Clone() As System.Data.DataTable
      Dim cln As _740_102DataTable = CType(MyBase.Clone, _740_102DataTable)
      cln.InitVars()
      Return cln
    End Function

    Public Function New_740_102Row() As _740_102Row
      Return CType(Me.NewRow, _740_102Row)
    End Function

    Public Sub Remove_740_102Row(ByVal row As _740_102Row)
      Me.Rows.Remove(row)
    End Sub

    Public Sub Add_740_102Row(ByVal row As _740_102Row)
      Me.Rows.Add(row)
    End Sub

    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return Me.Rows.GetEnumerator
    End Function

    Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
      Return New _740_102Row(builder)
    End Function

    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_740_102Row)
    End Function

    Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal Sys_NumArc As System.String, ByVal Sys_Identity As System.Int32) As _740_102Row
      Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_102Row)
    End Function
  End Class

  <Global.System.Diagnostics.DebuggerStepThrough()> Public Class _740_102Row
    Inherits DataRowBase

    Private dt740_102 As _740_102DataTable

    Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
      MyBase.New(rb)
      dt740_102 = CType(Me.Table, _740_102DataTable)
    End Sub


    Public Property FLAG() As System.String
      Get
        Dim dc As DataColumn = dt740_102.FLAGColumn
        Dim value As Object = Me.Item(dc)
        Dim retValue As System.String = Me.GetFieldString(value, dt740_102.FLAGColumn.ColumnName)
        If Not Object.Equals(Me.Item(dc), value) Then Me.Item(dc) = value
        Return retValue
      End Get
      Set(ByVal value As System.String)
        Dim dc As DataColumn = dt740_102.FLAGColumn
        Dim objValue As Object = Me.Item(dc)
        Me.SetField(objValue, value, dt740_102.FLAGColumn.ColumnName)
        Me.Item(dc) = objValue
      End Set
    End Property

    Public Property DatVar() As System.String
      Get
        Dim dc As DataColumn = dt740_102.DatVarColumn
        Dim value As Object = Me.Item(dc)
        Dim retValue As System.String = Me.GetFieldString(value, dt740_102.DatVarColumn.ColumnName)
        If Not Object.Equals(Me.Item(dc), value) Then Me.Item(dc) = value
        Return retValue
      End Get
      Set(ByVal value As System.String)
        Dim dc As DataColumn = dt740_102.DatVarColumn
        Dim objValue As Object = Me.Item(dc)
        Me.SetField(objValue, value, dt740_102.DatVarColumn.ColumnName)
        Me.Item(dc) = objValue
      End Set
    End Property

    Public Property OraVar() As System.String
      Get
        Dim dc As DataColumn = dt740_102.OraVarColumn
        Dim value As Object = Me.Item(dc)
        Dim retValue As System.String = Me.GetFieldString(value, dt740_102.OraVarColumn.ColumnName)
        If Not Object.Equals(Me.Item(dc), value) Then Me.Item(dc) = value
        Return retValue
      End Get
      Set(ByVal value As System.String)
        Dim dc As DataColumn = dt740_102.OraVarColumn
        Dim objValue As Object = Me.Item(dc)
        Me.SetField(objValue, value, dt740_102.OraVarColumn.ColumnName)
        Me.Item(dc) = objValue
      End Set
    End Property

    Public Property FlagEdit() As System.String
      Get
        Dim dc As DataColumn = dt740_102.FlagEditColumn
        Dim value As Object = Me.Item(dc)
        Dim retValue As System.String = Me.GetFieldString(value, dt740_102.FlagEditColumn.ColumnName)
        If Not Object.Equals(Me.Item(dc), value) Then Me.Item(dc) = value
        Return retValue
      End Get
      Set(ByVal value As System.String)
        Dim dc As DataColumn = dt740_102.FlagEditColumn
        Dim objValue As Object = Me.Item(dc)
        Me.SetField(objValue, value, dt740_102.FlagEditColumn.ColumnName)
        Me.Item(dc) = objValue
      End Set
    End Property

    Public Property ChiavePadreDic() As System.String
      Get
        Dim dc As DataColumn = dt740_102.ChiavePadreDicColumn
        Dim value As Object = Me.Item(dc)
        Dim retValue As System.String = Me.GetFieldString(value, dt740_102.ChiavePadreDicColumn.ColumnName)
        If Not Object.Equals(Me.Item(dc), value) Then Me.Item(dc) = value
        Return retValue
      End Get
      Set(ByVal value As System.String)
        Dim dc As DataColumn = dt740_102.ChiavePadreDicColumn
        Dim objValue As Object = Me.Item(dc)
        Me.SetField(objValue, value, dt740_102.ChiavePadreDicColumn.ColumnName)
        Me.Item(dc) = objValue
      End Set
    End Property

    Public Property ChiavePadreCustom() As System.String
      Get
        Dim dc As DataColumn = dt740_102.ChiavePadreCustomColumn
        Dim value As Object = Me.Item(dc)
        Dim retValue As System.String = Me.GetFieldString(value, dt740_102.ChiavePadreCustomColumn.ColumnName)
        If Not Object.Equals(Me.Item(dc), value) Then Me.Item(dc) = value
        Return retValue
      End Get
      Set(ByVal value As System.String)
        Dim dc As DataColumn = dt740_102.ChiavePadreCustomColumn
        Dim objValue As Object = Me.Item(dc)
        Me.SetField(objValue, value, dt740_102.ChiavePadreCustomColumn.ColumnName)
        Me.Item(dc) = objValue
      End Set
    End Property

    Public Property ChiaveCustom() As System.String
      Get
        Dim dc As DataColumn = dt740_102.ChiaveCustomColumn
        Dim value As Object = Me.Item(dc)
        Dim retValue As System.String = Me.GetFieldString(value, dt740_102.ChiaveCustomColumn.ColumnName)
        If Not Object.Equals(Me.Item(dc), value) Then Me.Item(dc) = value
        Return retValue
      End Get
      Set(ByVal value As System.String)
        Dim dc As DataColumn = dt740_102.ChiaveCustomColumn
        Dim objValue As Object = Me.Item(dc)
        Me.SetField(objValue, value, dt740_102.ChiaveCustomColumn.ColumnName)
        Me.Item(dc) = objValue
      End Set
    End Property

    Public Property Calcolo() As System.Int16
      Get
        Dim dc As DataColumn = dt740_102.CalcoloColumn
        Dim value As Object = Me.Item(dc)
        Dim retValue As System.Int16 = Me.GetFieldShort(value, dt740_102.CalcoloColumn.ColumnName)
        If Not Object.Equals(Me.Item(dc), value) Then Me.Item(dc) = value
        Return retValue
      End Get
      Set(ByVal Value As System.Int16)
        If Not ("0|1").Contains(Value.ToString) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 740_102", Value.ToString))
        Else
          Dim dc As DataColumn = dt740_102.CalcoloColumn
          Dim objValue As Object = Me.Item(dc)
          Me.SetField(objValue, Value, dt740_102.CalcoloColumn.ColumnName)
          Me.Item(dc) = objValue
        End If
      End Set
    End Property

    Public Property NRata() As System.Int16
      Get
        Dim dc As DataColumn = dt740_102.NRataColumn
        Dim value As Object = Me.Item(dc)
        Dim retValue As System.Int16 = Me.GetFieldShort(value, dt740_102.NRataColumn.ColumnName)
        If Not Object.Equals(Me.Item(dc), value) Then Me.Item(dc) = value
        Return retValue
      End Get
      Set(ByVal Value As System.Int16)
        If Not ("0|2|8|9").Contains(Value.ToString) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna NRata della tabella 740_102", Value.ToString))
        Else
          Dim dc As DataColumn = dt740_102.NRataColumn
          Dim objValue As Object = Me.Item(dc)
          Me.SetField(objValue, Value, dt740_102.NRataColumn.ColumnName)
          Me.Item(dc) = objValue
        End If
      End Set
    End Property

    Public Property Importo() As System.Int64
      Get
        Dim dc As DataColumn = dt740_102.ImportoColumn
        Dim value As Object = Me.Item(dc)
        Dim retValue As System.Int64 = Me.GetFieldlong(value, dt740_102.ImportoColumn.ColumnName, False)
        If Not Object.Equals(Me.Item(dc), value) Then Me.Item(dc) = value
        Return retValue
      End Get
      Set(ByVal value As System.Int64)
        Dim dc As DataColumn = dt740_102.ImportoColumn
        Dim objValue As Object = Me.Item(dc)
        Me.SetField(objValue, value, dt740_102.ImportoColumn.ColumnName)
        Me.Item(dc) = objValue
      End Set
    End Property

    Public ReadOnly Property Importo(ByVal bolNegative As Boolean) As System.Int64
      Get
        Dim dc As DataColumn = dt740_102.ImportoColumn
        Dim value As Object = Me.Item(dc)
        Dim retValue As System.Int64 = Me.GetFieldlong(value, dt740_102.ImportoColumn.ColumnName, bolNegative)
        If Not Object.Equals(Me.Item(dc), value) Then Me.Item(dc) = value
        Return retValue
      End Get
    End Property

    Public Property ImpRata() As System.Int64
      Get
        Dim dc As DataColumn = dt740_102.ImpRataColumn
        Dim value As Object = Me.Item(dc)
        Dim retValue As System.Int64 = Me.GetFieldlong(value, dt740_102.ImpRataColumn.ColumnName, False)
        If Not Object.Equals(Me.Item(dc), value) Then Me.Item(dc) = value
        Return retValue
      End Get
      Set(ByVal value As System.Int64)
        Dim dc As DataColumn = dt740_102.ImpRataColumn
        Dim objValue As Object = Me.Item(dc)
        Me.SetField(objValue, value, dt740_102.ImpRataColumn.ColumnName)
        Me.Item(dc) = objValue
      End Set
    End Property

    Public ReadOnly Property ImpRata(ByVal bolNegative As Boolean) As System.Int64
      Get
        Dim dc As DataColumn = dt740_102.ImpRataColumn
        Dim value As Object = Me.Item(dc)
        Dim retValue As System.Int64 = Me.GetFieldlong(value, dt740_102.ImpRataColumn.ColumnName, bolNegative)
        If Not Object.Equals(Me.Item(dc), value) Then Me.Item(dc) = value
        Return retValue
      End Get
    End Property

    Public Property Sys_NumArc() As System.String
      Get
        Dim dc As DataColumn = dt740_102.Sys_NumArcColumn
        Dim value As Object = Me.Item(dc)
        Dim retValue As System.String = Me.GetFieldString(value, dt740_102.Sys_NumArcColumn.ColumnName)
        If Not Object.Equals(Me.Item(dc), value) Then Me.Item(dc) = value
        Return retValue
      End Get
      Set(ByVal value As System.String)
        Dim dc As DataColumn = dt740_102.Sys_NumArcColumn
        Dim objValue As Object = Me.Item(dc)
        Me.SetField(objValue, value, dt740_102.Sys_NumArcColumn.ColumnName)
        Me.Item(dc) = objValue
      End Set
    End Property

    Public Property Sys_Identity() As System.Int32
      Get
        Dim dc As DataColumn = dt740_102.Sys_IdentityColumn
        Dim value As Object = Me.Item(dc)
        Dim retValue As System.Int32 = Me.GetFieldInt(value, dt740_102.Sys_IdentityColumn.ColumnName)
        If Not Object.Equals(Me.Item(dc), value) Then Me.Item(dc) = value
        Return retValue
      End Get
      Set(ByVal value As System.Int32)
        Dim dc As DataColumn = dt740_102.Sys_IdentityColumn
        Dim objValue As Object = Me.Item(dc)
        Me.SetField(objValue, value, dt740_102.Sys_IdentityColumn.ColumnName)
        Me.Item(dc) = objValue
      End Set
    End Property

    Public Property Sys_NumDic() As System.Int32
      Get
        Dim dc As DataColumn = dt740_102.Sys_NumDicColumn
        Dim value As Object = Me.Item(dc)
        Dim retValue As System.Int32 = Me.GetFieldInt(value, dt740_102.Sys_NumDicColumn.ColumnName)
        If Not Object.Equals(Me.Item(dc), value) Then Me.Item(dc) = value
        Return retValue
      End Get
      Set(ByVal value As System.Int32)
        Dim dc As DataColumn = dt740_102.Sys_NumDicColumn
        Dim objValue As Object = Me.Item(dc)
        Me.SetField(objValue, value, dt740_102.Sys_NumDicColumn.ColumnName)
        Me.Item(dc) = objValue
      End Set
    End Property

  End Class

End Class
