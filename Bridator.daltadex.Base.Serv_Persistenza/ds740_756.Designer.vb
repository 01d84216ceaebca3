Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_756
    Inherits DataSetBase

    Private dt740_756 As _740_756DataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        If Not (strSchema Is Nothing) Then
            ' Creo un Clone dello schema del Dataset
            Dim _dsTemp As DataSet = New DataSet
            _dsTemp.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            ' Creo le strutture delle tabelle
            If Not (_dsTemp.Tables("740_756") Is Nothing) Then
                Me.Tables.Add(New _740_756DataTable(_dsTemp.Tables("740_756")))
            End If

            ' Istanzio i valori delle Proprieta del Dataset
            Me.DataSetName = _dsTemp.DataSetName
            Me.EnforceConstraints = _dsTemp.EnforceConstraints
            Me.Merge(_dsTemp, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If

        MyBase.GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()
        dt740_756 = CType(Me.Tables("740_756"), _740_756DataTable)
        If Not (dt740_756 Is Nothing) Then
            dt740_756.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds740_756"
        Me.EnforceConstraints = True

        ' Istanza tabella: 740_756 
        dt740_756 = New _740_756DataTable
        Me.Tables.Add(dt740_756)

    End Sub


    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim objtable As DataTable
        For Each objtable In Me.Tables
            If (objtable.GetType.Equals(objtype)) Then
                Return CType(objtable, DataTableBase)
            End If
        Next
        Return Nothing
    End Function


    Public ReadOnly Property _740_756() As _740_756DataTable
        Get
            Return (dt740_756)
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim myclone As ds740_756
        myclone = CType(MyBase.Clone, ds740_756)
        myclone.InitVars()
        Return myclone
    End Function


    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_756DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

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
            MyBase.New("740_756")
            InitClass()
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
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            dcChiaveMov = Me.Columns("ChiaveMov")
            dcCheckRigo = Me.Columns("CheckRigo")
            dcDescrizione = Me.Columns("Descrizione")
            dcImporto = Me.Columns("Importo")
            dcProvenienza = Me.Columns("Provenienza")
            dcConto = Me.Columns("Conto")
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")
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

            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreDic)

            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreCustom)

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)

            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveMov)

            dcCheckRigo = New DataColumn("CheckRigo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCheckRigo.MaxLength = 1
            Me.Columns.Add(dcCheckRigo)

            dcDescrizione = New DataColumn("Descrizione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDescrizione.MaxLength = 95
            Me.Columns.Add(dcDescrizione)

            dcImporto = New DataColumn("Importo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImporto)

            dcProvenienza = New DataColumn("Provenienza", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcProvenienza.MaxLength = 30
            Me.Columns.Add(dcProvenienza)

            dcConto = New DataColumn("Conto", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcConto.MaxLength = 10
            Me.Columns.Add(dcConto)

            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)

            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)

            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(dcSys_NumDic)

            Dim uc As UniqueConstraint
            Dim dcPk(4) As DataColumn
            dcPk(0) = dcChiavePadreDic
            dcPk(1) = dcChiavePadreCustom
            dcPk(2) = dcChiaveCustom
            dcPk(3) = dcChiaveMov
            dcPk(4) = dcSys_NumArc

            uc = New UniqueConstraint("Uqc740_756", dcPk, True)
            Me.Constraints.Add(uc)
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

        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property CheckRigoColumn() As DataColumn
            Get
                Return dcCheckRigo
            End Get
        End Property

        Public ReadOnly Property DescrizioneColumn() As DataColumn
            Get
                Return dcDescrizione
            End Get
        End Property

        Public ReadOnly Property ImportoColumn() As DataColumn
            Get
                Return dcImporto
            End Get
        End Property

        Public ReadOnly Property ProvenienzaColumn() As DataColumn
            Get
                Return dcProvenienza
            End Get
        End Property

        Public ReadOnly Property ContoColumn() As DataColumn
            Get
                Return dcConto
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_756Row
            Get
                Return (CType(Rows(index), _740_756Row))
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim cln As _740_756DataTable = CType(MyBase.Clone, _740_756DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_740_756Row() As _740_756Row
            Return (CType(NewRow, _740_756Row))
        End Function

        Public Sub Remove_740_756Row(ByVal row As _740_756Row)
            Rows.Remove(row)
        End Sub

        Public Sub Add_740_756Row(ByVal row As _740_756Row)
            Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_756Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_756Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_756Row
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_756Row)
        End Function
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_756Row
        Inherits DataRowBase

        Private dt740_756 As _740_756DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt740_756 = CType(Me.Table, _740_756DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return (MyBase.GetFieldString(Me.Item(dt740_756.FLAGColumn), dt740_756.FLAGColumn.ColumnName))
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dt740_756.FLAGColumn), Value, dt740_756.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return (MyBase.GetFieldString(Me.Item(dt740_756.DatVarColumn), dt740_756.DatVarColumn.ColumnName))
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dt740_756.DatVarColumn), Value, dt740_756.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return (MyBase.GetFieldString(Me.Item(dt740_756.OraVarColumn), dt740_756.OraVarColumn.ColumnName))
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dt740_756.OraVarColumn), Value, dt740_756.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return (MyBase.GetFieldString(Me.Item(dt740_756.FlagEditColumn), dt740_756.FlagEditColumn.ColumnName))
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dt740_756.FlagEditColumn), Value, dt740_756.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return (MyBase.GetFieldString(Me.Item(dt740_756.ChiavePadreDicColumn), dt740_756.ChiavePadreDicColumn.ColumnName))
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dt740_756.ChiavePadreDicColumn), Value, dt740_756.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return (MyBase.GetFieldString(Me.Item(dt740_756.ChiavePadreCustomColumn), dt740_756.ChiavePadreCustomColumn.ColumnName))
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dt740_756.ChiavePadreCustomColumn), Value, dt740_756.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return (MyBase.GetFieldString(Me.Item(dt740_756.ChiaveCustomColumn), dt740_756.ChiaveCustomColumn.ColumnName))
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dt740_756.ChiaveCustomColumn), Value, dt740_756.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return (MyBase.GetFieldString(Me.Item(dt740_756.ChiaveMovColumn), dt740_756.ChiaveMovColumn.ColumnName))
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dt740_756.ChiaveMovColumn), Value, dt740_756.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property CheckRigo() As String
            Get
                Return (MyBase.GetFieldString(Me.Item(dt740_756.CheckRigoColumn), dt740_756.CheckRigoColumn.ColumnName))
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dt740_756.CheckRigoColumn), Value, dt740_756.CheckRigoColumn.ColumnName)
            End Set
        End Property

        Public Property Descrizione() As String
            Get
                Return (MyBase.GetFieldString(Me.Item(dt740_756.DescrizioneColumn), dt740_756.DescrizioneColumn.ColumnName))
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dt740_756.DescrizioneColumn), Value, dt740_756.DescrizioneColumn.ColumnName)
            End Set
        End Property

        Public Property Importo() As Decimal
            Get
                Return (MyBase.GetFieldDec(Me.Item(dt740_756.ImportoColumn), dt740_756.ImportoColumn.ColumnName, False))
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me.Item(dt740_756.ImportoColumn), Value, dt740_756.ImportoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Importo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return (MyBase.GetFieldDec(Me.Item(dt740_756.ImportoColumn), dt740_756.ImportoColumn.ColumnName, bolNegative))
            End Get
        End Property


        Public Property Provenienza() As String
            Get
                Return (MyBase.GetFieldString(Me.Item(dt740_756.ProvenienzaColumn), dt740_756.ProvenienzaColumn.ColumnName))
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dt740_756.ProvenienzaColumn), Value, dt740_756.ProvenienzaColumn.ColumnName)
            End Set
        End Property

        Public Property Conto() As String
            Get
                Return (MyBase.GetFieldString(Me.Item(dt740_756.ContoColumn), dt740_756.ContoColumn.ColumnName))
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dt740_756.ContoColumn), Value, dt740_756.ContoColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return (MyBase.GetFieldString(Me.Item(dt740_756.Sys_NumArcColumn), dt740_756.Sys_NumArcColumn.ColumnName))
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dt740_756.Sys_NumArcColumn), Value, dt740_756.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return (MyBase.GetFieldInt(Me.Item(dt740_756.Sys_IdentityColumn), dt740_756.Sys_IdentityColumn.ColumnName))
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(Me.Item(dt740_756.Sys_IdentityColumn), Value, dt740_756.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return (MyBase.GetFieldInt(Me.Item(dt740_756.Sys_NumDicColumn), dt740_756.Sys_NumDicColumn.ColumnName))
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(Me.Item(dt740_756.Sys_NumDicColumn), Value, dt740_756.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
