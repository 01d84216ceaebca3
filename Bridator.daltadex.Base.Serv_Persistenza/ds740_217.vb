' Holds a strongly typed DataSet with a single table named "740_217" and a nested table class that
' keeps one field per column. A new instance builds its table through InitClass. A deserialized
' instance rebuilds the table from the serialized XML schema, merges that schema in and then calls
' InitVars. InitVars re-points the dataset's table field and every column field at the objects
' actually held in the collections, so it has to run whenever the Tables collection is filled by
' something other than InitClass, as in schema-based construction and in Clone. Callers reach the
' table either through the _740_217 property or by exact runtime type through GetTabellaByType.
Imports Bridator.Framework.Base.Serv_DefBase
<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Partial Public Class ds740_217
    Inherits DataSetBase
    ''' <summary>
    ''' Cached reference to the typed table, returned by the _740_217 property. InitClass sets it to
    ''' the table it creates, and InitVars re-reads it from Tables by name, so it is Nothing
    ''' whenever the set holds no table called "740_217".
    ''' </summary>
    Private dt740_217 As _740_217DataTable

    ''' <summary>
    ''' Builds an empty set with the typed table already added, by delegating to InitClass.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub
    ''' <summary>
    ''' Deserialization constructor. It prefers the schema stored under "XmlSchema" and falls back
    ''' to the default layout from InitClass when that entry holds no string; the row data is loaded
    ''' afterwards by GetSerializationData in both cases.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)

        ' SerializationInfo.GetValue throws when the "XmlSchema" entry is absent, so only a stored
        ' null value reaches the InitClass branch.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not IsNothing(strSchema) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet
            ' The schema goes into a scratch DataSet first, so that its name, constraint setting
            ' and tables can be copied across selectively instead of being read straight into this
            ' instance.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table is added only when the schema has a table of that exact name;
            ' otherwise no typed table is created here, and InitVars later leaves dt740_217 as
            ' Nothing.
            If Not IsNothing(ds.Tables("740_217")) Then
                ' The constructor that takes a DataTable copies only the table name, so the table
                ' is added without columns at this point. The Merge below fills in its columns
                ' because it matches the scratch table by the same name.
                Me.Tables.Add(New _740_217DataTable(ds.Tables("740_217")))
            End If
            ' Name and EnforceConstraints are taken from the serialized schema rather than the
            ' "ds740_217" and True defaults that InitClass would set.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add makes the merge add every column, and any other table, that
            ' the schema defines but this set lacks, so after this line the typed table carries
            ' the serialized column layout. Passing False for preserveChanges lets the incoming
            ' values replace existing ones.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must come after the Merge: before it the column fields could not be found by name,
            ' and the dataset's table field has not yet been assigned on this path.
            Me.InitVars()
        Else
            ' With no schema available, the set falls back to the same default layout as the
            ' public constructor.
            Me.InitClass()
        End If

        ' Loads the serialized rows into the tables that were prepared above, which is why the
        ' schema and the field binding have to be in place first.
        Me.GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Rebinds the cached table field by name and then lets the table rebind its column fields. It
    ''' is safe to call when the table is absent, because the table-level step is skipped when the
    ''' lookup yields Nothing.
    ''' </summary>
    Friend Overloads Sub InitVars()

        ' CType on the result of the name lookup throws InvalidCastException if a table called
        ' "740_217" exists but is a plain DataTable rather than the typed class.
        Me.dt740_217 = CType(Me.Tables("740_217"), _740_217DataTable)
        If Not (Me.dt740_217 Is Nothing) Then
            Me.dt740_217.InitVars()
        End If

    End Sub

    ''' <summary>
    ''' Default layout used by the public constructor and by the deserialization fallback: it sets
    ''' the set's name and constraint checking and adds a fresh typed table.
    ''' </summary>
    Private Overloads Sub InitClass()

        Me.DataSetName = "ds740_217"
        Me.EnforceConstraints = True

        ' The field is assigned before the table is added, so the property and the collection
        ' refer to the same object from the start and no InitVars call is needed on this path.
        Me.dt740_217 = New _740_217DataTable()
        Me.Tables.Add(dt740_217)
    End Sub

    ''' <summary>
    ''' Returning False keeps design-time code serialization from emitting the Tables collection as
    ''' a property; the table is recreated by InitClass or by the schema path instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Relations are likewise left out of that serialization, and this class defines none.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function


    ''' <summary>
    ''' Returns the first table whose runtime type equals objtype exactly. A table of a derived
    ''' type, or a base type passed as objtype, does not match. For example,
    ''' GetType(_740_217DataTable) returns the typed table, while GetType(System.Data.DataTable)
    ''' matches nothing here, so Nothing is returned.
    ''' </summary>
    Public Function GetTabellaByType(objtype As System.Type) As DataTableBase
        For Each dt As System.Data.DataTable In MyBase.Tables
            If System.Object.Equals(dt.GetType, objtype) Then
                Return dt
            End If
        Next
        ' Reached when no table matches, including when Tables is empty.
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns the cached field rather than searching Tables, so its value is only as current as
    ''' the last InitClass or InitVars call.
    ''' </summary>
    Public ReadOnly Property _740_217() As _740_217DataTable
        Get
            Return Me.dt740_217
        End Get
    End Property

    ''' <summary>
    ''' Produces a copy of the schema without rows. The result keeps the ds740_217 type, which the
    ''' CType relies on.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim _newds As ds740_217 = CType(MyBase.Clone(), ds740_217)
        ' Re-reads the copy's table and column references from the copy's own collections, so that
        ' its _740_217 property and column fields point at its own objects and not at this
        ' instance's.
        _newds.InitVars()
        Return _newds
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _740_217DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        ''' <summary>
        ''' Each dc field caches the column whose name is the field name without the "dc" prefix.
        ''' All of these fields are assigned only in InitVars and stay Nothing until it runs, or if
        ''' the table lacks that column.
        ''' </summary>
        Private dcFLAG As System.Data.DataColumn
        Private dcDatVar As System.Data.DataColumn
        Private dcOraVar As System.Data.DataColumn
        Private dcFlagEdit As System.Data.DataColumn
        Private dcChiavePadre As System.Data.DataColumn
        Private dcDetraz As System.Data.DataColumn
        Private dcAliEroLib As System.Data.DataColumn
        Private dcAliEroSpe As System.Data.DataColumn
        Private dcAliEroMus As System.Data.DataColumn
        Private dcAliEroCos As System.Data.DataColumn
        Private dcE_LimDetMed As System.Data.DataColumn
        Private dcE_ImpDetSanNon As System.Data.DataColumn
        Private dcE_ImpMaxVei As System.Data.DataColumn
        Private dcE_LimSpeVet As System.Data.DataColumn
        Private dcE_ImpSpeVet As System.Data.DataColumn
        Private dcE_ImpMaxPas As System.Data.DataColumn
        Private dcE_ImpMaxAlt As System.Data.DataColumn
        Private dcE_ImpIntPas As System.Data.DataColumn
        Private dcE_ImpMaxCos As System.Data.DataColumn
        Private dcE_LimErogLib As System.Data.DataColumn
        Private dcE_ImpErogLib As System.Data.DataColumn
        Private dcE_ImpMaxOnlus As System.Data.DataColumn
        Private dcE_ImpAssSpo As System.Data.DataColumn
        Private dcE_ImpMaxSocc As System.Data.DataColumn
        Private dcE_ImpMaxFun As System.Data.DataColumn
        Private dcE_LimRat As System.Data.DataColumn
        Private dcAliPaeSvi As System.Data.DataColumn
        Private dcE_MaxServDom As System.Data.DataColumn
        Private dcE_MaxSSN As System.Data.DataColumn
        Private dcE_MaxPrevCom As System.Data.DataColumn
        Private dcAliqDetr2000 As System.Data.DataColumn
        Private dcAliqDetr2013 As System.Data.DataColumn
        Private dcE_ImpDetr_2 As System.Data.DataColumn
        Private dcE_ImpDetEdi As System.Data.DataColumn
        Private dcAliqDetrColRic As System.Data.DataColumn
        Private dcAliqDetrColRicBonus As System.Data.DataColumn
        Private dcE_ImpColRic As System.Data.DataColumn
        Private dcAliqDetrArredo As System.Data.DataColumn
        Private dcE_ImpArredo As System.Data.DataColumn
        Private dcLoc1_E_ImpoIni As System.Data.DataColumn
        Private dcLoc1_E_ImpoFin As System.Data.DataColumn
        Private dcLoc1_E_Detraz As System.Data.DataColumn
        Private dcLoc2_E_ImpoIni As System.Data.DataColumn
        Private dcLoc2_E_ImpoFin As System.Data.DataColumn
        Private dcLoc2_E_Detraz As System.Data.DataColumn
        Private dcDip1_E_ImpoIni As System.Data.DataColumn
        Private dcDip1_E_ImpoFin As System.Data.DataColumn
        Private dcDip1_E_Detraz As System.Data.DataColumn
        Private dcDip2_E_ImpoIni As System.Data.DataColumn
        Private dcDip2_E_ImpoFin As System.Data.DataColumn
        Private dcDip2_E_Detraz As System.Data.DataColumn
        Private dcAliErogLib As System.Data.DataColumn
        Private dcE_MaxErogLib As System.Data.DataColumn
        Private dcE_SpeAsiliNido As System.Data.DataColumn
        Private dcE_EroLibReligio As System.Data.DataColumn
        Private dcE_LimAssPers As System.Data.DataColumn
        Private dcE_ImpMaxAssPers As System.Data.DataColumn
        Private dcE_ImpMaxAttiSpo As System.Data.DataColumn
        Private dcE_ImpMaxIntImmo As System.Data.DataColumn
        Private dcE_ImpMaxStuUni As System.Data.DataColumn
        Private dcOne55Detra As System.Data.DataColumn
        Private dcOne55Riqua As System.Data.DataColumn
        Private dcOne55Invo As System.Data.DataColumn
        Private dcOne55Solari As System.Data.DataColumn
        Private dcOne55Clima As System.Data.DataColumn
        Private dcOne55DetracNew As System.Data.DataColumn
        Private dcOne55RiquacNew As System.Data.DataColumn
        Private dcOne55InvocNew As System.Data.DataColumn
        Private dcOne55SolaricNew As System.Data.DataColumn
        Private dcOne55ClimacNew As System.Data.DataColumn
        Private dcInqui1_E_ImpoIni As System.Data.DataColumn
        Private dcInqui1_E_ImpoFin As System.Data.DataColumn
        Private dcInqui1_E_Detraz As System.Data.DataColumn
        Private dcInqui2_E_ImpoIni As System.Data.DataColumn
        Private dcInqui2_E_ImpoFin As System.Data.DataColumn
        Private dcInqui2_E_Detraz As System.Data.DataColumn
        Private dcFiller01 As System.Data.DataColumn
        Private dcFiller02 As System.Data.DataColumn
        Private dcFiller03 As System.Data.DataColumn
        Private dcE_LimSanPrec As System.Data.DataColumn
        Private dcE_MaxEroReligio As System.Data.DataColumn
        Private dcE_ImtPassImm As System.Data.DataColumn
        Private dcAliRegVin_2 As System.Data.DataColumn
        Private dcE_ImpMaxVinc_2 As System.Data.DataColumn
        Private dcE_MaxLavPrimaOcc_1 As System.Data.DataColumn
        Private dcE_ImpMaxCalPubbl As System.Data.DataColumn
        Private dcAli6162 As System.Data.DataColumn
        Private dcAliqSisma As System.Data.DataColumn
        Private dcE_ImpSisma As System.Data.DataColumn
        Private dcE_ImpStartupInn As System.Data.DataColumn
        Private dcE_ImpMantCani As System.Data.DataColumn
        Private dcE_DonaOspe As System.Data.DataColumn
        Private dcE_ImpAssVita As System.Data.DataColumn
        Private dcE_ImpAssRischio As System.Data.DataColumn
        Private dcAliFondoPen As System.Data.DataColumn
        Private dcE_MaxFondoPen As System.Data.DataColumn
        Private dcE_AliTerGiovani As System.Data.DataColumn
        Private dcE_ImpTerGiovani As System.Data.DataColumn
        Private dcE_LimiteEttaro As System.Data.DataColumn
        Private dcE_LimiteAnnuo As System.Data.DataColumn
        Private dcE_SpeIstruzione As System.Data.DataColumn
        Private dcE_PerStartupInn As System.Data.DataColumn
        Private dcScheSolari As System.Data.DataColumn
        Private dcClimaInvBio As System.Data.DataColumn
        Private dcE_LimCanone35 As System.Data.DataColumn
        Private dcE_LimCanone As System.Data.DataColumn
        Private dcE_LimRiscatto35 As System.Data.DataColumn
        Private dcE_LimRiscatto As System.Data.DataColumn
        Private dcE_ImpAssRischio39 As System.Data.DataColumn
        Private dcAliTrust As System.Data.DataColumn
        Private dcE_MaxEroTrust As System.Data.DataColumn
        Private dcE_MaxAssSan As System.Data.DataColumn
        Private dcAliqDetrArredoGiov As System.Data.DataColumn
        Private dcE_ImpArredoGiov As System.Data.DataColumn
        Private dcAliqDetrIvaEnergia As System.Data.DataColumn
        Private dcOne55IncSup25 As System.Data.DataColumn
        Private dcOne55MiglPrestEne As System.Data.DataColumn
        Private dcAliqDetrCod6 As System.Data.DataColumn
        Private dcAliqDetrCod8_10 As System.Data.DataColumn
        Private dcAliqDetrCod7 As System.Data.DataColumn
        Private dcAliqDetrCod9_11 As System.Data.DataColumn
        Private dcAliqDetrCod15 As System.Data.DataColumn
        Private dcAliqDetrCod1611718 As System.Data.DataColumn
        Private dcP_SpeseAbbPub As System.Data.DataColumn
        Private dcP_ErogOnulsAli As System.Data.DataColumn
        Private dcP_ErogOnuls As System.Data.DataColumn
        Private dcP_ErogLibCOVID As System.Data.DataColumn
        Private dcP_ErogVolonAli As System.Data.DataColumn
        Private dcP_ErogVolon As System.Data.DataColumn
        Private dcAliErogONLUS As System.Data.DataColumn
        Private dcP_DetBonusVerde As System.Data.DataColumn
        Private dcP_ImpSpeVerde As System.Data.DataColumn
        Private dcP_MaxSisma110 As System.Data.DataColumn
        Private dcOne55Sisma1 As System.Data.DataColumn
        Private dcOne55Sisma2 As System.Data.DataColumn
        Private dcOne55Interventi As System.Data.DataColumn
        Private dcOne55Facciate As System.Data.DataColumn
        Private dcOne55MaggSisma As System.Data.DataColumn
        Private dcScheSolariNew As System.Data.DataColumn
        Private dcClimaInvBioNew As System.Data.DataColumn
        Private dcSpeseInfissi As System.Data.DataColumn
        Private dcSpeseCaldaieCond As System.Data.DataColumn
        Private dcP_LimSpeAFAM As System.Data.DataColumn
        Private dcP_ImpMaxAFAM As System.Data.DataColumn
        Private dcP_ImpInfRic As System.Data.DataColumn
        Private dcP_ImpArredoR1 As System.Data.DataColumn
        Private dcSys_Identity As System.Data.DataColumn

        ''' <summary>
        ''' Creates the table under the fixed name "740_217", the name that the dataset's InitVars
        ''' and the deserialization path look it up by.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_217")
            ' MyClass makes this call bind to this class's own InitClass even if a derived class
            ' overrides it, so the column set built at construction cannot be changed by a
            ' subclass.
            MyClass.InitClass()
            ' The same five property values are assigned in both constructors, so a table built
            ' from a schema carries the same metadata as one built fresh. A change to one list has
            ' to be repeated in the other.
            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Used when rebuilding from a serialized schema. Only the name of the given table is taken
        ''' over; its columns arrive later through the dataset's Merge, and its rows through
        ''' GetSerializationData.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Binds every column field by name against the current Columns collection.
        ''' DataColumnCollection's string indexer returns Nothing for an unknown name, so a column
        ''' missing from a deserialized schema leaves its field Nothing instead of raising an error,
        ''' and code that uses such a field must allow for that.
        ''' </summary>
        Friend Overloads Sub InitVars()
            ' Lookups go through MyBase.Columns, so each field refers to the exact column object
            ' held by this table instance, which is what the dataset's InitVars relies on after
            ' Merge or Clone.
            Me.dcFLAG = MyBase.Columns.Item("FLAG")
            Me.dcDatVar = MyBase.Columns.Item("DatVar")
            Me.dcOraVar = MyBase.Columns.Item("OraVar")
            Me.dcFlagEdit = MyBase.Columns.Item("FlagEdit")
            Me.dcChiavePadre = MyBase.Columns.Item("ChiavePadre")
            Me.dcDetraz = MyBase.Columns.Item("Detraz")
            Me.dcAliEroLib = MyBase.Columns.Item("AliEroLib")
            Me.dcAliEroSpe = MyBase.Columns.Item("AliEroSpe")
            Me.dcAliEroMus = MyBase.Columns.Item("AliEroMus")
            Me.dcAliEroCos = MyBase.Columns.Item("AliEroCos")
            Me.dcE_LimDetMed = MyBase.Columns.Item("E_LimDetMed")
            Me.dcE_ImpDetSanNon = MyBase.Columns.Item("E_ImpDetSanNon")
            Me.dcE_ImpMaxVei = MyBase.Columns.Item("E_ImpMaxVei")
            Me.dcE_LimSpeVet = MyBase.Columns.Item("E_LimSpeVet")
            Me.dcE_ImpSpeVet = MyBase.Columns.Item("E_ImpSpeVet")
            Me.dcE_ImpMaxPas = MyBase.Columns.Item("E_ImpMaxPas")
            Me.dcE_ImpMaxAlt = MyBase.Columns.Item("E_ImpMaxAlt")
            Me.dcE_ImpIntPas = MyBase.Columns.Item("E_ImpIntPas")
            Me.dcE_ImpMaxCos = MyBase.Columns.Item("E_ImpMaxCos")
            Me.dcE_LimErogLib = MyBase.Columns.Item("E_LimErogLib")
            Me.dcE_ImpErogLib = MyBase.Columns.Item("E_ImpErogLib")
            Me.dcE_ImpMaxOnlus = MyBase.Columns.Item("E_ImpMaxOnlus")
            Me.dcE_ImpAssSpo = MyBase.Columns.Item("E_ImpAssSpo")
            Me.dcE_ImpMaxSocc = MyBase.Columns.Item("E_ImpMaxSocc")
            Me.dcE_ImpMaxFun = MyBase.Columns.Item("E_ImpMaxFun")
            Me.dcE_LimRat = MyBase.Columns.Item("E_LimRat")
            Me.dcAliPaeSvi = MyBase.Columns.Item("AliPaeSvi")
            Me.dcE_MaxServDom = MyBase.Columns.Item("E_MaxServDom")
            Me.dcE_MaxSSN = MyBase.Columns.Item("E_MaxSSN")
            Me.dcE_MaxPrevCom = MyBase.Columns.Item("E_MaxPrevCom")
            Me.dcAliqDetr2000 = MyBase.Columns.Item("AliqDetr2000")
            Me.dcAliqDetr2013 = MyBase.Columns.Item("AliqDetr2013")
            Me.dcE_ImpDetr_2 = MyBase.Columns.Item("E_ImpDetr_2")
            Me.dcE_ImpDetEdi = MyBase.Columns.Item("E_ImpDetEdi")
            Me.dcAliqDetrColRic = MyBase.Columns.Item("AliqDetrColRic")
            Me.dcAliqDetrColRicBonus = MyBase.Columns.Item("AliqDetrColRicBonus")
            Me.dcE_ImpColRic = MyBase.Columns.Item("E_ImpColRic")
            Me.dcAliqDetrArredo = MyBase.Columns.Item("AliqDetrArredo")
            Me.dcE_ImpArredo = MyBase.Columns.Item("E_ImpArredo")
            Me.dcLoc1_E_ImpoIni = MyBase.Columns.Item("Loc1_E_ImpoIni")
            Me.dcLoc1_E_ImpoFin = MyBase.Columns.Item("Loc1_E_ImpoFin")
            Me.dcLoc1_E_Detraz = MyBase.Columns.Item("Loc1_E_Detraz")
            Me.dcLoc2_E_ImpoIni = MyBase.Columns.Item("Loc2_E_ImpoIni")
            Me.dcLoc2_E_ImpoFin = MyBase.Columns.Item("Loc2_E_ImpoFin")
            Me.dcLoc2_E_Detraz = MyBase.Columns.Item("Loc2_E_Detraz")
            Me.dcDip1_E_ImpoIni = MyBase.Columns.Item("Dip1_E_ImpoIni")
            Me.dcDip1_E_ImpoFin = MyBase.Columns.Item("Dip1_E_ImpoFin")
            Me.dcDip1_E_Detraz = MyBase.Columns.Item("Dip1_E_Detraz")
            Me.dcDip2_E_ImpoIni = MyBase.Columns.Item("Dip2_E_ImpoIni")
            Me.dcDip2_E_ImpoFin = MyBase.Columns.Item("Dip2_E_ImpoFin")
            Me.dcDip2_E_Detraz = MyBase.Columns.Item("Dip2_E_Detraz")
            Me.dcAliErogLib = MyBase.Columns.Item("AliErogLib")
            Me.dcE_MaxErogLib = MyBase.Columns.Item("E_MaxErogLib")
            Me.dcE_SpeAsiliNido = MyBase.Columns.Item("E_SpeAsiliNido")
            Me.dcE_EroLibReligio = MyBase.Columns.Item("E_EroLibReligio")
            Me.dcE_LimAssPers = MyBase.Columns.Item("E_LimAssPers")
            Me.dcE_ImpMaxAssPers = MyBase.Columns.Item("E_ImpMaxAssPers")
            Me.dcE_ImpMaxAttiSpo = MyBase.Columns.Item("E_ImpMaxAttiSpo")
            Me.dcE_ImpMaxIntImmo = MyBase.Columns.Item("E_ImpMaxIntImmo")
            Me.dcE_ImpMaxStuUni = MyBase.Columns.Item("E_ImpMaxStuUni")
            Me.dcOne55Detra = MyBase.Columns.Item("One55Detra")
            Me.dcOne55Riqua = MyBase.Columns.Item("One55Riqua")
            Me.dcOne55Invo = MyBase.Columns.Item("One55Invo")
            Me.dcOne55Solari = MyBase.Columns.Item("One55Solari")
            Me.dcOne55Clima = MyBase.Columns.Item("One55Clima")
            Me.dcOne55DetracNew = MyBase.Columns.Item("One55DetracNew")
            Me.dcOne55RiquacNew = MyBase.Columns.Item("One55RiquacNew")
            Me.dcOne55InvocNew = MyBase.Columns.Item("One55InvocNew")
            Me.dcOne55SolaricNew = MyBase.Columns.Item("One55SolaricNew")
            Me.dcOne55ClimacNew = MyBase.Columns.Item("One55ClimacNew")
            Me.dcInqui1_E_ImpoIni = MyBase.Columns.Item("Inqui1_E_ImpoIni")
            Me.dcInqui1_E_ImpoFin = MyBase.Columns.Item("Inqui1_E_ImpoFin")
            Me.dcInqui1_E_Detraz = MyBase.Columns.Item("Inqui1_E_Detraz")
            Me.dcInqui2_E_ImpoIni = MyBase.Columns.Item("Inqui2_E_ImpoIni")
            Me.dcInqui2_E_ImpoFin = MyBase.Columns.Item("Inqui2_E_ImpoFin")
            Me.dcInqui2_E_Detraz = MyBase.Columns.Item("Inqui2_E_Detraz")
            Me.dcFiller01 = MyBase.Columns.Item("Filler01")
            Me.dcFiller02 = MyBase.Columns.Item("Filler02")
            Me.dcFiller03 = MyBase.Columns.Item("Filler03")
            Me.dcE_LimSanPrec = MyBase.Columns.Item("E_LimSanPrec")
            Me.dcE_MaxEroReligio = MyBase.Columns.Item("E_MaxEroReligio")
            Me.dcE_ImtPassImm = MyBase.Columns.Item("E_ImtPassImm")
            Me.dcAliRegVin_2 = MyBase.Columns.Item("AliRegVin_2")
            Me.dcE_ImpMaxVinc_2 = MyBase.Columns.Item("E_ImpMaxVinc_2")
            Me.dcE_MaxLavPrimaOcc_1 = MyBase.Columns.Item("E_MaxLavPrimaOcc_1")
            Me.dcE_ImpMaxCalPubbl = MyBase.Columns.Item("E_ImpMaxCalPubbl")
            Me.dcAli6162 = MyBase.Columns.Item("Ali6162")
            Me.dcAliqSisma = MyBase.Columns.Item("AliqSisma")
            Me.dcE_ImpSisma = MyBase.Columns.Item("E_ImpSisma")
            Me.dcE_ImpStartupInn = MyBase.Columns.Item("E_ImpStartupInn")
            Me.dcE_ImpMantCani = MyBase.Columns.Item("E_ImpMantCani")
            Me.dcE_DonaOspe = MyBase.Columns.Item("E_DonaOspe")
            Me.dcE_ImpAssVita = MyBase.Columns.Item("E_ImpAssVita")
            Me.dcE_ImpAssRischio = MyBase.Columns.Item("E_ImpAssRischio")
            Me.dcAliFondoPen = MyBase.Columns.Item("AliFondoPen")
            Me.dcE_MaxFondoPen = MyBase.Columns.Item("E_MaxFondoPen")
            Me.dcE_AliTerGiovani = MyBase.Columns.Item("E_AliTerGiovani")
            Me.dcE_ImpTerGiovani = MyBase.Columns.Item("E_ImpTerGiovani")
            Me.dcE_LimiteEttaro = MyBase.Columns.Item("E_LimiteEttaro")
            Me.dcE_LimiteAnnuo = MyBase.Columns.Item("E_LimiteAnnuo")
            Me.dcE_SpeIstruzione = MyBase.Columns.Item("E_SpeIstruzione")
            Me.dcE_PerStartupInn = MyBase.Columns.Item("E_PerStartupInn")
            Me.dcScheSolari = MyBase.Columns.Item("ScheSolari")
            Me.dcClimaInvBio = MyBase.Columns.Item("ClimaInvBio")
            Me.dcE_LimCanone35 = MyBase.Columns.Item("E_LimCanone35")
            Me.dcE_LimCanone = MyBase.Columns.Item("E_LimCanone")
            Me.dcE_LimRiscatto35 = MyBase.Columns.Item("E_LimRiscatto35")
            Me.dcE_LimRiscatto = MyBase.Columns.Item("E_LimRiscatto")
            Me.dcE_ImpAssRischio39 = MyBase.Columns.Item("E_ImpAssRischio39")
            Me.dcAliTrust = MyBase.Columns.Item("AliTrust")
            Me.dcE_MaxEroTrust = MyBase.Columns.Item("E_MaxEroTrust")
            Me.dcE_MaxAssSan = MyBase.Columns.Item("E_MaxAssSan")
            Me.dcAliqDetrArredoGiov = MyBase.Columns.Item("AliqDetrArredoGiov")
            Me.dcE_ImpArredoGiov = MyBase.Columns.Item("E_ImpArredoGiov")
            Me.dcAliqDetrIvaEnergia = MyBase.Columns.Item("AliqDetrIvaEnergia")
            Me.dcOne55IncSup25 = MyBase.Columns.Item("One55IncSup25")
            Me.dcOne55MiglPrestEne = MyBase.Columns.Item("One55MiglPrestEne")
            Me.dcAliqDetrCod6 = MyBase.Columns.Item("AliqDetrCod6")
            Me.dcAliqDetrCod8_10 = MyBase.Columns.Item("AliqDetrCod8_10")
            Me.dcAliqDetrCod7 = MyBase.Columns.Item("AliqDetrCod7")
            Me.dcAliqDetrCod9_11 = MyBase.Columns.Item("AliqDetrCod9_11")
            Me.dcAliqDetrCod15 = MyBase.Columns.Item("AliqDetrCod15")
            Me.dcAliqDetrCod1611718 = MyBase.Columns.Item("AliqDetrCod1611718")
            Me.dcP_SpeseAbbPub = MyBase.Columns.Item("P_SpeseAbbPub")
            Me.dcP_ErogOnulsAli = MyBase.Columns.Item("P_ErogOnulsAli")
            Me.dcP_ErogOnuls = MyBase.Columns.Item("P_ErogOnuls")
            Me.dcP_ErogLibCOVID = MyBase.Columns.Item("P_ErogLibCOVID")
            Me.dcP_ErogVolonAli = MyBase.Columns.Item("P_ErogVolonAli")
            Me.dcP_ErogVolon = MyBase.Columns.Item("P_ErogVolon")
            Me.dcAliErogONLUS = MyBase.Columns.Item("AliErogONLUS")
            Me.dcP_DetBonusVerde = MyBase.Columns.Item("P_DetBonusVerde")
            Me.dcP_ImpSpeVerde = MyBase.Columns.Item("P_ImpSpeVerde")
            Me.dcP_MaxSisma110 = MyBase.Columns.Item("P_MaxSisma110")
            Me.dcOne55Sisma1 = MyBase.Columns.Item("One55Sisma1")
            Me.dcOne55Sisma2 = MyBase.Columns.Item("One55Sisma2")
            Me.dcOne55Interventi = MyBase.Columns.Item("One55Interventi")
            Me.dcOne55Facciate = MyBase.Columns.Item("One55Facciate")
            Me.dcOne55MaggSisma = MyBase.Columns.Item("One55MaggSisma")
            Me.dcScheSolariNew = MyBase.Columns.Item("ScheSolariNew")
            Me.dcClimaInvBioNew = MyBase.Columns.Item("ClimaInvBioNew")
            Me.dcSpeseInfissi = MyBase.Columns.Item("SpeseInfissi")
            Me.dcSpeseCaldaieCond = MyBase.Columns.Item("SpeseCaldaieCond")
            Me.dcP_LimSpeAFAM = MyBase.Columns.Item("P_LimSpeAFAM")
            Me.dcP_ImpMaxAFAM = MyBase.Columns.Item("P_ImpMaxAFAM")
            Me.dcP_ImpInfRic = MyBase.Columns.Item("P_ImpInfRic")
            Me.dcP_ImpArredoR1 = MyBase.Columns.Item("P_ImpArredoR1")
            ' Last binding of the list. Every dc field declared above has a matching assignment
            ' here, and a new column field needs one too, or it stays Nothing.
            Me.dcSys_Identity = MyBase.Columns.Item("Sys_Identity")
        End Sub

    End Class

End Class
