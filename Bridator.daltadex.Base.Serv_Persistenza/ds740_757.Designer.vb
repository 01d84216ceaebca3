Option Explicit On
Option Strict Off

<Serializable(),
System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_757
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Private dt740_757 As _740_757DataTable

    Public Sub New()
        InitClass()
    End Sub

    Protected Sub New(info As Runtime.Serialization.SerializationInfo, context As Runtime.Serialization.StreamingContext)
        Dim strSchema As String = info.GetValue("XmlSchema", GetType(System.String))
        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If Not (ds.Tables("740_757") Is Nothing) Then
                Me.Tables.Add(New _740_757DataTable(ds.Tables("740_757")))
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
        Me.dt740_757 = CType(Me.Tables("740_757"), _740_757DataTable)
        If Not (Me.dt740_757 Is Nothing) Then
            Me.dt740_757.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds740_757"
        Me.EnforceConstraints = True
        dt740_757 = New _740_757DataTable
        Me.Tables.Add(dt740_757)

    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(objtype As Type) As Framework.Base.Serv_DefBase.DataTableBase
        Dim dt As DataTable
        For Each dt In Tables
            If Object.Equals(dt.GetType, objtype) Then
                Return dt
            End If
        Next
        Return Nothing
    End Function


    Public ReadOnly Property _740_757() As _740_757DataTable
        Get
            Return Me.dt740_757
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim ds740_757 As ds740_757 = CType(MyBase.Clone, ds740_757)
        ds740_757.InitVars()
        Return ds740_757
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_757DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcCheckRigo As DataColumn
        Private dcDescrizione As DataColumn
        Private dcImporto As DataColumn
        Private dcProvenienza As DataColumn
        Private dcConto As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
        Friend Sub New()
            MyBase.New("740_757")
            InitClass()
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
            Me.dcFLAG = Me.Columns("FLAG")
            Me.dcDatVar = Me.Columns("DatVar")
            Me.dcOraVar = Me.Columns("OraVar")
            Me.dcFlagEdit = Me.Columns("FlagEdit")
            Me.dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = Me.Columns("ChiaveCustom")
            Me.dcChiaveMov = Me.Columns("ChiaveMov")
            Me.dcCheckRigo = Me.Columns("CheckRigo")
            Me.dcDescrizione = Me.Columns("Descrizione")
            Me.dcImporto = Me.Columns("Importo")
            Me.dcProvenienza = Me.Columns("Provenienza")
            Me.dcConto = Me.Columns("Conto")
            Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
            Me.dcSys_Identity = Me.Columns("Sys_Identity")
            Me.dcSys_NumDic = Me.Columns("Sys_NumDic")

        End Sub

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
            Me.dcCheckRigo = New DataColumn("CheckRigo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCheckRigo.MaxLength = 1
            Me.Columns.Add(Me.dcCheckRigo)
            Me.dcDescrizione = New DataColumn("Descrizione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDescrizione.MaxLength = 95
            Me.Columns.Add(Me.dcDescrizione)
            Me.dcImporto = New DataColumn("Importo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImporto)
            Me.dcProvenienza = New DataColumn("Provenienza", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcProvenienza.MaxLength = 30
            Me.Columns.Add(Me.dcProvenienza)
            Me.dcConto = New DataColumn("Conto", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcConto.MaxLength = 10
            Me.Columns.Add(Me.dcConto)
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
            Me.Constraints.Add(New UniqueConstraint("Uqc740_757", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))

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

        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return Me.dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property CheckRigoColumn() As DataColumn
            Get
                Return Me.dcCheckRigo
            End Get
        End Property

        Public ReadOnly Property DescrizioneColumn() As DataColumn
            Get
                Return Me.dcDescrizione
            End Get
        End Property

        Public ReadOnly Property ImportoColumn() As DataColumn
            Get
                Return Me.dcImporto
            End Get
        End Property

        Public ReadOnly Property ProvenienzaColumn() As DataColumn
            Get
                Return Me.dcProvenienza
            End Get
        End Property

        Public ReadOnly Property ContoColumn() As DataColumn
            Get
                Return Me.dcConto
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


        Default ReadOnly Property Item(index As Integer) As _740_757Row
            Get
                Return CType(Me.Rows(index), _740_757Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim dt740_757 As _740_757DataTable = CType(MyBase.Clone, _740_757DataTable)
            dt740_757.InitVars()
            Return dt740_757
        End Function

        Public Function New_740_757Row() As _740_757Row
            Return CType(Me.NewRow, _740_757Row)
        End Function

        Public Sub Remove_740_757Row(row As _740_757Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_740_757Row(row As _740_757Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(builder As DataRowBuilder) As DataRow
            Return New _740_757Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(_740_757Row)
        End Function

        Public Function FindByKey(ChiavePadreDic As String, ChiavePadreCustom As String, ChiaveCustom As String, ChiaveMov As String, Sys_NumArc As String) As _740_757Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_757Row)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_757Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dt740_757 As _740_757DataTable

        Friend Sub New(rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_757 = CType(Me.Table, _740_757DataTable)
        End Sub


        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_757.FLAGColumn), Me.dt740_757.FLAGColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_757.FLAGColumn), value, Me.dt740_757.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_757.DatVarColumn), Me.dt740_757.DatVarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_757.DatVarColumn), value, Me.dt740_757.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_757.OraVarColumn), Me.dt740_757.OraVarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_757.OraVarColumn), value, Me.dt740_757.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_757.FlagEditColumn), Me.dt740_757.FlagEditColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_757.FlagEditColumn), value, Me.dt740_757.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_757.ChiavePadreDicColumn), Me.dt740_757.ChiavePadreDicColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_757.ChiavePadreDicColumn), value, Me.dt740_757.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_757.ChiavePadreCustomColumn), Me.dt740_757.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_757.ChiavePadreCustomColumn), value, Me.dt740_757.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_757.ChiaveCustomColumn), Me.dt740_757.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_757.ChiaveCustomColumn), value, Me.dt740_757.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_757.ChiaveMovColumn), Me.dt740_757.ChiaveMovColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_757.ChiaveMovColumn), value, Me.dt740_757.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property CheckRigo() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_757.CheckRigoColumn), Me.dt740_757.CheckRigoColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_757.CheckRigoColumn), value, Me.dt740_757.CheckRigoColumn.ColumnName)
            End Set
        End Property

        Public Property Descrizione() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_757.DescrizioneColumn), Me.dt740_757.DescrizioneColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_757.DescrizioneColumn), value, Me.dt740_757.DescrizioneColumn.ColumnName)
            End Set
        End Property

        Public Property Importo() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_757.ImportoColumn), Me.dt740_757.ImportoColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Decimal)(Me(Me.dt740_757.ImportoColumn), value, Me.dt740_757.ImportoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Importo(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_757.ImportoColumn), Me.dt740_757.ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property Provenienza() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_757.ProvenienzaColumn), Me.dt740_757.ProvenienzaColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_757.ProvenienzaColumn), value, Me.dt740_757.ProvenienzaColumn.ColumnName)
            End Set
        End Property

        Public Property Conto() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_757.ContoColumn), Me.dt740_757.ContoColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_757.ContoColumn), value, Me.dt740_757.ContoColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_757.Sys_NumArcColumn), Me.dt740_757.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_757.Sys_NumArcColumn), value, Me.dt740_757.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dt740_757.Sys_IdentityColumn), Me.dt740_757.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of Integer)(Me(Me.dt740_757.Sys_IdentityColumn), value, Me.dt740_757.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dt740_757.Sys_NumDicColumn), Me.dt740_757.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of Integer)(Me(Me.dt740_757.Sys_NumDicColumn), value, Me.dt740_757.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
