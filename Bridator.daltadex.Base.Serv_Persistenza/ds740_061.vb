Imports Bridator.Framework.Base.Serv_DefBase
Imports System.IO
Imports System.Xml

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
 Public Class ds740_061
    Inherits DataSetBase

#Region "TABELLE"
    ''' <summary>
    ''' This holds the cached reference to the only table. It is Nothing after deserialization when
    ''' the stored schema had no "740_061" table.
    ''' </summary>
    Private dt740_061 As _740_061DataTable
#End Region


    Public Sub New()
        InitClass()
    End Sub

#Region "DATA SET - COSTRUTTORI"
    ''' <summary>
    ''' This constructor rebuilds the dataset on the receiving side of binary serialization. The
    ''' structure travels as an XML schema string under "XmlSchema", and the rows are loaded
    ''' afterwards by GetSerializationData.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)

        ' SerializationInfo.GetValue throws SerializationException when "XmlSchema" is absent. The
        ' Nothing test below therefore only covers an entry that was stored with a null value.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        If Not (strSchema Is Nothing) Then
            ' A plain scratch DataSet reads the schema first, so the table can be wrapped in its
            ' typed class before any column or row reaches this dataset.
            Dim ds As New DataSet()
            ' ReadXmlSchema reads structure only; no rows come from this string.
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))

            ' Only "740_061" gets the typed wrapper. Any other table named in the schema is copied
            ' in by Merge as a plain DataTable.
            If Not (ds.Tables("740_061") Is Nothing) Then
                ' The wrapper constructor creates no columns; they arrive through Merge below. The
                ' typed table must already be in Tables when Merge runs, because Merge matches
                ' tables by name. Otherwise it would add an untyped table under this name, and the
                ' typed accessors could not reach it.
                Me.Tables.Add(New _740_061DataTable(ds.Tables("740_061")))
            End If

            Me.DataSetName = ds.DataSetName
            ' Constraint checking follows the sending side's setting rather than the True that
            ' InitClass sets.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With MissingSchemaAction.Add, every column and constraint in the schema is created
            ' in the matching table, including the key that FindByKey needs. The target is still
            ' empty here, so preserveChanges False loses nothing.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' This call must follow Merge, because only now do the columns exist for the cached
            ' fields to bind to.
            Me.InitVars()
        Else
            ' There is no schema to rebuild from, so the dataset falls back to the same layout a
            ' new instance gets.
            Me.InitClass()
        End If

        ' This loads the serialized row data. It needs the tables and columns built above, so it
        ' stays last.
        Me.GetSerializationData(info, context)
    End Sub

    '''<summary>
    '''Called by constructor.
    '''</summary>
    Friend Sub InitVars()
        ' The lookup is by name, so a missing table yields Nothing and its column fields stay
        ' unset. A table with this name that is not the typed class makes the cast throw
        ' InvalidCastException.
        dt740_061 = CType(MyBase.Tables("740_061"), _740_061DataTable)
        If Not (dt740_061 Is Nothing) Then
            ' This rebinds every cached column field after a clone or deserialization, where the
            ' columns are new objects.
            dt740_061.InitVars()
        End If
    End Sub

#End Region

#Region "METODI PRIVATI PER INIZIALIZZARE LE VARIABILI"
    '''<summary>
    '''Initializes members.
    '''</summary>
    Private Sub InitClass()

        Me.DataSetName = "ds740_061"
        ' With constraints on, adding or editing a row so that its five key values equal another
        ' row's throws ConstraintException.
        Me.EnforceConstraints = True

        ' The table's constructor already creates all columns and the key before the table joins
        ' the dataset.
        dt740_061 = New _740_061DataTable()
        ' Adding the table to Tables is what lets InitVars and Clone find it again by name.
        MyBase.Tables.Add(dt740_061)

    End Sub
#End Region

#Region "METODI PROTETTI"
    '''<summary>
    '''Shoulds the serialize tables.
    '''</summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps the Tables collection out of designer serialization. The table's
        ' structure is carried by the schema instead.
        Return False
    End Function

    '''<summary>
    '''Shoulds the serialize relations.
    '''</summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Relations are kept out in the same way; this dataset defines none.
        Return False
    End Function
#End Region

#Region "METODI PUBBLICI USATI PER GESTIRE LE TABELLE - USATI PER CERCARE LA CLASE DELLA TABELLA A PARTIRE DAL TIPO DELLA CLASSE STESSA"
    '''<summary>
    '''Gets the table by type.
    '''</summary>
    '''<param name="objtype">The objtype.</param>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        ' Exact runtime types are compared, so a subclass of the requested type does not match.
        ' The method returns Nothing when no table matches.
        For Each dt As DataTable In MyBase.Tables
            ' If objtype names a DataTable class that does not derive from DataTableBase, this
            ' cast throws.
            If Object.Equals(dt.GetType, objtype) Then _
                Return CType(dt, DataTableBase)
        Next dt
        Return Nothing
    End Function
#End Region

#Region "PROPRIETA' PUBBLICHE"
    ''' <summary>
    ''' This property returns Nothing when the deserialized schema lacked the table.
    ''' </summary>
    Public ReadOnly Property _740_061() As _740_061DataTable
        Get
            Return Me.dt740_061
        End Get
    End Property
#End Region

#Region "METODO DI CLONE"
    '''<summary>
    '''This function clones and initialises variables.
    '''</summary>
    Public Overrides Function Clone() As DataSet
        ' The base Clone produces a new ds740_061 with the same structure and no rows.
        Dim cln As ds740_061 = CType(MyBase.Clone, ds740_061)
        ' Without this call, the copy's _740_061 property would not refer to the copy's own table.
        cln.InitVars()
        Return cln
    End Function

#End Region


#Region "ds740_061_TABELLA 740_061 "
    ''' <summary>
    ''' Represents the strongly named DataTable class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_061DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

#Region "DICHIARAZIONE DELLE COLONNE DELLA TABELLA"
        '''<summary>
        '''dichiarazione delle colonne della tabella: FLAG
        '''</summary>
        Private dcFLAG As DataColumn

        '''<summary>
        '''dichiarazione delle colonne della tabella: DatVar
        '''</summary>
        Private dcDatVar As DataColumn

        '''<summary>
        '''dichiarazione delle colonne della tabella: OraVar
        '''</summary>
        Private dcOraVar As DataColumn

        '''<summary>
        '''dichiarazione delle colonne della tabella: FlagEdit
        '''</summary>
        Private dcFlagEdit As DataColumn

        '''<summary>
        '''dichiarazione delle colonne della tabella: ChiavePadreDic
        '''</summary>
        Private dcChiavePadreDic As DataColumn

        '''<summary>
        '''dichiarazione delle colonne della tabella: ChiavePadreCustom
        '''</summary>
        Private dcChiavePadreCustom As DataColumn

        '''<summary>
        '''dichiarazione delle colonne della tabella: ChiaveCustom
        '''</summary>
        Private dcChiaveCustom As DataColumn

        '''<summary>
        '''dichiarazione delle colonne della tabella: Calcolo
        '''</summary>
        Private dcCalcolo As DataColumn

        '''<summary>
        '''dichiarazione delle colonne della tabella: PIIIC_NRata
        '''</summary>
        Private dcPIIIC_NRata As DataColumn

        '''<summary>
        '''dichiarazione delle colonne della tabella: PIIIC_SpeArredo
        '''</summary>
        Private dcPIIIC_SpeArredo As DataColumn

        '''<summary>
        '''dichiarazione delle colonne della tabella: PIIIC_Perc
        '''</summary>
        Private dcPIIIC_Perc As DataColumn

        '''<summary>
        '''dichiarazione delle colonne della tabella: PIIIC_Importo
        '''</summary>
        Private dcPIIIC_Importo As DataColumn

        '''<summary>
        '''dichiarazione delle colonne della tabella: PIIIC_Calc
        '''</summary>
        Private dcPIIIC_Calc As DataColumn

        '''<summary>
        '''dichiarazione delle colonne della tabella: PIIIC_ImportoC2
        '''</summary>
        Private dcPIIIC_ImportoC2 As DataColumn

        '''<summary>
        '''dichiarazione delle colonne della tabella: PIIIC_ImpoRata
        '''</summary>
        Private dcPIIIC_ImpoRata As DataColumn

        '''<summary>
        '''dichiarazione delle colonne della tabella: PIIIC_NRata_2
        '''</summary>
        Private dcPIIIC_NRata_2 As DataColumn

        '''<summary>
        '''dichiarazione delle colonne della tabella: PIIIC_SpeArredo_2
        '''</summary>
        Private dcPIIIC_SpeArredo_2 As DataColumn

        '''<summary>
        '''dichiarazione delle colonne della tabella: PIIIC_Perc_2
        '''</summary>
        Private dcPIIIC_Perc_2 As DataColumn

        '''<summary>
        '''dichiarazione delle colonne della tabella: PIIIC_Importo_2
        '''</summary>
        Private dcPIIIC_Importo_2 As DataColumn

        '''<summary>
        '''dichiarazione delle colonne della tabella: PIIIC_Calc_2
        '''</summary>
        Private dcPIIIC_Calc_2 As DataColumn

        '''<summary>
        '''dichiarazione delle colonne della tabella: PIIIC_ImportoC2_2
        '''</summary>
        Private dcPIIIC_ImportoC2_2 As DataColumn

        '''<summary>
        '''dichiarazione delle colonne della tabella: PIIIC_ImpoRata_2
        '''</summary>
        Private dcPIIIC_ImpoRata_2 As DataColumn

        '''<summary>
        '''dichiarazione delle colonne della tabella: Provenienza
        '''</summary>
        Private dcProvenienza As DataColumn

        '''<summary>
        '''dichiarazione delle colonne della tabella: ProCodFis
        '''</summary>
        Private dcProCodFis As DataColumn

        '''<summary>
        '''dichiarazione delle colonne della tabella: ProStato
        '''</summary>
        Private dcProStato As DataColumn

        '''<summary>
        '''dichiarazione delle colonne della tabella: Provenienza_2
        '''</summary>
        Private dcProvenienza_2 As DataColumn

        '''<summary>
        '''dichiarazione delle colonne della tabella: ProCodFis_2
        '''</summary>
        Private dcProCodFis_2 As DataColumn

        '''<summary>
        '''dichiarazione delle colonne della tabella: ProStato_2
        '''</summary>
        Private dcProStato_2 As DataColumn

        '''<summary>
        '''dichiarazione delle colonne della tabella: PIIIC_IdImmobile
        '''</summary>
        Private dcPIIIC_IdImmobile As DataColumn

        '''<summary>
        '''dichiarazione delle colonne della tabella: PIIIC_IdFab
        '''</summary>
        Private dcPIIIC_IdFab As DataColumn

        '''<summary>
        '''dichiarazione delle colonne della tabella: PIIIC_IdImmobile_2
        '''</summary>
        Private dcPIIIC_IdImmobile_2 As DataColumn

        '''<summary>
        '''dichiarazione delle colonne della tabella: PIIIC_IdFab_2
        '''</summary>
        Private dcPIIIC_IdFab_2 As DataColumn

        '''<summary>
        '''dichiarazione delle colonne della tabella: Sys_NumArc
        '''</summary>
        Private dcSys_NumArc As DataColumn

        '''<summary>
        '''dichiarazione delle colonne della tabella: Sys_Identity
        '''</summary>
        Private dcSys_Identity As DataColumn

        '''<summary>
        '''dichiarazione delle colonne della tabella: Sys_NumDic
        '''</summary>
        Private dcSys_NumDic As DataColumn
#End Region


#Region "COSTRUTTORI"

        ''' <summary>
        ''' This constructor serves a new, empty table. InitClass creates the columns and the
        ''' five-column key, and then the mapping values are set. Keep them identical to those in
        ''' the other constructor, so a table rebuilt after deserialization maps the same way as a
        ''' fresh one.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_061")
            Me.InitClass()

            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' This constructor wraps a table read from a serialized schema and takes only its name. No
        ''' columns or key are created here: they arrive when the dataset merges the schema, and
        ''' InitVars binds them afterwards.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

#End Region

#Region "inizializzazione delle variabili del dataset"
        '''<summary>
        '''Initialises columns and relations.
        '''</summary>
        Friend Sub InitVars()
            '''inizializzazione della variabile per la colonna: FLAG
            Me.dcFLAG = Me.Columns("FLAG")

            '''inizializzazione della variabile per la colonna: DatVar
            Me.dcDatVar = Me.Columns("DatVar")

            '''inizializzazione della variabile per la colonna: OraVar
            Me.dcOraVar = Me.Columns("OraVar")

            '''inizializzazione della variabile per la colonna: FlagEdit
            Me.dcFlagEdit = Me.Columns("FlagEdit")

            '''inizializzazione della variabile per la colonna: ChiavePadreDic
            Me.dcChiavePadreDic = Me.Columns("ChiavePadreDic")

            '''inizializzazione della variabile per la colonna: ChiavePadreCustom
            Me.dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")

            '''inizializzazione della variabile per la colonna: ChiaveCustom
            Me.dcChiaveCustom = Me.Columns("ChiaveCustom")

            '''inizializzazione della variabile per la colonna: Calcolo
            Me.dcCalcolo = Me.Columns("Calcolo")

            '''inizializzazione della variabile per la colonna: PIIIC_NRata
            Me.dcPIIIC_NRata = Me.Columns("PIIIC_NRata")

            '''inizializzazione della variabile per la colonna: PIIIC_SpeArredo
            Me.dcPIIIC_SpeArredo = Me.Columns("PIIIC_SpeArredo")

            '''inizializzazione della variabile per la colonna: PIIIC_Perc
            Me.dcPIIIC_Perc = Me.Columns("PIIIC_Perc")

            '''inizializzazione della variabile per la colonna: PIIIC_Importo
            Me.dcPIIIC_Importo = Me.Columns("PIIIC_Importo")

            '''inizializzazione della variabile per la colonna: PIIIC_Calc
            Me.dcPIIIC_Calc = Me.Columns("PIIIC_Calc")

            '''inizializzazione della variabile per la colonna: PIIIC_ImportoC2
            Me.dcPIIIC_ImportoC2 = Me.Columns("PIIIC_ImportoC2")

            '''inizializzazione della variabile per la colonna: PIIIC_ImpoRata
            Me.dcPIIIC_ImpoRata = Me.Columns("PIIIC_ImpoRata")

            '''inizializzazione della variabile per la colonna: PIIIC_NRata_2
            Me.dcPIIIC_NRata_2 = Me.Columns("PIIIC_NRata_2")

            '''inizializzazione della variabile per la colonna: PIIIC_SpeArredo_2
            Me.dcPIIIC_SpeArredo_2 = Me.Columns("PIIIC_SpeArredo_2")

            '''inizializzazione della variabile per la colonna: PIIIC_Perc_2
            Me.dcPIIIC_Perc_2 = Me.Columns("PIIIC_Perc_2")

            '''inizializzazione della variabile per la colonna: PIIIC_Importo_2
            Me.dcPIIIC_Importo_2 = Me.Columns("PIIIC_Importo_2")

            '''inizializzazione della variabile per la colonna: PIIIC_Calc_2
            Me.dcPIIIC_Calc_2 = Me.Columns("PIIIC_Calc_2")

            '''inizializzazione della variabile per la colonna: PIIIC_ImportoC2_2
            Me.dcPIIIC_ImportoC2_2 = Me.Columns("PIIIC_ImportoC2_2")

            '''inizializzazione della variabile per la colonna: PIIIC_ImpoRata_2
            Me.dcPIIIC_ImpoRata_2 = Me.Columns("PIIIC_ImpoRata_2")

            '''inizializzazione della variabile per la colonna: Provenienza
            Me.dcProvenienza = Me.Columns("Provenienza")

            '''inizializzazione della variabile per la colonna: ProCodFis
            Me.dcProCodFis = Me.Columns("ProCodFis")

            '''inizializzazione della variabile per la colonna: ProStato
            Me.dcProStato = Me.Columns("ProStato")

            '''inizializzazione della variabile per la colonna: Provenienza_2
            Me.dcProvenienza_2 = Me.Columns("Provenienza_2")

            '''inizializzazione della variabile per la colonna: ProCodFis_2
            Me.dcProCodFis_2 = Me.Columns("ProCodFis_2")

            '''inizializzazione della variabile per la colonna: ProStato_2
            Me.dcProStato_2 = Me.Columns("ProStato_2")

            '''inizializzazione della variabile per la colonna: PIIIC_IdImmobile
            Me.dcPIIIC_IdImmobile = Me.Columns("PIIIC_IdImmobile")

            '''inizializzazione della variabile per la colonna: PIIIC_IdFab
            Me.dcPIIIC_IdFab = Me.Columns("PIIIC_IdFab")

            '''inizializzazione della variabile per la colonna: PIIIC_IdImmobile_2
            Me.dcPIIIC_IdImmobile_2 = Me.Columns("PIIIC_IdImmobile_2")

            '''inizializzazione della variabile per la colonna: PIIIC_IdFab_2
            Me.dcPIIIC_IdFab_2 = Me.Columns("PIIIC_IdFab_2")

            '''inizializzazione della variabile per la colonna: Sys_NumArc
            Me.dcSys_NumArc = Me.Columns("Sys_NumArc")

            '''inizializzazione della variabile per la colonna: Sys_Identity
            Me.dcSys_Identity = Me.Columns("Sys_Identity")

            '''inizializzazione della variabile per la colonna: Sys_NumDic
            Me.dcSys_NumDic = Me.Columns("Sys_NumDic")

        End Sub
#End Region

#Region "Inizializzazione della tabella 740_061"
        ''' <summary>
        ''' This method creates every column and finally the unique key. A column added here must
        ''' also be added to InitVars, to the column properties and to the row class, or it will not
        ''' be rebound after clone or deserialization.
        ''' </summary>
        Private Sub InitClass()
            '''inizializzazione della colonna: FLAG
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength on a string column makes any longer value throw ArgumentException, and the
            ' row keeps its previous value. For FLAG, "AB" is refused and "A" is stored.
            dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)

            '''inizializzazione della colonna: DatVar
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' At most six characters are allowed, so a seven-character string is refused.
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)

            '''inizializzazione della colonna: OraVar
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' At most four characters are allowed; a longer value throws ArgumentException.
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)

            '''inizializzazione della colonna: FlagEdit
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)

            '''inizializzazione della colonna: ChiavePadreDic
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Keys are compared as stored strings, so "1" and "0001" count as different values.
            ' This column takes at most four characters.
            dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property is set on the three Chiave columns only. The unique
            ' constraint added at the end of InitClass also includes Sys_NumArc and Sys_Identity.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreDic)

            '''inizializzazione della colonna: ChiavePadreCustom
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            ' This is the same "PK" marking as ChiavePadreDic, with a limit of three characters.
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreCustom)

            '''inizializzazione della colonna: ChiaveCustom
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)

            '''inizializzazione della colonna: Calcolo
            dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' The column accepts any Int16. The 0 or 1 rule exists only in the typed Calcolo
            ' setter.
            Me.Columns.Add(dcCalcolo)

            '''inizializzazione della colonna: PIIIC_NRata
            dcPIIIC_NRata = New DataColumn("PIIIC_NRata", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' The column accepts any Int16. The 0 to 10 range exists only in the typed PIIIC_NRata
            ' setter.
            Me.Columns.Add(dcPIIIC_NRata)

            '''inizializzazione della colonna: PIIIC_SpeArredo
            dcPIIIC_SpeArredo = New DataColumn("PIIIC_SpeArredo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' Decimal columns keep fractional values, while the Importo, ImportoC2 and ImpoRata
            ' columns are Int64 and hold whole numbers only.
            Me.Columns.Add(dcPIIIC_SpeArredo)

            '''inizializzazione della colonna: PIIIC_Perc
            dcPIIIC_Perc = New DataColumn("PIIIC_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPIIIC_Perc)

            '''inizializzazione della colonna: PIIIC_Importo
            dcPIIIC_Importo = New DataColumn("PIIIC_Importo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' This is an Int64 column holding whole amounts; the typed property takes and returns
            ' Long.
            Me.Columns.Add(dcPIIIC_Importo)

            '''inizializzazione della colonna: PIIIC_Calc
            dcPIIIC_Calc = New DataColumn("PIIIC_Calc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPIIIC_Calc)

            '''inizializzazione della colonna: PIIIC_ImportoC2
            dcPIIIC_ImportoC2 = New DataColumn("PIIIC_ImportoC2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPIIIC_ImportoC2)

            '''inizializzazione della colonna: PIIIC_ImpoRata
            dcPIIIC_ImpoRata = New DataColumn("PIIIC_ImpoRata", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPIIIC_ImpoRata)

            '''inizializzazione della colonna: PIIIC_NRata_2
            dcPIIIC_NRata_2 = New DataColumn("PIIIC_NRata_2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPIIIC_NRata_2)

            '''inizializzazione della colonna: PIIIC_SpeArredo_2
            dcPIIIC_SpeArredo_2 = New DataColumn("PIIIC_SpeArredo_2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPIIIC_SpeArredo_2)

            '''inizializzazione della colonna: PIIIC_Perc_2
            dcPIIIC_Perc_2 = New DataColumn("PIIIC_Perc_2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPIIIC_Perc_2)

            '''inizializzazione della colonna: PIIIC_Importo_2
            dcPIIIC_Importo_2 = New DataColumn("PIIIC_Importo_2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPIIIC_Importo_2)

            '''inizializzazione della colonna: PIIIC_Calc_2
            dcPIIIC_Calc_2 = New DataColumn("PIIIC_Calc_2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPIIIC_Calc_2)

            '''inizializzazione della colonna: PIIIC_ImportoC2_2
            dcPIIIC_ImportoC2_2 = New DataColumn("PIIIC_ImportoC2_2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPIIIC_ImportoC2_2)

            '''inizializzazione della colonna: PIIIC_ImpoRata_2
            dcPIIIC_ImpoRata_2 = New DataColumn("PIIIC_ImpoRata_2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPIIIC_ImpoRata_2)

            '''inizializzazione della colonna: Provenienza
            dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' This column accepts any Int16, and only the typed setter limits it to 0 or 1.
            Me.Columns.Add(dcProvenienza)

            '''inizializzazione della colonna: ProCodFis
            dcProCodFis = New DataColumn("ProCodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' At most eleven characters are allowed; a longer code throws ArgumentException on
            ' assignment.
            dcProCodFis.MaxLength = 11
            Me.Columns.Add(dcProCodFis)

            '''inizializzazione della colonna: ProStato
            dcProStato = New DataColumn("ProStato", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' ProStato has no list of allowed values anywhere in this class.
            Me.Columns.Add(dcProStato)

            '''inizializzazione della colonna: Provenienza_2
            dcProvenienza_2 = New DataColumn("Provenienza_2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcProvenienza_2)

            '''inizializzazione della colonna: ProCodFis_2
            dcProCodFis_2 = New DataColumn("ProCodFis_2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcProCodFis_2.MaxLength = 11
            Me.Columns.Add(dcProCodFis_2)

            '''inizializzazione della colonna: ProStato_2
            dcProStato_2 = New DataColumn("ProStato_2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcProStato_2)

            '''inizializzazione della colonna: PIIIC_IdImmobile
            dcPIIIC_IdImmobile = New DataColumn("PIIIC_IdImmobile", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPIIIC_IdImmobile)

            '''inizializzazione della colonna: PIIIC_IdFab
            dcPIIIC_IdFab = New DataColumn("PIIIC_IdFab", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' At most four characters are allowed, and the same limit applies to PIIIC_IdFab_2.
            dcPIIIC_IdFab.MaxLength = 4
            Me.Columns.Add(dcPIIIC_IdFab)

            '''inizializzazione della colonna: PIIIC_IdImmobile_2
            dcPIIIC_IdImmobile_2 = New DataColumn("PIIIC_IdImmobile_2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPIIIC_IdImmobile_2)

            '''inizializzazione della colonna: PIIIC_IdFab_2
            dcPIIIC_IdFab_2 = New DataColumn("PIIIC_IdFab_2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPIIIC_IdFab_2.MaxLength = 4
            Me.Columns.Add(dcPIIIC_IdFab_2)

            '''inizializzazione della colonna: Sys_NumArc
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Sys_NumArc takes part in the unique key without carrying the "PK" property, and it
            ' takes at most three characters.
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)

            '''inizializzazione della colonna: Sys_Identity
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_Identity is the last of the five key columns. It lets rows that share the three
            ' Chiave values and Sys_NumArc still differ. It may never be null.
            dcSys_Identity.AllowDBNull = False
            ' In a fresh table the counter hands out 1, 2, 3 and so on, one per new row. The
            ' counter belongs to this in-memory table instance, not to any database.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)

            '''inizializzazione della colonna: Sys_NumDic
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic has no default and does not allow null, so a row must be given a value
            ' before it is added to the table.
            dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(dcSys_NumDic)

            '''definizione dei vincoli sulla tabella 
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_061", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))

        End Sub
#End Region

#Region "PROPRIETA' PER LA COLONNE DELLA TABELLA"
        '''<summary>
        '''Proprieta' per l'accesso alla colonna: FLAG
        '''</summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property

        '''<summary>
        '''Proprieta' per l'accesso alla colonna: DatVar
        '''</summary>
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property

        '''<summary>
        '''Proprieta' per l'accesso alla colonna: OraVar
        '''</summary>
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property

        '''<summary>
        '''Proprieta' per l'accesso alla colonna: FlagEdit
        '''</summary>
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property

        '''<summary>
        '''Proprieta' per l'accesso alla colonna: ChiavePadreDic
        '''</summary>
        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property

        '''<summary>
        '''Proprieta' per l'accesso alla colonna: ChiavePadreCustom
        '''</summary>
        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property

        '''<summary>
        '''Proprieta' per l'accesso alla colonna: ChiaveCustom
        '''</summary>
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        '''<summary>
        '''Proprieta' per l'accesso alla colonna: Calcolo
        '''</summary>
        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return Me.dcCalcolo
            End Get
        End Property

        '''<summary>
        '''Proprieta' per l'accesso alla colonna: PIIIC_NRata
        '''</summary>
        Public ReadOnly Property PIIIC_NRataColumn() As DataColumn
            Get
                Return Me.dcPIIIC_NRata
            End Get
        End Property

        '''<summary>
        '''Proprieta' per l'accesso alla colonna: PIIIC_SpeArredo
        '''</summary>
        Public ReadOnly Property PIIIC_SpeArredoColumn() As DataColumn
            Get
                Return Me.dcPIIIC_SpeArredo
            End Get
        End Property

        '''<summary>
        '''Proprieta' per l'accesso alla colonna: PIIIC_Perc
        '''</summary>
        Public ReadOnly Property PIIIC_PercColumn() As DataColumn
            Get
                Return Me.dcPIIIC_Perc
            End Get
        End Property

        '''<summary>
        '''Proprieta' per l'accesso alla colonna: PIIIC_Importo
        '''</summary>
        Public ReadOnly Property PIIIC_ImportoColumn() As DataColumn
            Get
                Return Me.dcPIIIC_Importo
            End Get
        End Property

        '''<summary>
        '''Proprieta' per l'accesso alla colonna: PIIIC_Calc
        '''</summary>
        Public ReadOnly Property PIIIC_CalcColumn() As DataColumn
            Get
                Return Me.dcPIIIC_Calc
            End Get
        End Property

        '''<summary>
        '''Proprieta' per l'accesso alla colonna: PIIIC_ImportoC2
        '''</summary>
        Public ReadOnly Property PIIIC_ImportoC2Column() As DataColumn
            Get
                Return Me.dcPIIIC_ImportoC2
            End Get
        End Property

        '''<summary>
        '''Proprieta' per l'accesso alla colonna: PIIIC_ImpoRata
        '''</summary>
        Public ReadOnly Property PIIIC_ImpoRataColumn() As DataColumn
            Get
                Return Me.dcPIIIC_ImpoRata
            End Get
        End Property

        '''<summary>
        '''Proprieta' per l'accesso alla colonna: PIIIC_NRata_2
        '''</summary>
        Public ReadOnly Property PIIIC_NRata_2Column() As DataColumn
            Get
                Return Me.dcPIIIC_NRata_2
            End Get
        End Property

        '''<summary>
        '''Proprieta' per l'accesso alla colonna: PIIIC_SpeArredo_2
        '''</summary>
        Public ReadOnly Property PIIIC_SpeArredo_2Column() As DataColumn
            Get
                Return Me.dcPIIIC_SpeArredo_2
            End Get
        End Property

        '''<summary>
        '''Proprieta' per l'accesso alla colonna: PIIIC_Perc_2
        '''</summary>
        Public ReadOnly Property PIIIC_Perc_2Column() As DataColumn
            Get
                Return Me.dcPIIIC_Perc_2
            End Get
        End Property

        '''<summary>
        '''Proprieta' per l'accesso alla colonna: PIIIC_Importo_2
        '''</summary>
        Public ReadOnly Property PIIIC_Importo_2Column() As DataColumn
            Get
                Return Me.dcPIIIC_Importo_2
            End Get
        End Property

        '''<summary>
        '''Proprieta' per l'accesso alla colonna: PIIIC_Calc_2
        '''</summary>
        Public ReadOnly Property PIIIC_Calc_2Column() As DataColumn
            Get
                Return Me.dcPIIIC_Calc_2
            End Get
        End Property

        '''<summary>
        '''Proprieta' per l'accesso alla colonna: PIIIC_ImportoC2_2
        '''</summary>
        Public ReadOnly Property PIIIC_ImportoC2_2Column() As DataColumn
            Get
                Return Me.dcPIIIC_ImportoC2_2
            End Get
        End Property

        '''<summary>
        '''Proprieta' per l'accesso alla colonna: PIIIC_ImpoRata_2
        '''</summary>
        Public ReadOnly Property PIIIC_ImpoRata_2Column() As DataColumn
            Get
                Return Me.dcPIIIC_ImpoRata_2
            End Get
        End Property

        '''<summary>
        '''Proprieta' per l'accesso alla colonna: Provenienza
        '''</summary>
        Public ReadOnly Property ProvenienzaColumn() As DataColumn
            Get
                Return Me.dcProvenienza
            End Get
        End Property

        '''<summary>
        '''Proprieta' per l'accesso alla colonna: ProCodFis
        '''</summary>
        Public ReadOnly Property ProCodFisColumn() As DataColumn
            Get
                Return Me.dcProCodFis
            End Get
        End Property

        '''<summary>
        '''Proprieta' per l'accesso alla colonna: ProStato
        '''</summary>
        Public ReadOnly Property ProStatoColumn() As DataColumn
            Get
                Return Me.dcProStato
            End Get
        End Property

        '''<summary>
        '''Proprieta' per l'accesso alla colonna: Provenienza_2
        '''</summary>
        Public ReadOnly Property Provenienza_2Column() As DataColumn
            Get
                Return Me.dcProvenienza_2
            End Get
        End Property

        '''<summary>
        '''Proprieta' per l'accesso alla colonna: ProCodFis_2
        '''</summary>
        Public ReadOnly Property ProCodFis_2Column() As DataColumn
            Get
                Return Me.dcProCodFis_2
            End Get
        End Property

        '''<summary>
        '''Proprieta' per l'accesso alla colonna: ProStato_2
        '''</summary>
        Public ReadOnly Property ProStato_2Column() As DataColumn
            Get
                Return Me.dcProStato_2
            End Get
        End Property

        '''<summary>
        '''Proprieta' per l'accesso alla colonna: PIIIC_IdImmobile
        '''</summary>
        Public ReadOnly Property PIIIC_IdImmobileColumn() As DataColumn
            Get
                Return Me.dcPIIIC_IdImmobile
            End Get
        End Property

        '''<summary>
        '''Proprieta' per l'accesso alla colonna: PIIIC_IdFab
        '''</summary>
        Public ReadOnly Property PIIIC_IdFabColumn() As DataColumn
            Get
                Return Me.dcPIIIC_IdFab
            End Get
        End Property

        '''<summary>
        '''Proprieta' per l'accesso alla colonna: PIIIC_IdImmobile_2
        '''</summary>
        Public ReadOnly Property PIIIC_IdImmobile_2Column() As DataColumn
            Get
                Return Me.dcPIIIC_IdImmobile_2
            End Get
        End Property

        '''<summary>
        '''Proprieta' per l'accesso alla colonna: PIIIC_IdFab_2
        '''</summary>
        Public ReadOnly Property PIIIC_IdFab_2Column() As DataColumn
            Get
                Return Me.dcPIIIC_IdFab_2
            End Get
        End Property

        '''<summary>
        '''Proprieta' per l'accesso alla colonna: Sys_NumArc
        '''</summary>
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property

        '''<summary>
        '''Proprieta' per l'accesso alla colonna: Sys_Identity
        '''</summary>
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        '''<summary>
        '''Proprieta' per l'accesso alla colonna: Sys_NumDic
        '''</summary>
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

#End Region

#Region "PROPRIETA' PER AVERE IL NUMERO DI ROW IN CUI E' ORGANIZZATA LA TABELLA"
        '''<summary>
        '''proprieta' - restituisce il numero di righe in cui e' organizzata la tabella
        '''</summary>
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows in the Deleted state until AcceptChanges removes them.
                Return Me.Rows.Count
            End Get
        End Property
#End Region

#Region "PROPRIETA' PER L'ACCESSO AL SINGOLO ELEMENTO DELLA TABELLA"
        '''<summary>
        '''proprieta' - restituisce il singolo elemento della tabella
        '''</summary>
        '''<param name="index">The index.</param>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_061Row
            Get
                ' An index outside 0 to Count - 1 throws IndexOutOfRangeException. The cast holds
                ' because NewRowFromBuilder always builds _740_061Row.
                Return CType(Me.Rows(index), _740_061Row)
            End Get
        End Property
#End Region


#Region "METODO DI CLONE"
        '''<summary>
        '''This function clones and initialises variables.
        '''</summary>
        Public Overrides Function Clone() As DataTable
            ' The base copy has the same columns and key but no rows, and its column objects are
            ' new ones.
            Dim cln As _740_061DataTable = CType(MyBase.Clone, _740_061DataTable)
            ' Without this call, the copy's column properties would not refer to the copy's own
            ' columns.
            cln.InitVars()
            Return cln
        End Function
#End Region

#Region "RENDE DISPONIBILE IL METODO PER AGGIUNGERE UNA NUOVA ROW ALLA TABELLA"
        '''<summary>
        '''Nuova riga che verra' inserita nella tabella: 
        '''</summary>
        Public Function New_740_061Row() As _740_061Row
            ' The new row is detached: it is not in the table, and its key is not checked until
            ' Add_740_061Row.
            Return CType(Me.NewRow, _740_061Row)
        End Function
#End Region

#Region "RENDE DISPONIBILE IL METODO PER RIMUOVERE UNA RIGA DALLA TABELLA"
        '''<summary>
        '''Rimuove una riga dalla tabella: 
        '''</summary>
        Public Sub Remove_740_061Row(ByVal row As _740_061Row)
            ' Rows.Remove drops the row at once, the same as Delete followed by AcceptChanges. The
            ' row therefore never appears as a deletion in GetChanges or in the Deleted row state.
            Me.Rows.Remove(row)
        End Sub
#End Region

#Region "RENDE DISPONIBILE IL METODO PER AGGIUNGERE UNA RIGA ALLA TABELLA"
        '''<summary>
        '''Rende disponibile il metodo per aggiungere una riga ala tabella
        '''</summary>
        Public Sub Add_740_061Row(ByVal row As _740_061Row)
            ' Adding throws ConstraintException when the five key values match a row already in
            ' the table. It throws NoNullAllowedException when Sys_NumDic was never set, and
            ' ArgumentException when the row already belongs to a table.
            Me.Rows.Add(row)
        End Sub
#End Region

#Region "RENDE DISPONIBILE IL METODO ENUMERATOR SULLA TABELLA"
        '''<summary>
        '''Rende disponibile il metodo Enumerator sulla tabella
        '''</summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' The items are the table's DataRow objects typed as Object, so callers cast them to
            ' _740_061Row. Adding or removing rows during For Each throws
            ' InvalidOperationException.
            Return Me.Rows.GetEnumerator
        End Function
#End Region

#Region "METODI CHE VENGONO EREDITATI DALLA CLASSE BASE"
        '''<summary>
        '''Costruisce dinamicamente una istanza Row sulla tabella corrente
        '''</summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' This override makes NewRow, Clone and Merge produce _740_061Row. The casts in Item
            ' and New_740_061Row rely on that.
            Return New _740_061Row(builder)
        End Function

        '''<summary>
        '''Restituisce il tipo della classe utilizzata per la riga
        '''</summary>
        Protected Overrides Function GetRowType() As System.Type
            ' This tells the base table which row class to expect; it must stay in step with
            ' NewRowFromBuilder.
            Return GetType(_740_061Row)
        End Function

        '''<summary>
        '''Nome: FindByKey()
        '''Tipo: funzione
        '''Descrizione: cerca una riga nella base dati sulla base delle indicazioni
        '''dei campi chiave.
        '''Parametri aggiuntivi: campi chiave che compongono la chiave primaria della tabella
        '''Ritorno: l'oggetto _740_061Row che individua la riga
        '''</summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_061Row
            ' Rows.Find needs the primary key set by the unique constraint in InitClass, and the
            ' five values must come in that constraint's column order. It returns Nothing when no
            ' row matches. A table built by the deserialization constructor has a key only if the
            ' merged schema carried one; without it Find throws MissingPrimaryKeyException.
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_061Row)
        End Function
#End Region

    End Class
#End Region

#Region "_740_061ROW"
    ''' <summary>
    ''' rappresenta la rappresentazione strongly-typed di una riga di dati
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_061Row
        Inherits DataRowBase

#Region "VARIABILI PER LE TABELLE E PER LE COLONNE DELLE VARIE TABELLE"
        '''<summary>
        '''tabella: 740_061
        '''</summary>
        Private dt740_061 As _740_061DataTable
#End Region

#Region "COSTRUTTORI"

        ''' <summary>
        ''' This is the row of table 740_061. Each column without a suffix has a counterpart ending
        ''' in "_2". The typed setters check allowed values only for Calcolo, PIIIC_NRata,
        ''' PIIIC_NRata_2, Provenienza and Provenienza_2.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The cast holds because rows are created only by NewRowFromBuilder of
            ' _740_061DataTable. Every property below reaches its column through this cached
            ' table.
            Me.dt740_061 = CType(Me.Table, _740_061DataTable)
        End Sub

#End Region

#Region "PROPRIETA' PER L'ACCESSO AI SINGOLI ELEMENTI DELLA RIGA: ColumnName FLAG"
        '''<summary>
        '''Proprieta' di accesso al valore della colonna: FLAG
        '''</summary>
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(dt740_061.FLAGColumn), dt740_061.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt740_061.FLAGColumn), value, dt740_061.FLAGColumn.ColumnName)
            End Set
        End Property
#End Region

#Region "PROPRIETA' PER L'ACCESSO AI SINGOLI ELEMENTI DELLA RIGA: ColumnName DatVar"
        '''<summary>
        '''Proprieta' di accesso al valore della colonna: DatVar
        '''</summary>
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(dt740_061.DatVarColumn), dt740_061.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt740_061.DatVarColumn), value, dt740_061.DatVarColumn.ColumnName)
            End Set
        End Property
#End Region

#Region "PROPRIETA' PER L'ACCESSO AI SINGOLI ELEMENTI DELLA RIGA: ColumnName OraVar"
        '''<summary>
        '''Proprieta' di accesso al valore della colonna: OraVar
        '''</summary>
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(dt740_061.OraVarColumn), dt740_061.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt740_061.OraVarColumn), value, dt740_061.OraVarColumn.ColumnName)
            End Set
        End Property
#End Region

#Region "PROPRIETA' PER L'ACCESSO AI SINGOLI ELEMENTI DELLA RIGA: ColumnName FlagEdit"
        '''<summary>
        '''Proprieta' di accesso al valore della colonna: FlagEdit
        '''</summary>
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(dt740_061.FlagEditColumn), dt740_061.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt740_061.FlagEditColumn), value, dt740_061.FlagEditColumn.ColumnName)
            End Set
        End Property
#End Region

#Region "PROPRIETA' PER L'ACCESSO AI SINGOLI ELEMENTI DELLA RIGA: ColumnName ChiavePadreDic"
        '''<summary>
        '''Proprieta' di accesso al valore della colonna: ChiavePadreDic
        '''</summary>
        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(dt740_061.ChiavePadreDicColumn), dt740_061.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt740_061.ChiavePadreDicColumn), value, dt740_061.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
#End Region

#Region "PROPRIETA' PER L'ACCESSO AI SINGOLI ELEMENTI DELLA RIGA: ColumnName ChiavePadreCustom"
        '''<summary>
        '''Proprieta' di accesso al valore della colonna: ChiavePadreCustom
        '''</summary>
        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(dt740_061.ChiavePadreCustomColumn), dt740_061.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt740_061.ChiavePadreCustomColumn), value, dt740_061.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
#End Region

#Region "PROPRIETA' PER L'ACCESSO AI SINGOLI ELEMENTI DELLA RIGA: ColumnName ChiaveCustom"
        '''<summary>
        '''Proprieta' di accesso al valore della colonna: ChiaveCustom
        '''</summary>
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(dt740_061.ChiaveCustomColumn), dt740_061.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt740_061.ChiaveCustomColumn), value, dt740_061.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
#End Region

#Region "PROPRIETA' PER L'ACCESSO AI SINGOLI ELEMENTI DELLA RIGA: ColumnName Calcolo"
        '''<summary>
        '''Proprieta' di accesso al valore della colonna: Calcolo
        '''</summary>
        Public Property Calcolo() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_061.CalcoloColumn), dt740_061.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' puo' contenere i seguenti valori
                If Not ("0|1".Contains(value.ToString)) Then
                    ' The test above is a substring search on the list text, not a lookup of
                    ' separate items. In "0|1" the only strings without a "|" are "0" and "1", and
                    ' a Short's text never contains "|", so only 0 and 1 pass. -1 fails on its
                    ' minus sign. A rejected value shows a message box and is not stored, and no
                    ' exception is raised, so the caller carries on with the old value in the
                    ' column.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 740_061", value.ToString))
                Else
                    ' 0 No - 1 Si
                    Me.SetField(Me(dt740_061.CalcoloColumn), value, dt740_061.CalcoloColumn.ColumnName)
                End If
            End Set
        End Property
#End Region

#Region "PROPRIETA' PER L'ACCESSO AI SINGOLI ELEMENTI DELLA RIGA: ColumnName PIIIC_NRata"
        '''<summary>
        '''Proprieta' di accesso al valore della colonna: PIIIC_NRata
        '''</summary>
        Public Property PIIIC_NRata() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_061.PIIIC_NRataColumn), dt740_061.PIIIC_NRataColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' puo' contenere i seguenti valori
                If Not ("0|1|2|3|4|5|6|7|8|9|10".Contains(value.ToString)) Then
                    ' Like Calcolo, this is a substring search on the list text. In
                    ' "0|1|2|3|4|5|6|7|8|9|10" the only digit runs are 0 to 9 and 10, so exactly 0
                    ' through 10 pass and 11 is refused. Adding a multi-digit entry would also
                    ' admit every number written inside it: an entry 25 would let 2 and 5 through.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna PIIIC_NRata della tabella 740_061", value.ToString))
                Else
                    ' 0 
                    ' 1 
                    ' 2 
                    ' 3 
                    ' 4 
                    ' 5 
                    ' 6 
                    ' 7 
                    ' 8 
                    ' 9 
                    ' 10 
                    Me.SetField(Me(dt740_061.PIIIC_NRataColumn), value, dt740_061.PIIIC_NRataColumn.ColumnName)
                End If
            End Set
        End Property
#End Region

#Region "PROPRIETA' PER L'ACCESSO AI SINGOLI ELEMENTI DELLA RIGA: ColumnName PIIIC_SpeArredo"
        '''<summary>
        '''Proprieta' di accesso al valore della colonna: PIIIC_SpeArredo
        '''</summary>
        Public Property PIIIC_SpeArredo() As Decimal
            Get
                ' The parameterless getter always passes False as bolNegative. Use the overload
                ' below to pass True.
                Return Me.GetFieldDec(Me(dt740_061.PIIIC_SpeArredoColumn), dt740_061.PIIIC_SpeArredoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_061.PIIIC_SpeArredoColumn), value, dt740_061.PIIIC_SpeArredoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload reads the same column as PIIIC_SpeArredo and forwards bolNegative
        ''' unchanged.
        ''' </summary>
        Public ReadOnly Property PIIIC_SpeArredo(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_061.PIIIC_SpeArredoColumn), dt740_061.PIIIC_SpeArredoColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "PROPRIETA' PER L'ACCESSO AI SINGOLI ELEMENTI DELLA RIGA: ColumnName PIIIC_Perc"
        '''<summary>
        '''Proprieta' di accesso al valore della colonna: PIIIC_Perc
        '''</summary>
        Public Property PIIIC_Perc() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_061.PIIIC_PercColumn), dt740_061.PIIIC_PercColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_061.PIIIC_PercColumn), value, dt740_061.PIIIC_PercColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PIIIC_Perc(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_061.PIIIC_PercColumn), dt740_061.PIIIC_PercColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "PROPRIETA' PER L'ACCESSO AI SINGOLI ELEMENTI DELLA RIGA: ColumnName PIIIC_Importo"
        '''<summary>
        '''Proprieta' di accesso al valore della colonna: PIIIC_Importo
        '''</summary>
        Public Property PIIIC_Importo() As Long
            Get
                Return Me.GetFieldLong(Me(dt740_061.PIIIC_ImportoColumn), dt740_061.PIIIC_ImportoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt740_061.PIIIC_ImportoColumn), value, dt740_061.PIIIC_ImportoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PIIIC_Importo(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(dt740_061.PIIIC_ImportoColumn), dt740_061.PIIIC_ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "PROPRIETA' PER L'ACCESSO AI SINGOLI ELEMENTI DELLA RIGA: ColumnName PIIIC_Calc"
        '''<summary>
        '''Proprieta' di accesso al valore della colonna: PIIIC_Calc
        '''</summary>
        Public Property PIIIC_Calc() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_061.PIIIC_CalcColumn), dt740_061.PIIIC_CalcColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Unlike Calcolo, PIIIC_Calc has no list check, so any Short is stored.
                Me.SetField(Me(dt740_061.PIIIC_CalcColumn), value, dt740_061.PIIIC_CalcColumn.ColumnName)
            End Set
        End Property
#End Region

#Region "PROPRIETA' PER L'ACCESSO AI SINGOLI ELEMENTI DELLA RIGA: ColumnName PIIIC_ImportoC2"
        '''<summary>
        '''Proprieta' di accesso al valore della colonna: PIIIC_ImportoC2
        '''</summary>
        Public Property PIIIC_ImportoC2() As Long
            Get
                Return Me.GetFieldLong(Me(dt740_061.PIIIC_ImportoC2Column), dt740_061.PIIIC_ImportoC2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt740_061.PIIIC_ImportoC2Column), value, dt740_061.PIIIC_ImportoC2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PIIIC_ImportoC2(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(dt740_061.PIIIC_ImportoC2Column), dt740_061.PIIIC_ImportoC2Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "PROPRIETA' PER L'ACCESSO AI SINGOLI ELEMENTI DELLA RIGA: ColumnName PIIIC_ImpoRata"
        '''<summary>
        '''Proprieta' di accesso al valore della colonna: PIIIC_ImpoRata
        '''</summary>
        Public Property PIIIC_ImpoRata() As Long
            Get
                Return Me.GetFieldLong(Me(dt740_061.PIIIC_ImpoRataColumn), dt740_061.PIIIC_ImpoRataColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt740_061.PIIIC_ImpoRataColumn), value, dt740_061.PIIIC_ImpoRataColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PIIIC_ImpoRata(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(dt740_061.PIIIC_ImpoRataColumn), dt740_061.PIIIC_ImpoRataColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "PROPRIETA' PER L'ACCESSO AI SINGOLI ELEMENTI DELLA RIGA: ColumnName PIIIC_NRata_2"
        '''<summary>
        '''Proprieta' di accesso al valore della colonna: PIIIC_NRata_2
        '''</summary>
        Public Property PIIIC_NRata_2() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_061.PIIIC_NRata_2Column), dt740_061.PIIIC_NRata_2Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' puo' contenere i seguenti valori
                If Not ("0|1|2|3|4|5|6|7|8|9|10".Contains(value.ToString)) Then
                    ' This check is the same substring test as PIIIC_NRata and admits exactly 0
                    ' through 10. A refused value only produces the message and leaves the column
                    ' unchanged.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna PIIIC_NRata_2 della tabella 740_061", value.ToString))
                Else
                    ' 0 
                    ' 1 
                    ' 2 
                    ' 3 
                    ' 4 
                    ' 5 
                    ' 6 
                    ' 7 
                    ' 8 
                    ' 9 
                    ' 10 
                    Me.SetField(Me(dt740_061.PIIIC_NRata_2Column), value, dt740_061.PIIIC_NRata_2Column.ColumnName)
                End If
            End Set
        End Property
#End Region

#Region "PROPRIETA' PER L'ACCESSO AI SINGOLI ELEMENTI DELLA RIGA: ColumnName PIIIC_SpeArredo_2"
        '''<summary>
        '''Proprieta' di accesso al valore della colonna: PIIIC_SpeArredo_2
        '''</summary>
        Public Property PIIIC_SpeArredo_2() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_061.PIIIC_SpeArredo_2Column), dt740_061.PIIIC_SpeArredo_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_061.PIIIC_SpeArredo_2Column), value, dt740_061.PIIIC_SpeArredo_2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PIIIC_SpeArredo_2(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_061.PIIIC_SpeArredo_2Column), dt740_061.PIIIC_SpeArredo_2Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "PROPRIETA' PER L'ACCESSO AI SINGOLI ELEMENTI DELLA RIGA: ColumnName PIIIC_Perc_2"
        '''<summary>
        '''Proprieta' di accesso al valore della colonna: PIIIC_Perc_2
        '''</summary>
        Public Property PIIIC_Perc_2() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_061.PIIIC_Perc_2Column), dt740_061.PIIIC_Perc_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_061.PIIIC_Perc_2Column), value, dt740_061.PIIIC_Perc_2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PIIIC_Perc_2(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_061.PIIIC_Perc_2Column), dt740_061.PIIIC_Perc_2Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "PROPRIETA' PER L'ACCESSO AI SINGOLI ELEMENTI DELLA RIGA: ColumnName PIIIC_Importo_2"
        '''<summary>
        '''Proprieta' di accesso al valore della colonna: PIIIC_Importo_2
        '''</summary>
        Public Property PIIIC_Importo_2() As Long
            Get
                Return Me.GetFieldLong(Me(dt740_061.PIIIC_Importo_2Column), dt740_061.PIIIC_Importo_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt740_061.PIIIC_Importo_2Column), value, dt740_061.PIIIC_Importo_2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PIIIC_Importo_2(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(dt740_061.PIIIC_Importo_2Column), dt740_061.PIIIC_Importo_2Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "PROPRIETA' PER L'ACCESSO AI SINGOLI ELEMENTI DELLA RIGA: ColumnName PIIIC_Calc_2"
        '''<summary>
        '''Proprieta' di accesso al valore della colonna: PIIIC_Calc_2
        '''</summary>
        Public Property PIIIC_Calc_2() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_061.PIIIC_Calc_2Column), dt740_061.PIIIC_Calc_2Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Unlike Calcolo, PIIIC_Calc_2 has no list check, so any Short is stored.
                Me.SetField(Me(dt740_061.PIIIC_Calc_2Column), value, dt740_061.PIIIC_Calc_2Column.ColumnName)
            End Set
        End Property
#End Region

#Region "PROPRIETA' PER L'ACCESSO AI SINGOLI ELEMENTI DELLA RIGA: ColumnName PIIIC_ImportoC2_2"
        '''<summary>
        '''Proprieta' di accesso al valore della colonna: PIIIC_ImportoC2_2
        '''</summary>
        Public Property PIIIC_ImportoC2_2() As Long
            Get
                Return Me.GetFieldLong(Me(dt740_061.PIIIC_ImportoC2_2Column), dt740_061.PIIIC_ImportoC2_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt740_061.PIIIC_ImportoC2_2Column), value, dt740_061.PIIIC_ImportoC2_2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PIIIC_ImportoC2_2(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(dt740_061.PIIIC_ImportoC2_2Column), dt740_061.PIIIC_ImportoC2_2Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "PROPRIETA' PER L'ACCESSO AI SINGOLI ELEMENTI DELLA RIGA: ColumnName PIIIC_ImpoRata_2"
        '''<summary>
        '''Proprieta' di accesso al valore della colonna: PIIIC_ImpoRata_2
        '''</summary>
        Public Property PIIIC_ImpoRata_2() As Long
            Get
                Return Me.GetFieldLong(Me(dt740_061.PIIIC_ImpoRata_2Column), dt740_061.PIIIC_ImpoRata_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt740_061.PIIIC_ImpoRata_2Column), value, dt740_061.PIIIC_ImpoRata_2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PIIIC_ImpoRata_2(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(dt740_061.PIIIC_ImpoRata_2Column), dt740_061.PIIIC_ImpoRata_2Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "PROPRIETA' PER L'ACCESSO AI SINGOLI ELEMENTI DELLA RIGA: ColumnName Provenienza"
        '''<summary>
        '''Proprieta' di accesso al valore della colonna: Provenienza
        '''</summary>
        Public Property Provenienza() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_061.ProvenienzaColumn), dt740_061.ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' puo' contenere i seguenti valori
                If Not ("0|1".Contains(value.ToString)) Then
                    ' Only 0 and 1 pass, by the same substring rule as Calcolo. The restriction
                    ' lives only in this typed setter: writing through the row indexer, Merge or
                    ' deserialization stores any Int16.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Provenienza della tabella 740_061", value.ToString))
                Else
                    ' 0 - Soggetto Attivo
                    ' 1 - Dammi
                    Me.SetField(Me(dt740_061.ProvenienzaColumn), value, dt740_061.ProvenienzaColumn.ColumnName)
                End If
            End Set
        End Property
#End Region

#Region "PROPRIETA' PER L'ACCESSO AI SINGOLI ELEMENTI DELLA RIGA: ColumnName ProCodFis"
        '''<summary>
        '''Proprieta' di accesso al valore della colonna: ProCodFis
        '''</summary>
        Public Property ProCodFis() As String
            Get
                Return Me.GetFieldString(Me(dt740_061.ProCodFisColumn), dt740_061.ProCodFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt740_061.ProCodFisColumn), value, dt740_061.ProCodFisColumn.ColumnName)
            End Set
        End Property
#End Region

#Region "PROPRIETA' PER L'ACCESSO AI SINGOLI ELEMENTI DELLA RIGA: ColumnName ProStato"
        '''<summary>
        '''Proprieta' di accesso al valore della colonna: ProStato
        '''</summary>
        Public Property ProStato() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_061.ProStatoColumn), dt740_061.ProStatoColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' ProStato has no list check, so any Short is stored.
                Me.SetField(Me(dt740_061.ProStatoColumn), value, dt740_061.ProStatoColumn.ColumnName)
            End Set
        End Property
#End Region

#Region "PROPRIETA' PER L'ACCESSO AI SINGOLI ELEMENTI DELLA RIGA: ColumnName Provenienza_2"
        '''<summary>
        '''Proprieta' di accesso al valore della colonna: Provenienza_2
        '''</summary>
        Public Property Provenienza_2() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_061.Provenienza_2Column), dt740_061.Provenienza_2Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' puo' contenere i seguenti valori
                If Not ("0|1".Contains(value.ToString)) Then
                    ' Only 0 and 1 pass here, as for Provenienza. A refused value leaves the
                    ' column unchanged and raises no exception.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Provenienza_2 della tabella 740_061", value.ToString))
                Else
                    ' 0 - Soggetto Attivo
                    ' 1 - Dammi
                    Me.SetField(Me(dt740_061.Provenienza_2Column), value, dt740_061.Provenienza_2Column.ColumnName)
                End If
            End Set
        End Property
#End Region

#Region "PROPRIETA' PER L'ACCESSO AI SINGOLI ELEMENTI DELLA RIGA: ColumnName ProCodFis_2"
        '''<summary>
        '''Proprieta' di accesso al valore della colonna: ProCodFis_2
        '''</summary>
        Public Property ProCodFis_2() As String
            Get
                Return Me.GetFieldString(Me(dt740_061.ProCodFis_2Column), dt740_061.ProCodFis_2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt740_061.ProCodFis_2Column), value, dt740_061.ProCodFis_2Column.ColumnName)
            End Set
        End Property
#End Region

#Region "PROPRIETA' PER L'ACCESSO AI SINGOLI ELEMENTI DELLA RIGA: ColumnName ProStato_2"
        '''<summary>
        '''Proprieta' di accesso al valore della colonna: ProStato_2
        '''</summary>
        Public Property ProStato_2() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_061.ProStato_2Column), dt740_061.ProStato_2Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' ProStato_2 has no list check, so any Short is stored.
                Me.SetField(Me(dt740_061.ProStato_2Column), value, dt740_061.ProStato_2Column.ColumnName)
            End Set
        End Property
#End Region

#Region "PROPRIETA' PER L'ACCESSO AI SINGOLI ELEMENTI DELLA RIGA: ColumnName PIIIC_IdImmobile"
        '''<summary>
        '''Proprieta' di accesso al valore della colonna: PIIIC_IdImmobile
        '''</summary>
        Public Property PIIIC_IdImmobile() As Long
            Get
                Return Me.GetFieldLong(Me(dt740_061.PIIIC_IdImmobileColumn), dt740_061.PIIIC_IdImmobileColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt740_061.PIIIC_IdImmobileColumn), value, dt740_061.PIIIC_IdImmobileColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PIIIC_IdImmobile(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(dt740_061.PIIIC_IdImmobileColumn), dt740_061.PIIIC_IdImmobileColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "PROPRIETA' PER L'ACCESSO AI SINGOLI ELEMENTI DELLA RIGA: ColumnName PIIIC_IdFab"
        '''<summary>
        '''Proprieta' di accesso al valore della colonna: PIIIC_IdFab
        '''</summary>
        Public Property PIIIC_IdFab() As String
            Get
                Return Me.GetFieldString(Me(dt740_061.PIIIC_IdFabColumn), dt740_061.PIIIC_IdFabColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt740_061.PIIIC_IdFabColumn), value, dt740_061.PIIIC_IdFabColumn.ColumnName)
            End Set
        End Property
#End Region

#Region "PROPRIETA' PER L'ACCESSO AI SINGOLI ELEMENTI DELLA RIGA: ColumnName PIIIC_IdImmobile_2"
        '''<summary>
        '''Proprieta' di accesso al valore della colonna: PIIIC_IdImmobile_2
        '''</summary>
        Public Property PIIIC_IdImmobile_2() As Long
            Get
                Return Me.GetFieldLong(Me(dt740_061.PIIIC_IdImmobile_2Column), dt740_061.PIIIC_IdImmobile_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt740_061.PIIIC_IdImmobile_2Column), value, dt740_061.PIIIC_IdImmobile_2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PIIIC_IdImmobile_2(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(dt740_061.PIIIC_IdImmobile_2Column), dt740_061.PIIIC_IdImmobile_2Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "PROPRIETA' PER L'ACCESSO AI SINGOLI ELEMENTI DELLA RIGA: ColumnName PIIIC_IdFab_2"
        '''<summary>
        '''Proprieta' di accesso al valore della colonna: PIIIC_IdFab_2
        '''</summary>
        Public Property PIIIC_IdFab_2() As String
            Get
                Return Me.GetFieldString(Me(dt740_061.PIIIC_IdFab_2Column), dt740_061.PIIIC_IdFab_2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt740_061.PIIIC_IdFab_2Column), value, dt740_061.PIIIC_IdFab_2Column.ColumnName)
            End Set
        End Property
#End Region

#Region "PROPRIETA' PER L'ACCESSO AI SINGOLI ELEMENTI DELLA RIGA: ColumnName Sys_NumArc"
        '''<summary>
        '''Proprieta' di accesso al valore della colonna: Sys_NumArc
        '''</summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(dt740_061.Sys_NumArcColumn), dt740_061.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt740_061.Sys_NumArcColumn), value, dt740_061.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
#End Region

#Region "PROPRIETA' PER L'ACCESSO AI SINGOLI ELEMENTI DELLA RIGA: ColumnName Sys_Identity"
        '''<summary>
        '''Proprieta' di accesso al valore della colonna: Sys_Identity
        '''</summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(dt740_061.Sys_IdentityColumn), dt740_061.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                ' A value set here replaces the generated one. If the row is already in the table
                ' and the new value repeats another row's full key, ConstraintException is thrown
                ' at once.
                Me.SetField(Me(dt740_061.Sys_IdentityColumn), value, dt740_061.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
#End Region

#Region "PROPRIETA' PER L'ACCESSO AI SINGOLI ELEMENTI DELLA RIGA: ColumnName Sys_NumDic"
        '''<summary>
        '''Proprieta' di accesso al valore della colonna: Sys_NumDic
        '''</summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(dt740_061.Sys_NumDicColumn), dt740_061.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                ' This value must be assigned before Add_740_061Row, because the column refuses
                ' null.
                Me.SetField(Me(dt740_061.Sys_NumDicColumn), value, dt740_061.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
#End Region

    End Class
#End Region

End Class
