' Defines a typed DataSet that holds one table named "740_152" and keeps its column objects in
' private fields for direct access. A new instance builds the table through InitClass. A
' deserialized instance instead reads the XML schema stored under "XmlSchema", wraps the matching
' table in the typed class, merges the schema in and then calls InitVars. InitVars binds the outer
' table field and, through the table's own InitVars, the column fields by name. Clone ends with
' the same InitVars step, so any path that replaces the table or its columns must do the same, or
' the cached fields keep pointing at objects the dataset no longer holds.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System
Imports System.Data
<Serializable(), System.Diagnostics.DebuggerStepThrough()>
Partial Public Class ds740_152
    Inherits DataSetBase


    ''' <summary>
    ''' Cached reference to the single typed table. InitClass sets it for new instances and InitVars
    ''' sets it after deserialization or Clone. It is Nothing when a restored schema had no table
    ''' named "740_152".
    ''' </summary>
    Private dt740_152 As _740_152DataTable

    ''' <summary>
    ''' Builds an empty dataset from scratch: the base constructor runs first, then InitClass
    ''' creates the typed table and adds it.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub 'New

    ''' <summary>
    ''' Serialization constructor. It takes one of two paths depending on whether schema text was
    ''' saved under "XmlSchema". When the text is present, the dataset is rebuilt from that schema.
    ''' When it is absent, the instance is built like a new one through InitClass. On either path
    ''' the base GetSerializationData runs last, once the tables exist.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        ' Because Is binds tighter than Not, this reads as Not (strSchema Is Nothing), so the
        ' branch runs whenever a schema string was stored.
        If (Not (strSchema) Is Nothing) Then
            ' A scratch DataSet receives the schema so that its table can be checked by name and
            ' then merged into this instance.
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' Only a table with the exact name "740_152" is wrapped in the typed class. Any other
            ' table in the schema arrives later through Merge as a plain DataTable.
            If (Not (ds.Tables("740_152")) Is Nothing) Then
                ' The typed constructor used here takes only the table name from its argument. The
                ' columns therefore come in through the Merge below.
                Me.Tables.Add(New _740_152DataTable(ds.Tables("740_152")))
            End If
            ' Name and constraint enforcement are copied from the schema rather than set to the
            ' fixed values InitClass would use.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets the merge add the columns and tables this instance
            ' lacks. The scratch set was filled only by ReadXmlSchema, so the merge brings
            ' structure, not rows.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must follow the Merge. Before it the typed table has no columns, so each column
            ' lookup in the table's InitVars would come back Nothing.
            Me.InitVars()
        Else
            ' No stored schema, so the table and its settings are created as for a fresh instance.
            InitClass()
        End If
        ' Runs after the tables exist, because the base uses it to read the serialized content
        ' into the dataset's current tables.
        MyBase.GetSerializationData(info, context)
    End Sub 'New

    ''' <summary>
    ''' Points the cached table field at whatever table is currently named "740_152". If one exists,
    ''' it also has that table rebind its column fields. The deserialization constructor and Clone
    ''' both call it. Tables(name) gives Nothing for an unknown name, which the check below handles.
    ''' A table of that name that is not the typed class makes CType throw InvalidCastException.
    ''' </summary>
    Friend Sub InitVars()
        dt740_152 = CType(Me.Tables("740_152"), _740_152DataTable)
        If Not dt740_152 Is Nothing Then dt740_152.InitVars()
    End Sub 'InitVars

    ''' <summary>
    ''' Sets the dataset name and constraint enforcement, then creates the typed table and adds it.
    ''' Only the parameterless constructor and the schema-less deserialization path call this.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds740_152"
        Me.EnforceConstraints = True
        dt740_152 = New _740_152DataTable
        Me.Tables.Add(dt740_152)
    End Sub 'InitClass

    ''' <summary>
    ''' Returning False keeps the Tables collection out of property-based serialization. The
    ''' serialization constructor rebuilds tables from the stored schema instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same treatment for Relations, which this dataset does not define in the code here.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type equals objtype exactly. A subclass or base type
    ''' does not count as a match. The search covers Tables in order and returns Nothing when no
    ''' table matches. For example, GetType(_740_152DataTable) returns the typed table, while
    ''' GetType(DataTableBase) finds nothing unless some table is exactly that type.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        For Each dt As DataTable In Me.Tables
            If Object.Equals(dt.GetType, objtype) Then Return CType(dt, DataTableBase)
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field without a lookup. It therefore reflects the last InitClass or
    ''' InitVars call and is Nothing if a restored schema lacked the table.
    ''' </summary>
    Public ReadOnly Property _740_152 As _740_152DataTable
        Get
            Return dt740_152
        End Get
    End Property

    ''' <summary>
    ''' Copies the structure without rows and returns a dataset whose cached fields refer to the
    ''' copy's own table and columns.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        ' The base Clone creates an instance of the runtime type, which is why the cast to
        ' ds740_152 succeeds.
        Dim dsCopy As ds740_152 = CType(MyBase.Clone(), ds740_152)
        ' Rebinds the copy's table and column fields to the cloned objects. Without this step they
        ' would not refer to the table the clone actually holds.
        dsCopy.InitVars()
        Return dsCopy
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _740_152DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column references cached by InitVars, one field for each column name it looks up. Each
        ''' stays Nothing until InitVars runs, and also stays Nothing when the table has no column
        ''' of that name.
        ''' </summary>
        Private dcFLAG As System.Data.DataColumn
        Private dcDatVar As System.Data.DataColumn
        Private dcOraVar As System.Data.DataColumn
        Private dcFlagEdit As System.Data.DataColumn
        Private dcChiavePadre As System.Data.DataColumn
        Private dcChiaveCustom As System.Data.DataColumn
        Private dcChiaveMov As System.Data.DataColumn
        Private dcProvenienza As System.Data.DataColumn
        Private dcCalc_Ivs As System.Data.DataColumn
        Private dcCateg As System.Data.DataColumn
        Private dcTitoNonAtti As System.Data.DataColumn
        Private dcCodSog As System.Data.DataColumn
        Private dcNewIscritti As System.Data.DataColumn
        Private dcCodFisImpr As System.Data.DataColumn
        Private dcSubInsImpr As System.Data.DataColumn
        Private dcAffitta As System.Data.DataColumn
        Private dcOld_TipoRid As System.Data.DataColumn
        Private dcNew_TipoRid As System.Data.DataColumn
        Private dcCodAzINPS As System.Data.DataColumn
        Private dcCodSedeINPS As System.Data.DataColumn
        Private dcSedeINPS As System.Data.DataColumn
        Private dcRed16 As System.Data.DataColumn
        Private dcCodiceRata As System.Data.DataColumn
        Private dcCalcCodInps As System.Data.DataColumn
        Private dcCodiceINPS As System.Data.DataColumn
        ''' <summary>
        ''' The Old_ block runs from MesiT1 through RedEffettivo. The New_ block that follows
        ''' repeats these names, except that it has no counterpart for Old_RedEffQuota.
        ''' </summary>
        Private dcOld_MesiT1 As System.Data.DataColumn
        Private dcOld_MesiC1 As System.Data.DataColumn
        Private dcOld_Flag_MM As System.Data.DataColumn
        Private dcOld_Cal_Tot As System.Data.DataColumn
        Private dcOld_TRedIvsQuo As System.Data.DataColumn
        Private dcOld_RedEffQuota As System.Data.DataColumn
        Private dcOld_TRedIvsQuoPerd As System.Data.DataColumn
        Private dcOld_TRedImpresa As System.Data.DataColumn
        Private dcOld_TRedIvs As System.Data.DataColumn
        Private dcOld_Dal As System.Data.DataColumn
        Private dcOld_Al As System.Data.DataColumn
        Private dcOld_RDal As System.Data.DataColumn
        Private dcOld_RAl As System.Data.DataColumn
        Private dcOld_RedCPB As System.Data.DataColumn
        Private dcOld_RedMistaCPB As System.Data.DataColumn
        Private dcOld_RedEffettivo As System.Data.DataColumn
        Private dcNew_MesiT1 As System.Data.DataColumn
        Private dcNew_MesiC1 As System.Data.DataColumn
        Private dcNew_Flag_MM As System.Data.DataColumn
        Private dcNew_Cal_Tot As System.Data.DataColumn
        Private dcNew_TRedIvsQuo As System.Data.DataColumn
        Private dcNew_TRedIvsQuoPerd As System.Data.DataColumn
        Private dcNew_TRedImpresa As System.Data.DataColumn
        Private dcNew_TRedIvs As System.Data.DataColumn
        Private dcNew_Dal As System.Data.DataColumn
        Private dcNew_Al As System.Data.DataColumn
        Private dcNew_RDal As System.Data.DataColumn
        Private dcNew_RAl As System.Data.DataColumn
        Private dcNew_RedCPB As System.Data.DataColumn
        Private dcNew_RedMistaCPB As System.Data.DataColumn
        Private dcNew_RedEffettivo As System.Data.DataColumn
        Private dcRedMin As System.Data.DataColumn
        Private dcIVSMin As System.Data.DataColumn
        Private dcCalcMat As System.Data.DataColumn
        Private dcMaternita As System.Data.DataColumn
        Private dcQuoteAss As System.Data.DataColumn
        Private dcContrVers_Flag As System.Data.DataColumn
        Private dcContrVersSucc As System.Data.DataColumn
        Private dcContrPrevNoF24 As System.Data.DataColumn
        Private dcCredAnnoPrec As System.Data.DataColumn
        Private dcCredAnnoPrecF24 As System.Data.DataColumn
        Private dcResRimborso As System.Data.DataColumn
        Private dcDebCred As System.Data.DataColumn
        Private dcCredito As System.Data.DataColumn
        Private dcCredRimbo As System.Data.DataColumn
        Private dcCredCompe As System.Data.DataColumn
        ''' <summary>
        ''' Second Old_ block, covering limits, the RedIvs, ConC, ConT, PerC and PerT pairs, TConIvs
        ''' and the two rata values.
        ''' </summary>
        Private dcOld_Limite1Da As System.Data.DataColumn
        Private dcOld_Limite1A As System.Data.DataColumn
        Private dcOld_Limite2Da As System.Data.DataColumn
        Private dcOld_Limite2A As System.Data.DataColumn
        Private dcOld_RedIvs1 As System.Data.DataColumn
        Private dcOld_RedIvs2 As System.Data.DataColumn
        Private dcOld_ConC1 As System.Data.DataColumn
        Private dcOld_ConC2 As System.Data.DataColumn
        Private dcOld_ConT1 As System.Data.DataColumn
        Private dcOld_ConT2 As System.Data.DataColumn
        Private dcOld_PerC1 As System.Data.DataColumn
        Private dcOld_PerC2 As System.Data.DataColumn
        Private dcOld_PerT1 As System.Data.DataColumn
        Private dcOld_PerT2 As System.Data.DataColumn
        Private dcOld_TConIvs As System.Data.DataColumn
        Private dcOld_IRata As System.Data.DataColumn
        Private dcOld_IIRata As System.Data.DataColumn
        ''' <summary>
        ''' New_ counterpart of the block above. It also has separate Calc_New_IRata and
        ''' Calc_New_IIRata columns beside New_IRata and New_IIRata.
        ''' </summary>
        Private dcNew_Limite1Da As System.Data.DataColumn
        Private dcNew_Limite1A As System.Data.DataColumn
        Private dcNew_Limite2Da As System.Data.DataColumn
        Private dcNew_Limite2A As System.Data.DataColumn
        Private dcNew_RedIvs1 As System.Data.DataColumn
        Private dcNew_RedIvs2 As System.Data.DataColumn
        Private dcNew_ConC1 As System.Data.DataColumn
        Private dcNew_ConC2 As System.Data.DataColumn
        Private dcNew_ConT1 As System.Data.DataColumn
        Private dcNew_ConT2 As System.Data.DataColumn
        Private dcNew_PerC1 As System.Data.DataColumn
        Private dcNew_PerC2 As System.Data.DataColumn
        Private dcNew_PerT1 As System.Data.DataColumn
        Private dcNew_PerT2 As System.Data.DataColumn
        Private dcNew_TConIvs As System.Data.DataColumn
        Private dcCalc_New_IRata As System.Data.DataColumn
        Private dcNew_IRata As System.Data.DataColumn
        Private dcCalc_New_IIRata As System.Data.DataColumn
        Private dcNew_IIRata As System.Data.DataColumn
        ''' <summary>
        ''' Columns with the _RM suffix form their own group, apart from the RedMin, IVSMin,
        ''' CalcMat, Maternita and QuoteAss columns declared earlier without the suffix.
        ''' </summary>
        Private dcRedMin_RM As System.Data.DataColumn
        Private dcIVSMin_RM As System.Data.DataColumn
        Private dcCalcMat_RM As System.Data.DataColumn
        Private dcMaternita_RM As System.Data.DataColumn
        Private dcQuoteAss_RM As System.Data.DataColumn
        Private dcTotContributi_RM As System.Data.DataColumn
        Private dcCollFisCarico As System.Data.DataColumn
        Private dcDirittoRivalsa As System.Data.DataColumn
        Private dcIRataColl As System.Data.DataColumn
        Private dcIIRataColl As System.Data.DataColumn
        Private dcIIIRataColl As System.Data.DataColumn
        Private dcIVRataColl As System.Data.DataColumn
        Private dcIVRataCollReddMin As System.Data.DataColumn
        Private dcCalcSezRate As System.Data.DataColumn
        Private dcCalcQuo_RM As System.Data.DataColumn
        Private dcSoggIscritto As System.Data.DataColumn
        Private dcOld_CrePrecComp As System.Data.DataColumn
        Private dcOld_CrePrecAnno As System.Data.DataColumn
        Private dcNew_Affitta As System.Data.DataColumn
        Private dcOld_RegForf35 As System.Data.DataColumn
        Private dcOld_RegForfSup As System.Data.DataColumn
        Private dcOld_ForfDal As System.Data.DataColumn
        Private dcOld_ForfRAl As System.Data.DataColumn
        Private dcNew_RegForf35 As System.Data.DataColumn
        Private dcNew_RegForfSup As System.Data.DataColumn
        Private dcNew_ForfDal As System.Data.DataColumn
        Private dcNew_ForfRAl As System.Data.DataColumn
        Private dcTitoNonAtti_RM As System.Data.DataColumn
        Private dcCredAnnoPrecF24Ut As System.Data.DataColumn
        Private dcOld_CrePrecCompUt As System.Data.DataColumn
        Private dcCredAnnoPrecF24Flag As System.Data.DataColumn
        Private dcOld_IRataFlag As System.Data.DataColumn
        Private dcOld_IIRataFlag As System.Data.DataColumn
        Private dcOld_CrePrecCompFlag As System.Data.DataColumn
        Private dcOld_TotRevIvs As System.Data.DataColumn
        Private dcNew_TotRevIvs As System.Data.DataColumn
        Private dcOld_ConMat As System.Data.DataColumn
        Private dcCalcConMat As System.Data.DataColumn
        Private dcScadSucc As System.Data.DataColumn
        Private dcCalcTotCont_RM As System.Data.DataColumn
        Private dcCalc_IRataFisMin As System.Data.DataColumn
        Private dcCalc_IIRataFisMin As System.Data.DataColumn
        Private dcCalc_IIIRataFisMin As System.Data.DataColumn
        Private dcCalc_IVRataFisMin As System.Data.DataColumn
        Private dcIRataFisMin As System.Data.DataColumn
        Private dcIIRataFisMin As System.Data.DataColumn
        Private dcIIIRataFisMin As System.Data.DataColumn
        Private dcIVRataFisMin As System.Data.DataColumn
        Private dcOld_TotRevIvsFlag As System.Data.DataColumn
        Private dcOld_TConIvsFlag As System.Data.DataColumn
        Private dcIRataTit As System.Data.DataColumn
        Private dcIIRataTit As System.Data.DataColumn
        Private dcIIIRataTit As System.Data.DataColumn
        Private dcIVRataTit As System.Data.DataColumn
        Private dcIVRataTitReddMin As System.Data.DataColumn
        ''' <summary>
        ''' The three Sys_ columns come last and are bound last in InitVars, in the same order.
        ''' </summary>
        Private dcSys_NumArc As System.Data.DataColumn
        Private dcSys_Identity As System.Data.DataColumn
        Private dcSys_NumDic As System.Data.DataColumn

        ''' <summary>
        ''' Parameterless constructor used by the dataset's InitClass. It calls the table's own
        ''' InitClass before applying the base settings.
        ''' </summary>
        Friend Sub New()
            ' The base receives the fixed table name, which the dataset's InitVars and
            ' deserialization code later use to find this table.
            MyBase.New("740_152")
            InitClass()
            ' Per-table settings handed to the base. The other constructor repeats the same
            ' values. A change here must also be made there, or tables built during
            ' deserialization will carry different settings.
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            ' The update order passed to the base is 0 in both constructors.
            MyBase.OrdineAggiornamento = 0
            ' The program namespace stays "daltadex" in both constructors, matching the namespace
            ' of this dataset.
            MyBase.ProgramNs = "daltadex"
        End Sub 'New

        ''' <summary>
        ''' Constructor used during deserialization. It takes only TableName from the argument and
        ''' does not call InitClass, so the table starts with no columns. The dataset's Merge then
        ''' supplies them, and InitVars binds the fields afterwards.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            ' Same update order as the parameterless constructor.
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub 'New

        ''' <summary>
        ''' Binds each cached column field by exact column name. DataColumnCollection returns
        ''' Nothing for a name it lacks, so a missing column leaves its field Nothing instead of
        ''' throwing. Whenever the Columns collection is rebuilt, this must run again. The dataset
        ''' does so after the Merge on deserialization and after Clone.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadre = MyBase.Columns("ChiavePadre")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcChiaveMov = MyBase.Columns("ChiaveMov")
            dcProvenienza = MyBase.Columns("Provenienza")
            dcCalc_Ivs = MyBase.Columns("Calc_Ivs")
            dcCateg = MyBase.Columns("Categ")
            dcTitoNonAtti = MyBase.Columns("TitoNonAtti")
            dcCodSog = MyBase.Columns("CodSog")
            dcNewIscritti = MyBase.Columns("NewIscritti")
            dcCodFisImpr = MyBase.Columns("CodFisImpr")
            dcSubInsImpr = MyBase.Columns("SubInsImpr")
            dcAffitta = MyBase.Columns("Affitta")
            dcOld_TipoRid = MyBase.Columns("Old_TipoRid")
            dcNew_TipoRid = MyBase.Columns("New_TipoRid")
            dcCodAzINPS = MyBase.Columns("CodAzINPS")
            dcCodSedeINPS = MyBase.Columns("CodSedeINPS")
            dcSedeINPS = MyBase.Columns("SedeINPS")
            dcRed16 = MyBase.Columns("Red16")
            dcCodiceRata = MyBase.Columns("CodiceRata")
            dcCalcCodInps = MyBase.Columns("CalcCodInps")
            dcCodiceINPS = MyBase.Columns("CodiceINPS")
            ' Old_ fields are bound in the same order as their declarations.
            dcOld_MesiT1 = MyBase.Columns("Old_MesiT1")
            dcOld_MesiC1 = MyBase.Columns("Old_MesiC1")
            dcOld_Flag_MM = MyBase.Columns("Old_Flag_MM")
            dcOld_Cal_Tot = MyBase.Columns("Old_Cal_Tot")
            dcOld_TRedIvsQuo = MyBase.Columns("Old_TRedIvsQuo")
            dcOld_RedEffQuota = MyBase.Columns("Old_RedEffQuota")
            dcOld_TRedIvsQuoPerd = MyBase.Columns("Old_TRedIvsQuoPerd")
            dcOld_TRedImpresa = MyBase.Columns("Old_TRedImpresa")
            dcOld_TRedIvs = MyBase.Columns("Old_TRedIvs")
            dcOld_Dal = MyBase.Columns("Old_Dal")
            dcOld_Al = MyBase.Columns("Old_Al")
            dcOld_RDal = MyBase.Columns("Old_RDal")
            dcOld_RAl = MyBase.Columns("Old_RAl")
            dcOld_RedCPB = MyBase.Columns("Old_RedCPB")
            dcOld_RedMistaCPB = MyBase.Columns("Old_RedMistaCPB")
            dcOld_RedEffettivo = MyBase.Columns("Old_RedEffettivo")
            dcNew_MesiT1 = MyBase.Columns("New_MesiT1")
            dcNew_MesiC1 = MyBase.Columns("New_MesiC1")
            dcNew_Flag_MM = MyBase.Columns("New_Flag_MM")
            dcNew_Cal_Tot = MyBase.Columns("New_Cal_Tot")
            dcNew_TRedIvsQuo = MyBase.Columns("New_TRedIvsQuo")
            dcNew_TRedIvsQuoPerd = MyBase.Columns("New_TRedIvsQuoPerd")
            dcNew_TRedImpresa = MyBase.Columns("New_TRedImpresa")
            dcNew_TRedIvs = MyBase.Columns("New_TRedIvs")
            dcNew_Dal = MyBase.Columns("New_Dal")
            dcNew_Al = MyBase.Columns("New_Al")
            dcNew_RDal = MyBase.Columns("New_RDal")
            dcNew_RAl = MyBase.Columns("New_RAl")
            dcNew_RedCPB = MyBase.Columns("New_RedCPB")
            dcNew_RedMistaCPB = MyBase.Columns("New_RedMistaCPB")
            dcNew_RedEffettivo = MyBase.Columns("New_RedEffettivo")
            dcRedMin = MyBase.Columns("RedMin")
            dcIVSMin = MyBase.Columns("IVSMin")
            dcCalcMat = MyBase.Columns("CalcMat")
            dcMaternita = MyBase.Columns("Maternita")
            dcQuoteAss = MyBase.Columns("QuoteAss")
            dcContrVers_Flag = MyBase.Columns("ContrVers_Flag")
            dcContrVersSucc = MyBase.Columns("ContrVersSucc")
            dcContrPrevNoF24 = MyBase.Columns("ContrPrevNoF24")
            dcCredAnnoPrec = MyBase.Columns("CredAnnoPrec")
            dcCredAnnoPrecF24 = MyBase.Columns("CredAnnoPrecF24")
            dcResRimborso = MyBase.Columns("ResRimborso")
            dcDebCred = MyBase.Columns("DebCred")
            dcCredito = MyBase.Columns("Credito")
            dcCredRimbo = MyBase.Columns("CredRimbo")
            dcCredCompe = MyBase.Columns("CredCompe")
            dcOld_Limite1Da = MyBase.Columns("Old_Limite1Da")
            dcOld_Limite1A = MyBase.Columns("Old_Limite1A")
            dcOld_Limite2Da = MyBase.Columns("Old_Limite2Da")
            dcOld_Limite2A = MyBase.Columns("Old_Limite2A")
            dcOld_RedIvs1 = MyBase.Columns("Old_RedIvs1")
            dcOld_RedIvs2 = MyBase.Columns("Old_RedIvs2")
            dcOld_ConC1 = MyBase.Columns("Old_ConC1")
            dcOld_ConC2 = MyBase.Columns("Old_ConC2")
            dcOld_ConT1 = MyBase.Columns("Old_ConT1")
            dcOld_ConT2 = MyBase.Columns("Old_ConT2")
            dcOld_PerC1 = MyBase.Columns("Old_PerC1")
            dcOld_PerC2 = MyBase.Columns("Old_PerC2")
            dcOld_PerT1 = MyBase.Columns("Old_PerT1")
            dcOld_PerT2 = MyBase.Columns("Old_PerT2")
            dcOld_TConIvs = MyBase.Columns("Old_TConIvs")
            dcOld_IRata = MyBase.Columns("Old_IRata")
            dcOld_IIRata = MyBase.Columns("Old_IIRata")
            dcNew_Limite1Da = MyBase.Columns("New_Limite1Da")
            dcNew_Limite1A = MyBase.Columns("New_Limite1A")
            dcNew_Limite2Da = MyBase.Columns("New_Limite2Da")
            dcNew_Limite2A = MyBase.Columns("New_Limite2A")
            dcNew_RedIvs1 = MyBase.Columns("New_RedIvs1")
            dcNew_RedIvs2 = MyBase.Columns("New_RedIvs2")
            dcNew_ConC1 = MyBase.Columns("New_ConC1")
            dcNew_ConC2 = MyBase.Columns("New_ConC2")
            dcNew_ConT1 = MyBase.Columns("New_ConT1")
            dcNew_ConT2 = MyBase.Columns("New_ConT2")
            dcNew_PerC1 = MyBase.Columns("New_PerC1")
            dcNew_PerC2 = MyBase.Columns("New_PerC2")
            dcNew_PerT1 = MyBase.Columns("New_PerT1")
            dcNew_PerT2 = MyBase.Columns("New_PerT2")
            dcNew_TConIvs = MyBase.Columns("New_TConIvs")
            ' The Calc_New_ columns are looked up separately from their New_ partners, so each can
            ' be present or absent on its own.
            dcCalc_New_IRata = MyBase.Columns("Calc_New_IRata")
            dcNew_IRata = MyBase.Columns("New_IRata")
            dcCalc_New_IIRata = MyBase.Columns("Calc_New_IIRata")
            dcNew_IIRata = MyBase.Columns("New_IIRata")
            dcRedMin_RM = MyBase.Columns("RedMin_RM")
            dcIVSMin_RM = MyBase.Columns("IVSMin_RM")
            dcCalcMat_RM = MyBase.Columns("CalcMat_RM")
            dcMaternita_RM = MyBase.Columns("Maternita_RM")
            dcQuoteAss_RM = MyBase.Columns("QuoteAss_RM")
            dcTotContributi_RM = MyBase.Columns("TotContributi_RM")
            dcCollFisCarico = MyBase.Columns("CollFisCarico")
            dcDirittoRivalsa = MyBase.Columns("DirittoRivalsa")
            dcIRataColl = MyBase.Columns("IRataColl")
            dcIIRataColl = MyBase.Columns("IIRataColl")
            dcIIIRataColl = MyBase.Columns("IIIRataColl")
            dcIVRataColl = MyBase.Columns("IVRataColl")
            dcIVRataCollReddMin = MyBase.Columns("IVRataCollReddMin")
            dcCalcSezRate = MyBase.Columns("CalcSezRate")
            dcCalcQuo_RM = MyBase.Columns("CalcQuo_RM")
            dcSoggIscritto = MyBase.Columns("SoggIscritto")
            dcOld_CrePrecComp = MyBase.Columns("Old_CrePrecComp")
            dcOld_CrePrecAnno = MyBase.Columns("Old_CrePrecAnno")
            dcNew_Affitta = MyBase.Columns("New_Affitta")
            dcOld_RegForf35 = MyBase.Columns("Old_RegForf35")
            dcOld_RegForfSup = MyBase.Columns("Old_RegForfSup")
            dcOld_ForfDal = MyBase.Columns("Old_ForfDal")
            dcOld_ForfRAl = MyBase.Columns("Old_ForfRAl")
            dcNew_RegForf35 = MyBase.Columns("New_RegForf35")
            dcNew_RegForfSup = MyBase.Columns("New_RegForfSup")
            dcNew_ForfDal = MyBase.Columns("New_ForfDal")
            dcNew_ForfRAl = MyBase.Columns("New_ForfRAl")
            dcTitoNonAtti_RM = MyBase.Columns("TitoNonAtti_RM")
            dcCredAnnoPrecF24Ut = MyBase.Columns("CredAnnoPrecF24Ut")
            dcOld_CrePrecCompUt = MyBase.Columns("Old_CrePrecCompUt")
            dcCredAnnoPrecF24Flag = MyBase.Columns("CredAnnoPrecF24Flag")
            dcOld_IRataFlag = MyBase.Columns("Old_IRataFlag")
            dcOld_IIRataFlag = MyBase.Columns("Old_IIRataFlag")
            dcOld_CrePrecCompFlag = MyBase.Columns("Old_CrePrecCompFlag")
            dcOld_TotRevIvs = MyBase.Columns("Old_TotRevIvs")
            dcNew_TotRevIvs = MyBase.Columns("New_TotRevIvs")
            dcOld_ConMat = MyBase.Columns("Old_ConMat")
            dcCalcConMat = MyBase.Columns("CalcConMat")
            dcScadSucc = MyBase.Columns("ScadSucc")
            dcCalcTotCont_RM = MyBase.Columns("CalcTotCont_RM")
            dcCalc_IRataFisMin = MyBase.Columns("Calc_IRataFisMin")
            dcCalc_IIRataFisMin = MyBase.Columns("Calc_IIRataFisMin")
            dcCalc_IIIRataFisMin = MyBase.Columns("Calc_IIIRataFisMin")
            dcCalc_IVRataFisMin = MyBase.Columns("Calc_IVRataFisMin")
            dcIRataFisMin = MyBase.Columns("IRataFisMin")
            dcIIRataFisMin = MyBase.Columns("IIRataFisMin")
            dcIIIRataFisMin = MyBase.Columns("IIIRataFisMin")
            dcIVRataFisMin = MyBase.Columns("IVRataFisMin")
            dcOld_TotRevIvsFlag = MyBase.Columns("Old_TotRevIvsFlag")
            dcOld_TConIvsFlag = MyBase.Columns("Old_TConIvsFlag")
            dcIRataTit = MyBase.Columns("IRataTit")
            dcIIRataTit = MyBase.Columns("IIRataTit")
            dcIIIRataTit = MyBase.Columns("IIIRataTit")
            dcIVRataTit = MyBase.Columns("IVRataTit")
            dcIVRataTitReddMin = MyBase.Columns("IVRataTitReddMin")
            ' Sys_ columns are bound last. A schema without them leaves these three fields Nothing
            ' while the other fields still bind.
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub 'InitVars

    End Class
End Class
