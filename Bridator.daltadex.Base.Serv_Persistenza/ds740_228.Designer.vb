Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization
Imports System.IO
Imports System.Xml

<Serializable(), DebuggerStepThrough()> _
Public Class ds740_228
    Inherits DataSetBase

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
            If (Not (ds.Tables("740_228")) Is Nothing) Then
                Me.Tables.Add(New _740_228DataTable(ds.Tables("740_228")))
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
        dt740_228 = CType(Me.Tables("740_228"), _740_228DataTable)
        If Not (dt740_228 Is Nothing) Then
            dt740_228.InitVars()
        End If
    End Sub
    Private Sub InitClass()
        Me.DataSetName = "ds740_228"
        Me.EnforceConstraints = True
        dt740_228 = New _740_228DataTable()
        Me.Tables.Add(dt740_228)
    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        For Each tb As DataTable In Me.Tables
            If Equals(tb.GetType, objtype) Then
                Return DirectCast(tb, DataTableBase)
            End If
        Next
        Return Nothing
    End Function
    Public ReadOnly Property _740_228() As _740_228DataTable
        Get
            Return dt740_228
        End Get
    End Property
    Public Overrides Function Clone() As DataSet
        Dim copy As ds740_228 = CType(MyBase.Clone, ds740_228)
        copy.InitVars()
        Return copy
    End Function

#Region "TableDefinition"

    Private dt740_228 As _740_228DataTable


#Region " _740_228DataTable "
    <DebuggerStepThrough()> _
    Public Class _740_228DataTable
        Inherits DataTableBase
        Implements IEnumerable

#Region "Column vars"
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcN1_E_ImpoIni As DataColumn
        Private dcN1_E_ImpoFin As DataColumn
        Private dcN1_Perc As DataColumn
        Private dcN1_E_Imposta As DataColumn
        Private dcN2_E_ImpoIni As DataColumn
        Private dcN2_E_ImpoFin As DataColumn
        Private dcN2_Perc As DataColumn
        Private dcN2_E_Imposta As DataColumn
        Private dcN3_E_ImpoIni As DataColumn
        Private dcN3_E_ImpoFin As DataColumn
        Private dcN3_Perc As DataColumn
        Private dcN3_E_Imposta As DataColumn
        Private dcN4_E_ImpoIni As DataColumn
        Private dcN4_E_ImpoFin As DataColumn
        Private dcN4_Perc As DataColumn
        Private dcN4_E_Imposta As DataColumn
        Private dcSys_Identity As DataColumn
#End Region
        Friend Sub New()
            MyBase.New("740_228")
            Me.InitClass()
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        Friend Sub New(table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        Friend Sub InitVars()
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadre = Me.Columns("ChiavePadre")
            dcN1_E_ImpoIni = Me.Columns("N1_E_ImpoIni")
            dcN1_E_ImpoFin = Me.Columns("N1_E_ImpoFin")
            dcN1_Perc = Me.Columns("N1_Perc")
            dcN1_E_Imposta = Me.Columns("N1_E_Imposta")
            dcN2_E_ImpoIni = Me.Columns("N2_E_ImpoIni")
            dcN2_E_ImpoFin = Me.Columns("N2_E_ImpoFin")
            dcN2_Perc = Me.Columns("N2_Perc")
            dcN2_E_Imposta = Me.Columns("N2_E_Imposta")
            dcN3_E_ImpoIni = Me.Columns("N3_E_ImpoIni")
            dcN3_E_ImpoFin = Me.Columns("N3_E_ImpoFin")
            dcN3_Perc = Me.Columns("N3_Perc")
            dcN3_E_Imposta = Me.Columns("N3_E_Imposta")
            dcN4_E_ImpoIni = Me.Columns("N4_E_ImpoIni")
            dcN4_E_ImpoFin = Me.Columns("N4_E_ImpoFin")
            dcN4_Perc = Me.Columns("N4_Perc")
            dcN4_E_Imposta = Me.Columns("N4_E_Imposta")
            dcSys_Identity = Me.Columns("Sys_Identity")
        End Sub

        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 3
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadre)
            dcN1_E_ImpoIni = New DataColumn("N1_E_ImpoIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcN1_E_ImpoIni)
            dcN1_E_ImpoFin = New DataColumn("N1_E_ImpoFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcN1_E_ImpoFin)
            dcN1_Perc = New DataColumn("N1_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcN1_Perc)
            dcN1_E_Imposta = New DataColumn("N1_E_Imposta", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcN1_E_Imposta)
            dcN2_E_ImpoIni = New DataColumn("N2_E_ImpoIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcN2_E_ImpoIni)
            dcN2_E_ImpoFin = New DataColumn("N2_E_ImpoFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcN2_E_ImpoFin)
            dcN2_Perc = New DataColumn("N2_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcN2_Perc)
            dcN2_E_Imposta = New DataColumn("N2_E_Imposta", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcN2_E_Imposta)
            dcN3_E_ImpoIni = New DataColumn("N3_E_ImpoIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcN3_E_ImpoIni)
            dcN3_E_ImpoFin = New DataColumn("N3_E_ImpoFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcN3_E_ImpoFin)
            dcN3_Perc = New DataColumn("N3_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcN3_Perc)
            dcN3_E_Imposta = New DataColumn("N3_E_Imposta", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcN3_E_Imposta)
            dcN4_E_ImpoIni = New DataColumn("N4_E_ImpoIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcN4_E_ImpoIni)
            dcN4_E_ImpoFin = New DataColumn("N4_E_ImpoFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcN4_E_ImpoFin)
            dcN4_Perc = New DataColumn("N4_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcN4_Perc)
            dcN4_E_Imposta = New DataColumn("N4_E_Imposta", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcN4_E_Imposta)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)
            Me.Constraints.Add(New UniqueConstraint("Uqc740_228", New DataColumn() {dcChiavePadre}, True))
        End Sub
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
                Return dcFlagEdit
            End Get
        End Property
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property
        Public ReadOnly Property N1_E_ImpoIniColumn() As DataColumn
            Get
                Return dcN1_E_ImpoIni
            End Get
        End Property
        Public ReadOnly Property N1_E_ImpoFinColumn() As DataColumn
            Get
                Return dcN1_E_ImpoFin
            End Get
        End Property
        Public ReadOnly Property N1_PercColumn() As DataColumn
            Get
                Return dcN1_Perc
            End Get
        End Property
        Public ReadOnly Property N1_E_ImpostaColumn() As DataColumn
            Get
                Return dcN1_E_Imposta
            End Get
        End Property
        Public ReadOnly Property N2_E_ImpoIniColumn() As DataColumn
            Get
                Return dcN2_E_ImpoIni
            End Get
        End Property
        Public ReadOnly Property N2_E_ImpoFinColumn() As DataColumn
            Get
                Return dcN2_E_ImpoFin
            End Get
        End Property
        Public ReadOnly Property N2_PercColumn() As DataColumn
            Get
                Return dcN2_Perc
            End Get
        End Property
        Public ReadOnly Property N2_E_ImpostaColumn() As DataColumn
            Get
                Return dcN2_E_Imposta
            End Get
        End Property
        Public ReadOnly Property N3_E_ImpoIniColumn() As DataColumn
            Get
                Return dcN3_E_ImpoIni
            End Get
        End Property
        Public ReadOnly Property N3_E_ImpoFinColumn() As DataColumn
            Get
                Return dcN3_E_ImpoFin
            End Get
        End Property
        Public ReadOnly Property N3_PercColumn() As DataColumn
            Get
                Return dcN3_Perc
            End Get
        End Property
        Public ReadOnly Property N3_E_ImpostaColumn() As DataColumn
            Get
                Return dcN3_E_Imposta
            End Get
        End Property
        Public ReadOnly Property N4_E_ImpoIniColumn() As DataColumn
            Get
                Return dcN4_E_ImpoIni
            End Get
        End Property
        Public ReadOnly Property N4_E_ImpoFinColumn() As DataColumn
            Get
                Return dcN4_E_ImpoFin
            End Get
        End Property
        Public ReadOnly Property N4_PercColumn() As DataColumn
            Get
                Return dcN4_Perc
            End Get
        End Property
        Public ReadOnly Property N4_E_ImpostaColumn() As DataColumn
            Get
                Return dcN4_E_Imposta
            End Get
        End Property
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_228Row
            Get
                Return CType(Me.Rows(index), _740_228Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim dt As _740_228DataTable = CType(MyBase.Clone, _740_228DataTable)
            dt.InitVars()
            Return dt
        End Function
        Public Function New_740_228Row() As _740_228Row
            Return CType(Me.NewRow, _740_228Row)
        End Function
        Public Sub Remove_740_228Row(ByVal row As _740_228Row)
            Me.Rows.Remove(row)
        End Sub
        Public Sub Add_740_228Row(ByVal row As _740_228Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_228Row(builder)
        End Function
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_228Row)
        End Function
        Public Function FindByKey(ByVal ChiavePadre As String) As _740_228Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre}), _740_228Row)
        End Function
    End Class
#End Region

#Region " _740_228Row "
    <DebuggerStepThrough()> _
    Public Class _740_228Row
        Inherits DataRowBase
        Private dt740_228 As _740_228DataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt740_228 = CType(Me.Table, _740_228DataTable)
        End Sub
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_228.FLAGColumn), dt740_228.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dt740_228.FLAGColumn), Value, dt740_228.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_228.DatVarColumn), dt740_228.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dt740_228.DatVarColumn), Value, dt740_228.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_228.OraVarColumn), dt740_228.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dt740_228.OraVarColumn), Value, dt740_228.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_228.FlagEditColumn), dt740_228.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dt740_228.FlagEditColumn), Value, dt740_228.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_228.ChiavePadreColumn), dt740_228.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dt740_228.ChiavePadreColumn), Value, dt740_228.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        Public Property N1_E_ImpoIni() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt740_228.N1_E_ImpoIniColumn), dt740_228.N1_E_ImpoIniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(dt740_228.N1_E_ImpoIniColumn), Value, dt740_228.N1_E_ImpoIniColumn.ColumnName)
            End Set
        End Property
        '***Indexer per il getFieldDec con valori negativi
        Public ReadOnly Property N1_E_ImpoIni(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt740_228.N1_E_ImpoIniColumn), dt740_228.N1_E_ImpoIniColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N1_E_ImpoFin() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt740_228.N1_E_ImpoFinColumn), dt740_228.N1_E_ImpoFinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(dt740_228.N1_E_ImpoFinColumn), Value, dt740_228.N1_E_ImpoFinColumn.ColumnName)
            End Set
        End Property
        '***Indexer per il getFieldDec con valori negativi
        Public ReadOnly Property N1_E_ImpoFin(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt740_228.N1_E_ImpoFinColumn), dt740_228.N1_E_ImpoFinColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N1_Perc() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt740_228.N1_PercColumn), dt740_228.N1_PercColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(dt740_228.N1_PercColumn), Value, dt740_228.N1_PercColumn.ColumnName)
            End Set
        End Property
        '***Indexer per il getFieldDec con valori negativi
        Public ReadOnly Property N1_Perc(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt740_228.N1_PercColumn), dt740_228.N1_PercColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N1_E_Imposta() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt740_228.N1_E_ImpostaColumn), dt740_228.N1_E_ImpostaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(dt740_228.N1_E_ImpostaColumn), Value, dt740_228.N1_E_ImpostaColumn.ColumnName)
            End Set
        End Property
        '***Indexer per il getFieldDec con valori negativi
        Public ReadOnly Property N1_E_Imposta(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt740_228.N1_E_ImpostaColumn), dt740_228.N1_E_ImpostaColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N2_E_ImpoIni() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt740_228.N2_E_ImpoIniColumn), dt740_228.N2_E_ImpoIniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(dt740_228.N2_E_ImpoIniColumn), Value, dt740_228.N2_E_ImpoIniColumn.ColumnName)
            End Set
        End Property
        '***Indexer per il getFieldDec con valori negativi
        Public ReadOnly Property N2_E_ImpoIni(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt740_228.N2_E_ImpoIniColumn), dt740_228.N2_E_ImpoIniColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N2_E_ImpoFin() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt740_228.N2_E_ImpoFinColumn), dt740_228.N2_E_ImpoFinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(dt740_228.N2_E_ImpoFinColumn), Value, dt740_228.N2_E_ImpoFinColumn.ColumnName)
            End Set
        End Property
        '***Indexer per il getFieldDec con valori negativi
        Public ReadOnly Property N2_E_ImpoFin(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt740_228.N2_E_ImpoFinColumn), dt740_228.N2_E_ImpoFinColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N2_Perc() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt740_228.N2_PercColumn), dt740_228.N2_PercColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(dt740_228.N2_PercColumn), Value, dt740_228.N2_PercColumn.ColumnName)
            End Set
        End Property
        '***Indexer per il getFieldDec con valori negativi
        Public ReadOnly Property N2_Perc(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt740_228.N2_PercColumn), dt740_228.N2_PercColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N2_E_Imposta() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt740_228.N2_E_ImpostaColumn), dt740_228.N2_E_ImpostaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(dt740_228.N2_E_ImpostaColumn), Value, dt740_228.N2_E_ImpostaColumn.ColumnName)
            End Set
        End Property
        '***Indexer per il getFieldDec con valori negativi
        Public ReadOnly Property N2_E_Imposta(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt740_228.N2_E_ImpostaColumn), dt740_228.N2_E_ImpostaColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N3_E_ImpoIni() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt740_228.N3_E_ImpoIniColumn), dt740_228.N3_E_ImpoIniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(dt740_228.N3_E_ImpoIniColumn), Value, dt740_228.N3_E_ImpoIniColumn.ColumnName)
            End Set
        End Property
        '***Indexer per il getFieldDec con valori negativi
        Public ReadOnly Property N3_E_ImpoIni(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt740_228.N3_E_ImpoIniColumn), dt740_228.N3_E_ImpoIniColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N3_E_ImpoFin() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt740_228.N3_E_ImpoFinColumn), dt740_228.N3_E_ImpoFinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(dt740_228.N3_E_ImpoFinColumn), Value, dt740_228.N3_E_ImpoFinColumn.ColumnName)
            End Set
        End Property
        '***Indexer per il getFieldDec con valori negativi
        Public ReadOnly Property N3_E_ImpoFin(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt740_228.N3_E_ImpoFinColumn), dt740_228.N3_E_ImpoFinColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N3_Perc() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt740_228.N3_PercColumn), dt740_228.N3_PercColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(dt740_228.N3_PercColumn), Value, dt740_228.N3_PercColumn.ColumnName)
            End Set
        End Property
        '***Indexer per il getFieldDec con valori negativi
        Public ReadOnly Property N3_Perc(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt740_228.N3_PercColumn), dt740_228.N3_PercColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N3_E_Imposta() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt740_228.N3_E_ImpostaColumn), dt740_228.N3_E_ImpostaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(dt740_228.N3_E_ImpostaColumn), Value, dt740_228.N3_E_ImpostaColumn.ColumnName)
            End Set
        End Property
        '***Indexer per il getFieldDec con valori negativi
        Public ReadOnly Property N3_E_Imposta(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt740_228.N3_E_ImpostaColumn), dt740_228.N3_E_ImpostaColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N4_E_ImpoIni() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt740_228.N4_E_ImpoIniColumn), dt740_228.N4_E_ImpoIniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(dt740_228.N4_E_ImpoIniColumn), Value, dt740_228.N4_E_ImpoIniColumn.ColumnName)
            End Set
        End Property
        '***Indexer per il getFieldDec con valori negativi
        Public ReadOnly Property N4_E_ImpoIni(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt740_228.N4_E_ImpoIniColumn), dt740_228.N4_E_ImpoIniColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N4_E_ImpoFin() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt740_228.N4_E_ImpoFinColumn), dt740_228.N4_E_ImpoFinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(dt740_228.N4_E_ImpoFinColumn), Value, dt740_228.N4_E_ImpoFinColumn.ColumnName)
            End Set
        End Property
        '***Indexer per il getFieldDec con valori negativi
        Public ReadOnly Property N4_E_ImpoFin(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt740_228.N4_E_ImpoFinColumn), dt740_228.N4_E_ImpoFinColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N4_Perc() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt740_228.N4_PercColumn), dt740_228.N4_PercColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(dt740_228.N4_PercColumn), Value, dt740_228.N4_PercColumn.ColumnName)
            End Set
        End Property
        '***Indexer per il getFieldDec con valori negativi
        Public ReadOnly Property N4_Perc(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt740_228.N4_PercColumn), dt740_228.N4_PercColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N4_E_Imposta() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt740_228.N4_E_ImpostaColumn), dt740_228.N4_E_ImpostaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(dt740_228.N4_E_ImpostaColumn), Value, dt740_228.N4_E_ImpostaColumn.ColumnName)
            End Set
        End Property
        '***Indexer per il getFieldDec con valori negativi
        Public ReadOnly Property N4_E_Imposta(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt740_228.N4_E_ImpostaColumn), dt740_228.N4_E_ImpostaColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me.Item(dt740_228.Sys_IdentityColumn), dt740_228.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me.Item(dt740_228.Sys_IdentityColumn), Value, dt740_228.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
    End Class
#End Region

#End Region
End Class
