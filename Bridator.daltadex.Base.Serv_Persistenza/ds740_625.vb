' Defines a typed DataSet with one table, 740_625, plus nested typed table and row classes, so
' callers use named properties for its forty-nine columns instead of string lookups. A new
' instance builds its schema in code: the dataset's InitClass creates the table, and the table's
' InitClass creates the columns and a four-column primary key. The deserialization constructor
' instead rebuilds the schema from serialized XML and then loads the data. The cached table and
' column fields must then be rebound by name through InitVars, because merging and cloning replace
' those objects. Rows are created through the table, so NewRowFromBuilder yields _740_625Row
' instances whose properties pass values to DataRowBase helpers along with the column name.
Imports Bridator.Framework.Base.Serv_DefBase

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>

<Global.System.Serializable(), _
 Global.System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_625
    Inherits DataSetBase

    ''' <summary>
    ''' Typed reference to the single table held in Tables. InitClass sets it for new instances, and
    ''' InitVars refreshes it after deserialization or cloning. The _740_625 property returns it
    ''' unchanged, so it is Nothing whenever InitVars found no table named 740_625.
    ''' </summary>
    Private dt740_625 As _740_625DataTable

    ''' <summary>
    ''' Builds the whole schema in code through InitClass. No rows exist yet, and the table's
    ''' constructor has already set the key and constraint setup when this returns.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization path. The schema is rebuilt from XML first and the data is loaded last,
    ''' because GetSerializationData fills tables and columns that must already exist.
    ''' </summary>
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' The schema travels as an XML string stored under XmlSchema. When that entry is Nothing,
        ' the compiled schema from InitClass is used and only the serialized data is applied at
        ' the end.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If (strSchema Is Nothing = False) Then
            ' A temporary DataSet parses the schema so that the table and the dataset settings can
            ' be copied from it one at a time.
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table is added before the merge so that Merge finds an existing table
            ' called 740_625 by name and fills that typed instance. The constructor that takes a
            ' DataTable copies only the name, so at this point the table still has no columns.
            If (Not (ds.Tables("740_625")) Is Nothing) Then
                Me.Tables.Add(New _740_625DataTable(ds.Tables("740_625")))
            End If
            ' Name and constraint enforcement come from the serialized schema here, not from the
            ' defaults that InitClass would set.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The temporary dataset holds schema only, so this merge adds columns and constraints
            ' to the typed table but no rows. MissingSchemaAction.Add lets it create every column
            ' the schema defines, and preserveChanges False has no rows to act on.
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            ' Must run after the merge. Before it, the typed table has no columns, and every
            ' cached column field would be set to Nothing.
            Me.InitVars()
        Else
            ' Without a schema entry the compiled schema is built instead, with the same table and
            ' columns as a new instance.
            Me.InitClass()
        End If
        ' Loads the serialized rows into the tables prepared above, whichever branch built them.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Re-reads the table by name into dt740_625 and, if found, has the table rebind its column
    ''' fields. If no table named 740_625 exists, the field becomes Nothing and column binding is
    ''' skipped. If a table exists but is a plain DataTable, CType throws InvalidCastException.
    ''' </summary>
    Friend Sub InitVars()
        dt740_625 = CType(Me.Tables("740_625"), _740_625DataTable)
        If (dt740_625 Is Nothing = False) Then
            dt740_625.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Default schema path. The table's parameterless constructor creates all columns and the
    ''' primary key itself, so the field is already bound and no InitVars call is needed here.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds740_625"
        ' With True, the unique key and the non-null columns are checked as soon as rows are added
        ' or changed. A duplicate four-part key then throws ConstraintException at once instead of
        ' being deferred.
        Me.EnforceConstraints = True

        dt740_625 = New _740_625DataTable
        Me.Tables.Add(dt740_625)
    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection out of designer serialization. The schema is
    ''' rebuilt by InitClass on construction instead of being persisted item by item.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Relations are likewise not persisted. The dataset defines none in code, so nothing is lost.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Linear scan that returns the first table whose runtime type equals objtype exactly.
    ''' Subclasses do not match, so GetType(DataTableBase) returns Nothing while
    ''' GetType(_740_625DataTable) returns the one table. When no table matches, the result is
    ''' Nothing.
    ''' </summary>
    Public Function GetTabellaByType(objtype As System.Type) As DataTableBase
        Dim tabella As DataTable
        ' Iterates the base Tables collection, so tables added after construction are searched as
        ' well.
        For Each tabella In MyBase.Tables
            If tabella.GetType.Equals(objtype) Then
                Return tabella
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Typed access to the table. After a failed InitVars it returns Nothing rather than throwing.
    ''' </summary>
    Public ReadOnly Property _740_625() As _740_625DataTable
        Get
            Return dt740_625
        End Get
    End Property

    '''<summary>
    '''Clona la struttura del dataset, comprese tutte le tabelle, le relazioni ed i vincoli.
    '''</summary>
    Public Overrides Function Clone() As DataSet
        ' The base clone creates a new instance and copies only the structure, not the rows, so
        ' the field copied over may not refer to the clone's own table.
        Dim cln As ds740_625 = CType(MyBase.Clone, ds740_625)
        ' Rebinds the clone's dt740_625 and its column fields by name to the objects in the
        ' clone's own collections, so the clone's accessors do not touch the source's table.
        cln.InitVars()
        Return cln
    End Function

    '''<summary>
    '''Rappresenta la tabella del database 740_625
    '''</summary>

    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_625DataTable
        Inherits DataTableBase
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column objects, one per column. InitClass assigns them for tables built in code,
        ''' and InitVars re-reads them by name for tables whose columns arrive from a schema. The
        ''' public Column properties return them, and the row class reads every value through those
        ''' properties.
        ''' </summary>
        Private dcFLAG As Global.System.Data.DataColumn
        Private dcDatVar As Global.System.Data.DataColumn
        Private dcOraVar As Global.System.Data.DataColumn
        Private dcFlagEdit As Global.System.Data.DataColumn
        ''' <summary>
        ''' The three Chiave columns and Sys_NumArc make up the primary key created at the end of
        ''' InitClass. Their values together locate a row in FindByKey.
        ''' </summary>
        Private dcChiavePadre As Global.System.Data.DataColumn
        Private dcChiaveCustom As Global.System.Data.DataColumn
        Private dcChiaveMov As Global.System.Data.DataColumn
        Private dcKeyIdTer As Global.System.Data.DataColumn
        Private dcCodCom As Global.System.Data.DataColumn
        Private dcFlagLoc As Global.System.Data.DataColumn
        Private dcPartCat As Global.System.Data.DataColumn
        Private dcIdTer As Global.System.Data.DataColumn
        Private dcIdImmobile As Global.System.Data.DataColumn
        Private dcRiporto As Global.System.Data.DataColumn
        Private dcCalc_A As Global.System.Data.DataColumn
        Private dcComune As Global.System.Data.DataColumn
        Private dcComLoc As Global.System.Data.DataColumn
        Private dcProv As Global.System.Data.DataColumn
        Private dcSezione As Global.System.Data.DataColumn
        Private dcFoglio As Global.System.Data.DataColumn
        Private dcParticella As Global.System.Data.DataColumn
        Private dcSubAlt As Global.System.Data.DataColumn
        Private dcNumProt As Global.System.Data.DataColumn
        Private dcAnnoIMU As Global.System.Data.DataColumn
        Private dcClasse As Global.System.Data.DataColumn
        Private dcAnnota As Global.System.Data.DataColumn
        Private dcTotRedDom As Global.System.Data.DataColumn
        Private dcTotRImpDom As Global.System.Data.DataColumn
        Private dcTotRImpEseIMU As Global.System.Data.DataColumn
        Private dcTotReddDomImp As Global.System.Data.DataColumn
        Private dcTotDomNoImp As Global.System.Data.DataColumn
        Private dcTotDomIAP As Global.System.Data.DataColumn
        Private dcTotRedAgr As Global.System.Data.DataColumn
        Private dcTotRImpAgr As Global.System.Data.DataColumn
        Private dcTotRNoImpAgr As Global.System.Data.DataColumn
        Private dcR_AreaFab As Global.System.Data.DataColumn
        Private dcValAreaFab As Global.System.Data.DataColumn
        Private dcStampaRed As Global.System.Data.DataColumn
        Private dcEsonero As Global.System.Data.DataColumn
        Private dcDatVarImm As Global.System.Data.DataColumn
        Private dcOraVarImm As Global.System.Data.DataColumn
        Private dcAcquisto As Global.System.Data.DataColumn
        Private dcVendita As Global.System.Data.DataColumn
        Private dcImmobileSeq As Global.System.Data.DataColumn
        Private dcDatVarPoss As Global.System.Data.DataColumn
        Private dcOraVarPoss As Global.System.Data.DataColumn
        Private dcSys_NumArc As Global.System.Data.DataColumn
        ''' <summary>
        ''' The only auto-increment column; the table generates its values for new rows.
        ''' </summary>
        Private dcSys_Identity As Global.System.Data.DataColumn
        Private dcSys_NumDic As Global.System.Data.DataColumn

        ''' <summary>
        ''' Used by the dataset's InitClass and by Clone's instance creation. It runs InitClass
        ''' before setting the base-class attributes below.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_625")
            ' Creates every column and the key before anything reads the column fields. The
            ' attribute assignments that follow match those in the other constructor exactly, so
            ' tables built either way carry the same settings.
            InitClass()
            'Attributi Specifici ---Inizio
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
            'Attributi Specifici ---Fine
        End Sub

        ''' <summary>
        ''' Takes only the name from the given table. Neither its columns nor its constraints are
        ''' copied, and InitClass is not called, so every column field stays Nothing until columns
        ''' are added by a merge and InitVars runs. The deserialization constructor relies on
        ''' exactly this sequence.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            'Attributi Specifici ---Inizio
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
            'Attributi Specifici ---Fine
        End Sub

        ''' <summary>
        ''' Binds each field to the column of the same name. The column collection's name lookup
        ''' returns Nothing for an absent column, so a schema lacking, say, Annota leaves dcAnnota
        ''' Nothing. The Annota row property then fails with NullReferenceException when it reads
        ''' ColumnName.
        ''' </summary>
        Friend Sub InitVars()
            ' Lookups are by name, not position, so a schema with the same names in a different
            ' order still binds correctly.
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadre = Columns("ChiavePadre")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcChiaveMov = Columns("ChiaveMov")
            dcKeyIdTer = Columns("KeyIdTer")
            dcCodCom = Columns("CodCom")
            dcFlagLoc = Columns("FlagLoc")
            dcPartCat = Columns("PartCat")
            dcIdTer = Columns("IdTer")
            dcIdImmobile = Columns("IdImmobile")
            dcRiporto = Columns("Riporto")
            dcCalc_A = Columns("Calc_A")
            dcComune = Columns("Comune")
            dcComLoc = Columns("ComLoc")
            dcProv = Columns("Prov")
            dcSezione = Columns("Sezione")
            dcFoglio = Columns("Foglio")
            dcParticella = Columns("Particella")
            dcSubAlt = Columns("SubAlt")
            dcNumProt = Columns("NumProt")
            dcAnnoIMU = Columns("AnnoIMU")
            dcClasse = Columns("Classe")
            dcAnnota = Columns("Annota")
            dcTotRedDom = Columns("TotRedDom")
            dcTotRImpDom = Columns("TotRImpDom")
            dcTotRImpEseIMU = Columns("TotRImpEseIMU")
            dcTotReddDomImp = Columns("TotReddDomImp")
            dcTotDomNoImp = Columns("TotDomNoImp")
            dcTotDomIAP = Columns("TotDomIAP")
            dcTotRedAgr = Columns("TotRedAgr")
            dcTotRImpAgr = Columns("TotRImpAgr")
            dcTotRNoImpAgr = Columns("TotRNoImpAgr")
            dcR_AreaFab = Columns("R_AreaFab")
            dcValAreaFab = Columns("ValAreaFab")
            dcStampaRed = Columns("StampaRed")
            dcEsonero = Columns("Esonero")
            dcDatVarImm = Columns("DatVarImm")
            dcOraVarImm = Columns("OraVarImm")
            dcAcquisto = Columns("Acquisto")
            dcVendita = Columns("Vendita")
            dcImmobileSeq = Columns("ImmobileSeq")
            dcDatVarPoss = Columns("DatVarPoss")
            dcOraVarPoss = Columns("OraVarPoss")
            ' The last three system columns are bound last, matching the order in which InitClass
            ' adds them.
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Adds the columns in a fixed order that sets their ordinal positions and therefore the
        ''' order of a row's ItemArray. It then adds the constraint Uqc740_625 as the primary key
        ''' over ChiavePadre, ChiaveCustom, ChiaveMov and Sys_NumArc. Being a primary key, those
        ''' four columns reject nulls, their combination must be unique, and Rows.Find searches in
        ''' that column order.
        ''' </summary>
        Private Sub InitClass()
            ' String columns get a MaxLength, and a longer value is rejected with
            ' ArgumentException when stored. With a limit of 1, FLAG accepts "S" but rejects "SI".
            ' Columns here keep the default AllowDBNull of True unless set otherwise.
            dcFLAG = New Global.System.Data.DataColumn("FLAG", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)
            ' DatVar allows 6 characters, while DatVarImm and DatVarPoss below allow 8; OraVar
            ' allows 4 against 6 for OraVarImm and OraVarPoss. An 8-character value from DatVarImm
            ' therefore cannot be stored in DatVar.
            dcDatVar = New Global.System.Data.DataColumn("DatVar", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)
            dcOraVar = New Global.System.Data.DataColumn("OraVar", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)
            dcFlagEdit = New Global.System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)
            dcChiavePadre = New Global.System.Data.DataColumn("ChiavePadre", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The PK entries are metadata attached to the column only and do not create a key by
            ' themselves. The enforced key is the constraint at the end of this method, which also
            ' includes Sys_NumArc, a column that carries no PK entry.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadre)
            dcChiaveCustom = New Global.System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)
            dcChiaveMov = New Global.System.Data.DataColumn("ChiaveMov", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveMov)
            ' KeyIdTer is the longest code column at 58 characters, against 4 for IdTer.
            dcKeyIdTer = New Global.System.Data.DataColumn("KeyIdTer", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            dcKeyIdTer.MaxLength = 58
            Columns.Add(dcKeyIdTer)
            dcCodCom = New Global.System.Data.DataColumn("CodCom", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            dcCodCom.MaxLength = 4
            Columns.Add(dcCodCom)
            dcFlagLoc = New Global.System.Data.DataColumn("FlagLoc", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            dcFlagLoc.MaxLength = 1
            Columns.Add(dcFlagLoc)
            dcPartCat = New Global.System.Data.DataColumn("PartCat", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            dcPartCat.MaxLength = 10
            Columns.Add(dcPartCat)
            dcIdTer = New Global.System.Data.DataColumn("IdTer", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            dcIdTer.MaxLength = 4
            Columns.Add(dcIdTer)
            ' First non-string column. Numeric columns have no MaxLength, and their range comes
            ' from the type: Int64 here.
            dcIdImmobile = New Global.System.Data.DataColumn("IdImmobile", GetType(System.Int64), Nothing, Global.System.Data.MappingType.Element)
            Columns.Add(dcIdImmobile)
            ' Int16 columns such as Riporto and Calc_A hold only -32768 to 32767, so a value
            ' outside that range cannot be stored in them.
            dcRiporto = New Global.System.Data.DataColumn("Riporto", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            Columns.Add(dcRiporto)
            dcCalc_A = New Global.System.Data.DataColumn("Calc_A", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            Columns.Add(dcCalc_A)
            ' Comune and ComLoc share the same 35-character limit.
            dcComune = New Global.System.Data.DataColumn("Comune", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            dcComune.MaxLength = 35
            Columns.Add(dcComune)
            dcComLoc = New Global.System.Data.DataColumn("ComLoc", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            dcComLoc.MaxLength = 35
            Columns.Add(dcComLoc)
            dcProv = New Global.System.Data.DataColumn("Prov", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            dcProv.MaxLength = 2
            Columns.Add(dcProv)
            dcSezione = New Global.System.Data.DataColumn("Sezione", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            dcSezione.MaxLength = 3
            Columns.Add(dcSezione)
            dcFoglio = New Global.System.Data.DataColumn("Foglio", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            dcFoglio.MaxLength = 5
            Columns.Add(dcFoglio)
            dcParticella = New Global.System.Data.DataColumn("Particella", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            dcParticella.MaxLength = 7
            Columns.Add(dcParticella)
            dcSubAlt = New Global.System.Data.DataColumn("SubAlt", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            dcSubAlt.MaxLength = 4
            Columns.Add(dcSubAlt)
            dcNumProt = New Global.System.Data.DataColumn("NumProt", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            dcNumProt.MaxLength = 10
            Columns.Add(dcNumProt)
            dcAnnoIMU = New Global.System.Data.DataColumn("AnnoIMU", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            dcAnnoIMU.MaxLength = 4
            Columns.Add(dcAnnoIMU)
            dcClasse = New Global.System.Data.DataColumn("Classe", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            dcClasse.MaxLength = 4
            Columns.Add(dcClasse)
            dcAnnota = New Global.System.Data.DataColumn("Annota", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            dcAnnota.MaxLength = 17
            Columns.Add(dcAnnota)
            ' The Tot columns are all Int64, and each has a read-only companion property in the
            ' row class that takes a bolNegative flag.
            dcTotRedDom = New Global.System.Data.DataColumn("TotRedDom", GetType(System.Int64), Nothing, Global.System.Data.MappingType.Element)
            Columns.Add(dcTotRedDom)
            dcTotRImpDom = New Global.System.Data.DataColumn("TotRImpDom", GetType(System.Int64), Nothing, Global.System.Data.MappingType.Element)
            Columns.Add(dcTotRImpDom)
            dcTotRImpEseIMU = New Global.System.Data.DataColumn("TotRImpEseIMU", GetType(System.Int64), Nothing, Global.System.Data.MappingType.Element)
            Columns.Add(dcTotRImpEseIMU)
            dcTotReddDomImp = New Global.System.Data.DataColumn("TotReddDomImp", GetType(System.Int64), Nothing, Global.System.Data.MappingType.Element)
            Columns.Add(dcTotReddDomImp)
            dcTotDomNoImp = New Global.System.Data.DataColumn("TotDomNoImp", GetType(System.Int64), Nothing, Global.System.Data.MappingType.Element)
            Columns.Add(dcTotDomNoImp)
            dcTotDomIAP = New Global.System.Data.DataColumn("TotDomIAP", GetType(System.Int64), Nothing, Global.System.Data.MappingType.Element)
            Columns.Add(dcTotDomIAP)
            dcTotRedAgr = New Global.System.Data.DataColumn("TotRedAgr", GetType(System.Int64), Nothing, Global.System.Data.MappingType.Element)
            Columns.Add(dcTotRedAgr)
            dcTotRImpAgr = New Global.System.Data.DataColumn("TotRImpAgr", GetType(System.Int64), Nothing, Global.System.Data.MappingType.Element)
            Columns.Add(dcTotRImpAgr)
            dcTotRNoImpAgr = New Global.System.Data.DataColumn("TotRNoImpAgr", GetType(System.Int64), Nothing, Global.System.Data.MappingType.Element)
            Columns.Add(dcTotRNoImpAgr)
            ' R_AreaFab and StampaRed are Int16, although the group around them is Int64.
            dcR_AreaFab = New Global.System.Data.DataColumn("R_AreaFab", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            Columns.Add(dcR_AreaFab)
            ' The only Decimal column. Its row accessors use the decimal helpers and, like the
            ' Int64 totals, include a bolNegative overload.
            dcValAreaFab = New Global.System.Data.DataColumn("ValAreaFab", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            Columns.Add(dcValAreaFab)
            dcStampaRed = New Global.System.Data.DataColumn("StampaRed", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            Columns.Add(dcStampaRed)
            dcEsonero = New Global.System.Data.DataColumn("Esonero", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            dcEsonero.MaxLength = 1
            Columns.Add(dcEsonero)
            dcDatVarImm = New Global.System.Data.DataColumn("DatVarImm", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            dcDatVarImm.MaxLength = 8
            Columns.Add(dcDatVarImm)
            dcOraVarImm = New Global.System.Data.DataColumn("OraVarImm", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            dcOraVarImm.MaxLength = 6
            Columns.Add(dcOraVarImm)
            dcAcquisto = New Global.System.Data.DataColumn("Acquisto", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            dcAcquisto.MaxLength = 8
            Columns.Add(dcAcquisto)
            dcVendita = New Global.System.Data.DataColumn("Vendita", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            dcVendita.MaxLength = 8
            Columns.Add(dcVendita)
            ' A single-character string, not a number. Sequence values beyond one character do not
            ' fit.
            dcImmobileSeq = New Global.System.Data.DataColumn("ImmobileSeq", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            dcImmobileSeq.MaxLength = 1
            Columns.Add(dcImmobileSeq)
            dcDatVarPoss = New Global.System.Data.DataColumn("DatVarPoss", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            dcDatVarPoss.MaxLength = 8
            Columns.Add(dcDatVarPoss)
            dcOraVarPoss = New Global.System.Data.DataColumn("OraVarPoss", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            dcOraVarPoss.MaxLength = 6
            Columns.Add(dcOraVarPoss)
            ' Three-character string forming the fourth part of the primary key, so two rows may
            ' share all three Chiave values if their Sys_NumArc differs.
            dcSys_NumArc = New Global.System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)
            ' Auto-increment with seed 1 and step 1 on a table built in code: the first new row
            ' gets 1, the next 2, and so on. Nulls are not allowed, so the column always holds a
            ' value.
            dcSys_Identity = New Global.System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            ' Not nullable and with no default or auto-increment, so every row must receive a
            ' Sys_NumDic value before it is added. Adding a row without one raises
            ' NoNullAllowedException.
            dcSys_NumDic = New Global.System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)

            'Attributi Specifici ---Inizio
            Constraints.Add(New UniqueConstraint("Uqc740_625", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
            'Attributi Specifici ---Fine
        End Sub

        ''' <summary>
        ''' Each Column property returns the cached field without a lookup. The value is Nothing if
        ''' InitVars could not find that column in a schema loaded from XML.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As Global.System.Data.DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As Global.System.Data.DataColumn
            Get
                Return dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As Global.System.Data.DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As Global.System.Data.DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        ''' <summary>
        ''' Key column. Its value is the first element of the array that FindByKey passes to
        ''' Rows.Find.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As Global.System.Data.DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As Global.System.Data.DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveMovColumn() As Global.System.Data.DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property KeyIdTerColumn() As Global.System.Data.DataColumn
            Get
                Return dcKeyIdTer
            End Get
        End Property

        Public ReadOnly Property CodComColumn() As Global.System.Data.DataColumn
            Get
                Return dcCodCom
            End Get
        End Property

        Public ReadOnly Property FlagLocColumn() As Global.System.Data.DataColumn
            Get
                Return dcFlagLoc
            End Get
        End Property

        Public ReadOnly Property PartCatColumn() As Global.System.Data.DataColumn
            Get
                Return dcPartCat
            End Get
        End Property

        Public ReadOnly Property IdTerColumn() As Global.System.Data.DataColumn
            Get
                Return dcIdTer
            End Get
        End Property

        Public ReadOnly Property IdImmobileColumn() As Global.System.Data.DataColumn
            Get
                Return dcIdImmobile
            End Get
        End Property

        Public ReadOnly Property RiportoColumn() As Global.System.Data.DataColumn
            Get
                Return dcRiporto
            End Get
        End Property

        Public ReadOnly Property Calc_AColumn() As Global.System.Data.DataColumn
            Get
                Return dcCalc_A
            End Get
        End Property

        Public ReadOnly Property ComuneColumn() As Global.System.Data.DataColumn
            Get
                Return dcComune
            End Get
        End Property

        Public ReadOnly Property ComLocColumn() As Global.System.Data.DataColumn
            Get
                Return dcComLoc
            End Get
        End Property

        Public ReadOnly Property ProvColumn() As Global.System.Data.DataColumn
            Get
                Return dcProv
            End Get
        End Property

        Public ReadOnly Property SezioneColumn() As Global.System.Data.DataColumn
            Get
                Return dcSezione
            End Get
        End Property

        Public ReadOnly Property FoglioColumn() As Global.System.Data.DataColumn
            Get
                Return dcFoglio
            End Get
        End Property

        Public ReadOnly Property ParticellaColumn() As Global.System.Data.DataColumn
            Get
                Return dcParticella
            End Get
        End Property

        Public ReadOnly Property SubAltColumn() As Global.System.Data.DataColumn
            Get
                Return dcSubAlt
            End Get
        End Property

        Public ReadOnly Property NumProtColumn() As Global.System.Data.DataColumn
            Get
                Return dcNumProt
            End Get
        End Property

        Public ReadOnly Property AnnoIMUColumn() As Global.System.Data.DataColumn
            Get
                Return dcAnnoIMU
            End Get
        End Property

        Public ReadOnly Property ClasseColumn() As Global.System.Data.DataColumn
            Get
                Return dcClasse
            End Get
        End Property

        Public ReadOnly Property AnnotaColumn() As Global.System.Data.DataColumn
            Get
                Return dcAnnota
            End Get
        End Property

        Public ReadOnly Property TotRedDomColumn() As Global.System.Data.DataColumn
            Get
                Return dcTotRedDom
            End Get
        End Property

        Public ReadOnly Property TotRImpDomColumn() As Global.System.Data.DataColumn
            Get
                Return dcTotRImpDom
            End Get
        End Property

        Public ReadOnly Property TotRImpEseIMUColumn() As Global.System.Data.DataColumn
            Get
                Return dcTotRImpEseIMU
            End Get
        End Property

        Public ReadOnly Property TotReddDomImpColumn() As Global.System.Data.DataColumn
            Get
                Return dcTotReddDomImp
            End Get
        End Property

        Public ReadOnly Property TotDomNoImpColumn() As Global.System.Data.DataColumn
            Get
                Return dcTotDomNoImp
            End Get
        End Property

        Public ReadOnly Property TotDomIAPColumn() As Global.System.Data.DataColumn
            Get
                Return dcTotDomIAP
            End Get
        End Property

        Public ReadOnly Property TotRedAgrColumn() As Global.System.Data.DataColumn
            Get
                Return dcTotRedAgr
            End Get
        End Property

        Public ReadOnly Property TotRImpAgrColumn() As Global.System.Data.DataColumn
            Get
                Return dcTotRImpAgr
            End Get
        End Property

        Public ReadOnly Property TotRNoImpAgrColumn() As Global.System.Data.DataColumn
            Get
                Return dcTotRNoImpAgr
            End Get
        End Property

        Public ReadOnly Property R_AreaFabColumn() As Global.System.Data.DataColumn
            Get
                Return dcR_AreaFab
            End Get
        End Property

        Public ReadOnly Property ValAreaFabColumn() As Global.System.Data.DataColumn
            Get
                Return dcValAreaFab
            End Get
        End Property

        Public ReadOnly Property StampaRedColumn() As Global.System.Data.DataColumn
            Get
                Return dcStampaRed
            End Get
        End Property

        Public ReadOnly Property EsoneroColumn() As Global.System.Data.DataColumn
            Get
                Return dcEsonero
            End Get
        End Property

        Public ReadOnly Property DatVarImmColumn() As Global.System.Data.DataColumn
            Get
                Return dcDatVarImm
            End Get
        End Property

        Public ReadOnly Property OraVarImmColumn() As Global.System.Data.DataColumn
            Get
                Return dcOraVarImm
            End Get
        End Property

        Public ReadOnly Property AcquistoColumn() As Global.System.Data.DataColumn
            Get
                Return dcAcquisto
            End Get
        End Property

        Public ReadOnly Property VenditaColumn() As Global.System.Data.DataColumn
            Get
                Return dcVendita
            End Get
        End Property

        Public ReadOnly Property ImmobileSeqColumn() As Global.System.Data.DataColumn
            Get
                Return dcImmobileSeq
            End Get
        End Property

        Public ReadOnly Property DatVarPossColumn() As Global.System.Data.DataColumn
            Get
                Return dcDatVarPoss
            End Get
        End Property

        Public ReadOnly Property OraVarPossColumn() As Global.System.Data.DataColumn
            Get
                Return dcOraVarPoss
            End Get
        End Property

        ''' <summary>
        ''' Key column. Its value is the last element of the FindByKey array.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As Global.System.Data.DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        ''' <summary>
        ''' Exposes the auto-increment column, for example to read its current seed or step.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As Global.System.Data.DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        ''' <summary>
        ''' Exposes the mandatory Sys_NumDic column, the one column besides the key and Sys_Identity
        ''' that rejects nulls.
        ''' </summary>
        Public ReadOnly Property Sys_NumDicColumn() As Global.System.Data.DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Counts every row in Rows, including rows marked deleted that have not yet been accepted.
        ''' Such rows cannot be read through the row properties.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Positional access in the order of the Rows collection. An index outside 0 to Count - 1
        ''' makes the Rows indexer throw. The cast succeeds because NewRowFromBuilder makes every
        ''' row a _740_625Row.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_625Row

            Get
                Return CType(Me.Rows(index), _740_625Row)
            End Get
        End Property

        '''<summary>
        '''Clona la struttura della tabella, comprese tutte le relazioni ed i vincoli.
        '''</summary>
        Public Overrides Function Clone() As DataTable
            ' The base clone copies the column structure and constraints into a new instance, but
            ' not the rows. InitVars then rebinds the clone's fields so that they refer to its own
            ' columns rather than those of this table.
            Dim cln As _740_625DataTable = CType(MyBase.Clone, _740_625DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Creates a detached row with this table's schema. It is not in Rows until Add_740_625Row
        ''' is called, so mandatory values such as Sys_NumDic can be set first.
        ''' </summary>
        Public Function New_740_625Row() As _740_625Row
            Return CType(Me.NewRow, _740_625Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out immediately instead of marking it deleted. No deletion is
        ''' recorded among the table's changes, so GetChanges will not report it.
        ''' </summary>
        Public Sub Remove_740_625Row(ByVal row As _740_625Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the row against the table's rules: a duplicate four-part key raises
        ''' ConstraintException, and a null in Sys_NumDic or a key column raises
        ''' NoNullAllowedException. A row already in this table or belonging to another table is
        ''' rejected.
        ''' </summary>
        Public Sub Add_740_625Row(ByVal row As _740_625Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates Rows, yielding each element typed as Object. Callers cast to _740_625Row to
        ''' use the named properties.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The hook that makes NewRow and loaded rows produce _740_625Row instead of DataRow. The
        ''' casts in Item and New_740_625Row depend on it.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _740_625Row(builder)
        End Function

        ''' <summary>
        ''' Reports the row type so that arrays the table builds internally, such as results of
        ''' Select, are typed as _740_625Row.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_740_625Row)
        End Function

        ''' <summary>
        ''' Looks up the row whose key equals the four values, given in the key's column order. The
        ''' result is Nothing when no row matches. If the table has no primary key, as with a schema
        ''' loaded without one, Rows.Find throws MissingPrimaryKeyException.
        ''' </summary>
        Public Function FindByKey(ChiavePadre As String, ChiaveCustom As String, ChiaveMov As String, Sys_NumArc As String) As _740_625Row
            ' For example, the values "0001", "A01", "0002", "001" match only a row with exactly
            ' those values in ChiavePadre, ChiaveCustom, ChiaveMov and Sys_NumArc respectively.
            Return CType(Me.Rows.Find({ChiavePadre, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_625Row)
        End Function

    End Class

    '''<summary>
    '''Rappresenta la Riga della tabella 740_625
    '''</summary>

    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_625Row
        Inherits DataRowBase

        ''' <summary>
        ''' The owning typed table, captured once at construction. Every property reads its column
        ''' objects from it, so a row always uses the column objects of the table that created it.
        ''' </summary>
        Private dt740_625 As _740_625DataTable

        ''' <summary>
        ''' Called only by the table's NewRowFromBuilder, which is why the constructor is Friend.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast succeeds because the builder belongs to a _740_625DataTable. The row keeps
            ' this reference even after it is removed from Rows.
            dt740_625 = CType(Me.Table, _740_625DataTable)
        End Sub

        ''' <summary>
        ''' Every row property reads the current value with Me.Item(column) and passes it, with the
        ''' column name, to a DataRowBase helper chosen by type. The setters pass the current value,
        ''' the new value and the column name to SetField.
        ''' </summary>
        Public Property FLAG() As String
            Get
                ' Me.Item(column) throws DeletedRowInaccessibleException for a row marked deleted,
                ' before the helper is reached. Read such rows only before calling Delete or after
                ' RejectChanges.
                Return Me.GetFieldString(Me.Item(dt740_625.FLAGColumn), dt740_625.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The setter, like the getter, goes through the cached column object, so it needs
                ' InitVars to have bound dcFLAG. The column's MaxLength of 1 governs what the row
                ' can finally hold.
                Me.SetField(Me.Item(dt740_625.FLAGColumn), value, dt740_625.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_625.DatVarColumn), dt740_625.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt740_625.DatVarColumn), value, dt740_625.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_625.OraVarColumn), dt740_625.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt740_625.OraVarColumn), value, dt740_625.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_625.FlagEditColumn), dt740_625.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt740_625.FlagEditColumn), value, dt740_625.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' First of the four key parts. The values of this property, ChiaveCustom, ChiaveMov and
        ''' Sys_NumArc together match what FindByKey expects.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_625.ChiavePadreColumn), dt740_625.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt740_625.ChiavePadreColumn), value, dt740_625.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_625.ChiaveCustomColumn), dt740_625.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt740_625.ChiaveCustomColumn), value, dt740_625.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_625.ChiaveMovColumn), dt740_625.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt740_625.ChiaveMovColumn), value, dt740_625.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property KeyIdTer() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_625.KeyIdTerColumn), dt740_625.KeyIdTerColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt740_625.KeyIdTerColumn), value, dt740_625.KeyIdTerColumn.ColumnName)
            End Set
        End Property

        Public Property CodCom() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_625.CodComColumn), dt740_625.CodComColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt740_625.CodComColumn), value, dt740_625.CodComColumn.ColumnName)
            End Set
        End Property

        Public Property FlagLoc() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_625.FlagLocColumn), dt740_625.FlagLocColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt740_625.FlagLocColumn), value, dt740_625.FlagLocColumn.ColumnName)
            End Set
        End Property

        Public Property PartCat() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_625.PartCatColumn), dt740_625.PartCatColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt740_625.PartCatColumn), value, dt740_625.PartCatColumn.ColumnName)
            End Set
        End Property

        Public Property IdTer() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_625.IdTerColumn), dt740_625.IdTerColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt740_625.IdTerColumn), value, dt740_625.IdTerColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Int64 column read through the long helper. The parameterless form is the read-write
        ''' accessor.
        ''' </summary>
        Public Property IdImmobile() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_625.IdImmobileColumn), dt740_625.IdImmobileColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt740_625.IdImmobileColumn), value, dt740_625.IdImmobileColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload with the same name, chosen when an argument is given: IdImmobile
        ''' reads through the two-argument helper, while IdImmobile(True) passes the flag as the
        ''' helper's third argument.
        ''' </summary>
        Public ReadOnly Property IdImmobile(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_625.IdImmobileColumn), dt740_625.IdImmobileColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Int16 column read through the short helper. There is no bolNegative overload for the
        ''' Int16 columns.
        ''' </summary>
        Public Property Riporto() As Int16
            Get
                Return Me.GetFieldShort(Me.Item(dt740_625.RiportoColumn), dt740_625.RiportoColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                Me.SetField(Me.Item(dt740_625.RiportoColumn), value, dt740_625.RiportoColumn.ColumnName)
            End Set
        End Property

        Public Property Calc_A() As Int16
            Get
                Return Me.GetFieldShort(Me.Item(dt740_625.Calc_AColumn), dt740_625.Calc_AColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                Me.SetField(Me.Item(dt740_625.Calc_AColumn), value, dt740_625.Calc_AColumn.ColumnName)
            End Set
        End Property

        Public Property Comune() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_625.ComuneColumn), dt740_625.ComuneColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt740_625.ComuneColumn), value, dt740_625.ComuneColumn.ColumnName)
            End Set
        End Property

        Public Property ComLoc() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_625.ComLocColumn), dt740_625.ComLocColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt740_625.ComLocColumn), value, dt740_625.ComLocColumn.ColumnName)
            End Set
        End Property

        Public Property Prov() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_625.ProvColumn), dt740_625.ProvColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt740_625.ProvColumn), value, dt740_625.ProvColumn.ColumnName)
            End Set
        End Property

        Public Property Sezione() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_625.SezioneColumn), dt740_625.SezioneColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt740_625.SezioneColumn), value, dt740_625.SezioneColumn.ColumnName)
            End Set
        End Property

        Public Property Foglio() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_625.FoglioColumn), dt740_625.FoglioColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt740_625.FoglioColumn), value, dt740_625.FoglioColumn.ColumnName)
            End Set
        End Property

        Public Property Particella() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_625.ParticellaColumn), dt740_625.ParticellaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt740_625.ParticellaColumn), value, dt740_625.ParticellaColumn.ColumnName)
            End Set
        End Property

        Public Property SubAlt() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_625.SubAltColumn), dt740_625.SubAltColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt740_625.SubAltColumn), value, dt740_625.SubAltColumn.ColumnName)
            End Set
        End Property

        Public Property NumProt() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_625.NumProtColumn), dt740_625.NumProtColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt740_625.NumProtColumn), value, dt740_625.NumProtColumn.ColumnName)
            End Set
        End Property

        Public Property AnnoIMU() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_625.AnnoIMUColumn), dt740_625.AnnoIMUColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt740_625.AnnoIMUColumn), value, dt740_625.AnnoIMUColumn.ColumnName)
            End Set
        End Property

        Public Property Classe() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_625.ClasseColumn), dt740_625.ClasseColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt740_625.ClasseColumn), value, dt740_625.ClasseColumn.ColumnName)
            End Set
        End Property

        Public Property Annota() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_625.AnnotaColumn), dt740_625.AnnotaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt740_625.AnnotaColumn), value, dt740_625.AnnotaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' First of the Int64 totals. Each one pairs a read-write property with a read-only
        ''' overload that passes bolNegative to the same long helper.
        ''' </summary>
        Public Property TotRedDom() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_625.TotRedDomColumn), dt740_625.TotRedDomColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt740_625.TotRedDomColumn), value, dt740_625.TotRedDomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same value source as TotRedDom; only the flag passed to GetFieldlong differs.
        ''' </summary>
        Public ReadOnly Property TotRedDom(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_625.TotRedDomColumn), dt740_625.TotRedDomColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TotRImpDom() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_625.TotRImpDomColumn), dt740_625.TotRImpDomColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt740_625.TotRImpDomColumn), value, dt740_625.TotRImpDomColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotRImpDom(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_625.TotRImpDomColumn), dt740_625.TotRImpDomColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TotRImpEseIMU() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_625.TotRImpEseIMUColumn), dt740_625.TotRImpEseIMUColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt740_625.TotRImpEseIMUColumn), value, dt740_625.TotRImpEseIMUColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotRImpEseIMU(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_625.TotRImpEseIMUColumn), dt740_625.TotRImpEseIMUColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TotReddDomImp() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_625.TotReddDomImpColumn), dt740_625.TotReddDomImpColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt740_625.TotReddDomImpColumn), value, dt740_625.TotReddDomImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotReddDomImp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_625.TotReddDomImpColumn), dt740_625.TotReddDomImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TotDomNoImp() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_625.TotDomNoImpColumn), dt740_625.TotDomNoImpColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt740_625.TotDomNoImpColumn), value, dt740_625.TotDomNoImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotDomNoImp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_625.TotDomNoImpColumn), dt740_625.TotDomNoImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TotDomIAP() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_625.TotDomIAPColumn), dt740_625.TotDomIAPColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt740_625.TotDomIAPColumn), value, dt740_625.TotDomIAPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotDomIAP(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_625.TotDomIAPColumn), dt740_625.TotDomIAPColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The Agr totals follow the same pattern as the Dom totals above, one read-write and one
        ''' flag overload each.
        ''' </summary>
        Public Property TotRedAgr() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_625.TotRedAgrColumn), dt740_625.TotRedAgrColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt740_625.TotRedAgrColumn), value, dt740_625.TotRedAgrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotRedAgr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_625.TotRedAgrColumn), dt740_625.TotRedAgrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TotRImpAgr() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_625.TotRImpAgrColumn), dt740_625.TotRImpAgrColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt740_625.TotRImpAgrColumn), value, dt740_625.TotRImpAgrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotRImpAgr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_625.TotRImpAgrColumn), dt740_625.TotRImpAgrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TotRNoImpAgr() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_625.TotRNoImpAgrColumn), dt740_625.TotRNoImpAgrColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt740_625.TotRNoImpAgrColumn), value, dt740_625.TotRNoImpAgrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotRNoImpAgr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_625.TotRNoImpAgrColumn), dt740_625.TotRNoImpAgrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property R_AreaFab() As Int16
            Get
                Return Me.GetFieldShort(Me.Item(dt740_625.R_AreaFabColumn), dt740_625.R_AreaFabColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                Me.SetField(Me.Item(dt740_625.R_AreaFabColumn), value, dt740_625.R_AreaFabColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The only Decimal accessor, read through GetFieldDec.
        ''' </summary>
        Public Property ValAreaFab() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt740_625.ValAreaFabColumn), dt740_625.ValAreaFabColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(dt740_625.ValAreaFabColumn), value, dt740_625.ValAreaFabColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Decimal counterpart of the flag overloads, passing bolNegative to GetFieldDec.
        ''' </summary>
        Public ReadOnly Property ValAreaFab(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(dt740_625.ValAreaFabColumn), dt740_625.ValAreaFabColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Int16 like Riporto and R_AreaFab, with no flag overload.
        ''' </summary>
        Public Property StampaRed() As Int16
            Get
                Return Me.GetFieldShort(Me.Item(dt740_625.StampaRedColumn), dt740_625.StampaRedColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                Me.SetField(Me.Item(dt740_625.StampaRedColumn), value, dt740_625.StampaRedColumn.ColumnName)
            End Set
        End Property

        Public Property Esonero() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_625.EsoneroColumn), dt740_625.EsoneroColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt740_625.EsoneroColumn), value, dt740_625.EsoneroColumn.ColumnName)
            End Set
        End Property

        Public Property DatVarImm() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_625.DatVarImmColumn), dt740_625.DatVarImmColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt740_625.DatVarImmColumn), value, dt740_625.DatVarImmColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarImm() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_625.OraVarImmColumn), dt740_625.OraVarImmColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt740_625.OraVarImmColumn), value, dt740_625.OraVarImmColumn.ColumnName)
            End Set
        End Property

        Public Property Acquisto() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_625.AcquistoColumn), dt740_625.AcquistoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt740_625.AcquistoColumn), value, dt740_625.AcquistoColumn.ColumnName)
            End Set
        End Property

        Public Property Vendita() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_625.VenditaColumn), dt740_625.VenditaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt740_625.VenditaColumn), value, dt740_625.VenditaColumn.ColumnName)
            End Set
        End Property

        Public Property ImmobileSeq() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_625.ImmobileSeqColumn), dt740_625.ImmobileSeqColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt740_625.ImmobileSeqColumn), value, dt740_625.ImmobileSeqColumn.ColumnName)
            End Set
        End Property

        Public Property DatVarPoss() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_625.DatVarPossColumn), dt740_625.DatVarPossColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt740_625.DatVarPossColumn), value, dt740_625.DatVarPossColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarPoss() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_625.OraVarPossColumn), dt740_625.OraVarPossColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt740_625.OraVarPossColumn), value, dt740_625.OraVarPossColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Last key part, limited to 3 characters by its column.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_625.Sys_NumArcColumn), dt740_625.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt740_625.Sys_NumArcColumn), value, dt740_625.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Writable even though the column is auto-increment, so code can overwrite the generated
        ''' value. The column still rejects nulls.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return Me.GetFieldInt(Me.Item(dt740_625.Sys_IdentityColumn), dt740_625.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Int32)
                Me.SetField(Me.Item(dt740_625.Sys_IdentityColumn), value, dt740_625.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Must be set on each new row before Add_740_625Row, because the column rejects nulls and
        ''' has no default.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                Return Me.GetFieldInt(Me.Item(dt740_625.Sys_NumDicColumn), dt740_625.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Int32)
                Me.SetField(Me.Item(dt740_625.Sys_NumDicColumn), value, dt740_625.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
