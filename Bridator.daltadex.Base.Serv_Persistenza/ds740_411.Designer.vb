Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Data.SqlTypes
Imports System.ComponentModel

Imports Bridator.Framework.Base.Serv_DefBase


<Serializable(), _
 DebuggerStepThrough()> _
Public Class ds740_411
  Inherits DataSetBase

#Region " Schema Class "


  Private dt740_411 As _740_411DataTable

#End Region


#Region " Costruttori "

  Public Sub New()

    InitClass()

  End Sub

#End Region


#Region " Deserializzazione "

  Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)

    Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

    If Not (strSchema Is Nothing) Then

      Dim ds As DataSet = New DataSet
      ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))

      If (Not (ds.Tables("740_411")) Is Nothing) Then

        Tables.Add(New _740_411DataTable(ds.Tables("740_411")))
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

#End Region


#Region " Gestione Variabili Interne alle Tables "

  Friend Overloads Sub InitVars()

    Me.dt740_411 = CType(MyBase.Tables("740_411"), _740_411DataTable)


    If Not (dt740_411 Is Nothing) Then

      dt740_411.InitVars()
    End If

  End Sub

#End Region


#Region " Inizializzazione della Classe "

  Private Sub InitClass()

    Me.DataSetName = "ds740_411"
    Me.EnforceConstraints = True


    'dt740_411
    dt740_411 = New _740_411DataTable()
    MyBase.Tables.Add(dt740_411)

  End Sub

#End Region


#Region " Shuold Serialize "

  'evita, in fase di serializzazione, da parte della proprietà Xml,
  'la serializzazione dello schema e dei dati contenuti nelle tables
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

#End Region


#Region " Funzioni della DataTableBase "

  Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
    For Each t As DataTable In MyBase.Tables
      If Object.Equals(t.GetType, objtype) Then
        Return t
      End If
    Next
    Return Nothing
  End Function


#End Region

#Region "Properties"

  Public ReadOnly Property _740_411() As _740_411DataTable
    Get
      Return Me.dt740_411
    End Get
  End Property

#End Region


#Region " Estensioni della Classe - NON TOCCARE "

  Public Overrides Function Clone() As DataSet

    Dim cln As ds740_411 = CType(MyBase.Clone, ds740_411)

    cln.InitVars()

    Return cln

  End Function

#End Region

  '--- Class Tabella
  <DebuggerStepThrough()> _
    Public Class _740_411DataTable
    Inherits DataTableBase
    Implements System.Collections.IEnumerable


#Region " Schema Columns "

    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiavePadreDic As DataColumn            'id del padre Dichiarazione
    Private dcChiavePadreCustom As DataColumn        'row id fisso = 412 (Dati Conguaglio)
    Private dcChiavePadreMov As DataColumn           'row id fisso = 010 (Dati Movimento)
    Private dcChiaveCustom As DataColumn              'row id della riga Dati Conguaglio
    Private dcChiaveMov As DataColumn                 'row id della riga Dati Movimento
    Private dcCodDoc As DataColumn                    '1 - Codice documento
    Private dcNote As DataColumn                      '6 - Note
    Private dcDataDoc As DataColumn                   '7 - Data documento
    Private dcImporto As DataColumn                   '8 - Importo totale
    Private dcImportoDic As DataColumn                '9 - Importo dichiarato
    Private dcSpMed As DataColumn                     '30 - Spese mediche
    Private dcQuotaDic As DataColumn                  '31 - Quota da dichiarare
    Private dcDedSost As DataColumn                   '32 - Deduzione ripristinata per sostituto
    Private dcSys_NumArc As DataColumn                'Progressivo archivio center
    Private dcSys_Identity As DataColumn              'Identity nella tabella
    Private dcSys_NumDic As DataColumn                'Numero della dichiarazione nel database

#End Region


#Region " Costruttori "

    Friend Sub New()

      MyBase.New("740_411")

      InitClass()

      MyBase.NomeDatabase = "TELROTRO-2025"
      MyBase.YearForDbUnico = "2025"
      MyBase.Schema = ""
      MyBase.OrdineAggiornamento = 0
      MyBase.ProgramNs = "daltadex"
    End Sub

    Friend Sub New(ByVal table As DataTable)

      MyBase.New(table.TableName)

      MyBase.NomeDatabase = "TELROTRO-2025"
      MyBase.YearForDbUnico = "2025"
      MyBase.Schema = ""
      MyBase.OrdineAggiornamento = 0
      MyBase.ProgramNs = "daltadex"
    End Sub

#End Region


#Region " Gestione Variabili Interne alle Columns "

    Friend Overloads Sub InitVars()

      Me.dcFLAG = MyBase.Columns("FLAG")
      Me.dcDatVar = MyBase.Columns("DatVar")
      Me.dcOraVar = MyBase.Columns("OraVar")
      Me.dcFlagEdit = MyBase.Columns("FlagEdit")
      Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
      Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
      Me.dcChiavePadreMov = MyBase.Columns("ChiavePadreMov")
      Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
      Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
      Me.dcCodDoc = MyBase.Columns("CodDoc")
      Me.dcNote = MyBase.Columns("Note")
      Me.dcDataDoc = MyBase.Columns("DataDoc")
      Me.dcImporto = MyBase.Columns("Importo")
      Me.dcImportoDic = MyBase.Columns("ImportoDic")
      Me.dcSpMed = MyBase.Columns("SpMed")
      Me.dcQuotaDic = MyBase.Columns("QuotaDic")
      Me.dcDedSost = MyBase.Columns("DedSost")
      Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
      Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
      Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
    End Sub

#End Region


#Region "Inizializzazione della Classe"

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

      Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, MappingType.Element)
      Me.dcChiavePadreDic.MaxLength = 4
      Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcChiavePadreDic)

      Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, MappingType.Element)
      Me.dcChiavePadreCustom.MaxLength = 3
      Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcChiavePadreCustom)

      Me.dcChiavePadreMov = New DataColumn("ChiavePadreMov", GetType(System.String), Nothing, MappingType.Element)
      Me.dcChiavePadreMov.MaxLength = 4
      Me.dcChiavePadreMov.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcChiavePadreMov)

      Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, MappingType.Element)
      Me.dcChiaveCustom.MaxLength = 3
      Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcChiaveCustom)

      Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, MappingType.Element)
      Me.dcChiaveMov.MaxLength = 4
      Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcChiaveMov)

      Me.dcCodDoc = New DataColumn("CodDoc", GetType(System.String), Nothing, MappingType.Element)
      Me.dcCodDoc.MaxLength = 3
      MyBase.Columns.Add(Me.dcCodDoc)

      Me.dcNote = New DataColumn("Note", GetType(System.String), Nothing, MappingType.Element)
      Me.dcNote.MaxLength = 70
      MyBase.Columns.Add(Me.dcNote)

      Me.dcDataDoc = New DataColumn("DataDoc", GetType(System.String), Nothing, MappingType.Element)
      Me.dcDataDoc.MaxLength = 8
      MyBase.Columns.Add(Me.dcDataDoc)

      Me.dcImporto = New DataColumn("Importo", GetType(System.Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(Me.dcImporto)

      Me.dcImportoDic = New DataColumn("ImportoDic", GetType(System.Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(Me.dcImportoDic)

      Me.dcSpMed = New DataColumn("SpMed", GetType(System.String), Nothing, MappingType.Element)
      Me.dcSpMed.MaxLength = 1
      MyBase.Columns.Add(Me.dcSpMed)

      Me.dcQuotaDic = New DataColumn("QuotaDic", GetType(System.Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(Me.dcQuotaDic)

      Me.dcDedSost = New DataColumn("DedSost", GetType(System.String), Nothing, MappingType.Element)
      Me.dcDedSost.MaxLength = 1
      MyBase.Columns.Add(Me.dcDedSost)

      Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, MappingType.Element)
      Me.dcSys_NumArc.MaxLength = 3
      MyBase.Columns.Add(Me.dcSys_NumArc)

      Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, MappingType.Element)
      Me.dcSys_Identity.AllowDBNull = False
      Me.dcSys_Identity.AutoIncrement = True
      Me.dcSys_Identity.AutoIncrementSeed = 1
      Me.dcSys_Identity.AutoIncrementStep = 1
      MyBase.Columns.Add(Me.dcSys_Identity)

      Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, MappingType.Element)
      Me.dcSys_NumDic.AllowDBNull = False
      MyBase.Columns.Add(Me.dcSys_NumDic)


      MyBase.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_411", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiavePadreMov, Me.dcChiaveCustom, Me.dcChiaveMov, dcSys_NumArc}, True))
    End Sub

#End Region


#Region " Properties delle Columns "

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

    Public ReadOnly Property ChiaveMovColumn() As DataColumn
      Get
        Return Me.dcChiaveMov
      End Get
    End Property

    Public ReadOnly Property CodDocColumn() As DataColumn
      Get
        Return Me.dcCodDoc
      End Get
    End Property

    Public ReadOnly Property NoteColumn() As DataColumn
      Get
        Return Me.dcNote
      End Get
    End Property

    Public ReadOnly Property DataDocColumn() As DataColumn
      Get
        Return Me.dcDataDoc
      End Get
    End Property

    Public ReadOnly Property ImportoColumn() As DataColumn
      Get
        Return Me.dcImporto
      End Get
    End Property

    Public ReadOnly Property ImportoDicColumn() As DataColumn
      Get
        Return Me.dcImportoDic
      End Get
    End Property

    Public ReadOnly Property SpMedColumn() As DataColumn
      Get
        Return Me.dcSpMed
      End Get
    End Property

    Public ReadOnly Property QuotaDicColumn() As DataColumn
      Get
        Return Me.dcQuotaDic
      End Get
    End Property

    Public ReadOnly Property DedSostColumn() As DataColumn
      Get
        Return Me.dcDedSost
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


#Region " Rows Count "

    Public ReadOnly Property Count() As Integer
      Get
        Return MyBase.Rows.Count
      End Get
    End Property

#End Region


#Region " Default per lo Strong Type "

    Default Public ReadOnly Property Item(ByVal index As Integer) As _740_411Row
      Get
        Return CType(MyBase.Rows(index), _740_411Row)
      End Get
    End Property
#End Region


#Region " Estensioni della Classe - NON TOCCARE "

  Public Overrides Function Clone() As System.Data.DataTable

    Dim cln As _740_411DataTable = CType(MyBase.Clone, _740_411DataTable)

    cln.InitVars()

    Return cln

  End Function

#End Region


#Region " Create a NewRow "

    Public Function New_740_411Row() As _740_411Row

      Return CType(MyBase.NewRow, _740_411Row)
    End Function

#End Region


#Region " Remove & Add Row "

    Public Sub Remove_740_411Row(ByVal row As _740_411Row)

      MyBase.Rows.Remove(row)
    End Sub

    Public Sub Add_740_411Row(ByVal row As _740_411Row)

      MyBase.Rows.Add(row)
    End Sub

#End Region


#Region " Enumerator "

    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator

      Return MyBase.Rows.GetEnumerator
    End Function

#End Region


#Region " NewRowFromBuilder: crea una riga dal datareaderbuilder "

    Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As DataRow

      Return New _740_411Row(builder)
    End Function

    Protected Overrides Function GetRowType() As System.Type

      Return GetType(_740_411Row)
    End Function

#End Region


#Region " Find By for PrimaryKey "

    Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiavePadreMov As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_411Row

      Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_411Row)
    End Function

#End Region


  End Class 'Fine Tabella



  '--- Class Riga
  <DebuggerStepThrough()> _
    Public Class _740_411Row
    Inherits DataRowBase


#Region " Proprietà "

    Private dt740_411 As _740_411DataTable


    Friend Sub New(ByVal rb As DataRowBuilder)

      MyBase.New(rb)

      Me.dt740_411 = CType(Me.Table, _740_411DataTable)
    End Sub

#End Region


#Region " Diminishing Getter & Setter "

    Public Property FLAG() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_411.FLAGColumn), Me.dt740_411.FLAGColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt740_411.FLAGColumn), Value, Me.dt740_411.FLAGColumn.ColumnName)
      End Set
    End Property

    Public Property DatVar() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_411.DatVarColumn), Me.dt740_411.DatVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt740_411.DatVarColumn), Value, Me.dt740_411.DatVarColumn.ColumnName)
      End Set
    End Property

    Public Property OraVar() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_411.OraVarColumn), Me.dt740_411.OraVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt740_411.OraVarColumn), Value, Me.dt740_411.OraVarColumn.ColumnName)
      End Set
    End Property

    Public Property FlagEdit() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_411.FlagEditColumn), Me.dt740_411.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt740_411.FlagEditColumn), Value, Me.dt740_411.FlagEditColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreDic() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_411.ChiavePadreDicColumn), Me.dt740_411.ChiavePadreDicColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt740_411.ChiavePadreDicColumn), Value, Me.dt740_411.ChiavePadreDicColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreCustom() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_411.ChiavePadreCustomColumn), Me.dt740_411.ChiavePadreCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt740_411.ChiavePadreCustomColumn), Value, Me.dt740_411.ChiavePadreCustomColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreMov() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_411.ChiavePadreMovColumn), Me.dt740_411.ChiavePadreMovColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt740_411.ChiavePadreMovColumn), Value, Me.dt740_411.ChiavePadreMovColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveCustom() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_411.ChiaveCustomColumn), Me.dt740_411.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt740_411.ChiaveCustomColumn), Value, Me.dt740_411.ChiaveCustomColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveMov() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_411.ChiaveMovColumn), Me.dt740_411.ChiaveMovColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt740_411.ChiaveMovColumn), Value, Me.dt740_411.ChiaveMovColumn.ColumnName)
      End Set
    End Property

    Public Property CodDoc() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_411.CodDocColumn), Me.dt740_411.CodDocColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt740_411.CodDocColumn), Value, Me.dt740_411.CodDocColumn.ColumnName)
      End Set
    End Property

    Public Property Note() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_411.NoteColumn), Me.dt740_411.NoteColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt740_411.NoteColumn), Value, Me.dt740_411.NoteColumn.ColumnName)
      End Set
    End Property

    Public Property DataDoc() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_411.DataDocColumn), Me.dt740_411.DataDocColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt740_411.DataDocColumn), Value, Me.dt740_411.DataDocColumn.ColumnName)
      End Set
    End Property

    Public Property Importo() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt740_411.ImportoColumn), Me.dt740_411.ImportoColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(Me(Me.dt740_411.ImportoColumn), Value, Me.dt740_411.ImportoColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Importo(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt740_411.ImportoColumn), Me.dt740_411.ImportoColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property ImportoDic() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt740_411.ImportoDicColumn), Me.dt740_411.ImportoDicColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(Me(Me.dt740_411.ImportoDicColumn), Value, Me.dt740_411.ImportoDicColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property ImportoDic(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt740_411.ImportoDicColumn), Me.dt740_411.ImportoDicColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property SpMed() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_411.SpMedColumn), Me.dt740_411.SpMedColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt740_411.SpMedColumn), Value, Me.dt740_411.SpMedColumn.ColumnName)
      End Set
    End Property

    Public Property QuotaDic() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt740_411.QuotaDicColumn), Me.dt740_411.QuotaDicColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(Me(Me.dt740_411.QuotaDicColumn), Value, Me.dt740_411.QuotaDicColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property QuotaDic(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt740_411.QuotaDicColumn), Me.dt740_411.QuotaDicColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property DedSost() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_411.DedSostColumn), Me.dt740_411.DedSostColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt740_411.DedSostColumn), Value, Me.dt740_411.DedSostColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_NumArc() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt740_411.Sys_NumArcColumn), Me.dt740_411.Sys_NumArcColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt740_411.Sys_NumArcColumn), Value, Me.dt740_411.Sys_NumArcColumn.ColumnName)
      End Set
    End Property
    Public Property Sys_Identity() As Integer
      Get
        Return MyBase.GetFieldInt(Me(Me.dt740_411.Sys_IdentityColumn), Me.dt740_411.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        Me.SetField(Me(Me.dt740_411.Sys_IdentityColumn), Value, Me.dt740_411.Sys_IdentityColumn.ColumnName)
      End Set
    End Property
    Public Property Sys_NumDic() As Integer
      Get
        Return MyBase.GetFieldInt(Me(Me.dt740_411.Sys_NumDicColumn), Me.dt740_411.Sys_NumDicColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        Me.SetField(Me(Me.dt740_411.Sys_NumDicColumn), Value, Me.dt740_411.Sys_NumDicColumn.ColumnName)
      End Set
    End Property

#End Region

  End Class

End Class
