' Defines a typed ADO.NET data set that holds one table named 740_119, together with the nested
' class for that table. An instance is built either by InitClass, which creates and registers a
' fresh table, or by the serialization constructor, which rebuilds the table from an XmlSchema
' entry, merges that schema in and then loads the serialized data. Each of these paths, and Clone,
' keeps the dt740_119 field in step with the table actually held in the Tables collection. That
' field is what the _740_119 property returns. Both nested table constructors give the metadata
' properties inherited from DataTableBase the same fixed values.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System
Imports System.Data
Imports System.Runtime.Serialization

<Serializable(), _
 DebuggerStepThrough()> _
Partial Public Class ds740_119
    Inherits DataSetBase
    ''' <summary>
    ''' Cached typed reference to the single table. InitClass and InitVars are the only code here
    ''' that assigns it. It stays Nothing after deserialization when the schema carries no 740_119
    ''' table.
    ''' </summary>
    Dim dt740_119 As _740_119DataTable

    ''' <summary>
    ''' Parameterless construction path, also reached when the framework creates an instance by
    ''' type. InitClass must run so that the table exists before any caller reads _740_119.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Rebuilds the data set from serialization info. The schema is restored first and the rows
    ''' second, because GetSerializationData can only fill tables whose columns already exist.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, _
                      ByVal context As StreamingContext)

        ' A serialized DataSet stores its schema as an XSD string under the XmlSchema key. When
        ' that entry holds Nothing, the fallback below builds the default schema instead.
        Dim schema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), System.String)
        ' VB gives Is and = the same precedence and evaluates them left to right, so this reads as
        ' (schema Is Nothing) = False, meaning the schema is present.
        If schema Is Nothing = False Then
            ' Temporary data set used only to parse the schema. Its tables and columns reach this
            ' instance through the Merge call below.
            Dim ds As New DataSet()

            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(schema)))

            ' When the parsed schema has no table under this exact name, no typed table is added.
            ' InitVars then leaves dt740_119 as Nothing, and _740_119 returns Nothing too.
            If ds.Tables("740_119") Is Nothing = False Then
                ' The wrapping constructor copies only the table name and the fixed metadata
                ' values, not the columns. The columns are added afterwards by the Merge with
                ' MissingSchemaAction.Add.
                Me.Tables.Add(New _740_119DataTable(ds.Tables("740_119")))
            End If

            ' Name and constraint setting come from the serialized schema rather than the defaults
            ' in InitClass, so a round trip keeps whatever the sender had.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Passing False for preserveChanges lets incoming values overwrite current ones.
            ' MissingSchemaAction.Add creates any column or table that exists in ds but not here,
            ' and this is how the typed table gets its columns.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Re-reads the table by name after the merge, so the cached field points at the
            ' instance that now sits in Tables.
            InitVars()
        Else
            InitClass()
        End If
        ' Runs on both branches and loads the serialized rows into the schema that is now in
        ' place.
        Me.GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Re-points dt740_119 at whatever table is registered under 740_119. Clone and the
    ''' serialization constructor call it after the Tables collection has been filled by means other
    ''' than InitClass.
    ''' </summary>
    Friend Sub InitVars()
        ' When no table has that name the lookup yields Nothing and the field becomes Nothing. A
        ' table with that name that is not a _740_119DataTable makes CType throw
        ' InvalidCastException.
        dt740_119 = CType(MyBase.Tables("740_119"), _740_119DataTable)
        If dt740_119 Is Nothing = False Then
            ' Passes the refresh on to the table's own InitVars, but only once a table was found.
            dt740_119.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Default schema setup: it creates one typed table and registers it, and the field and the
    ''' collection share that same instance.
    ''' </summary>
    Private Sub InitClass()
        ' Matches the class name. The serialization constructor overwrites this with the incoming
        ' DataSetName when a schema is supplied.
        MyBase.DataSetName = "ds740_119"
        ' Constraints are checked from the start, so adding or merging rows that break a
        ' constraint raises an exception instead of being accepted.
        MyBase.EnforceConstraints = True
        dt740_119 = New _740_119DataTable()
        MyBase.Tables.Add(dt740_119)
    End Sub

    ''' <summary>
    ''' Returning False stops DataSet property serialization from writing out the Tables collection.
    ''' The schema travels instead through the XmlSchema entry that the serialization constructor
    ''' reads.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same treatment for Relations. No relations are created in this class, so nothing is lost.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Linear scan of the tables that returns the first one whose runtime type equals objtype
    ''' exactly. A subclass or base type of objtype does not match. For example,
    ''' GetType(_740_119DataTable) returns the single table, while GetType(DataTableBase) returns
    ''' Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim table As DataTable
        For Each table In MyBase.Tables
            If Object.Equals(table.GetType, objtype) Then
                ' Only reached on an exact type match. A matching table that does not derive from
                ' DataTableBase would make this cast throw.
                Return CType(table, DataTableBase)
            End If
        Next
        ' Nothing signals that no table has the requested type. Callers must test for it before
        ' use.
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field rather than looking the table up by name. It is only as current as
    ''' the last InitClass or InitVars call.
    ''' </summary>
    Public ReadOnly Property _740_119() As _740_119DataTable
        Get
            Return Me.dt740_119
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the structure but not the rows. InitVars then binds the copy's field
    ''' to the table inside the copy's own Tables collection, so the clone does not share its table
    ''' reference with the original.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As ds740_119 = CType(MyBase.Clone, ds740_119)
        cln.InitVars()
        Return cln
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _740_119DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' References to the table's DataColumn objects, one field per column. They are private to
        ''' the table, and each starts as Nothing until assigned.
        ''' </summary>
        Dim dcFLAG As DataColumn
        Dim dcDatVar As DataColumn
        Dim dcOraVar As DataColumn
        Dim dcFlagEdit As DataColumn
        Dim dcChiavePadre As DataColumn
        Dim dcChiaveCustom As DataColumn
        Dim dcChiaveMov As DataColumn
        Dim dcS1QuaRif As DataColumn
        Dim dcS2PlusvRat_c1 As DataColumn
        Dim dcS2PlusvRat_c2 As DataColumn
        Dim dcS3QuotaPlusv_c1 As DataColumn
        Dim dcS3QuotaPlusv_c2 As DataColumn
        Dim dcFiller01 As DataColumn
        Dim dcFiller02 As DataColumn
        Dim dcS6c1 As DataColumn
        Dim dcS6c2 As DataColumn
        Dim dcS6c3 As DataColumn
        Dim dcS6c4 As DataColumn
        Dim dcS6c5 As DataColumn
        Dim dcS6c6 As DataColumn
        Dim dcS6c7 As DataColumn
        Dim dcS7c1 As DataColumn
        Dim dcS7c2 As DataColumn
        Dim dcS7c3 As DataColumn
        Dim dcS7c4 As DataColumn
        Dim dcS7c5 As DataColumn
        Dim dcS7c6 As DataColumn
        Dim dcS7c7 As DataColumn
        Dim dcS8Ecc4 As DataColumn
        Dim dcS8Ecc5 As DataColumn
        Dim dcS8Ecc1 As DataColumn
        Dim dcS8Ecc2 As DataColumn
        Dim dcS8NoLimit As DataColumn
        Dim dcS9Ecc4 As DataColumn
        Dim dcS9Ecc5 As DataColumn
        Dim dcS9Ecc1 As DataColumn
        Dim dcS9Ecc2 As DataColumn
        Dim dcS9NoLimit As DataColumn
        Dim dcS10NoLimit As DataColumn
        Dim dcS12c3 As DataColumn
        Dim dcS12c4 As DataColumn
        Dim dcS13c1 As DataColumn
        Dim dcS13c2 As DataColumn
        Dim dcS21_Trasparenza As DataColumn
        Dim dcS21_CodFisCont As DataColumn
        Dim dcS21_Denom1 As DataColumn
        Dim dcS21_SoggNoRes As DataColumn
        Dim dcS21_R1_UtDistr As DataColumn
        Dim dcS21_R2_SalIni As DataColumn
        Dim dcS21_R2_ImpAppl As DataColumn
        Dim dcS21_R2_Com6 As DataColumn
        Dim dcS21_R2_Com7 As DataColumn
        Dim dcS21_R2_SalFin As DataColumn
        Dim dcS22_Trasparenza As DataColumn
        Dim dcS22_CodFisCont As DataColumn
        Dim dcS22_Denom1 As DataColumn
        Dim dcS22_SoggNoRes As DataColumn
        Dim dcS22_R1_UtDistr As DataColumn
        Dim dcS22_R2_SalIni As DataColumn
        Dim dcS22_R2_ImpAppl As DataColumn
        Dim dcS22_R2_Com6 As DataColumn
        Dim dcS22_R2_Com7 As DataColumn
        Dim dcS22_R2_SalFin As DataColumn
        Dim dcS23c1 As DataColumn
        Dim dcS23c2 As DataColumn
        Dim dcS23c3 As DataColumn
        Dim dcS23c4 As DataColumn
        Dim dcS24c1 As DataColumn
        Dim dcS24c2 As DataColumn
        Dim dcS24c3 As DataColumn
        Dim dcS24c4 As DataColumn
        Dim dcS25_c1Num As DataColumn
        Dim dcS25_c2Imp As DataColumn
        Dim dcS25_c3Num As DataColumn
        Dim dcS25_c4Imp As DataColumn
        Dim dcS26_c1Num As DataColumn
        Dim dcS26_c2Imp As DataColumn
        Dim dcS26_c3Num As DataColumn
        Dim dcS26_c4Imp As DataColumn
        Dim dcS28SpNewCostResiduo As DataColumn
        Dim dcS32PossessoDoc As DataColumn
        Dim dcS32CompPositivi As DataColumn
        Dim dcS32CompNegativi As DataColumn
        Dim dcS33CodFis As DataColumn
        Dim dcS33Ritenute As DataColumn
        Dim dcFiller03 As DataColumn
        Dim dcFiller04 As DataColumn
        Dim dcFiller05 As DataColumn
        Dim dcFiller06 As DataColumn
        Dim dcFiller07 As DataColumn
        Dim dcFiller08 As DataColumn
        Dim dcFiller09 As DataColumn
        Dim dcS37CodFisFiglio As DataColumn
        Dim dcS37RendAttrFiglio As DataColumn
        Dim dcS37EccRiportata As DataColumn
        Dim dcS37RendTot As DataColumn
        Dim dcS37RendCed As DataColumn
        Dim dcS37ReddImpr As DataColumn
        Dim dcS37TotaleNozio As DataColumn
        Dim dcS37Nozionale As DataColumn
        Dim dcS37RendUt As DataColumn
        Dim dcS37EccRip As DataColumn
        Dim dcS37CodEst As DataColumn
        Dim dcFiller10 As DataColumn
        Dim dcFiller11 As DataColumn
        Dim dcFiller12 As DataColumn
        Dim dcFiller13 As DataColumn
        Dim dcFiller14 As DataColumn
        Dim dcFiller15 As DataColumn
        Dim dcFiller16 As DataColumn
        Dim dcFiller17 As DataColumn
        Dim dcFiller18 As DataColumn
        Dim dcFiller19 As DataColumn
        Dim dcFiller20 As DataColumn
        Dim dcS40TotRit As DataColumn
        Dim dcS41_Abbonamento As DataColumn
        Dim dcS41_NumAbb As DataColumn
        Dim dcS41_Com As DataColumn
        Dim dcS41_Pro As DataColumn
        Dim dcS41_CodCom As DataColumn
        Dim dcS41_Frazione As DataColumn
        Dim dcS41_Cap As DataColumn
        Dim dcS41_Categ As DataColumn
        Dim dcS41_DataVer As DataColumn
        Dim dcS42_Abbonamento As DataColumn
        Dim dcS42_NumAbb As DataColumn
        Dim dcS42_Com As DataColumn
        Dim dcS42_Pro As DataColumn
        Dim dcS42_CodCom As DataColumn
        Dim dcS42_Frazione As DataColumn
        Dim dcS42_Cap As DataColumn
        Dim dcS42_Categ As DataColumn
        Dim dcS42_DataVer As DataColumn
        Dim dcS48CR_AmmCompC1 As DataColumn
        Dim dcS48CR_AmmCompC2 As DataColumn
        Dim dcS49CR_PerditeC1 As DataColumn
        Dim dcS49CR_PerditeC2 As DataColumn
        Dim dcS50CR_DifferC1 As DataColumn
        Dim dcS50CR_DifferC2 As DataColumn
        Dim dcS51CR_SvalC1 As DataColumn
        Dim dcS51CR_SvalC2 As DataColumn
        Dim dcS52CR_RisFinC1 As DataColumn
        Dim dcS52CR_RisFinC2 As DataColumn
        Dim dcS53CR_ValoreC1 As DataColumn
        Dim dcS53CR_ValoreC2 As DataColumn
        Dim dcS97ImmImmat As DataColumn
        Dim dcS98_c1FdoAmmort As DataColumn
        Dim dcS98_c2ImmMat As DataColumn
        Dim dcS99ImmFin As DataColumn
        Dim dcS100Rimanenze As DataColumn
        Dim dcS101CrClienti As DataColumn
        Dim dcS102AltriCred As DataColumn
        Dim dcS103AttFinNoImm As DataColumn
        Dim dcS104DispLiq As DataColumn
        Dim dcS105RatRiscAtt As DataColumn
        Dim dcS106TotAttivo As DataColumn
        Dim dcS107_c1PNIniz As DataColumn
        Dim dcS107_c2PNTot As DataColumn
        Dim dcS108FdoRisc As DataColumn
        Dim dcS109TFR As DataColumn
        Dim dcS110DebEntro12 As DataColumn
        Dim dcS111DebOltre12 As DataColumn
        Dim dcS112DebFor As DataColumn
        Dim dcS113AltriDeb As DataColumn
        Dim dcS114RatRiscPass As DataColumn
        Dim dcS115TotPassivo As DataColumn
        Dim dcS116Ric As DataColumn
        Dim dcS117_c1CostiDip As DataColumn
        Dim dcS117_c2Costi As DataColumn
        Dim dcS118_c1NumAtti As DataColumn
        Dim dcS118_c2Minusv As DataColumn
        Dim dcS119_c1NumAtti As DataColumn
        Dim dcS119_c2Minusv As DataColumn
        Dim dcS119_c3NumAtti As DataColumn
        Dim dcS119_c4Minusv As DataColumn
        Dim dcS119_c5Divid As DataColumn
        Dim dcS120VarCritVal As DataColumn
        Dim dcS136ComDoc As DataColumn
        Dim dcS140Conserv As DataColumn
        Dim dcS147Opzione As DataColumn
        Dim dcS147PossessoDoc As DataColumn
        Dim dcS280CodZFU As DataColumn
        Dim dcS280PerImp As DataColumn
        Dim dcS280Dip As DataColumn
        Dim dcS280ReddZFU As DataColumn
        Dim dcS280ReddFruito As DataColumn
        Dim dcS280CodFis As DataColumn
        Dim dcS280AmmAgev As DataColumn
        Dim dcS280AmmUtAcc As DataColumn
        Dim dcS280Differenza As DataColumn
        Dim dcS281CodZFU As DataColumn
        Dim dcS281PerImp As DataColumn
        Dim dcS281Dip As DataColumn
        Dim dcS281ReddZFU As DataColumn
        Dim dcS281ReddFruito As DataColumn
        Dim dcS281CodFis As DataColumn
        Dim dcS281AmmAgev As DataColumn
        Dim dcS281AmmUtAcc As DataColumn
        Dim dcS281Differenza As DataColumn
        Dim dcS282CodZFU As DataColumn
        Dim dcS282PerImp As DataColumn
        Dim dcS282Dip As DataColumn
        Dim dcS282ReddZFU As DataColumn
        Dim dcS282ReddFruito As DataColumn
        Dim dcS282CodFis As DataColumn
        Dim dcS282AmmAgev As DataColumn
        Dim dcS282AmmUtAcc As DataColumn
        Dim dcS282Differenza As DataColumn
        Dim dcS283CodZFU As DataColumn
        Dim dcS283PerImp As DataColumn
        Dim dcS283Dip As DataColumn
        Dim dcS283ReddZFU As DataColumn
        Dim dcS283ReddFruito As DataColumn
        Dim dcS283CodFis As DataColumn
        Dim dcS283AmmAgev As DataColumn
        Dim dcS283AmmUtAcc As DataColumn
        Dim dcS283Differenza As DataColumn
        Dim dcS284ReddEseRF As DataColumn
        Dim dcS284ReddEseRG As DataColumn
        Dim dcS284ReddEseRE As DataColumn
        Dim dcS284ReddEseRH As DataColumn
        Dim dcS284ReddEseAssProRH As DataColumn
        Dim dcS284ReddEseFruito As DataColumn
        Dim dcS284TotAgev As DataColumn
        Dim dcS284PerdRF As DataColumn
        Dim dcS284PerdRG As DataColumn
        Dim dcS284PerdRE As DataColumn
        Dim dcS284PerdRHOrd As DataColumn
        Dim dcS284PerdAssProRH As DataColumn
        Dim dcS284PerdPiena As DataColumn
        Dim dcS301 As DataColumn
        Dim dcS303 As DataColumn
        Dim dcS304 As DataColumn
        Dim dcS305 As DataColumn
        Dim dcS308 As DataColumn
        Dim dcS322 As DataColumn
        Dim dcS325 As DataColumn
        Dim dcS326 As DataColumn
        Dim dcS334 As DataColumn
        Dim dcS335 As DataColumn
        Dim dcS347StartUpN19 As DataColumn
        Dim dcS347StartUpN20 As DataColumn
        Dim dcS347StartUpN21 As DataColumn
        Dim dcS347SpeSan As DataColumn
        Dim dcS347Casa As DataColumn
        Dim dcS347Occup As DataColumn
        Dim dcS347FondiPe As DataColumn
        Dim dcS347Mediazioni As DataColumn
        Dim dcS347Arbitrato As DataColumn
        Dim dcS347Abruzzo As DataColumn
        Dim dcS347Cultura As DataColumn
        Dim dcS347Scuola As DataColumn
        Dim dcS347Video As DataColumn
        Dim dcS347DeduzPrec As DataColumn
        Dim dcS347Deduz As DataColumn
        Dim dcS347DedStartUp As DataColumn
        Dim dcS347Somme As DataColumn
        Dim dcS347DeduzErogLib As DataColumn
        Dim dcS347DeduzErog As DataColumn
        Dim dcS347ErogSport As DataColumn
        Dim dcS347BonAmb As DataColumn
        Dim dcS347RisAll As DataColumn
        Dim dcS347DedErogLib As DataColumn
        Dim dcS371CodFis As DataColumn
        Dim dcS371Reddito As DataColumn
        Dim dcS372CodFis As DataColumn
        Dim dcS372Reddito As DataColumn
        Dim dcS373CodFis As DataColumn
        Dim dcS373Reddito As DataColumn
        Dim dcS375 As DataColumn
        Dim dcS376 As DataColumn
        Dim dcS377 As DataColumn
        Dim dcS378 As DataColumn
        Dim dcS381 As DataColumn
        Dim dcS382 As DataColumn
        Dim dcS401CodAiuto As DataColumn
        Dim dcS401CodRegBase As DataColumn
        Dim dcS401Quadro As DataColumn
        Dim dcS401TipoNorma As DataColumn
        Dim dcS401Anno As DataColumn
        Dim dcS401Numero As DataColumn
        Dim dcS401Articolo As DataColumn
        Dim dcS401Estensione As DataColumn
        Dim dcS401Comma_Num As DataColumn
        Dim dcS401Comma_Est As DataColumn
        Dim dcS401Comma_Let As DataColumn
        Dim dcS401CodCar As DataColumn
        Dim dcS401CodForGiu As DataColumn
        Dim dcS401DimImpresa As DataColumn
        Dim dcS401CodAtt As DataColumn
        Dim dcS401Settore As DataColumn
        Dim dcS401TipoSIEG As DataColumn
        Dim dcS401Importo As DataColumn
        Dim dcS401DataIni As DataColumn
        Dim dcS401DataFin As DataColumn
        Dim dcS401CodRegProg As DataColumn
        Dim dcS401CodCom As DataColumn
        Dim dcS401TipologiaCosti As DataColumn
        Dim dcS401CostiAgev As DataColumn
        Dim dcS401IntAiuto As DataColumn
        Dim dcS401ImpAiutoSpet As DataColumn
        Dim dcS402ParIva1 As DataColumn
        Dim dcS402ParIva2 As DataColumn
        Dim dcS402ParIva3 As DataColumn
        Dim dcS402ParIva4 As DataColumn
        Dim dcS402ParIva5 As DataColumn
        Dim dcS402ParIva6 As DataColumn
        Dim dcS430AccSoggIsa As DataColumn
        Dim dcS490 As DataColumn
        Dim dcS6c8 As DataColumn
        Dim dcS7c8 As DataColumn
        Dim dcS8Ecc3 As DataColumn
        Dim dcS9Ecc3 As DataColumn
        Dim dcS36Riconosciuto As DataColumn
        Dim dcS36ResiduoPrec As DataColumn
        Dim dcS36Ricevuto As DataColumn
        Dim dcS36TotCredAttr As DataColumn
        Dim dcS36Utilizzato As DataColumn
        Dim dcS36Ceduto As DataColumn
        Dim dcS36Rimborso As DataColumn
        Dim dcS36Trasferito As DataColumn
        Dim dcS36Residuo As DataColumn
        Dim dcS36Riversato As DataColumn
        Dim dcS147Comunicazione As DataColumn
        Dim dcS147IdRuling As DataColumn
        Dim dcS347ICasaUnder36 As DataColumn
        Dim dcS347Sanif As DataColumn
        Dim dcS347Depuratori As DataColumn
        Dim dcS347DedErogLib19 As DataColumn
        Dim dcS401Obbiettivo As DataColumn
        Dim dcS402AssImprUnica As DataColumn
        Dim dcS493ZES_Reddito As DataColumn
        Dim dcS493ZES_ReddAttr As DataColumn
        Dim dcS493ZES_Totale As DataColumn
        Dim dcS530Beni As DataColumn
        Dim dcS530Personale As DataColumn
        Dim dcS530Ammortamenti As DataColumn
        Dim dcS530AltriCosti As DataColumn
        Dim dcS530CostiExtra As DataColumn
        Dim dcS530CodFisForn As DataColumn
        Dim dcS530Comma10b As DataColumn
        Dim dcS531Beni As DataColumn
        Dim dcS531Personale As DataColumn
        Dim dcS531Ammortamenti As DataColumn
        Dim dcS531AltriCosti As DataColumn
        Dim dcS531CostiExtra As DataColumn
        Dim dcS531CodFisForn As DataColumn
        Dim dcS531Comma10b As DataColumn
        Dim dcS532Beni As DataColumn
        Dim dcS532Personale As DataColumn
        Dim dcS532Ammortamenti As DataColumn
        Dim dcS532AltriCosti As DataColumn
        Dim dcS532CostiExtra As DataColumn
        Dim dcS532CodFisForn As DataColumn
        Dim dcS532Comma10b As DataColumn
        Dim dcS11Limitata As DataColumn
        Dim dcS11Piena As DataColumn
        Dim dcFiller21 As DataColumn
        Dim dcS37EccRecACEInn As DataColumn
        Dim dcS37CodFis As DataColumn
        Dim dcS37TotEccRecACEInn As DataColumn
        Dim dcS347SocialBonus As DataColumn
        Dim dcS347AttFisAda As DataColumn
        Dim dcS347SisAccInt As DataColumn
        Dim dcS347BRIDATOR30 As DataColumn
        Dim dcS347BRIDATOR60 As DataColumn
        Dim dcS347SpeSanRat As DataColumn
        Dim dcS491CodZES As DataColumn
        Dim dcS491PerImp As DataColumn
        Dim dcS491Reddito As DataColumn
        Dim dcS492CodZES As DataColumn
        Dim dcS492PerImp As DataColumn
        Dim dcS492Reddito As DataColumn
        Dim dcS6c9 As DataColumn
        Dim dcS7c9 As DataColumn
        Dim dcS347Unificato As DataColumn
        Dim dcS494CodZES As DataColumn
        Dim dcS494Anno As DataColumn
        Dim dcS494Importo1 As DataColumn
        Dim dcS494Importo2 As DataColumn
        Dim dcS494Importo3 As DataColumn
        Dim dcS494Importo4 As DataColumn
        Dim dcS494Importo5 As DataColumn
        Dim dcS494Importo6 As DataColumn
        Dim dcS494Importo7 As DataColumn
        Dim dcS495_RecAtt As DataColumn
        Dim dcS495_Totale As DataColumn
        Dim dcS6c10 As DataColumn
        Dim dcS6c10A As DataColumn
        Dim dcS6c11 As DataColumn
        Dim dcS6c12 As DataColumn
        Dim dcS7c10 As DataColumn
        Dim dcS7c10A As DataColumn
        Dim dcS7c11 As DataColumn
        Dim dcS7c12 As DataColumn
        Dim dcS533CodIde_c1 As DataColumn
        Dim dcS533CodIde_c2 As DataColumn
        Dim dcS533CodIde_c3 As DataColumn
        Dim dcS533CodIde_c4 As DataColumn
        Dim dcS533CodIde_c5 As DataColumn
        Dim dcS533CodIde_c6 As DataColumn
        Dim dcS550TipoBeni As DataColumn
        Dim dcS550Causa As DataColumn
        Dim dcS550ValPrec As DataColumn
        Dim dcS550ContValIni As DataColumn
        Dim dcS550ContIncr As DataColumn
        Dim dcS550ContDecr As DataColumn
        Dim dcS550ContValFin As DataColumn
        Dim dcS550ContValRealizzo As DataColumn
        Dim dcS550FiscValIni As DataColumn
        Dim dcS550FiscIncr As DataColumn
        Dim dcS550FiscDecr As DataColumn
        Dim dcS550FiscValFin As DataColumn
        Dim dcS551TipoBeni As DataColumn
        Dim dcS551Causa As DataColumn
        Dim dcS551ValPrec As DataColumn
        Dim dcS551ContValIni As DataColumn
        Dim dcS551ContIncr As DataColumn
        Dim dcS551ContDecr As DataColumn
        Dim dcS551ContValFin As DataColumn
        Dim dcS551ContValRealizzo As DataColumn
        Dim dcS551FiscValIni As DataColumn
        Dim dcS551FiscIncr As DataColumn
        Dim dcS551FiscDecr As DataColumn
        Dim dcS551FiscValFin As DataColumn
        Dim dcS552TipoBeni As DataColumn
        Dim dcS552Causa As DataColumn
        Dim dcS552ValPrec As DataColumn
        Dim dcS552ContValIni As DataColumn
        Dim dcS552ContIncr As DataColumn
        Dim dcS552ContDecr As DataColumn
        Dim dcS552ContValFin As DataColumn
        Dim dcS552ContValRealizzo As DataColumn
        Dim dcS552FiscValIni As DataColumn
        Dim dcS552FiscIncr As DataColumn
        Dim dcS552FiscDecr As DataColumn
        Dim dcS552FiscValFin As DataColumn
        Dim dcS553TipoBeni As DataColumn
        Dim dcS553Causa As DataColumn
        Dim dcS553ValPrec As DataColumn
        Dim dcS553ContValIni As DataColumn
        Dim dcS553ContIncr As DataColumn
        Dim dcS553ContDecr As DataColumn
        Dim dcS553ContValFin As DataColumn
        Dim dcS553ContValRealizzo As DataColumn
        Dim dcS553FiscValIni As DataColumn
        Dim dcS553FiscIncr As DataColumn
        Dim dcS553FiscDecr As DataColumn
        Dim dcS553FiscValFin As DataColumn
        Dim dcS554TipoBeni As DataColumn
        Dim dcS554Causa As DataColumn
        Dim dcS554ValPrec As DataColumn
        Dim dcS554ContValIni As DataColumn
        Dim dcS554ContIncr As DataColumn
        Dim dcS554ContDecr As DataColumn
        Dim dcS554ContValFin As DataColumn
        Dim dcS554ContValRealizzo As DataColumn
        Dim dcS554FiscValIni As DataColumn
        Dim dcS554FiscIncr As DataColumn
        Dim dcS554FiscDecr As DataColumn
        Dim dcS554FiscValFin As DataColumn
        ''' <summary>
        ''' Three fields with a Sys_ prefix, declared apart from the section-numbered columns.
        ''' </summary>
        Dim dcSys_Identity As DataColumn
        Dim dcSys_ProcessId As DataColumn
        Dim dcSys_UserNumber As DataColumn
        ''' <summary>
        ''' Standard construction path used by the data set's InitClass. The base name 740_119 must
        ''' match the name that InitVars and the serialization constructor look up, or the cached
        ''' field ends up as Nothing.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_119")
            InitClass()
            ' These five metadata assignments repeat in the wrapping constructor below. A change
            ' to any of them has to be made in both places, or tables from a deserialized data set
            ' will differ from freshly built ones.
            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            ' Schema is set to an empty string here, not left as Nothing, so it is never Nothing
            ' after this constructor.
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Wraps an existing table by borrowing only its TableName. InitClass is not called, so the
        ''' new table starts without the columns of the table passed in. The serialization
        ''' constructor relies on the later Merge to supply them.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            ' Sets the same fixed metadata values as the parameterless constructor, so both
            ' construction paths produce tables with identical settings.
            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

    End Class

End Class
