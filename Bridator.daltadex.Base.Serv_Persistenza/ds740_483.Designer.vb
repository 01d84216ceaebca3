Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.IO
Imports System.Xml

<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_483
    Inherits DataSetBase

    Private dt740_483 As _740_483DataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = info.GetValue("XmlSchema", GetType(System.String))
        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
            If Not (ds.Tables("740_483") Is Nothing) Then
                Me.Tables.Add(New _740_483DataTable(ds.Tables("740_483")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        Me.GetSerializationData(info, context)
    End Sub

#Region " INIT "
    Friend Sub InitVars()
        Me.dt740_483 = CType(MyBase.Tables("740_483"), _740_483DataTable)
        If (Not Me.dt740_483 Is Nothing) Then Me.dt740_483.InitVars()
    End Sub

    Private Sub InitClass()

        Me.DataSetName = "ds740_483"
        Me.EnforceConstraints = True
        Me.dt740_483 = New _740_483DataTable
        Me.Tables.Add(Me.dt740_483)

    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
#End Region

#Region " GET TABELLE "
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase

        For Each objtable As DataTable In MyBase.Tables
            If Object.Equals(objtable.GetType, objtype) Then
                Return CType(objtable, DataTableBase)
            End If
        Next

        Return Nothing
    End Function

    Public ReadOnly Property _740_483() As _740_483DataTable
        Get
            Return Me.dt740_483
        End Get
    End Property
#End Region

    Public Overrides Function Clone() As DataSet

        Dim cln As ds740_483 = CType(MyBase.Clone, ds740_483)
        cln.InitVars()
        Return cln

    End Function

#Region " _740_483 "

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_483DataTable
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
        Private dcRigo As DataColumn
        Private dcImportoRedditi As DataColumn
        Private dcImportoPDSCredito As DataColumn
        Private dcILIN_Dest As DataColumn
        Private dcIP_Dest As DataColumn
        Private dcImportoPDSAmount As DataColumn
        Private dcImportoPDSRecAmount As DataColumn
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
        Private dcDataIni As DataColumn
        Private dcDataFin As DataColumn
        Private dcTipologiaCosti As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        Friend Sub New()
            MyBase.New("740_483")
            Me.InitClass()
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
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
            Me.dcCheckRigo = MyBase.Columns("CheckRigo")
            Me.dcRigo = MyBase.Columns("Rigo")
            Me.dcImportoRedditi = MyBase.Columns("ImportoRedditi")
            Me.dcImportoPDSCredito = MyBase.Columns("ImportoPDSCredito")
            Me.dcILIN_Dest = MyBase.Columns("ILIN_Dest")
            Me.dcIP_Dest = MyBase.Columns("IP_Dest")
            Me.dcImportoPDSAmount = MyBase.Columns("ImportoPDSAmount")
            Me.dcImportoPDSRecAmount = MyBase.Columns("ImportoPDSRecAmount")
            Me.dcTipoNorma = MyBase.Columns("TipoNorma")
            Me.dcAnno = MyBase.Columns("Anno")
            Me.dcNumero = MyBase.Columns("Numero")
            Me.dcArticolo = MyBase.Columns("Articolo")
            Me.dcEstensione = MyBase.Columns("Estensione")
            Me.dcComma_Num = MyBase.Columns("Comma_Num")
            Me.dcComma_Est = MyBase.Columns("Comma_Est")
            Me.dcComma_Let = MyBase.Columns("Comma_Let")
            Me.dcCodAtt = MyBase.Columns("CodAtt")
            Me.dcSettore = MyBase.Columns("Settore")
            Me.dcDataIni = MyBase.Columns("DataIni")
            Me.dcDataFin = MyBase.Columns("DataFin")
            Me.dcTipologiaCosti = MyBase.Columns("TipologiaCosti")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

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
            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveMov)
            Me.dcCheckRigo = New DataColumn("CheckRigo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCheckRigo.MaxLength = 1
            MyBase.Columns.Add(Me.dcCheckRigo)
            Me.dcRigo = New DataColumn("Rigo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRigo.MaxLength = 85
            MyBase.Columns.Add(Me.dcRigo)
            Me.dcImportoRedditi = New DataColumn("ImportoRedditi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImportoRedditi)
            Me.dcImportoPDSCredito = New DataColumn("ImportoPDSCredito", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImportoPDSCredito)
            Me.dcILIN_Dest = New DataColumn("ILIN_Dest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcILIN_Dest.MaxLength = 3
            MyBase.Columns.Add(Me.dcILIN_Dest)
            Me.dcIP_Dest = New DataColumn("IP_Dest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcIP_Dest.MaxLength = 3
            MyBase.Columns.Add(Me.dcIP_Dest)
            Me.dcImportoPDSAmount = New DataColumn("ImportoPDSAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImportoPDSAmount)
            Me.dcImportoPDSRecAmount = New DataColumn("ImportoPDSRecAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImportoPDSRecAmount)
            Me.dcTipoNorma = New DataColumn("TipoNorma", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTipoNorma)
            Me.dcAnno = New DataColumn("Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnno.MaxLength = 4
            MyBase.Columns.Add(Me.dcAnno)
            Me.dcNumero = New DataColumn("Numero", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumero.MaxLength = 5
            MyBase.Columns.Add(Me.dcNumero)
            Me.dcArticolo = New DataColumn("Articolo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcArticolo.MaxLength = 5
            MyBase.Columns.Add(Me.dcArticolo)
            Me.dcEstensione = New DataColumn("Estensione", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcEstensione)
            Me.dcComma_Num = New DataColumn("Comma_Num", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComma_Num.MaxLength = 5
            MyBase.Columns.Add(Me.dcComma_Num)
            Me.dcComma_Est = New DataColumn("Comma_Est", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcComma_Est)
            Me.dcComma_Let = New DataColumn("Comma_Let", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComma_Let.MaxLength = 5
            MyBase.Columns.Add(Me.dcComma_Let)
            Me.dcCodAtt = New DataColumn("CodAtt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodAtt.MaxLength = 6
            MyBase.Columns.Add(Me.dcCodAtt)
            Me.dcSettore = New DataColumn("Settore", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSettore)
            Me.dcDataIni = New DataColumn("DataIni", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDataIni.MaxLength = 8
            MyBase.Columns.Add(Me.dcDataIni)
            Me.dcDataFin = New DataColumn("DataFin", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDataFin.MaxLength = 8
            MyBase.Columns.Add(Me.dcDataFin)
            Me.dcTipologiaCosti = New DataColumn("TipologiaCosti", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTipologiaCosti)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)

            Dim uk As UniqueConstraint = Nothing
            Dim arrColumn(5) As DataColumn

            arrColumn(0) = dcChiavePadreDic
            arrColumn(1) = dcChiavePadreCustom
            arrColumn(2) = dcChiaveCustom
            arrColumn(3) = dcChiaveMov
            arrColumn(4) = dcSys_NumArc
            arrColumn(5) = dcSys_Identity

            uk = New UniqueConstraint("Uqc740_483", arrColumn, True)
            MyBase.Constraints.Add(uk)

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
        Public ReadOnly Property RigoColumn() As DataColumn
            Get
                Return Me.dcRigo
            End Get
        End Property
        Public ReadOnly Property ImportoRedditiColumn() As DataColumn
            Get
                Return Me.dcImportoRedditi
            End Get
        End Property
        Public ReadOnly Property ImportoPDSCreditoColumn() As DataColumn
            Get
                Return Me.dcImportoPDSCredito
            End Get
        End Property
        Public ReadOnly Property ILIN_DestColumn() As DataColumn
            Get
                Return Me.dcILIN_Dest
            End Get
        End Property
        Public ReadOnly Property IP_DestColumn() As DataColumn
            Get
                Return Me.dcIP_Dest
            End Get
        End Property
        Public ReadOnly Property ImportoPDSAmountColumn() As DataColumn
            Get
                Return Me.dcImportoPDSAmount
            End Get
        End Property
        Public ReadOnly Property ImportoPDSRecAmountColumn() As DataColumn
            Get
                Return Me.dcImportoPDSRecAmount
            End Get
        End Property
        Public ReadOnly Property TipoNormaColumn() As DataColumn
            Get
                Return Me.dcTipoNorma
            End Get
        End Property
        Public ReadOnly Property AnnoColumn() As DataColumn
            Get
                Return Me.dcAnno
            End Get
        End Property
        Public ReadOnly Property NumeroColumn() As DataColumn
            Get
                Return Me.dcNumero
            End Get
        End Property
        Public ReadOnly Property ArticoloColumn() As DataColumn
            Get
                Return Me.dcArticolo
            End Get
        End Property
        Public ReadOnly Property EstensioneColumn() As DataColumn
            Get
                Return Me.dcEstensione
            End Get
        End Property
        Public ReadOnly Property Comma_NumColumn() As DataColumn
            Get
                Return Me.dcComma_Num
            End Get
        End Property
        Public ReadOnly Property Comma_EstColumn() As DataColumn
            Get
                Return Me.dcComma_Est
            End Get
        End Property
        Public ReadOnly Property Comma_LetColumn() As DataColumn
            Get
                Return Me.dcComma_Let
            End Get
        End Property
        Public ReadOnly Property CodAttColumn() As DataColumn
            Get
                Return Me.dcCodAtt
            End Get
        End Property
        Public ReadOnly Property SettoreColumn() As DataColumn
            Get
                Return Me.dcSettore
            End Get
        End Property
        Public ReadOnly Property DataIniColumn() As DataColumn
            Get
                Return Me.dcDataIni
            End Get
        End Property
        Public ReadOnly Property DataFinColumn() As DataColumn
            Get
                Return Me.dcDataFin
            End Get
        End Property
        Public ReadOnly Property TipologiaCostiColumn() As DataColumn
            Get
                Return Me.dcTipologiaCosti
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_483Row
            Get
                Return CType(Me.Rows(index), _740_483Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim cln As _740_483DataTable = CType(MyBase.Clone, _740_483DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_740_483Row() As _740_483Row
            Return CType(Me.NewRow, _740_483Row)
        End Function

        Public Sub Remove_740_483Row(ByVal row As _740_483Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_740_483Row(ByVal row As _740_483Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _740_483Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_483Row)
        End Function

        ' Personalizzo la FindByKey
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_483Row

            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc, Sys_Identity}), _740_483Row)

        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_483Row
        Inherits DataRowBase

        Private dt740_483 As _740_483DataTable

        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_483 = CType(MyBase.Table, _740_483DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Dim col As DataColumn = dt740_483.FLAGColumn
                Dim dato As Object = MyBase.Item(col)
                Dim ris As String = MyBase.GetFieldString(dato, dt740_483.FLAGColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(col), dato) Then MyBase.Item(col) = dato
                Return ris
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_483.FLAGColumn
                Dim dato As Object = MyBase.Item(col)
                MyBase.SetField(dato, Value, dt740_483.FLAGColumn.ColumnName)
                MyBase.Item(col) = dato
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Dim col As DataColumn = dt740_483.DatVarColumn
                Dim dato As Object = MyBase.Item(col)
                Dim ris As String = MyBase.GetFieldString(dato, dt740_483.DatVarColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(col), dato) Then MyBase.Item(col) = dato
                Return ris
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_483.DatVarColumn
                Dim dato As Object = MyBase.Item(col)
                MyBase.SetField(dato, Value, dt740_483.DatVarColumn.ColumnName)
                MyBase.Item(col) = dato
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Dim col As DataColumn = dt740_483.OraVarColumn
                Dim dato As Object = MyBase.Item(col)
                Dim ris As String = MyBase.GetFieldString(dato, dt740_483.OraVarColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(col), dato) Then MyBase.Item(col) = dato
                Return ris
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_483.OraVarColumn
                Dim dato As Object = MyBase.Item(col)
                MyBase.SetField(dato, Value, dt740_483.OraVarColumn.ColumnName)
                MyBase.Item(col) = dato
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Dim col As DataColumn = dt740_483.FlagEditColumn
                Dim dato As Object = MyBase.Item(col)
                Dim ris As String = MyBase.GetFieldString(dato, dt740_483.FlagEditColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(col), dato) Then MyBase.Item(col) = dato
                Return ris
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_483.FlagEditColumn
                Dim dato As Object = MyBase.Item(col)
                MyBase.SetField(dato, Value, dt740_483.FlagEditColumn.ColumnName)
                MyBase.Item(col) = dato
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Dim col As DataColumn = dt740_483.ChiavePadreDicColumn
                Dim dato As Object = MyBase.Item(col)
                Dim ris As String = MyBase.GetFieldString(dato, dt740_483.ChiavePadreDicColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(col), dato) Then MyBase.Item(col) = dato
                Return ris
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_483.ChiavePadreDicColumn
                Dim dato As Object = MyBase.Item(col)
                MyBase.SetField(dato, Value, dt740_483.ChiavePadreDicColumn.ColumnName)
                MyBase.Item(col) = dato
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Dim col As DataColumn = dt740_483.ChiavePadreCustomColumn
                Dim dato As Object = MyBase.Item(col)
                Dim ris As String = MyBase.GetFieldString(dato, dt740_483.ChiavePadreCustomColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(col), dato) Then MyBase.Item(col) = dato
                Return ris
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_483.ChiavePadreCustomColumn
                Dim dato As Object = MyBase.Item(col)
                MyBase.SetField(dato, Value, dt740_483.ChiavePadreCustomColumn.ColumnName)
                MyBase.Item(col) = dato
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Dim col As DataColumn = dt740_483.ChiaveCustomColumn
                Dim dato As Object = MyBase.Item(col)
                Dim ris As String = MyBase.GetFieldString(dato, dt740_483.ChiaveCustomColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(col), dato) Then MyBase.Item(col) = dato
                Return ris
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_483.ChiaveCustomColumn
                Dim dato As Object = MyBase.Item(col)
                MyBase.SetField(dato, Value, dt740_483.ChiaveCustomColumn.ColumnName)
                MyBase.Item(col) = dato
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Dim col As DataColumn = dt740_483.ChiaveMovColumn
                Dim dato As Object = MyBase.Item(col)
                Dim ris As String = MyBase.GetFieldString(dato, dt740_483.ChiaveMovColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(col), dato) Then MyBase.Item(col) = dato
                Return ris
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_483.ChiaveMovColumn
                Dim dato As Object = MyBase.Item(col)
                MyBase.SetField(dato, Value, dt740_483.ChiaveMovColumn.ColumnName)
                MyBase.Item(col) = dato
            End Set
        End Property

        Public Property CheckRigo() As String
            Get
                Dim col As DataColumn = dt740_483.CheckRigoColumn
                Dim dato As Object = MyBase.Item(col)
                Dim ris As String = MyBase.GetFieldString(dato, dt740_483.CheckRigoColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(col), dato) Then MyBase.Item(col) = dato
                Return ris
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_483.CheckRigoColumn
                Dim dato As Object = MyBase.Item(col)
                MyBase.SetField(dato, Value, dt740_483.CheckRigoColumn.ColumnName)
                MyBase.Item(col) = dato
            End Set
        End Property

        Public Property Rigo() As String
            Get
                Dim col As DataColumn = dt740_483.RigoColumn
                Dim dato As Object = MyBase.Item(col)
                Dim ris As String = MyBase.GetFieldString(dato, dt740_483.RigoColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(col), dato) Then MyBase.Item(col) = dato
                Return ris
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_483.RigoColumn
                Dim dato As Object = MyBase.Item(col)
                MyBase.SetField(dato, Value, dt740_483.RigoColumn.ColumnName)
                MyBase.Item(col) = dato
            End Set
        End Property

        Public Property ImportoRedditi() As Decimal
            Get
                Dim col As DataColumn = dt740_483.ImportoRedditiColumn
                Dim dato As Object = MyBase.Item(col)
                Dim ris As Decimal = MyBase.GetFieldDec(dato, dt740_483.ImportoRedditiColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(col), dato) Then MyBase.Item(col) = dato
                Return ris
            End Get
            Set(ByVal Value As Decimal)
                Dim col As DataColumn = dt740_483.ImportoRedditiColumn
                Dim dato As Object = MyBase.Item(col)
                MyBase.SetField(dato, Value, dt740_483.ImportoRedditiColumn.ColumnName)
                MyBase.Item(col) = dato
            End Set
        End Property

        Public ReadOnly Property ImportoRedditi(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim col As DataColumn = dt740_483.ImportoRedditiColumn
                Dim dato As Object = MyBase.Item(col)
                Dim ris As Decimal = MyBase.GetFieldDec(dato, dt740_483.ImportoRedditiColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(col), dato) Then MyBase.Item(col) = dato
                Return ris
            End Get
        End Property

        Public Property ImportoPDSCredito() As Decimal
            Get
                Dim col As DataColumn = dt740_483.ImportoPDSCreditoColumn
                Dim dato As Object = MyBase.Item(col)
                Dim ris As Decimal = MyBase.GetFieldDec(dato, dt740_483.ImportoPDSCreditoColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(col), dato) Then MyBase.Item(col) = dato
                Return ris
            End Get
            Set(ByVal Value As Decimal)
                Dim col As DataColumn = dt740_483.ImportoPDSCreditoColumn
                Dim dato As Object = MyBase.Item(col)
                MyBase.SetField(dato, Value, dt740_483.ImportoPDSCreditoColumn.ColumnName)
                MyBase.Item(col) = dato
            End Set
        End Property

        Public ReadOnly Property ImportoPDSCredito(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim col As DataColumn = dt740_483.ImportoPDSCreditoColumn
                Dim dato As Object = MyBase.Item(col)
                Dim ris As Decimal = MyBase.GetFieldDec(dato, dt740_483.ImportoPDSCreditoColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(col), dato) Then MyBase.Item(col) = dato
                Return ris
            End Get
        End Property

        Public Property ILIN_Dest() As String
            Get
                Dim col As DataColumn = dt740_483.ILIN_DestColumn
                Dim dato As Object = MyBase.Item(col)
                Dim ris As String = MyBase.GetFieldString(dato, dt740_483.ILIN_DestColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(col), dato) Then MyBase.Item(col) = dato
                Return ris
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_483.ILIN_DestColumn
                Dim dato As Object = MyBase.Item(col)
                MyBase.SetField(dato, Value, dt740_483.ILIN_DestColumn.ColumnName)
                MyBase.Item(col) = dato
            End Set
        End Property

        Public Property IP_Dest() As String
            Get
                Dim col As DataColumn = dt740_483.IP_DestColumn
                Dim dato As Object = MyBase.Item(col)
                Dim ris As String = MyBase.GetFieldString(dato, dt740_483.IP_DestColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(col), dato) Then MyBase.Item(col) = dato
                Return ris
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_483.IP_DestColumn
                Dim dato As Object = MyBase.Item(col)
                MyBase.SetField(dato, Value, dt740_483.IP_DestColumn.ColumnName)
                MyBase.Item(col) = dato
            End Set
        End Property

        Public Property ImportoPDSAmount() As Decimal
            Get
                Dim col As DataColumn = dt740_483.ImportoPDSAmountColumn
                Dim dato As Object = MyBase.Item(col)
                Dim ris As Decimal = MyBase.GetFieldDec(dato, dt740_483.ImportoPDSAmountColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(col), dato) Then MyBase.Item(col) = dato
                Return ris
            End Get
            Set(ByVal Value As Decimal)
                Dim col As DataColumn = dt740_483.ImportoPDSAmountColumn
                Dim dato As Object = MyBase.Item(col)
                MyBase.SetField(dato, Value, dt740_483.ImportoPDSAmountColumn.ColumnName)
                MyBase.Item(col) = dato
            End Set
        End Property

        Public ReadOnly Property ImportoPDSAmount(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim col As DataColumn = dt740_483.ImportoPDSAmountColumn
                Dim dato As Object = MyBase.Item(col)
                Dim ris As Decimal = MyBase.GetFieldDec(dato, dt740_483.ImportoPDSAmountColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(col), dato) Then MyBase.Item(col) = dato
                Return ris
            End Get
        End Property

        Public Property ImportoPDSRecAmount() As Decimal
            Get
                Dim col As DataColumn = dt740_483.ImportoPDSRecAmountColumn
                Dim dato As Object = MyBase.Item(col)
                Dim ris As Decimal = MyBase.GetFieldDec(dato, dt740_483.ImportoPDSRecAmountColumn.ColumnName, False)
                If Not Object.Equals(MyBase.Item(col), dato) Then MyBase.Item(col) = dato
                Return ris
            End Get
            Set(ByVal Value As Decimal)
                Dim col As DataColumn = dt740_483.ImportoPDSRecAmountColumn
                Dim dato As Object = MyBase.Item(col)
                MyBase.SetField(dato, Value, dt740_483.ImportoPDSRecAmountColumn.ColumnName)
                MyBase.Item(col) = dato
            End Set
        End Property

        Public ReadOnly Property ImportoPDSRecAmount(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim col As DataColumn = dt740_483.ImportoPDSRecAmountColumn
                Dim dato As Object = MyBase.Item(col)
                Dim ris As Decimal = MyBase.GetFieldDec(dato, dt740_483.ImportoPDSRecAmountColumn.ColumnName, bolNegative)
                If Not Object.Equals(MyBase.Item(col), dato) Then MyBase.Item(col) = dato
                Return ris
            End Get
        End Property

        Public Property TipoNorma() As Short
            Get
                Dim col As DataColumn = dt740_483.TipoNormaColumn
                Dim dato As Object = MyBase.Item(col)
                Dim ris As Short = MyBase.GetFieldShort(dato, dt740_483.TipoNormaColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(col), dato) Then MyBase.Item(col) = dato
                Return ris
            End Get
            Set(ByVal Value As Short)
                Dim col As DataColumn = dt740_483.TipoNormaColumn
                Dim dato As Object = MyBase.Item(col)
                MyBase.SetField(dato, Value, dt740_483.TipoNormaColumn.ColumnName)
                MyBase.Item(col) = dato
            End Set
        End Property

        Public Property Anno() As String
            Get
                Dim col As DataColumn = dt740_483.AnnoColumn
                Dim dato As Object = MyBase.Item(col)
                Dim ris As String = MyBase.GetFieldString(dato, dt740_483.AnnoColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(col), dato) Then MyBase.Item(col) = dato
                Return ris
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_483.AnnoColumn
                Dim dato As Object = MyBase.Item(col)
                MyBase.SetField(dato, Value, dt740_483.AnnoColumn.ColumnName)
                MyBase.Item(col) = dato
            End Set
        End Property

        Public Property Numero() As String
            Get
                Dim col As DataColumn = dt740_483.NumeroColumn
                Dim dato As Object = MyBase.Item(col)
                Dim ris As String = MyBase.GetFieldString(dato, dt740_483.NumeroColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(col), dato) Then MyBase.Item(col) = dato
                Return ris
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_483.NumeroColumn
                Dim dato As Object = MyBase.Item(col)
                MyBase.SetField(dato, Value, dt740_483.NumeroColumn.ColumnName)
                MyBase.Item(col) = dato
            End Set
        End Property

        Public Property Articolo() As String
            Get
                Dim col As DataColumn = dt740_483.ArticoloColumn
                Dim dato As Object = MyBase.Item(col)
                Dim ris As String = MyBase.GetFieldString(dato, dt740_483.ArticoloColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(col), dato) Then MyBase.Item(col) = dato
                Return ris
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_483.ArticoloColumn
                Dim dato As Object = MyBase.Item(col)
                MyBase.SetField(dato, Value, dt740_483.ArticoloColumn.ColumnName)
                MyBase.Item(col) = dato
            End Set
        End Property

        Public Property Estensione() As Short
            Get
                Dim col As DataColumn = dt740_483.EstensioneColumn
                Dim dato As Object = MyBase.Item(col)
                Dim ris As Short = MyBase.GetFieldShort(dato, dt740_483.EstensioneColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(col), dato) Then MyBase.Item(col) = dato
                Return ris
            End Get
            Set(ByVal Value As Short)
                Dim col As DataColumn = dt740_483.EstensioneColumn
                Dim dato As Object = MyBase.Item(col)
                MyBase.SetField(dato, Value, dt740_483.EstensioneColumn.ColumnName)
                MyBase.Item(col) = dato
            End Set
        End Property

        Public Property Comma_Num() As String
            Get
                Dim col As DataColumn = dt740_483.Comma_NumColumn
                Dim dato As Object = MyBase.Item(col)
                Dim ris As String = MyBase.GetFieldString(dato, dt740_483.Comma_NumColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(col), dato) Then MyBase.Item(col) = dato
                Return ris
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_483.Comma_NumColumn
                Dim dato As Object = MyBase.Item(col)
                MyBase.SetField(dato, Value, dt740_483.Comma_NumColumn.ColumnName)
                MyBase.Item(col) = dato
            End Set
        End Property

        Public Property Comma_Est() As Short
            Get
                Dim col As DataColumn = dt740_483.Comma_EstColumn
                Dim dato As Object = MyBase.Item(col)
                Dim ris As Short = MyBase.GetFieldShort(dato, dt740_483.Comma_EstColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(col), dato) Then MyBase.Item(col) = dato
                Return ris
            End Get
            Set(ByVal Value As Short)
                Dim col As DataColumn = dt740_483.Comma_EstColumn
                Dim dato As Object = MyBase.Item(col)
                MyBase.SetField(dato, Value, dt740_483.Comma_EstColumn.ColumnName)
                MyBase.Item(col) = dato
            End Set
        End Property

        Public Property Comma_Let() As String
            Get
                Dim col As DataColumn = dt740_483.Comma_LetColumn
                Dim dato As Object = MyBase.Item(col)
                Dim ris As String = MyBase.GetFieldString(dato, dt740_483.Comma_LetColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(col), dato) Then MyBase.Item(col) = dato
                Return ris
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_483.Comma_LetColumn
                Dim dato As Object = MyBase.Item(col)
                MyBase.SetField(dato, Value, dt740_483.Comma_LetColumn.ColumnName)
                MyBase.Item(col) = dato
            End Set
        End Property

        Public Property CodAtt() As String
            Get
                Dim col As DataColumn = dt740_483.CodAttColumn
                Dim dato As Object = MyBase.Item(col)
                Dim ris As String = MyBase.GetFieldString(dato, dt740_483.CodAttColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(col), dato) Then MyBase.Item(col) = dato
                Return ris
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_483.CodAttColumn
                Dim dato As Object = MyBase.Item(col)
                MyBase.SetField(dato, Value, dt740_483.CodAttColumn.ColumnName)
                MyBase.Item(col) = dato
            End Set
        End Property

        Public Property Settore() As Short
            Get
                Dim col As DataColumn = dt740_483.SettoreColumn
                Dim dato As Object = MyBase.Item(col)
                Dim ris As Short = MyBase.GetFieldShort(dato, dt740_483.SettoreColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(col), dato) Then MyBase.Item(col) = dato
                Return ris
            End Get
            Set(ByVal Value As Short)
                Dim col As DataColumn = dt740_483.SettoreColumn
                Dim dato As Object = MyBase.Item(col)
                MyBase.SetField(dato, Value, dt740_483.SettoreColumn.ColumnName)
                MyBase.Item(col) = dato
            End Set
        End Property

        Public Property DataIni() As String
            Get
                Dim col As DataColumn = dt740_483.DataIniColumn
                Dim dato As Object = MyBase.Item(col)
                Dim ris As String = MyBase.GetFieldString(dato, dt740_483.DataIniColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(col), dato) Then MyBase.Item(col) = dato
                Return ris
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_483.DataIniColumn
                Dim dato As Object = MyBase.Item(col)
                MyBase.SetField(dato, Value, dt740_483.DataIniColumn.ColumnName)
                MyBase.Item(col) = dato
            End Set
        End Property

        Public Property DataFin() As String
            Get
                Dim col As DataColumn = dt740_483.DataFinColumn
                Dim dato As Object = MyBase.Item(col)
                Dim ris As String = MyBase.GetFieldString(dato, dt740_483.DataFinColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(col), dato) Then MyBase.Item(col) = dato
                Return ris
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_483.DataFinColumn
                Dim dato As Object = MyBase.Item(col)
                MyBase.SetField(dato, Value, dt740_483.DataFinColumn.ColumnName)
                MyBase.Item(col) = dato
            End Set
        End Property

        Public Property TipologiaCosti() As Short
            Get
                Dim col As DataColumn = dt740_483.TipologiaCostiColumn
                Dim dato As Object = MyBase.Item(col)
                Dim ris As Short = MyBase.GetFieldShort(dato, dt740_483.TipologiaCostiColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(col), dato) Then MyBase.Item(col) = dato
                Return ris
            End Get
            Set(ByVal Value As Short)
                Dim col As DataColumn = dt740_483.TipologiaCostiColumn
                Dim dato As Object = MyBase.Item(col)
                MyBase.SetField(dato, Value, dt740_483.TipologiaCostiColumn.ColumnName)
                MyBase.Item(col) = dato
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Dim col As DataColumn = dt740_483.Sys_NumArcColumn
                Dim dato As Object = MyBase.Item(col)
                Dim ris As String = MyBase.GetFieldString(dato, dt740_483.Sys_NumArcColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(col), dato) Then MyBase.Item(col) = dato
                Return ris
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_483.Sys_NumArcColumn
                Dim dato As Object = MyBase.Item(col)
                MyBase.SetField(dato, Value, dt740_483.Sys_NumArcColumn.ColumnName)
                MyBase.Item(col) = dato
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Dim col As DataColumn = dt740_483.Sys_IdentityColumn
                Dim dato As Object = MyBase.Item(col)
                Dim ris As Integer = MyBase.GetFieldInt(dato, dt740_483.Sys_IdentityColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(col), dato) Then MyBase.Item(col) = dato
                Return ris
            End Get
            Set(ByVal Value As Integer)
                Dim col As DataColumn = dt740_483.Sys_IdentityColumn
                Dim dato As Object = MyBase.Item(col)
                MyBase.SetField(dato, Value, dt740_483.Sys_IdentityColumn.ColumnName)
                MyBase.Item(col) = dato
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Dim col As DataColumn = dt740_483.Sys_NumDicColumn
                Dim dato As Object = MyBase.Item(col)
                Dim ris As Integer = MyBase.GetFieldInt(dato, dt740_483.Sys_NumDicColumn.ColumnName)
                If Not Object.Equals(MyBase.Item(col), dato) Then MyBase.Item(col) = dato
                Return ris
            End Get
            Set(ByVal Value As Integer)
                Dim col As DataColumn = dt740_483.Sys_NumDicColumn
                Dim dato As Object = MyBase.Item(col)
                MyBase.SetField(dato, Value, dt740_483.Sys_NumDicColumn.ColumnName)
                MyBase.Item(col) = dato
            End Set
        End Property

    End Class

#End Region

End Class
