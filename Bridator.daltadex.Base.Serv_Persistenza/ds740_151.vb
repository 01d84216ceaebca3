' Defines a typed ADO.NET DataSet holding a single table named "740_151", whose row type is the
' nested _740_151DataTable built on DataTableBase. A new instance builds its table through
' InitClass. A deserialized instance rebuilds the schema from the "XmlSchema" string, merges it
' in, and then loads the row data. In every path the private dt740_151 field caches the table, and
' InitVars must run after any operation that replaces the Tables collection (deserialization,
' Clone) so that field and the _740_151 property point at the live table. The nested table class
' declares one DataColumn field per column and tags every instance with the same database, year
' and program settings from either constructor.
Imports System
Imports System.Collections
Imports System.Collections.Generic
Imports System.Runtime.Serialization
Imports Bridator.Framework.Base.Serv_DefBase


<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()> _
Partial Public Class ds740_151

    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the one "740_151" table. It is set by InitClass or InitVars and returned
    ''' as is by the _740_151 property, so it is Nothing if a deserialized schema carried no such
    ''' table.
    ''' </summary>
    Private dt740_151 As _740_151DataTable


    ''' <summary>
    ''' Builds an empty dataset with its table already in place, ready for rows.
    ''' </summary>
    Public Sub New()

        MyBase.New()
        Call InitClass()

    End Sub

    ''' <summary>
    ''' Deserialization constructor: the schema is rebuilt first and the data is read last, so rows
    ''' always land in tables that already have their columns.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)

        ' GetValue throws if the serialized info has no "XmlSchema" entry; a present but null
        ' entry takes the Else branch and builds a default table.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        If (Not (strSchema) Is Nothing) Then
            ' A scratch DataSet parses the XML schema. Its tables are not added directly; only
            ' their structure is carried over by the Merge below.
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New Xml.XmlTextReader(New IO.StringReader(strSchema)))

            ' The table is created from the scratch table only to get the same name ("740_151")
            ' and the typed class. That constructor copies no columns, so the columns arrive
            ' through the Merge below. If the schema has no such table, none is added here.
            If (Not (ds.Tables("740_151")) Is Nothing) Then Me.Tables.Add(New _740_151DataTable(ds.Tables("740_151")))

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets the Merge add every column (and any other table) from
            ' the scratch schema into this dataset. Tables are matched by name, so the typed
            ' "740_151" table added above receives the columns instead of a duplicate being
            ' created.
            Me.Merge(ds, False, Data.MissingSchemaAction.Add)
            ' Runs after the Merge so the cached field and the table's own InitVars see the final
            ' columns.
            Call InitVars()

        Else
            ' No schema was serialized, so the dataset falls back to the same layout as a newly
            ' built instance.
            Call InitClass()

        End If

        ' DataSet.GetSerializationData reads the serialized rows into the tables. It must stay
        ' after the schema work above, or there would be no columns to fill.
        GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Re-reads the cached table from the Tables collection by name. CType throws if a table named
    ''' "740_151" exists but is not a _740_151DataTable. A missing table leaves the field Nothing,
    ''' and the table-level InitVars is then skipped.
    ''' </summary>
    Friend Sub InitVars()

        dt740_151 = CType(Me.Tables("740_151"), _740_151DataTable)

        If (Not dt740_151 Is Nothing) Then
            dt740_151.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Only the default and fallback paths call this. It fixes the dataset name, turns constraint
    ''' checking on, and adds a fresh typed table, caching it in the same step.
    ''' </summary>
    Private Sub InitClass()

        Me.DataSetName = "ds740_151"
        Me.EnforceConstraints = True

        dt740_151 = New _740_151DataTable()
        Me.Tables.Add(dt740_151)

    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection from being persisted as a property; the
    ''' constructors rebuild the table instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean

        Return False

    End Function

    ''' <summary>
    ''' Same as ShouldSerializeTables, for the Relations collection; this class adds no relations
    ''' itself.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean

        Return False

    End Function

    ''' <summary>
    ''' Linear search over the Tables collection that matches the exact runtime type, not derived
    ''' types. GetTabellaByType(GetType(_740_151DataTable)) returns the single table, while
    ''' GetTabellaByType(GetType(DataTableBase)) returns Nothing because no table's type is exactly
    ''' DataTableBase. The first match wins, and a matching table that is not a DataTableBase makes
    ''' the CType throw.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase

        Dim tab As DataTable
        For Each tab In Me.Tables
            If (Object.Equals(tab.GetType, objtype)) Then Return CType(tab, DataTableBase)
        Next

        Return Nothing

    End Function

    ''' <summary>
    ''' Typed accessor for the cached table. It does no lookup, so it is only current once InitClass
    ''' or InitVars has run.
    ''' </summary>
    Public ReadOnly Property _740_151() As _740_151DataTable

        Get
            Return Me.dt740_151
        End Get

    End Property

    ''' <summary>
    ''' MyBase.Clone copies the structure into a new ds740_151. InitVars then re-reads the table
    ''' from the clone's Tables collection, so the clone's cached field refers to its own table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet

        Dim cln As ds740_151 = CType(MyBase.Clone, ds740_151)
        cln.InitVars()

        Return cln

    End Function


    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _740_151DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Private references to the table's columns, grouped by the comment markers below. The
        ''' constructors here do not assign any of them.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcR1CodAzINPS As DataColumn
        Private dcR1CodSede As DataColumn
        Private dcNumProspetti As DataColumn
        Private dcTipoIscritto As DataColumn
        Private dcRiporto_R As DataColumn
        Private dcCalc_R As DataColumn
        Private dcCateg As DataColumn
        Private dcTitoNonAtti As DataColumn
        Private dcR1SedeINPS As DataColumn
        Private dcR1Affitta As DataColumn
        Private dcQuoPart As DataColumn
        Private dcR1RedEffQuota As DataColumn
        Private dcR2CodiceINPS As DataColumn
        Private dcR2PerDal As DataColumn
        Private dcR2PerAl As DataColumn
        Private dcR2NoAnz As DataColumn
        Private dcR2Tipo As DataColumn
        Private dcR2DecDal As DataColumn
        Private dcR2DecAl As DataColumn
        Private dcR2Red As DataColumn
        Private dcR2Quota As DataColumn
        Private dcR2RedCPB As DataColumn
        Private dcR2RedMistaCPB As DataColumn
        Private dcR2RedEffettivo As DataColumn
        Private dcContrVers_Flag As DataColumn
        Private dcR2ContrVersSucc As DataColumn
        Private dcR2ContrPrevNoF24 As DataColumn
        Private dcR2CredAnnoPrec As DataColumn
        Private dcR2CredAnnoPrecF24 As DataColumn
        Private dcR2RedMin As DataColumn
        Private dcR2IvsMin As DataColumn
        Private dcCalcMat12 As DataColumn
        Private dcR2AltCon As DataColumn
        Private dcR2QuoAss As DataColumn
        Private dcR2DebCred As DataColumn
        Private dcR2Credito As DataColumn
        Private dcR2CredRimboA As DataColumn
        Private dcR2CredCompeA As DataColumn
        Private dcR2ResRimborso As DataColumn
        Private dcNewNumRataMin As DataColumn
        Private dcR2RedEccMin As DataColumn
        Private dcR2IvsEcc As DataColumn
        Private dcCalcMat16 As DataColumn
        Private dcR2MatAff As DataColumn
        Private dcR2ScadSucc As DataColumn
        Private dcR2ContrCompNoF24 As DataColumn
        Private dcR2ConMinDeb As DataColumn
        Private dcR2ConMinCre As DataColumn
        Private dcR2EccVers As DataColumn
        Private dcR2Cre98 As DataColumn
        Private dcR2CredRimbo As DataColumn
        Private dcR2CredCompe As DataColumn
        Private dcR2EccResRimborso As DataColumn
        Private dcR2CredF24 As DataColumn
        Private dcR1c1DetC As DataColumn
        Private dcR1c2DetT As DataColumn
        Private dcR2c1DetC As DataColumn
        Private dcR2c2DetT As DataColumn
        Private dcR3c1DetC As DataColumn
        Private dcR3c2DetT As DataColumn
        Private dcR4c1DetC As DataColumn
        Private dcR4c2DetT As DataColumn
        Private dcR5c1DetC As DataColumn
        Private dcR5c2DetT As DataColumn
        Private dcR6c1DetC As DataColumn
        Private dcR6c2DetT As DataColumn
        Private dcR7c1DetC As DataColumn
        Private dcR7c2DetT As DataColumn
        Private dcR8c1DetC As DataColumn
        Private dcR8c2DetT As DataColumn
        Private dcX6_EccVersIC As DataColumn
        Private dcTotaleEccedenza As DataColumn
        Private dcR4TotCred As DataColumn
        Private dcR4EccVers As DataColumn
        Private dcR4TotCredRimbo As DataColumn
        Private dcR4TotCredCompe As DataColumn
        Private dcUtiCredI As DataColumn
        Private dcV_CodSog As DataColumn
        Private dcV_Dal As DataColumn
        Private dcV_Al As DataColumn
        Private dcV_Rata1 As DataColumn
        Private dcV_Rata2 As DataColumn
        Private dcCalcolo_Rata As DataColumn
        Private dcCalcTot As DataColumn
        Private dcCalcNumColl As DataColumn
        Private dcNumColl As DataColumn
        Private dcNumCollInf As DataColumn
        '
        Private dcIvsMin As DataColumn
        Private dcMaternita As DataColumn
        Private dcQuotaAsso As DataColumn
        Private dcTotContrTit As DataColumn
        Private dcTotContrColl As DataColumn
        Private dcTotContrMin As DataColumn
        '
        Private dcTrasF24 As DataColumn
        Private dcImporto_RataI As DataColumn
        Private dcVersata_RataI As DataColumn
        Private dcImporto_RataII As DataColumn
        Private dcImporto_RataIII As DataColumn
        Private dcImporto_RataIV As DataColumn
        Private dcImpMinim_RataIV As DataColumn
        Private dcCodSedeINPS As DataColumn
        Private dcSedeINPS As DataColumn
        '
        Private dcR5CodiceReddito As DataColumn
        Private dcR5Reddito As DataColumn 'v.20090107
        Private dcR5CodiceReddito_2 As DataColumn
        Private dcR5Reddito_2 As DataColumn 'v.20090107
        Private dcR5CodiceReddito_3 As DataColumn
        Private dcR5Reddito_3 As DataColumn 'v.20090107
        Private dcR5CodiceReddito_4 As DataColumn
        Private dcR5Reddito_4 As DataColumn 'v.20090107
        Private dcR5CodiceReddito_5 As DataColumn
        Private dcR5Reddito_5 As DataColumn 'v.20090107
        Private dcR5Red As DataColumn
        Private dcR5PerDal As DataColumn
        Private dcR5PerAl As DataColumn
        Private dcR5Codice As DataColumn
        Private dcR5Dov As DataColumn
        Private dcR5Vers As DataColumn
        Private dcR5CodiceContrSosp As DataColumn
        Private dcR5ContrSosp As DataColumn
        Private dcR5BaseImp As DataColumn
        Private dcR5RedCPB As DataColumn
        Private dcR5RedEffettivo As DataColumn
        Private dcR5RedMisto As DataColumn
        '
        Private dcR5BCodiceReddito As DataColumn
        Private dcR5BReddito As DataColumn
        Private dcR5BCodiceReddito_2 As DataColumn
        Private dcR5BReddito_2 As DataColumn
        Private dcR5BCodiceReddito_3 As DataColumn
        Private dcR5BReddito_3 As DataColumn
        Private dcR5BCodiceReddito_4 As DataColumn
        Private dcR5BReddito_4 As DataColumn
        Private dcR5BCodiceReddito_5 As DataColumn
        Private dcR5BReddito_5 As DataColumn
        Private dcR5BRed As DataColumn
        Private dcR5BPerDal As DataColumn
        Private dcR5BPerAl As DataColumn
        Private dcR5BCodice As DataColumn
        Private dcR5BDov As DataColumn
        Private dcR5BVers As DataColumn
        Private dcR5BCodiceContrSosp As DataColumn
        Private dcR5BContrSosp As DataColumn
        Private dcR5BBaseImp As DataColumn
        Private dcR5BRedCPB As DataColumn
        Private dcR5BRedEffettivo As DataColumn
        Private dcR5BRedMisto As DataColumn
        '
        Private dcR5CCodiceReddito As DataColumn
        Private dcR5CReddito As DataColumn
        Private dcR5CCodiceReddito_2 As DataColumn
        Private dcR5CReddito_2 As DataColumn
        Private dcR5CCodiceReddito_3 As DataColumn
        Private dcR5CReddito_3 As DataColumn
        Private dcR5CCodiceReddito_4 As DataColumn
        Private dcR5CReddito_4 As DataColumn
        Private dcR5CCodiceReddito_5 As DataColumn
        Private dcR5CReddito_5 As DataColumn
        Private dcR5CRed As DataColumn
        Private dcR5CPerDal As DataColumn
        Private dcR5CPerAl As DataColumn
        Private dcR5CCodice As DataColumn
        Private dcR5CDov As DataColumn
        Private dcR5CVers As DataColumn
        Private dcR5CCodiceContrSosp As DataColumn
        Private dcR5CContrSosp As DataColumn
        Private dcR5CBaseImp As DataColumn
        Private dcR5CRedCPB As DataColumn
        Private dcR5CRedEffettivo As DataColumn
        Private dcR5CRedMisto As DataColumn
        '
        Private dcR6c1 As DataColumn
        Private dcR6c2 As DataColumn
        Private dcR7PerDal As DataColumn
        Private dcR7PerAl As DataColumn
        Private dcR7 As DataColumn
        '
        Private dcR8c1 As DataColumn
        Private dcR8c2 As DataColumn
        Private dcR8c3 As DataColumn
        Private dcR8c4 As DataColumn
        '
        Private dcR8CredPrec As DataColumn
        Private dcR8CredPrecF24 As DataColumn
        Private dcR9c1 As DataColumn
        Private dcR9c2 As DataColumn
        Private dcR9c3 As DataColumn
        Private dcR9c4 As DataColumn
        Private dcR9c5 As DataColumn
        Private dcR9c6 As DataColumn
        Private dcR9c7 As DataColumn
        Private dcR9c8 As DataColumn
        Private dcR9c9 As DataColumn
        Private dcR10 As DataColumn
        '
        Private dcR11c1 As DataColumn
        Private dcR11c2 As DataColumn
        Private dcR11c3 As DataColumn
        '
        Private dcR11CredPrec As DataColumn
        Private dcR11CredPrecF24 As DataColumn
        Private dcR11CredPrecRimb As DataColumn
        '
        Private dcImpSog As DataColumn
        Private dcTotAcc As DataColumn
        Private dcIRata As DataColumn
        Private dcIRata_Ver As DataColumn
        Private dcAccDal As DataColumn
        Private dcAccAl As DataColumn
        Private dcIIRata As DataColumn
        Private dcIIRata_Ver As DataColumn
        Private dcNumIns_RR_Art As DataColumn

        '
        ' Quadro E
        '
        Private dcTotaleDovuto As DataColumn
        Private dcIvsMinColl As DataColumn
        Private dcMaternitaColl As DataColumn
        Private dcQuotaAssoColl As DataColumn
        Private dcTotaleDovutoColl As DataColumn
        Private dcCalcSezRate As DataColumn
        Private dcIRataTit As DataColumn
        Private dcIIRataTit As DataColumn
        Private dcIIIRataTit As DataColumn
        Private dcIVRataTit As DataColumn
        Private dcTotaleContributo As DataColumn
        Private dcIRataColl As DataColumn
        Private dcIIRataColl As DataColumn
        Private dcIIIRataColl As DataColumn
        Private dcIVRataColl As DataColumn
        Private dcTotContrTitDiCui As DataColumn
        Private dcTotaleContrDiCui As DataColumn
        Private dcIVRataTitReddMin As DataColumn
        Private dcIVRataCollReddMin As DataColumn
        Private dcCalF24Min As DataColumn
        Private dcCreF24MinPre As DataColumn
        Private dcCreF24MinCor As DataColumn
        Private dcCalF24Ecc As DataColumn
        Private dcCreF24EccPre As DataColumn
        Private dcCreF24EccCor As DataColumn
        '
        ' campi per prospetti di raccordo 20090930
        '
        Private dcR3c1DetPreC As DataColumn
        Private dcR3c2DetPreT As DataColumn
        Private dcR7c1DetPreC As DataColumn
        Private dcR7c2DetPreT As DataColumn
        ' fine campi per prospetti di raccordo 20090930
        '

        Private dcSoggIscritto As DataColumn
        Private dcUtiCredII As DataColumn
        Private dcSoggIscrittoSezII As DataColumn
        '
        Private dcCalcR2CredAnte As DataColumn
        Private dcCalcR2CredCompF24 As DataColumn
        Private dcR3CredCompc1C As DataColumn
        Private dcR3CredCompc2T As DataColumn
        Private dcR7CredCompc1C As DataColumn
        Private dcR7CredCompc2T As DataColumn
        '
        Private dcInsMan As DataColumn
        Private dcTitoNonAtti_RM As DataColumn
        '
        Private dcCreF24MinPreUt As DataColumn
        Private dcCreF24EccPreUt As DataColumn
        '
        ' Campi definiti 20110128
        '
        Private dcCalcPerR2 As DataColumn
        '
        ' x REGP
        '
        Private dcCalcTotContrColl As DataColumn
        Private dcCalcTotContrib As DataColumn
        '
        Private dcImporto_TRataI As DataColumn
        Private dcImporto_TRataII As DataColumn
        Private dcImporto_TRataIII As DataColumn
        Private dcImporto_TRataIV As DataColumn
        Private dcImporto_CRataI As DataColumn
        Private dcImporto_CRataII As DataColumn
        Private dcImporto_CRataIII As DataColumn
        Private dcImporto_CRataIV As DataColumn
        Private dcR9c1Rip As DataColumn
        '
        Private dcUtiCredIII As DataColumn
        Private dcCodSedeINPSIII As DataColumn
        Private dcSedeINPSIII As DataColumn
        Private dcCalcImpSogIII As DataColumn
        Private dcImpSogIII As DataColumn
        Private dcTotAccIII As DataColumn
        Private dcIRataIII As DataColumn
        Private dcIRata_VerIII As DataColumn
        Private dcIIRataIII As DataColumn
        Private dcIIRata_VerIII As DataColumn
        Private dcR9ReddSoggContr As DataColumn
        Private dcInsManIII As DataColumn
        Private dcNumIns_RR9 As DataColumn

        ' 20120425 - Aggiunti campi per REGP
        Private dcR9c8Flag As DataColumn

        ' 
        ' doppo mod.R
        ' 20170311
        ' 
        Private dcR12c1 As DataColumn
        Private dcR12c2 As DataColumn
        Private dcR12c3 As DataColumn
        Private dcR12c4 As DataColumn
        Private dcR12c5 As DataColumn
        Private dcR12c6 As DataColumn
        Private dcR12c7 As DataColumn
        Private dcR12c8 As DataColumn


        ''' <summary>
        ''' The Sys_ columns come last in the declarations.
        ''' </summary>
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' The base is constructed with the literal name "740_151". This must equal the name that
        ''' the dataset's InitVars and the serialization constructor look up, or the cached field
        ''' stays Nothing.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_151")
            ' The table's own InitClass runs before the base settings below are assigned.
            Call InitClass()


            '   
            ' Nome del database su DBUnico
            '   

            MyBase.NomeDatabase = "BNSTUDIO-2025"


            '   
            ' Anno di definizione struttura su DBUnico (fonte .ppx) [formato: yyyy]
            '   

            MyBase.YearForDbUnico = "2025"


            '   
            ' Schema 
            '   
            MyBase.Schema = ""

            '   
            ' Ordine di aggiornamento 
            '   

            MyBase.OrdineAggiornamento = 0

            ' The program namespace matches the daltadex part of this class's namespace.
            MyBase.ProgramNs = "daltadex"

        End Sub

        ''' <summary>
        ''' Used by deserialization. Only the name is taken from the given table, and InitClass is
        ''' not called, so the table starts without columns and gets them from the dataset's Merge.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            '   
            ' Nome del database su DBUnico
            '   

            MyBase.NomeDatabase = "BNSTUDIO-2025"


            '   
            ' Anno di definizione struttura su DBUnico (fonte .ppx) [formato: yyyy]
            '   

            MyBase.YearForDbUnico = "2025"


            '   
            ' Schema 
            '   
            MyBase.Schema = ""

            '   
            ' Ordine di aggiornamento 
            '   

            MyBase.OrdineAggiornamento = 0

            ' Same program namespace as the default constructor, so both construction paths tag
            ' the table identically.
            MyBase.ProgramNs = "daltadex"

        End Sub

    End Class


End Class
