Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase
<Serializable(),  _
        System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_420
Inherits DataSetBase

Private dt740_420 As _740_420DataTable

Public Sub New()
    MyBase.New
    Me.InitClass
End Sub
Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
    MyBase.New
    Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType([String])), String)
    If (Not (strSchema) Is Nothing) Then
        Dim ds As DataSet = New DataSet
        ds.ReadXmlSchema(New XmlTextReader(New IO.StringReader(strSchema)))
        If (Not (ds.Tables("740_420")) Is Nothing) Then
            MyBase.Tables.Add(New _740_420DataTable(ds.Tables("740_420")))
        End If
        Me.DataSetName = ds.DataSetName
        Me.EnforceConstraints = ds.EnforceConstraints
        Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
        Me.InitVars
    Else
        Me.InitClass
    End If
    Me.GetSerializationData(info, context)
End Sub

Friend Sub InitVars()
    Me.dt740_420 = CType(MyBase.Tables("740_420"), _740_420DataTable)
    If (Not (Me.dt740_420) Is Nothing) Then
        Me.dt740_420.InitVars
    End If
End Sub

Private Sub InitClass()
    Me.DataSetName = "ds740_420"
    Me.EnforceConstraints = True
    Me.dt740_420 = New _740_420DataTable
    MyBase.Tables.Add(Me.dt740_420)
End Sub

Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
End Function

Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
End Function

Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
    Dim tb As DataTable
    For Each tb In Me.Tables
        If Object.Equals(tb.GetType, objtype) Then
            Return DirectCast(tb, DataTableBase)
        End If
    Next
    Return Nothing
End Function

Public ReadOnly Property _740_420() As _740_420DataTable
    Get
        Return Me.dt740_420
    End Get
End Property

Public Overrides Function Clone() As DataSet
    Dim cln As ds740_420 = DirectCast(MyBase.Clone, ds740_420)
    cln.InitVars
    Return cln
End Function

<System.Diagnostics.DebuggerStepThrough()>  _
Public Class _740_420DataTable
    Inherits DataTableBase
    Implements System.Collections.IEnumerable
    
    Private dcFLAG As DataColumn
    
    Private dcDatVar As DataColumn
    
    Private dcOraVar As DataColumn
    
    Private dcFlagEdit As DataColumn
    
    Private dcKeyDic As DataColumn
    
    Private dcKeyRagSoc As DataColumn
    
    Private dcKeyCodFis As DataColumn
    
    Private dcKeyCodAnag As DataColumn
    
    Private dcCompilata As DataColumn
    
    Private dcChiusa As DataColumn
    
    Private dcStampata As DataColumn
    
    Private dcScaricata As DataColumn
    
    Private dcInviata As DataColumn
    
    Private dcAccolta As DataColumn
    
    Private dcScartata As DataColumn
    
    Private dcTipoDich As DataColumn
    
    Private dcNoPresDich As DataColumn
    
    Private dcStatoMessaggiRedd As DataColumn
    
    Private dcSimulazione As DataColumn
    
    Private dcStatoTelDich As DataColumn
    
    Private dcSys_Identity As DataColumn
    
    Private dcSys_ProcessId As DataColumn
    
    Private dcSys_UserNumber As DataColumn
    
    Friend Sub New()
        MyBase.New("740_420")
        Me.InitClass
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
        Me.dcFLAG = MyBase.Columns("FLAG")
        Me.dcDatVar = MyBase.Columns("DatVar")
        Me.dcOraVar = MyBase.Columns("OraVar")
        Me.dcFlagEdit = MyBase.Columns("FlagEdit")
        Me.dcKeyDic = MyBase.Columns("KeyDic")
        Me.dcKeyRagSoc = MyBase.Columns("KeyRagSoc")
        Me.dcKeyCodFis = MyBase.Columns("KeyCodFis")
        Me.dcKeyCodAnag = MyBase.Columns("KeyCodAnag")
        Me.dcCompilata = MyBase.Columns("Compilata")
        Me.dcChiusa = MyBase.Columns("Chiusa")
        Me.dcStampata = MyBase.Columns("Stampata")
        Me.dcScaricata = MyBase.Columns("Scaricata")
        Me.dcInviata = MyBase.Columns("Inviata")
        Me.dcAccolta = MyBase.Columns("Accolta")
        Me.dcScartata = MyBase.Columns("Scartata")
        Me.dcTipoDich = MyBase.Columns("TipoDich")
        Me.dcNoPresDich = MyBase.Columns("NoPresDich")
        Me.dcStatoMessaggiRedd = MyBase.Columns("StatoMessaggiRedd")
        Me.dcSimulazione = MyBase.Columns("Simulazione")
        Me.dcStatoTelDich = MyBase.Columns("StatoTelDich")
        Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
        Me.dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
        Me.dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
    End Sub
    
    Private Sub InitClass()
        Me.dcFLAG = New DataColumn("FLAG", GetType([String]), Nothing, System.Data.MappingType.Element)
        Me.dcFLAG.MaxLength = 1
        MyBase.Columns.Add(Me.dcFLAG)
        Me.dcDatVar = New DataColumn("DatVar", GetType([String]), Nothing, System.Data.MappingType.Element)
        Me.dcDatVar.MaxLength = 6
        MyBase.Columns.Add(Me.dcDatVar)
        Me.dcOraVar = New DataColumn("OraVar", GetType([String]), Nothing, System.Data.MappingType.Element)
        Me.dcOraVar.MaxLength = 4
        MyBase.Columns.Add(Me.dcOraVar)
        Me.dcFlagEdit = New DataColumn("FlagEdit", GetType([String]), Nothing, System.Data.MappingType.Element)
        Me.dcFlagEdit.MaxLength = 1
        MyBase.Columns.Add(Me.dcFlagEdit)
        Me.dcKeyDic = New DataColumn("KeyDic", GetType([String]), Nothing, System.Data.MappingType.Element)
        Me.dcKeyDic.MaxLength = 4
        Me.dcKeyDic.ExtendedProperties.Add("PK", True)
        MyBase.Columns.Add(Me.dcKeyDic)
        Me.dcKeyRagSoc = New DataColumn("KeyRagSoc", GetType([String]), Nothing, System.Data.MappingType.Element)
        Me.dcKeyRagSoc.MaxLength = 40
        Me.dcKeyRagSoc.ExtendedProperties.Add("PK", True)
        MyBase.Columns.Add(Me.dcKeyRagSoc)
        Me.dcKeyCodFis = New DataColumn("KeyCodFis", GetType([String]), Nothing, System.Data.MappingType.Element)
        Me.dcKeyCodFis.MaxLength = 17
        Me.dcKeyCodFis.ExtendedProperties.Add("PK", True)
        MyBase.Columns.Add(Me.dcKeyCodFis)
        Me.dcKeyCodAnag = New DataColumn("KeyCodAnag", GetType([String]), Nothing, System.Data.MappingType.Element)
        Me.dcKeyCodAnag.MaxLength = 12
        Me.dcKeyCodAnag.ExtendedProperties.Add("PK", True)
        MyBase.Columns.Add(Me.dcKeyCodAnag)
        Me.dcCompilata = New DataColumn("Compilata", GetType([String]), Nothing, System.Data.MappingType.Element)
        Me.dcCompilata.MaxLength = 1
        Me.dcCompilata.ExtendedProperties.Add("PK", True)
        MyBase.Columns.Add(Me.dcCompilata)
        Me.dcChiusa = New DataColumn("Chiusa", GetType([String]), Nothing, System.Data.MappingType.Element)
        Me.dcChiusa.MaxLength = 1
        MyBase.Columns.Add(Me.dcChiusa)
        Me.dcStampata = New DataColumn("Stampata", GetType([String]), Nothing, System.Data.MappingType.Element)
        Me.dcStampata.MaxLength = 1
        MyBase.Columns.Add(Me.dcStampata)
        Me.dcScaricata = New DataColumn("Scaricata", GetType([String]), Nothing, System.Data.MappingType.Element)
        Me.dcScaricata.MaxLength = 1
        MyBase.Columns.Add(Me.dcScaricata)
        Me.dcInviata = New DataColumn("Inviata", GetType([String]), Nothing, System.Data.MappingType.Element)
        Me.dcInviata.MaxLength = 1
        MyBase.Columns.Add(Me.dcInviata)
        Me.dcAccolta = New DataColumn("Accolta", GetType([String]), Nothing, System.Data.MappingType.Element)
        Me.dcAccolta.MaxLength = 1
        MyBase.Columns.Add(Me.dcAccolta)
        Me.dcScartata = New DataColumn("Scartata", GetType([String]), Nothing, System.Data.MappingType.Element)
        Me.dcScartata.MaxLength = 1
        MyBase.Columns.Add(Me.dcScartata)
        Me.dcTipoDich = New DataColumn("TipoDich", GetType(Short), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcTipoDich)
        Me.dcNoPresDich = New DataColumn("NoPresDich", GetType([String]), Nothing, System.Data.MappingType.Element)
        Me.dcNoPresDich.MaxLength = 1
        MyBase.Columns.Add(Me.dcNoPresDich)
        Me.dcStatoMessaggiRedd = New DataColumn("StatoMessaggiRedd", GetType(Short), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcStatoMessaggiRedd)
        Me.dcSimulazione = New DataColumn("Simulazione", GetType([String]), Nothing, System.Data.MappingType.Element)
        Me.dcSimulazione.MaxLength = 1
        MyBase.Columns.Add(Me.dcSimulazione)
        Me.dcStatoTelDich = New DataColumn("StatoTelDich", GetType(Short), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcStatoTelDich)
        Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
        Me.dcSys_Identity.AllowDBNull = false
        Me.dcSys_Identity.AutoIncrement = true
        Me.dcSys_Identity.AutoIncrementSeed = 1
        Me.dcSys_Identity.AutoIncrementStep = 1
        MyBase.Columns.Add(Me.dcSys_Identity)
        Me.dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(Integer), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcSys_ProcessId)
        Me.dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(Integer), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcSys_UserNumber)
        Me.Constraints.Add(New UniqueConstraint("Uqc740_420", New DataColumn() {Me.dcKeyDic, Me.dcCompilata, Me.dcSys_ProcessId, Me.dcSys_UserNumber}, true))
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
    
    Public ReadOnly Property KeyDicColumn() As DataColumn
        Get
            Return Me.dcKeyDic
        End Get
    End Property
    
    Public ReadOnly Property KeyRagSocColumn() As DataColumn
        Get
            Return Me.dcKeyRagSoc
        End Get
    End Property
    
    Public ReadOnly Property KeyCodFisColumn() As DataColumn
        Get
            Return Me.dcKeyCodFis
        End Get
    End Property
    
    Public ReadOnly Property KeyCodAnagColumn() As DataColumn
        Get
            Return Me.dcKeyCodAnag
        End Get
    End Property
    
    Public ReadOnly Property CompilataColumn() As DataColumn
        Get
            Return Me.dcCompilata
        End Get
    End Property
    
    Public ReadOnly Property ChiusaColumn() As DataColumn
        Get
            Return Me.dcChiusa
        End Get
    End Property
    
    Public ReadOnly Property StampataColumn() As DataColumn
        Get
            Return Me.dcStampata
        End Get
    End Property
    
    Public ReadOnly Property ScaricataColumn() As DataColumn
        Get
            Return Me.dcScaricata
        End Get
    End Property
    
    Public ReadOnly Property InviataColumn() As DataColumn
        Get
            Return Me.dcInviata
        End Get
    End Property
    
    Public ReadOnly Property AccoltaColumn() As DataColumn
        Get
            Return Me.dcAccolta
        End Get
    End Property
    
    Public ReadOnly Property ScartataColumn() As DataColumn
        Get
            Return Me.dcScartata
        End Get
    End Property
    
    Public ReadOnly Property TipoDichColumn() As DataColumn
        Get
            Return Me.dcTipoDich
        End Get
    End Property
    
    Public ReadOnly Property NoPresDichColumn() As DataColumn
        Get
            Return Me.dcNoPresDich
        End Get
    End Property
    
    Public ReadOnly Property StatoMessaggiReddColumn() As DataColumn
        Get
            Return Me.dcStatoMessaggiRedd
        End Get
    End Property
    
    Public ReadOnly Property SimulazioneColumn() As DataColumn
        Get
            Return Me.dcSimulazione
        End Get
    End Property
    
    Public ReadOnly Property StatoTelDichColumn() As DataColumn
        Get
            Return Me.dcStatoTelDich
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
    
    Public ReadOnly Property Count() As Integer
        Get
            Return Me.Rows.Count
        End Get
    End Property
    
    Public Default ReadOnly Property Item(ByVal index As Integer) As _740_420Row
        Get
            Return CType(Me.Rows(index), _740_420Row)
        End Get
    End Property
    
    Public Overrides Function Clone() As DataTable
        Dim cln As _740_420DataTable = CType(MyBase.Clone, _740_420DataTable)
        cln.InitVars
        Return cln
    End Function
    
    Public Function New_740_420Row() As _740_420Row
        Return CType(Me.NewRow, _740_420Row)
    End Function
    
    Public Sub Remove_740_420Row(ByVal row As _740_420Row)
        Me.Rows.Remove(row)
    End Sub
    
    Public Sub Add_740_420Row(ByVal row As _740_420Row)
        Me.Rows.Add(row)
    End Sub
    
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
        Return Me.Rows.GetEnumerator
    End Function
    
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
        Return New _740_420Row(builder)
    End Function
    
    Protected Overrides Function GetRowType() As System.Type
        Return GetType(_740_420Row)
    End Function
    
    Public Function FindByKey(ByVal KeyDic As String, ByVal Compilata As String, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _740_420Row
        Return CType(Me.Rows.Find(New Object() {KeyDic, Compilata, Sys_ProcessId, Sys_UserNumber}), _740_420Row)
    End Function
End Class

<System.Diagnostics.DebuggerStepThrough()>  _
Public Class _740_420Row
    Inherits DataRowBase
    
    Private dt740_420 As _740_420DataTable
    
    Friend Sub New(ByVal rb As DataRowBuilder)
        MyBase.New(rb)
        Me.dt740_420 = CType(Me.Table, _740_420DataTable)
    End Sub
    
    Public Property FLAG() As String
        Get
            Return Me.GetFieldString(Me.Item(Me.dt740_420.FLAGColumn), Me.dt740_420.FLAGColumn.ColumnName)
        End Get
        Set
            Me.SetField(Me.Item(Me.dt740_420.FLAGColumn), value, Me.dt740_420.FLAGColumn.ColumnName)
        End Set
    End Property
    
    Public Property DatVar() As String
        Get
            Return Me.GetFieldString(Me.Item(Me.dt740_420.DatVarColumn), Me.dt740_420.DatVarColumn.ColumnName)
        End Get
        Set
            Me.SetField(Me.Item(Me.dt740_420.DatVarColumn), value, Me.dt740_420.DatVarColumn.ColumnName)
        End Set
    End Property
    
    Public Property OraVar() As String
        Get
            Return Me.GetFieldString(Me.Item(Me.dt740_420.OraVarColumn), Me.dt740_420.OraVarColumn.ColumnName)
        End Get
        Set
            Me.SetField(Me.Item(Me.dt740_420.OraVarColumn), value, Me.dt740_420.OraVarColumn.ColumnName)
        End Set
    End Property
    
    Public Property FlagEdit() As String
        Get
            Return Me.GetFieldString(Me.Item(Me.dt740_420.FlagEditColumn), Me.dt740_420.FlagEditColumn.ColumnName)
        End Get
        Set
            Me.SetField(Me.Item(Me.dt740_420.FlagEditColumn), value, Me.dt740_420.FlagEditColumn.ColumnName)
        End Set
    End Property
    
    Public Property KeyDic() As String
        Get
            Return Me.GetFieldString(Me.Item(Me.dt740_420.KeyDicColumn), Me.dt740_420.KeyDicColumn.ColumnName)
        End Get
        Set
            Me.SetField(Me.Item(Me.dt740_420.KeyDicColumn), value, Me.dt740_420.KeyDicColumn.ColumnName)
        End Set
    End Property
    
    Public Property KeyRagSoc() As String
        Get
            Return Me.GetFieldString(Me.Item(Me.dt740_420.KeyRagSocColumn), Me.dt740_420.KeyRagSocColumn.ColumnName)
        End Get
        Set
            Me.SetField(Me.Item(Me.dt740_420.KeyRagSocColumn), value, Me.dt740_420.KeyRagSocColumn.ColumnName)
        End Set
    End Property
    
    Public Property KeyCodFis() As String
        Get
            Return Me.GetFieldString(Me.Item(Me.dt740_420.KeyCodFisColumn), Me.dt740_420.KeyCodFisColumn.ColumnName)
        End Get
        Set
            Me.SetField(Me.Item(Me.dt740_420.KeyCodFisColumn), value, Me.dt740_420.KeyCodFisColumn.ColumnName)
        End Set
    End Property
    
    Public Property KeyCodAnag() As String
        Get
            Return Me.GetFieldString(Me.Item(Me.dt740_420.KeyCodAnagColumn), Me.dt740_420.KeyCodAnagColumn.ColumnName)
        End Get
        Set
            Me.SetField(Me.Item(Me.dt740_420.KeyCodAnagColumn), value, Me.dt740_420.KeyCodAnagColumn.ColumnName)
        End Set
    End Property
    
    Public Property Compilata() As String
        Get
            Return Me.GetFieldString(Me.Item(Me.dt740_420.CompilataColumn), Me.dt740_420.CompilataColumn.ColumnName)
        End Get
        Set
            Me.SetField(Me.Item(Me.dt740_420.CompilataColumn), value, Me.dt740_420.CompilataColumn.ColumnName)
        End Set
    End Property
    
    Public Property Chiusa() As String
        Get
            Return Me.GetFieldString(Me.Item(Me.dt740_420.ChiusaColumn), Me.dt740_420.ChiusaColumn.ColumnName)
        End Get
        Set
            Me.SetField(Me.Item(Me.dt740_420.ChiusaColumn), value, Me.dt740_420.ChiusaColumn.ColumnName)
        End Set
    End Property
    
    Public Property Stampata() As String
        Get
            Return Me.GetFieldString(Me.Item(Me.dt740_420.StampataColumn), Me.dt740_420.StampataColumn.ColumnName)
        End Get
        Set
            Me.SetField(Me.Item(Me.dt740_420.StampataColumn), value, Me.dt740_420.StampataColumn.ColumnName)
        End Set
    End Property
    
    Public Property Scaricata() As String
        Get
            Return Me.GetFieldString(Me.Item(Me.dt740_420.ScaricataColumn), Me.dt740_420.ScaricataColumn.ColumnName)
        End Get
        Set
            Me.SetField(Me.Item(Me.dt740_420.ScaricataColumn), value, Me.dt740_420.ScaricataColumn.ColumnName)
        End Set
    End Property
    
    Public Property Inviata() As String
        Get
            Return Me.GetFieldString(Me.Item(Me.dt740_420.InviataColumn), Me.dt740_420.InviataColumn.ColumnName)
        End Get
        Set
            Me.SetField(Me.Item(Me.dt740_420.InviataColumn), value, Me.dt740_420.InviataColumn.ColumnName)
        End Set
    End Property
    
    Public Property Accolta() As String
        Get
            Return Me.GetFieldString(Me.Item(Me.dt740_420.AccoltaColumn), Me.dt740_420.AccoltaColumn.ColumnName)
        End Get
        Set
            Me.SetField(Me.Item(Me.dt740_420.AccoltaColumn), value, Me.dt740_420.AccoltaColumn.ColumnName)
        End Set
    End Property
    
    Public Property Scartata() As String
        Get
            Return Me.GetFieldString(Me.Item(Me.dt740_420.ScartataColumn), Me.dt740_420.ScartataColumn.ColumnName)
        End Get
        Set
            Me.SetField(Me.Item(Me.dt740_420.ScartataColumn), value, Me.dt740_420.ScartataColumn.ColumnName)
        End Set
    End Property
    
    Public Property TipoDich() As Short
        Get
            Return Me.GetFieldShort(Me.Item(Me.dt740_420.TipoDichColumn), Me.dt740_420.TipoDichColumn.ColumnName)
        End Get
        Set
            Me.SetField(Me.Item(Me.dt740_420.TipoDichColumn), value, Me.dt740_420.TipoDichColumn.ColumnName)
        End Set
    End Property
    
    Public Property NoPresDich() As String
        Get
            Return Me.GetFieldString(Me.Item(Me.dt740_420.NoPresDichColumn), Me.dt740_420.NoPresDichColumn.ColumnName)
        End Get
        Set
            Me.SetField(Me.Item(Me.dt740_420.NoPresDichColumn), value, Me.dt740_420.NoPresDichColumn.ColumnName)
        End Set
    End Property
    
    Public Property StatoMessaggiRedd() As Short
        Get
            Return Me.GetFieldShort(Me.Item(Me.dt740_420.StatoMessaggiReddColumn), Me.dt740_420.StatoMessaggiReddColumn.ColumnName)
        End Get
        Set
            Me.SetField(Me.Item(Me.dt740_420.StatoMessaggiReddColumn), value, Me.dt740_420.StatoMessaggiReddColumn.ColumnName)
        End Set
    End Property
    
    Public Property Simulazione() As String
        Get
            Return Me.GetFieldString(Me.Item(Me.dt740_420.SimulazioneColumn), Me.dt740_420.SimulazioneColumn.ColumnName)
        End Get
        Set
            Me.SetField(Me.Item(Me.dt740_420.SimulazioneColumn), value, Me.dt740_420.SimulazioneColumn.ColumnName)
        End Set
    End Property
    
    Public Property StatoTelDich() As Short
        Get
            Return Me.GetFieldShort(Me.Item(Me.dt740_420.StatoTelDichColumn), Me.dt740_420.StatoTelDichColumn.ColumnName)
        End Get
        Set
            Me.SetField(Me.Item(Me.dt740_420.StatoTelDichColumn), value, Me.dt740_420.StatoTelDichColumn.ColumnName)
        End Set
    End Property
    
    Public Property Sys_Identity() As Integer
        Get
            Return Me.GetFieldInt(Me.Item(Me.dt740_420.Sys_IdentityColumn), Me.dt740_420.Sys_IdentityColumn.ColumnName)
        End Get
        Set
            Me.SetField(Me.Item(Me.dt740_420.Sys_IdentityColumn), value, Me.dt740_420.Sys_IdentityColumn.ColumnName)
        End Set
    End Property
    
    Public Property Sys_ProcessId() As Integer
        Get
            Return Me.GetFieldInt(Me.Item(Me.dt740_420.Sys_ProcessIdColumn), Me.dt740_420.Sys_ProcessIdColumn.ColumnName)
        End Get
        Set
            Me.SetField(Me.Item(Me.dt740_420.Sys_ProcessIdColumn), value, Me.dt740_420.Sys_ProcessIdColumn.ColumnName)
        End Set
    End Property
    
    Public Property Sys_UserNumber() As Integer
        Get
            Return Me.GetFieldInt(Me.Item(Me.dt740_420.Sys_UserNumberColumn), Me.dt740_420.Sys_UserNumberColumn.ColumnName)
        End Get
        Set
            Me.SetField(Me.Item(Me.dt740_420.Sys_UserNumberColumn), value, Me.dt740_420.Sys_UserNumberColumn.ColumnName)
        End Set
    End Property
    
End Class

End Class
