Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), _
System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_407
    Inherits DataSetBase
    '
    Private dt740_407 As _740_407DataTable
    '
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub
    '
    Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, _
                    ByVal context As Runtime.Serialization.StreamingContext)
        '
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        '
        If strSchema IsNot Nothing Then
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New Xml.XmlTextReader(New IO.StringReader(strSchema)))
            '
            If ds.Tables("740_407") IsNot Nothing Then
                Tables.Add(New _740_407DataTable(ds.Tables("740_407")))
            End If
            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints
            Merge(ds, False, MissingSchemaAction.Add)
            '
            InitVars()
        Else
            InitClass()
        End If
        GetSerializationData(info, context)
        '
    End Sub

    '
    Friend Sub InitVars()
        dt740_407 = CType(Tables("740_407"), _740_407DataTable)
        '
        If dt740_407 IsNot Nothing Then
            dt740_407.InitVars()
        End If
    End Sub
    '
    Private Sub InitClass()
        DataSetName = "ds740_407"
        EnforceConstraints = True
        '      
        dt740_407 = New _740_407DataTable
        Tables.Add(dt740_407)
        '
    End Sub
    '
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    '
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    '
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dt As DataTable
        '
        For Each dt In Me.Tables
            If Object.Equals(dt.GetType, objtype) Then
                Return CType(dt, DataTableBase)
            End If
        Next
        '
        Return Nothing
        '
    End Function
    '
    Public ReadOnly Property _740_407() As _740_407DataTable
        Get
            Return Me.dt740_407
        End Get
    End Property
    '
    Public Overrides Function Clone() As DataSet
        Dim ds As ds740_407 = CType(MyBase.Clone, ds740_407)
        '
        ds.InitVars()
        '
        Return ds
    End Function


    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_407DataTable
        Inherits DataTableBase
        Implements IEnumerable
        '
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcCodAiuto As DataColumn
        Private dcCodRegBase As DataColumn
        Private dcQuadro As DataColumn
        Private dcTipoNorma As DataColumn
        Private dcAnno As DataColumn
        Private dcNumero As DataColumn
        Private dcArticolo As DataColumn
        Private dcEstensione As DataColumn
        Private dcComma_Num As DataColumn
        Private dcComma_Est As DataColumn
        Private dcComma_Let As DataColumn
        Private dcCodAtt As DataColumn
        Private dcSettore As DataColumn
        Private dcTipoSIEG As DataColumn
        Private dcImporto As DataColumn
        Private dcDataIni As DataColumn
        Private dcDataFin As DataColumn
        Private dcCodRegProg As DataColumn
        Private dcObbiettivo As DataColumn
        Private dcTipologiaCosti As DataColumn
        Private dcCostiAgev As DataColumn
        Private dcIntAiuto As DataColumn
        Private dcImpAiutoSpet As DataColumn
        Private dcTotImpSpetUlt As DataColumn
        Private dcNumRighiProg As DataColumn
        Private dcNumRighi1Ult As DataColumn
        Private dcCodCar As DataColumn
        Private dcCodCom As DataColumn
        Private dcImpDaPDS As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
        '
        Friend Sub New()
            MyBase.New("740_407")
            InitClass()
            '
            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub
        '
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            '
            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub
        '
        Friend Sub InitVars()
            '
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            dcChiaveMov = Me.Columns("ChiaveMov")
            dcCodAiuto = Me.Columns("CodAiuto")
            dcCodRegBase = Me.Columns("CodRegBase")
            dcQuadro = Me.Columns("Quadro")
            dcTipoNorma = Me.Columns("TipoNorma")
            dcAnno = Me.Columns("Anno")
            dcNumero = Me.Columns("Numero")
            dcArticolo = Me.Columns("Articolo")
            dcEstensione = Me.Columns("Estensione")
            dcComma_Num = Me.Columns("Comma_Num")
            dcComma_Est = Me.Columns("Comma_Est")
            dcComma_Let = Me.Columns("Comma_Let")
            dcCodAtt = Me.Columns("CodAtt")
            dcSettore = Me.Columns("Settore")
            dcTipoSIEG = Me.Columns("TipoSIEG")
            dcImporto = Me.Columns("Importo")
            dcDataIni = Me.Columns("DataIni")
            dcDataFin = Me.Columns("DataFin")
            dcCodRegProg = Me.Columns("CodRegProg")
            dcObbiettivo = Me.Columns("Obbiettivo")
            dcTipologiaCosti = Me.Columns("TipologiaCosti")
            dcCostiAgev = Me.Columns("CostiAgev")
            dcIntAiuto = Me.Columns("IntAiuto")
            dcImpAiutoSpet = Me.Columns("ImpAiutoSpet")
            dcTotImpSpetUlt = Me.Columns("TotImpSpetUlt")
            dcNumRighiProg = Me.Columns("NumRighiProg")
            dcNumRighi1Ult = Me.Columns("NumRighi1Ult")
            dcCodCar = Me.Columns("CodCar")
            dcCodCom = Me.Columns("CodCom")
            dcImpDaPDS = Me.Columns("ImpDaPDS")
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")
            '
        End Sub
        '
        Private Sub InitClass()
            '
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)
            '
            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)
            '
            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)
            '
            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)
            '
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreDic)
            '
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreCustom)
            '
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)
            '
            dcChiaveMov = New DataColumn("ChiaveMov", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveMov)
            '
            dcCodAiuto = New DataColumn("CodAiuto", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodAiuto.MaxLength = 3
            dcCodAiuto.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcCodAiuto)
            '
            dcCodRegBase = New DataColumn("CodRegBase", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodRegBase.MaxLength = 2
            Me.Columns.Add(dcCodRegBase)
            '
            dcQuadro = New DataColumn("Quadro", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcQuadro)
            '
            dcTipoNorma = New DataColumn("TipoNorma", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTipoNorma)
            '
            dcAnno = New DataColumn("Anno", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnno.MaxLength = 4
            Me.Columns.Add(dcAnno)
            '
            dcNumero = New DataColumn("Numero", GetType(String), Nothing, System.Data.MappingType.Element)
            dcNumero.MaxLength = 5
            Me.Columns.Add(dcNumero)
            '
            dcArticolo = New DataColumn("Articolo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcArticolo.MaxLength = 5
            Me.Columns.Add(dcArticolo)
            '
            dcEstensione = New DataColumn("Estensione", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcEstensione)
            '
            dcComma_Num = New DataColumn("Comma_Num", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComma_Num.MaxLength = 5
            Me.Columns.Add(dcComma_Num)
            '
            dcComma_Est = New DataColumn("Comma_Est", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcComma_Est)
            '
            dcComma_Let = New DataColumn("Comma_Let", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComma_Let.MaxLength = 5
            Me.Columns.Add(dcComma_Let)
            '
            dcCodAtt = New DataColumn("CodAtt", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodAtt.MaxLength = 6
            Me.Columns.Add(dcCodAtt)
            '
            dcSettore = New DataColumn("Settore", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSettore)
            '
            dcTipoSIEG = New DataColumn("TipoSIEG", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTipoSIEG)
            '
            dcImporto = New DataColumn("Importo", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImporto)
            '
            dcDataIni = New DataColumn("DataIni", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDataIni.MaxLength = 8
            Me.Columns.Add(dcDataIni)
            '
            dcDataFin = New DataColumn("DataFin", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDataFin.MaxLength = 8
            Me.Columns.Add(dcDataFin)
            '
            dcCodRegProg = New DataColumn("CodRegProg", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodRegProg.MaxLength = 2
            Me.Columns.Add(dcCodRegProg)
            '
            dcObbiettivo = New DataColumn("Obbiettivo", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcObbiettivo)
            '
            dcTipologiaCosti = New DataColumn("TipologiaCosti", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTipologiaCosti)
            '
            dcCostiAgev = New DataColumn("CostiAgev", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCostiAgev)
            '
            dcIntAiuto = New DataColumn("IntAiuto", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIntAiuto)
            '
            dcImpAiutoSpet = New DataColumn("ImpAiutoSpet", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpAiutoSpet)
            '
            dcTotImpSpetUlt = New DataColumn("TotImpSpetUlt", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotImpSpetUlt)
            '
            dcNumRighiProg = New DataColumn("NumRighiProg", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumRighiProg)
            '
            dcNumRighi1Ult = New DataColumn("NumRighi1Ult", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumRighi1Ult)
            '
            dcCodCar = New DataColumn("CodCar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodCar.MaxLength = 20
            Me.Columns.Add(dcCodCar)
            '
            dcCodCom = New DataColumn("CodCom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodCom.MaxLength = 4
            Me.Columns.Add(dcCodCom)
            '
            dcImpDaPDS = New DataColumn("ImpDaPDS", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpDaPDS)
            '
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)
            '
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)
            '
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(dcSys_NumDic)
            '
            Constraints.Add(New UniqueConstraint("Uqc740_407", New DataColumn() _
                                                                  {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))

        End Sub
        '
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property
        '
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return dcDatVar
            End Get
        End Property
        '
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return dcOraVar
            End Get
        End Property
        '
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property
        '
        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return dcChiavePadreDic
            End Get
        End Property
        '
        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return dcChiavePadreCustom
            End Get
        End Property
        '
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property
        '
        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property
        '
        Public ReadOnly Property CodAiutoColumn() As DataColumn
            Get
                Return dcCodAiuto
            End Get
        End Property
        '
        Public ReadOnly Property CodRegBaseColumn() As DataColumn
            Get
                Return dcCodRegBase
            End Get
        End Property
        '
        Public ReadOnly Property QuadroColumn() As DataColumn
            Get
                Return dcQuadro
            End Get
        End Property
        '
        Public ReadOnly Property TipoNormaColumn() As DataColumn
            Get
                Return dcTipoNorma
            End Get
        End Property
        '
        Public ReadOnly Property AnnoColumn() As DataColumn
            Get
                Return dcAnno
            End Get
        End Property
        '
        Public ReadOnly Property NumeroColumn() As DataColumn
            Get
                Return dcNumero
            End Get
        End Property
        '
        Public ReadOnly Property ArticoloColumn() As DataColumn
            Get
                Return dcArticolo
            End Get
        End Property
        '
        Public ReadOnly Property EstensioneColumn() As DataColumn
            Get
                Return dcEstensione
            End Get
        End Property
        '
        Public ReadOnly Property Comma_NumColumn() As DataColumn
            Get
                Return dcComma_Num
            End Get
        End Property
        '
        Public ReadOnly Property Comma_EstColumn() As DataColumn
            Get
                Return dcComma_Est
            End Get
        End Property
        '
        Public ReadOnly Property Comma_LetColumn() As DataColumn
            Get
                Return dcComma_Let
            End Get
        End Property
        '
        Public ReadOnly Property CodAttColumn() As DataColumn
            Get
                Return dcCodAtt
            End Get
        End Property
        '
        Public ReadOnly Property SettoreColumn() As DataColumn
            Get
                Return dcSettore
            End Get
        End Property
        '
        Public ReadOnly Property TipoSIEGColumn() As DataColumn
            Get
                Return dcTipoSIEG
            End Get
        End Property
        '
        Public ReadOnly Property ImportoColumn() As DataColumn
            Get
                Return dcImporto
            End Get
        End Property
        '
        Public ReadOnly Property DataIniColumn() As DataColumn
            Get
                Return dcDataIni
            End Get
        End Property
        '
        Public ReadOnly Property DataFinColumn() As DataColumn
            Get
                Return dcDataFin
            End Get
        End Property
        '
        Public ReadOnly Property CodRegProgColumn() As DataColumn
            Get
                Return dcCodRegProg
            End Get
        End Property
        '
        Public ReadOnly Property ObbiettivoColumn() As DataColumn
            Get
                Return dcObbiettivo
            End Get
        End Property
        '
        Public ReadOnly Property TipologiaCostiColumn() As DataColumn
            Get
                Return dcTipologiaCosti
            End Get
        End Property
        '
        Public ReadOnly Property CostiAgevColumn() As DataColumn
            Get
                Return dcCostiAgev
            End Get
        End Property
        '
        Public ReadOnly Property IntAiutoColumn() As DataColumn
            Get
                Return dcIntAiuto
            End Get
        End Property
        '
        Public ReadOnly Property ImpAiutoSpetColumn() As DataColumn
            Get
                Return dcImpAiutoSpet
            End Get
        End Property
        '
        Public ReadOnly Property TotImpSpetUltColumn() As DataColumn
            Get
                Return dcTotImpSpetUlt
            End Get
        End Property
        '
        Public ReadOnly Property NumRighiProgColumn() As DataColumn
            Get
                Return dcNumRighiProg
            End Get
        End Property
        '
        Public ReadOnly Property NumRighi1UltColumn() As DataColumn
            Get
                Return dcNumRighi1Ult
            End Get
        End Property
        '
        Public ReadOnly Property CodCarColumn() As DataColumn
            Get
                Return dcCodCar
            End Get
        End Property
        '
        Public ReadOnly Property CodComColumn() As DataColumn
            Get
                Return dcCodCom
            End Get
        End Property
        '
        Public ReadOnly Property ImpDaPDSColumn() As DataColumn
            Get
                Return dcImpDaPDS
            End Get
        End Property
        '
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property
        '
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property
        '
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property
        '
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property
        '
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_407Row
            Get
                Return CType(Rows(index), _740_407Row)
            End Get
        End Property
        '
        Public Overrides Function Clone() As DataTable
            Dim dt As _740_407DataTable = CType(MyBase.Clone, _740_407DataTable)
            '
            dt.InitVars()
            '
            Return dt
        End Function
        '
        Public Function New_740_407Row() As _740_407Row
            Return CType(NewRow, _740_407Row)
        End Function
        '
        Public Sub Remove_740_407Row(ByVal row As _740_407Row)
            Me.Rows.Remove(row)
        End Sub
        '
        Public Sub Add_740_407Row(ByVal row As _740_407Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _740_407Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_407Row)
        End Function

        Public Function [FindByKey](ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_407Row
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_407Row)
        End Function

    End Class
    '
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_407Row
        Inherits DataRowBase
        '
        Private dt740_407 As _740_407DataTable
        '
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt740_407 = CType(Me.Table, _740_407DataTable)
        End Sub
        '
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt740_407.FLAGColumn), dt740_407.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField((Me(dt740_407.FLAGColumn)), Value, dt740_407.FLAGColumn.ColumnName)
            End Set
        End Property
        '
        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt740_407.DatVarColumn), dt740_407.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField((Me(dt740_407.DatVarColumn)), Value, dt740_407.DatVarColumn.ColumnName)
            End Set
        End Property
        '
        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt740_407.OraVarColumn), dt740_407.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField((Me(dt740_407.OraVarColumn)), Value, dt740_407.OraVarColumn.ColumnName)
            End Set
        End Property
        '
        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt740_407.FlagEditColumn), dt740_407.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField((Me(dt740_407.FlagEditColumn)), Value, dt740_407.FlagEditColumn.ColumnName)
            End Set
        End Property
        '
        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt740_407.ChiavePadreDicColumn), dt740_407.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField((Me(dt740_407.ChiavePadreDicColumn)), Value, dt740_407.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        '
        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt740_407.ChiavePadreCustomColumn), dt740_407.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField((Me(dt740_407.ChiavePadreCustomColumn)), Value, dt740_407.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        '
        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt740_407.ChiaveCustomColumn), dt740_407.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField((Me(dt740_407.ChiaveCustomColumn)), Value, dt740_407.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        '
        Public Property ChiaveMov() As String
            Get
                Return GetFieldString(Me(dt740_407.ChiaveMovColumn), dt740_407.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField((Me(dt740_407.ChiaveMovColumn)), Value, dt740_407.ChiaveMovColumn.ColumnName)
            End Set
        End Property
        '
        Public Property CodAiuto() As String
            Get
                Return GetFieldString(Me(dt740_407.CodAiutoColumn), dt740_407.CodAiutoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField((Me(dt740_407.CodAiutoColumn)), Value, dt740_407.CodAiutoColumn.ColumnName)
            End Set
        End Property
        '
        Public Property CodRegBase() As String
            Get
                Return GetFieldString(Me(dt740_407.CodRegBaseColumn), dt740_407.CodRegBaseColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField((Me(dt740_407.CodRegBaseColumn)), Value, dt740_407.CodRegBaseColumn.ColumnName)
            End Set
        End Property
        '
        Public Property Quadro() As Short
            Get
                Return GetFieldShort(Me(dt740_407.QuadroColumn), dt740_407.QuadroColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|21|22|23|24".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Quadro della tabella 740_407", Value.ToString))
                Else
                    SetField((Me(dt740_407.QuadroColumn)), Value, dt740_407.QuadroColumn.ColumnName)
                End If
            End Set
        End Property
        '
        Public Property TipoNorma() As Short
            Get
                Return GetFieldShort(Me(dt740_407.TipoNormaColumn), dt740_407.TipoNormaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If "0|1|2|3|4|5".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoNorma della tabella 740_407", Value.ToString))
                Else
                    SetField((Me(dt740_407.TipoNormaColumn)), Value, dt740_407.TipoNormaColumn.ColumnName)
                End If
            End Set
        End Property
        '
        Public Property Anno() As String
            Get
                Return GetFieldString(Me(dt740_407.AnnoColumn), dt740_407.AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField((Me(dt740_407.AnnoColumn)), Value, dt740_407.AnnoColumn.ColumnName)
            End Set
        End Property
        '
        Public Property Numero() As String
            Get
                Return GetFieldString(Me(dt740_407.NumeroColumn), dt740_407.NumeroColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField((Me(dt740_407.NumeroColumn)), Value, dt740_407.NumeroColumn.ColumnName)
            End Set
        End Property
        '
        Public Property Articolo() As String
            Get
                Return GetFieldString(Me(dt740_407.ArticoloColumn), dt740_407.ArticoloColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField((Me(dt740_407.ArticoloColumn)), Value, dt740_407.ArticoloColumn.ColumnName)
            End Set
        End Property
        '
        Public Property Estensione() As Short
            Get
                Return GetFieldShort(Me(dt740_407.EstensioneColumn), dt740_407.EstensioneColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|21|22|23|24|25|26|27|28|29|30|31".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Estensione della tabella 740_407", Value.ToString))
                Else
                    SetField((Me(dt740_407.EstensioneColumn)), Value, dt740_407.EstensioneColumn.ColumnName)
                End If
            End Set
        End Property
        '
        Public Property Comma_Num() As String
            Get
                Return GetFieldString(Me(dt740_407.Comma_NumColumn), dt740_407.Comma_NumColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField((Me(dt740_407.Comma_NumColumn)), Value, dt740_407.Comma_NumColumn.ColumnName)
            End Set
        End Property
        '
        Public Property Comma_Est() As Short
            Get
                Return GetFieldShort(Me(dt740_407.Comma_EstColumn), dt740_407.Comma_EstColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|21|22|23|24|25|26|27|28|29|30|31".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Comma_Est della tabella 740_407", Value.ToString))
                Else
                    SetField((Me(dt740_407.Comma_EstColumn)), Value, dt740_407.Comma_EstColumn.ColumnName)
                End If
            End Set
        End Property
        '
        Public Property Comma_Let() As String
            Get
                Return GetFieldString(Me(dt740_407.Comma_LetColumn), dt740_407.Comma_LetColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField((Me(dt740_407.Comma_LetColumn)), Value, dt740_407.Comma_LetColumn.ColumnName)
            End Set
        End Property
        '
        Public Property CodAtt() As String
            Get
                Return GetFieldString(Me(dt740_407.CodAttColumn), dt740_407.CodAttColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField((Me(dt740_407.CodAttColumn)), Value, dt740_407.CodAttColumn.ColumnName)
            End Set
        End Property
        '
        Public Property Settore() As Short
            Get
                Return GetFieldShort(Me(dt740_407.SettoreColumn), dt740_407.SettoreColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If "0|1|3|4|5".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Settore della tabella 740_407", Value.ToString))
                Else
                    SetField((Me(dt740_407.SettoreColumn)), Value, dt740_407.SettoreColumn.ColumnName)
                End If
            End Set
        End Property
        '
        Public Property TipoSIEG() As Short
            Get
                Return GetFieldShort(Me(dt740_407.TipoSIEGColumn), dt740_407.TipoSIEGColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If "0|1|2|3|4|5|6|7|8|9|10|11|12|13".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoSIEG della tabella 740_407", Value.ToString))
                Else
                    SetField((Me(dt740_407.TipoSIEGColumn)), Value, dt740_407.TipoSIEGColumn.ColumnName)
                End If
            End Set
        End Property
        '
        Public Property Importo() As Long
            Get
                Return GetFieldlong(Me(dt740_407.ImportoColumn), dt740_407.ImportoColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField((Me(dt740_407.ImportoColumn)), Value, dt740_407.ImportoColumn.ColumnName)
            End Set
        End Property
        '
        Public ReadOnly Property Importo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_407.ImportoColumn), dt740_407.ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property
        '
        Public Property DataIni() As String
            Get
                Return GetFieldString(Me(dt740_407.DataIniColumn), dt740_407.DataIniColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField((Me(dt740_407.DataIniColumn)), Value, dt740_407.DataIniColumn.ColumnName)
            End Set
        End Property
        '
        Public Property DataFin() As String
            Get
                Return GetFieldString(Me(dt740_407.DataFinColumn), dt740_407.DataFinColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField((Me(dt740_407.DataFinColumn)), Value, dt740_407.DataFinColumn.ColumnName)
            End Set
        End Property
        '
        Public Property CodRegProg() As String
            Get
                Return GetFieldString(Me(dt740_407.CodRegProgColumn), dt740_407.CodRegProgColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField((Me(dt740_407.CodRegProgColumn)), Value, dt740_407.CodRegProgColumn.ColumnName)
            End Set
        End Property
        '
        Public Property Obbiettivo() As Short
            Get
                Return GetFieldShort(Me(dt740_407.ObbiettivoColumn), dt740_407.ObbiettivoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If "0|1|2|3|4".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Obbiettivo della tabella 740_407", Value.ToString))
                Else
                    SetField((Me(dt740_407.ObbiettivoColumn)), Value, dt740_407.ObbiettivoColumn.ColumnName)
                End If
            End Set
        End Property
        '
        Public Property TipologiaCosti() As Short
            Get
                Return GetFieldShort(Me(dt740_407.TipologiaCostiColumn), dt740_407.TipologiaCostiColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|31".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipologiaCosti della tabella 740_407", Value.ToString))
                Else
                    SetField((Me(dt740_407.TipologiaCostiColumn)), Value, dt740_407.TipologiaCostiColumn.ColumnName)
                End If
            End Set
        End Property
        '
        Public Property CostiAgev() As Long
            Get
                Return GetFieldlong(Me(dt740_407.CostiAgevColumn), dt740_407.CostiAgevColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField((Me(dt740_407.CostiAgevColumn)), Value, dt740_407.CostiAgevColumn.ColumnName)
            End Set
        End Property
        '
        Public ReadOnly Property CostiAgev(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_407.CostiAgevColumn), dt740_407.CostiAgevColumn.ColumnName, bolNegative)
            End Get
        End Property
        '
        Public Property IntAiuto() As Decimal
            Get
                Return GetFieldDec(Me(dt740_407.IntAiutoColumn), dt740_407.IntAiutoColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField((Me(dt740_407.IntAiutoColumn)), Value, dt740_407.IntAiutoColumn.ColumnName)
            End Set
        End Property
        '
        Public ReadOnly Property IntAiuto(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_407.IntAiutoColumn), dt740_407.IntAiutoColumn.ColumnName, bolNegative)
            End Get
        End Property
        '
        Public Property ImpAiutoSpet() As Long
            Get
                Return GetFieldlong(Me(dt740_407.ImpAiutoSpetColumn), dt740_407.ImpAiutoSpetColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField((Me(dt740_407.ImpAiutoSpetColumn)), Value, dt740_407.ImpAiutoSpetColumn.ColumnName)
            End Set
        End Property
        '
        Public ReadOnly Property ImpAiutoSpet(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_407.ImpAiutoSpetColumn), dt740_407.ImpAiutoSpetColumn.ColumnName, bolNegative)
            End Get
        End Property
        '
        Public Property TotImpSpetUlt() As Long
            Get
                Return GetFieldlong(Me(dt740_407.TotImpSpetUltColumn), dt740_407.TotImpSpetUltColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField((Me(dt740_407.TotImpSpetUltColumn)), Value, dt740_407.TotImpSpetUltColumn.ColumnName)
            End Set
        End Property
        '
        Public ReadOnly Property TotImpSpetUlt(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_407.TotImpSpetUltColumn), dt740_407.TotImpSpetUltColumn.ColumnName, bolNegative)
            End Get
        End Property
        '
        Public Property NumRighiProg() As Short
            Get
                Return GetFieldShort(Me(dt740_407.NumRighiProgColumn), dt740_407.NumRighiProgColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField((Me(dt740_407.NumRighiProgColumn)), Value, dt740_407.NumRighiProgColumn.ColumnName)
            End Set
        End Property
        '
        Public Property NumRighi1Ult() As Short
            Get
                Return GetFieldShort(Me(dt740_407.NumRighi1UltColumn), dt740_407.NumRighi1UltColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField((Me(dt740_407.NumRighi1UltColumn)), Value, dt740_407.NumRighi1UltColumn.ColumnName)
            End Set
        End Property
        '
        Public Property CodCar() As String
            Get
                Return GetFieldString(Me(dt740_407.CodCarColumn), dt740_407.CodCarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField((Me(dt740_407.CodCarColumn)), Value, dt740_407.CodCarColumn.ColumnName)
            End Set
        End Property
        '
        Public Property CodCom() As String
            Get
                Return GetFieldString(Me(dt740_407.CodComColumn), dt740_407.CodComColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField((Me(dt740_407.CodComColumn)), Value, dt740_407.CodComColumn.ColumnName)
            End Set
        End Property
        '
        Public Property ImpDaPDS() As Short
            Get
                Return GetFieldShort(Me(dt740_407.ImpDaPDSColumn), dt740_407.ImpDaPDSColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField((Me(dt740_407.ImpDaPDSColumn)), Value, dt740_407.ImpDaPDSColumn.ColumnName)
            End Set
        End Property
        '
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt740_407.Sys_NumArcColumn), dt740_407.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField((Me(dt740_407.Sys_NumArcColumn)), Value, dt740_407.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        '
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt740_407.Sys_IdentityColumn), dt740_407.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField((Me(dt740_407.Sys_IdentityColumn)), Value, dt740_407.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        '
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt740_407.Sys_NumDicColumn), dt740_407.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField((Me(dt740_407.Sys_NumDicColumn)), Value, dt740_407.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
        '
    End Class

End Class
