Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_482
    Inherits DataSetBase

    'Dichiarazione delle variabili di tabella.
    Private dt740_482 As _740_482DataTable

#Region "Costruttore"
    Public Sub New()
        '****************************************************
        ' Inizializzazione oggetto
        '****************************************************
        MyBase.New()

        InitClass()
    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        '****************************************************************************************************************************************
        ' Inizializzazione oggetto; questo metodo viene richiamato nelle operazioni di deserializzazione (es: nella comunicazione remota).
        '****************************************************************************************************************************************
        MyBase.New(info, context)

        ' Recupera lo schema del DB
        Dim schema As String

        schema = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        If Not schema Is Nothing Then
            'creo una copia dei dati e della struttura
            Dim dataSet As New System.Data.DataSet
            dataSet.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(schema)))

            'riallineo gli schemi; basato sullo schema attuale del dataset tipizzato, 
            'e lo schema appena letto dal flusso di serializzazione
            If Not dataSet.Tables("740_482") Is Nothing Then Me.Tables.Add(New _740_482DataTable(dataSet.Tables("740_482")))

            'ricircolo le proprietà del dataset
            MyBase.DataSetName = dataSet.DataSetName
            MyBase.EnforceConstraints = dataSet.EnforceConstraints
            'aggiungo le relazioni
            MyBase.Merge(dataSet, False, System.Data.MissingSchemaAction.Add)
            ' inizializzazione delle variabili interne
            InitVars()
        Else
            InitClass()
        End If

        'Carico i dati serializzati delle tabelle
        Call MyBase.GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()
        '*************************************************************
        'Metodo di inizializzazione delle proprietà delle variabili;
        'viene richiamato nelle operazioni di clonazione, 
        '*************************************************************

        'Inizializzazione delle variabili della tabella 740_482
        Me.dt740_482 = CType(Me.Tables("740_482"), _740_482DataTable)

        If Not dt740_482 Is Nothing Then Me.dt740_482.InitVars()

    End Sub

    '****************************************************
    ' Viene richiamata nel costruttore
    '****************************************************
    Private Sub InitClass()
        '****************************************************
        ' Creazione oggetto
        '****************************************************

        MyBase.DataSetName = "ds740_482"
        MyBase.EnforceConstraints = True

        'Creazione della tabella 740_482
        dt740_482 = New _740_482DataTable()
        MyBase.Tables.Add(dt740_482)
    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean

        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean

        Return False
    End Function

    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase

        For Each dt As DataTable In Tables
            If Object.Equals(dt.GetType(), objtype) Then
                Return dt
            End If
        Next

        Return Nothing
    End Function
#End Region

#Region "Properties Table"
    '----------------------------------------------------
    'Tabella  : 740_482
    '----------------------------------------------------
    Public ReadOnly Property _740_482() As _740_482DataTable
        Get
            Return Me.dt740_482
        End Get
    End Property

#End Region

#Region "Funzionalità di base del DataSet"

    Public Overrides Function Clone() As DataSet
        '*************************************************************
        ' Replica della struttura del dataset
        '*************************************************************
        Dim cln As ds740_482 = CType(MyBase.Clone, ds740_482)
        cln.InitVars()
        Return cln

    End Function

#End Region

#Region "definizione Tabella 740_482"

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_482DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

#Region "Defizione delle colonne"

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
        Private dcAnno As DataColumn
        Private dcNumero As DataColumn
        Private dcArticolo As DataColumn
        Private dcComma_Num As DataColumn
        Private dcComma_Let As DataColumn
        Private dcCodAtt As DataColumn
        Private dcDataIni As DataColumn
        Private dcDataFin As DataColumn
        Private dcTipoNorma2 As DataColumn
        Private dcEstensione2 As DataColumn
        Private dcComma_Est2 As DataColumn
        Private dcSettore2 As DataColumn
        Private dcTipologiaCosti2 As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

#End Region

#Region "Costruttore"

        Friend Sub New()
            MyBase.New("740_482")
            InitClass()

            ' *** Commentare questa riga (nomeDB di default) per alcune tabelle se si vuole utilizzare il parametro NomeDataBase (se tabella esterna) ***
            MyBase.NomeDatabase = "TELROTRO-2025"
            MyBase.YearForDbUnico = "2025"
            ' **********************************




            ' *** Commentare questa riga (schema di default) per alcune tabelle se si vuole utilizzare il parametro Schema (se tabella esterna) ***
            MyBase.Schema = ""
            ' ********************************

            'Ordine di aggiornamento =10 rappresenta aggiornamento con priorità alta: viene eseguito 
            '                                    come primo aggiornamento. è usato per mpr_tabelle
            'Ordine di aggiornamento =0 rappresenta la tupla standard 
            '                           come ordine standard si assegnano tutte le altre tabelle
            'Ordine di aggiornamento =-1 rappresenta aggiornamento con priorità bassa: viene eseguito 
            '                                    come primo aggiornamento. è usato per mpr_setting
            MyBase.OrdineAggiornamento = 0

            MyBase.ProgramNs = "daltadex"
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            ' *** Commentare questa riga (nomeDB di default) per alcune tabelle se si vuole utilizzare il parametro NomeDataBase (se tabella esterna) ***
            MyBase.NomeDatabase = "TELROTRO-2025"
            MyBase.YearForDbUnico = "2025"
            ' **********************************


            ' *** Commentare questa riga (schema di default) per alcune tabelle se si vuole utilizzare il parametro Schema (se tabella esterna) ***
            MyBase.Schema = ""
            ' ********************************
            'Ordine di aggiornamento =10 rappresenta aggiornamento con priorità alta: viene eseguito
            '                                    come primo aggiornamento. è usato per mpr_tabelle
            'Ordine di aggiornamento =0 rappresenta la tupla standard
            '                           come ordine standard si assegnano tutte le altre tabelle
            'Ordine di aggiornamento =-1 rappresenta aggiornamento con priorità bassa: viene eseguito
            '                                    come primo aggiornamento. è usato per mpr_setting
            MyBase.OrdineAggiornamento = 0

            MyBase.ProgramNs = "daltadex"
        End Sub

#End Region

#Region "Initializza Variabili"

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
            Me.dcAnno = MyBase.Columns("Anno")
            Me.dcNumero = MyBase.Columns("Numero")
            Me.dcArticolo = MyBase.Columns("Articolo")
            Me.dcComma_Num = MyBase.Columns("Comma_Num")
            Me.dcComma_Let = MyBase.Columns("Comma_Let")
            Me.dcCodAtt = MyBase.Columns("CodAtt")
            Me.dcDataIni = MyBase.Columns("DataIni")
            Me.dcDataFin = MyBase.Columns("DataFin")
            Me.dcTipoNorma2 = MyBase.Columns("TipoNorma2")
            Me.dcEstensione2 = MyBase.Columns("Estensione2")
            Me.dcComma_Est2 = MyBase.Columns("Comma_Est2")
            Me.dcSettore2 = MyBase.Columns("Settore2")
            Me.dcTipologiaCosti2 = MyBase.Columns("TipologiaCosti2")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

#End Region

#Region "Initializza Classe"

        Private Sub InitClass()

            'inizializzazione delle colonne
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

            Me.dcImportoRedditi = New DataColumn("ImportoRedditi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImportoRedditi)

            Me.dcImportoPDSCredito = New DataColumn("ImportoPDSCredito", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImportoPDSCredito)

            Me.dcILIN_Dest = New DataColumn("ILIN_Dest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcILIN_Dest.MaxLength = 3
            MyBase.Columns.Add(Me.dcILIN_Dest)

            Me.dcIP_Dest = New DataColumn("IP_Dest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcIP_Dest.MaxLength = 3
            MyBase.Columns.Add(Me.dcIP_Dest)

            Me.dcImportoPDSAmount = New DataColumn("ImportoPDSAmount", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImportoPDSAmount)

            Me.dcImportoPDSRecAmount = New DataColumn("ImportoPDSRecAmount", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImportoPDSRecAmount)

            Me.dcAnno = New DataColumn("Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnno.MaxLength = 4
            MyBase.Columns.Add(Me.dcAnno)

            Me.dcNumero = New DataColumn("Numero", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumero.MaxLength = 5
            MyBase.Columns.Add(Me.dcNumero)

            Me.dcArticolo = New DataColumn("Articolo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcArticolo.MaxLength = 5
            MyBase.Columns.Add(Me.dcArticolo)

            Me.dcComma_Num = New DataColumn("Comma_Num", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComma_Num.MaxLength = 5
            MyBase.Columns.Add(Me.dcComma_Num)

            Me.dcComma_Let = New DataColumn("Comma_Let", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComma_Let.MaxLength = 5
            MyBase.Columns.Add(Me.dcComma_Let)

            Me.dcCodAtt = New DataColumn("CodAtt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodAtt.MaxLength = 6
            MyBase.Columns.Add(Me.dcCodAtt)

            Me.dcDataIni = New DataColumn("DataIni", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDataIni.MaxLength = 8
            MyBase.Columns.Add(Me.dcDataIni)

            Me.dcDataFin = New DataColumn("DataFin", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDataFin.MaxLength = 8
            MyBase.Columns.Add(Me.dcDataFin)

            Me.dcTipoNorma2 = New DataColumn("TipoNorma2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTipoNorma2)

            Me.dcEstensione2 = New DataColumn("Estensione2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcEstensione2)

            Me.dcComma_Est2 = New DataColumn("Comma_Est2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcComma_Est2)

            Me.dcSettore2 = New DataColumn("Settore2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSettore2)

            Me.dcTipologiaCosti2 = New DataColumn("TipologiaCosti2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTipologiaCosti2)

            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)

            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)

            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)


            'definizione del vincolo di chiave primaria
            MyBase.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_482", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc, Me.dcSys_Identity}, True))

        End Sub

#End Region

#Region "Properties di colonna"

        '----------------------------------------------------
        'Colonna : FLAG
        '----------------------------------------------------
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property

        '----------------------------------------------------
        'Colonna : DatVar
        '----------------------------------------------------
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property

        '----------------------------------------------------
        'Colonna : OraVar
        '----------------------------------------------------
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property

        '----------------------------------------------------
        'Colonna : FlagEdit
        '----------------------------------------------------
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property

        '----------------------------------------------------
        'Colonna primary key : ChiavePadreDic
        '----------------------------------------------------
        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property

        '----------------------------------------------------
        'Colonna primary key : ChiavePadreCustom
        '----------------------------------------------------
        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property

        '----------------------------------------------------
        'Colonna primary key : ChiaveCustom
        '----------------------------------------------------
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        '----------------------------------------------------
        'Colonna primary key : ChiaveMov
        '----------------------------------------------------
        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return Me.dcChiaveMov
            End Get
        End Property

        '----------------------------------------------------
        'Colonna : CheckRigo
        '----------------------------------------------------
        Public ReadOnly Property CheckRigoColumn() As DataColumn
            Get
                Return Me.dcCheckRigo
            End Get
        End Property

        '----------------------------------------------------
        'Colonna : Rigo
        '----------------------------------------------------
        Public ReadOnly Property RigoColumn() As DataColumn
            Get
                Return Me.dcRigo
            End Get
        End Property

        '----------------------------------------------------
        'Colonna : ImportoRedditi
        '----------------------------------------------------
        Public ReadOnly Property ImportoRedditiColumn() As DataColumn
            Get
                Return Me.dcImportoRedditi
            End Get
        End Property

        '----------------------------------------------------
        'Colonna : ImportoPDSCredito
        '----------------------------------------------------
        Public ReadOnly Property ImportoPDSCreditoColumn() As DataColumn
            Get
                Return Me.dcImportoPDSCredito
            End Get
        End Property

        '----------------------------------------------------
        'Colonna : ILIN_Dest
        '----------------------------------------------------
        Public ReadOnly Property ILIN_DestColumn() As DataColumn
            Get
                Return Me.dcILIN_Dest
            End Get
        End Property

        '----------------------------------------------------
        'Colonna : IP_Dest
        '----------------------------------------------------
        Public ReadOnly Property IP_DestColumn() As DataColumn
            Get
                Return Me.dcIP_Dest
            End Get
        End Property

        '----------------------------------------------------
        'Colonna : ImportoPDSAmount
        '----------------------------------------------------
        Public ReadOnly Property ImportoPDSAmountColumn() As DataColumn
            Get
                Return Me.dcImportoPDSAmount
            End Get
        End Property

        '----------------------------------------------------
        'Colonna : ImportoPDSRecAmount
        '----------------------------------------------------
        Public ReadOnly Property ImportoPDSRecAmountColumn() As DataColumn
            Get
                Return Me.dcImportoPDSRecAmount
            End Get
        End Property

        '----------------------------------------------------
        'Colonna : Anno
        '----------------------------------------------------
        Public ReadOnly Property AnnoColumn() As DataColumn
            Get
                Return Me.dcAnno
            End Get
        End Property

        '----------------------------------------------------
        'Colonna : Numero
        '----------------------------------------------------
        Public ReadOnly Property NumeroColumn() As DataColumn
            Get
                Return Me.dcNumero
            End Get
        End Property

        '----------------------------------------------------
        'Colonna : Articolo
        '----------------------------------------------------
        Public ReadOnly Property ArticoloColumn() As DataColumn
            Get
                Return Me.dcArticolo
            End Get
        End Property

        '----------------------------------------------------
        'Colonna : Comma_Num
        '----------------------------------------------------
        Public ReadOnly Property Comma_NumColumn() As DataColumn
            Get
                Return Me.dcComma_Num
            End Get
        End Property

        '----------------------------------------------------
        'Colonna : Comma_Let
        '----------------------------------------------------
        Public ReadOnly Property Comma_LetColumn() As DataColumn
            Get
                Return Me.dcComma_Let
            End Get
        End Property

        '----------------------------------------------------
        'Colonna : CodAtt
        '----------------------------------------------------
        Public ReadOnly Property CodAttColumn() As DataColumn
            Get
                Return Me.dcCodAtt
            End Get
        End Property

        '----------------------------------------------------
        'Colonna : DataIni
        '----------------------------------------------------
        Public ReadOnly Property DataIniColumn() As DataColumn
            Get
                Return Me.dcDataIni
            End Get
        End Property

        '----------------------------------------------------
        'Colonna : DataFin
        '----------------------------------------------------
        Public ReadOnly Property DataFinColumn() As DataColumn
            Get
                Return Me.dcDataFin
            End Get
        End Property

        '----------------------------------------------------
        'Colonna : TipoNorma2
        '----------------------------------------------------
        Public ReadOnly Property TipoNorma2Column() As DataColumn
            Get
                Return Me.dcTipoNorma2
            End Get
        End Property

        '----------------------------------------------------
        'Colonna : Estensione2
        '----------------------------------------------------
        Public ReadOnly Property Estensione2Column() As DataColumn
            Get
                Return Me.dcEstensione2
            End Get
        End Property

        '----------------------------------------------------
        'Colonna : Comma_Est2
        '----------------------------------------------------
        Public ReadOnly Property Comma_Est2Column() As DataColumn
            Get
                Return Me.dcComma_Est2
            End Get
        End Property

        '----------------------------------------------------
        'Colonna : Settore2
        '----------------------------------------------------
        Public ReadOnly Property Settore2Column() As DataColumn
            Get
                Return Me.dcSettore2
            End Get
        End Property

        '----------------------------------------------------
        'Colonna : TipologiaCosti2
        '----------------------------------------------------
        Public ReadOnly Property TipologiaCosti2Column() As DataColumn
            Get
                Return Me.dcTipologiaCosti2
            End Get
        End Property

        '----------------------------------------------------
        'Colonna primary key : Sys_NumArc
        '----------------------------------------------------
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property

        '----------------------------------------------------
        'Colonna primary key : Sys_Identity
        '----------------------------------------------------
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        '----------------------------------------------------
        'Colonna : Sys_NumDic
        '----------------------------------------------------
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

#End Region

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_482Row
            Get
                Return CType(Me.Rows(index), _740_482Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            '*************************************************************
            ' Replica della struttura del DataTable
            '*************************************************************
            Dim cln As _740_482DataTable = CType(MyBase.Clone, _740_482DataTable)
            cln.InitVars()
            Return cln

        End Function

        Public Function New_740_482Row() As _740_482Row
            Return CType(Me.NewRow, _740_482Row)
        End Function

        Public Sub Remove_740_482Row(ByVal row As _740_482Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_740_482Row(ByVal row As _740_482Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_482Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_482Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_482Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc, Sys_Identity}), _740_482Row)
        End Function
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_482Row
        Inherits DataRowBase

#Region "Dichiarazione variabili e costruttore"


        Private dt740_482 As _740_482DataTable

#End Region

#Region "Costruttore"

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_482 = CType(Me.Table, _740_482DataTable)
        End Sub

#End Region

#Region "PROPERTIES DI COLONNA"


        '*************************************************************
        ' Definizione della proprietà Colonna senza DBNull (campo chiave)
        '*************************************************************


        '*************************************************************
        ' Definizione della proprietà Colonna
        ' Se valore nullo, nel recordset viene
        ' inserita una striga vuota
        '*************************************************************

        '*************************************************************
        '("FLAG")
        '*************************************************************
        Public Property FLAG() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_482.FLAGColumn), Me.dt740_482.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(MyBase.Item(Me.dt740_482.FLAGColumn), Value, Me.dt740_482.FLAGColumn.ColumnName)
            End Set
        End Property

        '*************************************************************
        ' Definizione della proprietà Colonna
        ' Se valore nullo, nel recordset viene
        ' inserita una striga vuota
        '*************************************************************

        '*************************************************************
        '("DatVar")
        '*************************************************************
        Public Property DatVar() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_482.DatVarColumn), Me.dt740_482.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(MyBase.Item(Me.dt740_482.DatVarColumn), Value, Me.dt740_482.DatVarColumn.ColumnName)
            End Set
        End Property

        '*************************************************************
        ' Definizione della proprietà Colonna
        ' Se valore nullo, nel recordset viene
        ' inserita una striga vuota
        '*************************************************************

        '*************************************************************
        '("OraVar")
        '*************************************************************
        Public Property OraVar() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_482.OraVarColumn), Me.dt740_482.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(MyBase.Item(Me.dt740_482.OraVarColumn), Value, Me.dt740_482.OraVarColumn.ColumnName)
            End Set
        End Property

        '*************************************************************
        ' Definizione della proprietà Colonna
        ' Se valore nullo, nel recordset viene
        ' inserita una striga vuota
        '*************************************************************

        '*************************************************************
        '("FlagEdit")
        '*************************************************************
        Public Property FlagEdit() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_482.FlagEditColumn), Me.dt740_482.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(MyBase.Item(Me.dt740_482.FlagEditColumn), Value, Me.dt740_482.FlagEditColumn.ColumnName)
            End Set
        End Property

        '*************************************************************
        ' Definizione della proprietà Colonna
        ' Se valore nullo, nel recordset viene
        ' inserita una striga vuota
        '*************************************************************

        '*************************************************************
        '("ChiavePadreDic")
        '*************************************************************
        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_482.ChiavePadreDicColumn), Me.dt740_482.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(MyBase.Item(Me.dt740_482.ChiavePadreDicColumn), Value, Me.dt740_482.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        '*************************************************************
        ' Definizione della proprietà Colonna
        ' Se valore nullo, nel recordset viene
        ' inserita una striga vuota
        '*************************************************************

        '*************************************************************
        '("ChiavePadreCustom")
        '*************************************************************
        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_482.ChiavePadreCustomColumn), Me.dt740_482.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(MyBase.Item(Me.dt740_482.ChiavePadreCustomColumn), Value, Me.dt740_482.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        '*************************************************************
        ' Definizione della proprietà Colonna
        ' Se valore nullo, nel recordset viene
        ' inserita una striga vuota
        '*************************************************************

        '*************************************************************
        '("ChiaveCustom")
        '*************************************************************
        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_482.ChiaveCustomColumn), Me.dt740_482.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(MyBase.Item(Me.dt740_482.ChiaveCustomColumn), Value, Me.dt740_482.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        '*************************************************************
        ' Definizione della proprietà Colonna
        ' Se valore nullo, nel recordset viene
        ' inserita una striga vuota
        '*************************************************************

        '*************************************************************
        '("ChiaveMov")
        '*************************************************************
        Public Property ChiaveMov() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_482.ChiaveMovColumn), Me.dt740_482.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(MyBase.Item(Me.dt740_482.ChiaveMovColumn), Value, Me.dt740_482.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        '*************************************************************
        ' Definizione della proprietà Colonna
        ' Se valore nullo, nel recordset viene
        ' inserita una striga vuota
        '*************************************************************

        '*************************************************************
        '("CheckRigo")
        '*************************************************************
        Public Property CheckRigo() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_482.CheckRigoColumn), Me.dt740_482.CheckRigoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(MyBase.Item(Me.dt740_482.CheckRigoColumn), Value, Me.dt740_482.CheckRigoColumn.ColumnName)
            End Set
        End Property

        '*************************************************************
        ' Definizione della proprietà Colonna
        ' Se valore nullo, nel recordset viene
        ' inserita una striga vuota
        '*************************************************************

        '*************************************************************
        '("Rigo")
        '*************************************************************
        Public Property Rigo() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_482.RigoColumn), Me.dt740_482.RigoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(MyBase.Item(Me.dt740_482.RigoColumn), Value, Me.dt740_482.RigoColumn.ColumnName)
            End Set
        End Property

        '*************************************************************
        ' Definizione della proprietà Colonna
        ' Passando come parametro True, una cifra negativa
        ' avrà il segno meno "(" -1234 ")" se false questo viene eluso
        ' Se valore nullo, viene restituito 0
        '*************************************************************

        '*************************************************************
        '("ImportoRedditi")
        '*************************************************************
        Public Property ImportoRedditi() As Decimal
            Get
                Return GetFieldDec(MyBase.Item(Me.dt740_482.ImportoRedditiColumn), Me.dt740_482.ImportoRedditiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(MyBase.Item(Me.dt740_482.ImportoRedditiColumn), Value, Me.dt740_482.ImportoRedditiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImportoRedditi(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(MyBase.Item(Me.dt740_482.ImportoRedditiColumn), Me.dt740_482.ImportoRedditiColumn.ColumnName, bolNegative)
            End Get
        End Property

        '*************************************************************
        ' Definizione della proprietà Colonna
        ' Passando come parametro True, una cifra negativa
        ' avrà il segno meno "(" -1234 ")" se false questo viene eluso
        ' Se valore nullo, viene restituito 0
        '*************************************************************

        '*************************************************************
        '("ImportoPDSCredito")
        '*************************************************************
        Public Property ImportoPDSCredito() As Decimal
            Get
                Return GetFieldDec(MyBase.Item(Me.dt740_482.ImportoPDSCreditoColumn), Me.dt740_482.ImportoPDSCreditoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(MyBase.Item(Me.dt740_482.ImportoPDSCreditoColumn), Value, Me.dt740_482.ImportoPDSCreditoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImportoPDSCredito(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(MyBase.Item(Me.dt740_482.ImportoPDSCreditoColumn), Me.dt740_482.ImportoPDSCreditoColumn.ColumnName, bolNegative)
            End Get
        End Property

        '*************************************************************
        ' Definizione della proprietà Colonna
        ' Se valore nullo, nel recordset viene
        ' inserita una striga vuota
        '*************************************************************

        '*************************************************************
        '("ILIN_Dest")
        '*************************************************************
        Public Property ILIN_Dest() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_482.ILIN_DestColumn), Me.dt740_482.ILIN_DestColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(MyBase.Item(Me.dt740_482.ILIN_DestColumn), Value, Me.dt740_482.ILIN_DestColumn.ColumnName)
            End Set
        End Property

        '*************************************************************
        ' Definizione della proprietà Colonna
        ' Se valore nullo, nel recordset viene
        ' inserita una striga vuota
        '*************************************************************

        '*************************************************************
        '("IP_Dest")
        '*************************************************************
        Public Property IP_Dest() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_482.IP_DestColumn), Me.dt740_482.IP_DestColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(MyBase.Item(Me.dt740_482.IP_DestColumn), Value, Me.dt740_482.IP_DestColumn.ColumnName)
            End Set
        End Property

        '*************************************************************
        ' Definizione della proprietà Colonna
        ' Passando come parametro True, una cifra negativa
        ' avrà il segno meno "(" -1234 ")" se false questo viene eluso
        ' Se valore nullo, viene restituito 0
        '*************************************************************

        '*************************************************************
        '("ImportoPDSAmount")
        '*************************************************************
        Public Property ImportoPDSAmount() As Decimal
            Get
                Return GetFieldDec(MyBase.Item(Me.dt740_482.ImportoPDSAmountColumn), Me.dt740_482.ImportoPDSAmountColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(MyBase.Item(Me.dt740_482.ImportoPDSAmountColumn), Value, Me.dt740_482.ImportoPDSAmountColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImportoPDSAmount(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(MyBase.Item(Me.dt740_482.ImportoPDSAmountColumn), Me.dt740_482.ImportoPDSAmountColumn.ColumnName, bolNegative)
            End Get
        End Property

        '*************************************************************
        ' Definizione della proprietà Colonna
        ' Passando come parametro True, una cifra negativa
        ' avrà il segno meno "(" -1234 ")" se false questo viene eluso
        ' Se valore nullo, viene restituito 0
        '*************************************************************

        '*************************************************************
        '("ImportoPDSRecAmount")
        '*************************************************************
        Public Property ImportoPDSRecAmount() As Decimal
            Get
                Return GetFieldDec(MyBase.Item(Me.dt740_482.ImportoPDSRecAmountColumn), Me.dt740_482.ImportoPDSRecAmountColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(MyBase.Item(Me.dt740_482.ImportoPDSRecAmountColumn), Value, Me.dt740_482.ImportoPDSRecAmountColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImportoPDSRecAmount(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(MyBase.Item(Me.dt740_482.ImportoPDSRecAmountColumn), Me.dt740_482.ImportoPDSRecAmountColumn.ColumnName, bolNegative)
            End Get
        End Property

        '*************************************************************
        ' Definizione della proprietà Colonna
        ' Se valore nullo, nel recordset viene
        ' inserita una striga vuota
        '*************************************************************

        '*************************************************************
        '("Anno")
        '*************************************************************
        Public Property Anno() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_482.AnnoColumn), Me.dt740_482.AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(MyBase.Item(Me.dt740_482.AnnoColumn), Value, Me.dt740_482.AnnoColumn.ColumnName)
            End Set
        End Property

        '*************************************************************
        ' Definizione della proprietà Colonna
        ' Se valore nullo, nel recordset viene
        ' inserita una striga vuota
        '*************************************************************

        '*************************************************************
        '("Numero")
        '*************************************************************
        Public Property Numero() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_482.NumeroColumn), Me.dt740_482.NumeroColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(MyBase.Item(Me.dt740_482.NumeroColumn), Value, Me.dt740_482.NumeroColumn.ColumnName)
            End Set
        End Property

        '*************************************************************
        ' Definizione della proprietà Colonna
        ' Se valore nullo, nel recordset viene
        ' inserita una striga vuota
        '*************************************************************

        '*************************************************************
        '("Articolo")
        '*************************************************************
        Public Property Articolo() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_482.ArticoloColumn), Me.dt740_482.ArticoloColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(MyBase.Item(Me.dt740_482.ArticoloColumn), Value, Me.dt740_482.ArticoloColumn.ColumnName)
            End Set
        End Property

        '*************************************************************
        ' Definizione della proprietà Colonna
        ' Se valore nullo, nel recordset viene
        ' inserita una striga vuota
        '*************************************************************

        '*************************************************************
        '("Comma_Num")
        '*************************************************************
        Public Property Comma_Num() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_482.Comma_NumColumn), Me.dt740_482.Comma_NumColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(MyBase.Item(Me.dt740_482.Comma_NumColumn), Value, Me.dt740_482.Comma_NumColumn.ColumnName)
            End Set
        End Property

        '*************************************************************
        ' Definizione della proprietà Colonna
        ' Se valore nullo, nel recordset viene
        ' inserita una striga vuota
        '*************************************************************

        '*************************************************************
        '("Comma_Let")
        '*************************************************************
        Public Property Comma_Let() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_482.Comma_LetColumn), Me.dt740_482.Comma_LetColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(MyBase.Item(Me.dt740_482.Comma_LetColumn), Value, Me.dt740_482.Comma_LetColumn.ColumnName)
            End Set
        End Property

        '*************************************************************
        ' Definizione della proprietà Colonna
        ' Se valore nullo, nel recordset viene
        ' inserita una striga vuota
        '*************************************************************

        '*************************************************************
        '("CodAtt")
        '*************************************************************
        Public Property CodAtt() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_482.CodAttColumn), Me.dt740_482.CodAttColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(MyBase.Item(Me.dt740_482.CodAttColumn), Value, Me.dt740_482.CodAttColumn.ColumnName)
            End Set
        End Property

        '*************************************************************
        ' Definizione della proprietà Colonna
        ' Se valore nullo, nel recordset viene
        ' inserita una striga vuota
        '*************************************************************

        '*************************************************************
        '("DataIni")
        '*************************************************************
        Public Property DataIni() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_482.DataIniColumn), Me.dt740_482.DataIniColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(MyBase.Item(Me.dt740_482.DataIniColumn), Value, Me.dt740_482.DataIniColumn.ColumnName)
            End Set
        End Property

        '*************************************************************
        ' Definizione della proprietà Colonna
        ' Se valore nullo, nel recordset viene
        ' inserita una striga vuota
        '*************************************************************

        '*************************************************************
        '("DataFin")
        '*************************************************************
        Public Property DataFin() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_482.DataFinColumn), Me.dt740_482.DataFinColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(MyBase.Item(Me.dt740_482.DataFinColumn), Value, Me.dt740_482.DataFinColumn.ColumnName)
            End Set
        End Property

        '*************************************************************
        ' Definizione della proprietà Colonna
        ' Se valore nullo, verrà restituito 0
        '*************************************************************

        '*************************************************************
        '("TipoNorma2")
        '*************************************************************
        Public Property TipoNorma2() As Short
            Get
                Return GetFieldShort(MyBase.Item(Me.dt740_482.TipoNorma2Column), Me.dt740_482.TipoNorma2Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(MyBase.Item(Me.dt740_482.TipoNorma2Column), Value, Me.dt740_482.TipoNorma2Column.ColumnName)
            End Set
        End Property

        '*************************************************************
        ' Definizione della proprietà Colonna
        ' Se valore nullo, verrà restituito 0
        '*************************************************************

        '*************************************************************
        '("Estensione2")
        '*************************************************************
        Public Property Estensione2() As Short
            Get
                Return GetFieldShort(MyBase.Item(Me.dt740_482.Estensione2Column), Me.dt740_482.Estensione2Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(MyBase.Item(Me.dt740_482.Estensione2Column), Value, Me.dt740_482.Estensione2Column.ColumnName)
            End Set
        End Property

        '*************************************************************
        ' Definizione della proprietà Colonna
        ' Se valore nullo, verrà restituito 0
        '*************************************************************

        '*************************************************************
        '("Comma_Est2")
        '*************************************************************
        Public Property Comma_Est2() As Short
            Get
                Return GetFieldShort(MyBase.Item(Me.dt740_482.Comma_Est2Column), Me.dt740_482.Comma_Est2Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(MyBase.Item(Me.dt740_482.Comma_Est2Column), Value, Me.dt740_482.Comma_Est2Column.ColumnName)
            End Set
        End Property

        '*************************************************************
        ' Definizione della proprietà Colonna
        ' Se valore nullo, verrà restituito 0
        '*************************************************************

        '*************************************************************
        '("Settore2")
        '*************************************************************
        Public Property Settore2() As Short
            Get
                Return GetFieldShort(MyBase.Item(Me.dt740_482.Settore2Column), Me.dt740_482.Settore2Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(MyBase.Item(Me.dt740_482.Settore2Column), Value, Me.dt740_482.Settore2Column.ColumnName)
            End Set
        End Property

        '*************************************************************
        ' Definizione della proprietà Colonna
        ' Se valore nullo, verrà restituito 0
        '*************************************************************

        '*************************************************************
        '("TipologiaCosti2")
        '*************************************************************
        Public Property TipologiaCosti2() As Short
            Get
                Return GetFieldShort(MyBase.Item(Me.dt740_482.TipologiaCosti2Column), Me.dt740_482.TipologiaCosti2Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(MyBase.Item(Me.dt740_482.TipologiaCosti2Column), Value, Me.dt740_482.TipologiaCosti2Column.ColumnName)
            End Set
        End Property

        '*************************************************************
        ' Definizione della proprietà Colonna
        ' Se valore nullo, nel recordset viene
        ' inserita una striga vuota
        '*************************************************************

        '*************************************************************
        '("Sys_NumArc")
        '*************************************************************
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_482.Sys_NumArcColumn), Me.dt740_482.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(MyBase.Item(Me.dt740_482.Sys_NumArcColumn), Value, Me.dt740_482.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        '*************************************************************
        ' Definizione della proprietà Colonna senza DBNull (campo chiave)
        '*************************************************************

        '*************************************************************
        ' Definizione della proprietà Colonna
        ' Se valore nullo, verrà restituito 0
        '*************************************************************

        '*************************************************************
        '("Sys_Identity")
        '*************************************************************
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(MyBase.Item(Me.dt740_482.Sys_IdentityColumn), Me.dt740_482.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(MyBase.Item(Me.dt740_482.Sys_IdentityColumn), Value, Me.dt740_482.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        '*************************************************************
        ' Definizione della proprietà Colonna
        ' Se valore nullo, verrà restituito 0
        '*************************************************************

        '*************************************************************
        '("Sys_NumDic")
        '*************************************************************
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(MyBase.Item(Me.dt740_482.Sys_NumDicColumn), Me.dt740_482.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(MyBase.Item(Me.dt740_482.Sys_NumDicColumn), Value, Me.dt740_482.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class

#End Region

End Class
