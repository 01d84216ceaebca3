' Defines a typed DataSet holding one table named "740_447", with nested typed table and row
' classes built on DataSetBase, DataTableBase and DataRowBase. The columns are created in code by
' the table's InitClass, or, on deserialization, read from a stored XML schema string and merged
' into an empty typed table, after which InitVars must run to bind the cached DataColumn fields.
' Every row the table creates comes from NewRowFromBuilder, so each one is a _740_447Row whose
' properties read and write cells through base-class helpers, keyed by those cached columns. Six
' string columns form the primary key that FindByKey searches, and both Clone overrides re-run
' InitVars so the copies point at their own columns.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Data


''' <summary>
''' Typed DataSet with a single table. Because it is Serializable, the runtime rebuilds it through
''' the protected constructor taking SerializationInfo, not through the parameterless one.
''' DebuggerStepThrough makes the debugger step over its members rather than into them.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_447
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the typed table, returned by the _740_447 property. InitClass sets it to
    ''' a newly built table. InitVars reads it again from Tables by the name "740_447" after
    ''' deserialization or cloning. It stays Nothing when a deserialized schema held no table of
    ''' that name.
    ''' </summary>
    Private dt740_447 As _740_447DataTable


#Region "Costruttore"
    '*---------------------------------------------------------------------------------------*
    Public Sub New()
        ' The base constructor runs first, so the Tables collection already exists when InitClass
        ' adds the typed table to it.
        MyBase.New()
        InitClass()
    End Sub 'New
    '*---------------------------------------------------------------------------------------*
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)

        ' info.GetValue throws when no "XmlSchema" entry exists, so the test below only
        ' distinguishes a stored schema string from a stored Nothing.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not strSchema Is Nothing Then

            ' The schema is loaded into a throwaway DataSet so its tables can be looked up by name
            ' and then merged into this typed instance, instead of being read into it directly.
            Dim ds As DataSet = New DataSet
            Dim dt As DataTable
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The lookup uses the same name the table constructors pass to MyBase.New. A schema
            ' with a different table name leaves this instance without the typed table, and the
            ' field stays Nothing.
            dt = ds.Tables("740_447")
            If Not dt Is Nothing Then
                ' The New(table) constructor copies only the table name and adds no columns. The
                ' columns arrive in the Merge below, which pairs tables by name, so this empty
                ' typed table receives them.
                Me.Tables.Add(New _740_447DataTable(dt))
            End If

            ' DataSetName and EnforceConstraints are taken from the stored schema, so the rebuilt
            ' instance carries the serialized settings rather than the defaults InitClass would
            ' apply.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add adds every column the typed table lacks, and adds any other
            ' table in the schema as a plain DataTable. preserveChanges False lets incoming values
            ' win, though a schema-only DataSet holds no rows.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' This must follow Merge, because only then do the columns exist. Run any earlier, it
            ' would leave every cached column field Nothing and make every row property fail.
            InitVars()
        Else
            ' With no stored schema, the table is built from code exactly as the parameterless
            ' constructor builds it.
            InitClass()
        End If

        ' DataSet.GetSerializationData reads the serialized table data into the tables that now
        ' exist, so it has to come after either branch has put the typed table in place.
        GetSerializationData(info, context)

    End Sub 'New
#End Region

    '*---------------------------------------------------------------------------------------*
    Friend Sub InitVars()
        ' CType of Nothing yields Nothing, so a missing table is tolerated here. A table of that
        ' name that is not a _740_447DataTable raises InvalidCastException instead.
        dt740_447 = CType(Me.Tables("740_447"), _740_447DataTable)
        If Not (dt740_447 Is Nothing) Then
            ' The table rebinds its own column fields too, since it may have received its columns
            ' from Merge or Clone rather than from its InitClass.
            dt740_447.InitVars()
        End If
    End Sub 'InitVars
    '*---------------------------------------------------------------------------------------*
    Private Sub InitClass()
        ' These are the defaults for an instance built from code; the deserialization path takes
        ' both values from the stored schema instead.
        DataSetName = "ds740_447"
        EnforceConstraints = True

        ' The parameterless table constructor runs the table's InitClass, so the table arrives
        ' with every column and the six-column key already defined.
        dt740_447 = New _740_447DataTable
        Me.Tables.Add(dt740_447)
    End Sub 'InitClass
    '*---------------------------------------------------------------------------------------*
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False means the Tables collection is not persisted as a property value; this
        ' class recreates its table itself, in InitClass or from the stored schema.
        Return False
    End Function
    '*---------------------------------------------------------------------------------------*
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Relations are likewise not persisted; no relation is defined anywhere in this class.
        Return False
    End Function
    '*---------------------------------------------------------------------------------------*
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase

        ' Returns the first table in Tables whose runtime type is exactly objtype. Is compares
        ' Type objects, so a base type never matches. Example:
        ' GetType(ds740_447._740_447DataTable) returns the typed table, while
        ' GetType(DataTableBase) returns Nothing even though that table derives from it.
        For Each dt As DataTable In Me.Tables
            If dt.GetType() Is objtype Then
                Return CType(dt, DataTableBase)
            End If
        Next
        ' Reached when no table's type matched, including when Tables is empty.
        Return Nothing

    End Function


    '*---------------------------------------------------------------------------------------*
    Public ReadOnly Property _740_447() As _740_447DataTable
        Get
            ' Returns the cached field, not a fresh lookup, so it is right only after InitClass or
            ' InitVars has run. After a deserialization whose schema had no "740_447" table it
            ' returns Nothing.
            Return dt740_447
        End Get
    End Property

    '*---------------------------------------------------------------------------------------*
    Public Overrides Function Clone() As DataSet

        'invoco la mia classe base
        Dim cln As ds740_447 = CType(MyBase.Clone, ds740_447)

        ' DataSet.Clone fills the new instance with copies of this instance's tables, structure
        ' only and no rows. The clone's cached field must therefore be read again from its own
        ' Tables, which InitVars does, so that cln._740_447 points at the clone's table and not at
        ' this one.
        cln.InitVars()

        'e gli do in mano il ns
        Return cln

    End Function


    '*************************************************************************************************
    '                                      INNER CLASS: _740_447DataTable
    '*************************************************************************************************
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_447DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable


        ''' <summary>
        ''' Each field caches one DataColumn so the row properties can index cells by column object.
        ''' InitClass creates them and adds them to the table. InitVars reads them again by name,
        ''' and any column missing from the table leaves its field Nothing.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiavePadreMov As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcTerrPrec As DataColumn
        Private dcRedDom As DataColumn
        Private dcTitolo As DataColumn
        Private dcRedAgr As DataColumn
        Private dcGiorni As DataColumn
        Private dcQuota As DataColumn
        Private dcAffitto As DataColumn
        Private dcCasiPar As DataColumn
        Private dcTotREseImu As DataColumn
        Private dcColtDir As DataColumn
        Private dcTotRDom As DataColumn
        Private dcTotRImpDom As DataColumn
        Private dcTotRImpEseIMU As DataColumn
        Private dcTotReddDomImp As DataColumn
        Private dcDomNoImp As DataColumn
        Private dcTotRAgr As DataColumn
        Private dcTotRImpAgr As DataColumn
        Private dcTotRNoImpAgr As DataColumn
        Private dcTotRImpDom_R As DataColumn
        Private dcTotRImpEseIMU_R As DataColumn
        Private dcTotReddDomImp_R As DataColumn
        Private dcTotRImpAgr_R As DataColumn
        Private dcDomIAP As DataColumn
        Private dcProdVeg As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

#Region "costruttori"
        '*---------------------------------------------------------------------------------------*
        Friend Sub New()
            ' "740_447" is the name the dataset looks up in Tables, both in InitVars and in the
            ' deserialization constructor. Changing it here without changing those lookups leaves
            ' the dataset's field Nothing.
            MyBase.New("740_447")
            ' InitClass runs right after the base constructor, so the column fields are set before
            ' any code can read them.
            InitClass()
            NomeDatabase = "TELROTRO-2025"        'Nome del database(può cambiare dinamicamente)
            YearForDbUnico = "2025"   'Anno per database unici
            Schema = ""               'schema per PostGres            
            OrdineAggiornamento = 0   'ordine di aggiornamento nel caso la tabella abbia vincoli di integrità
            ProgramNs = "daltadex"
        End Sub
        '*---------------------------------------------------------------------------------------*
        Friend Sub New(ByVal table As DataTable)
            ' Only the dataset's deserialization constructor uses this. It takes just the table
            ' name and skips InitClass, leaving the table with no columns until Merge adds them
            ' and InitVars binds them. The base-class settings below repeat those of the other
            ' constructor, so a change to one must be made in both.
            MyBase.New(table.TableName)
            NomeDatabase = "TELROTRO-2025"    'Nome del database(può cambiare dinamicamente)

            YearForDbUnico = "2025"           'Anno per database unici
            Schema = ""                           'SChema per PostGres      
            OrdineAggiornamento = 0           'ordine di aggiornamento nel caso la tabella abbia vincoli di integrità
            ProgramNs = "daltadex"
        End Sub

#End Region

        '*---------------------------------------------------------------------------------------*
        Friend Sub InitVars()

            ' Columns(name) returns Nothing when no column has that name. A missing column
            ' therefore goes unnoticed here, and the failure appears later, when its row property
            ' is used.
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiavePadreMov = MyBase.Columns("ChiavePadreMov")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcChiaveMov = MyBase.Columns("ChiaveMov")
            dcTerrPrec = MyBase.Columns("TerrPrec")
            dcRedDom = MyBase.Columns("RedDom")
            dcTitolo = MyBase.Columns("Titolo")
            dcRedAgr = MyBase.Columns("RedAgr")
            dcGiorni = MyBase.Columns("Giorni")
            dcQuota = MyBase.Columns("Quota")
            dcAffitto = MyBase.Columns("Affitto")
            dcCasiPar = MyBase.Columns("CasiPar")
            dcTotREseImu = MyBase.Columns("TotREseImu")
            dcColtDir = MyBase.Columns("ColtDir")
            dcTotRDom = MyBase.Columns("TotRDom")
            dcTotRImpDom = MyBase.Columns("TotRImpDom")
            dcTotRImpEseIMU = MyBase.Columns("TotRImpEseIMU")
            dcTotReddDomImp = MyBase.Columns("TotReddDomImp")
            dcDomNoImp = MyBase.Columns("DomNoImp")
            dcTotRAgr = MyBase.Columns("TotRAgr")
            dcTotRImpAgr = MyBase.Columns("TotRImpAgr")
            dcTotRNoImpAgr = MyBase.Columns("TotRNoImpAgr")
            dcTotRImpDom_R = MyBase.Columns("TotRImpDom_R")
            dcTotRImpEseIMU_R = MyBase.Columns("TotRImpEseIMU_R")
            dcTotReddDomImp_R = MyBase.Columns("TotReddDomImp_R")
            dcTotRImpAgr_R = MyBase.Columns("TotRImpAgr_R")
            dcDomIAP = MyBase.Columns("DomIAP")
            dcProdVeg = MyBase.Columns("ProdVeg")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub
        '*---------------------------------------------------------------------------------------*
        Private Sub InitClass()

            'FLAG
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength limits how many characters the column accepts. A two-character string
            ' written unchanged into FLAG is refused by the column with an ArgumentException.
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)

            'DatVar
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Six characters at most: a seven-character string is refused if it reaches the column
            ' as given.
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)

            'OraVar
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Four characters at most for OraVar, by the same rule.
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)

            'FlagEdit
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)

            'ChiavePadreDic
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The "PK" entry is only a marker for code that reads ExtendedProperties, and ADO.NET
            ' ignores it. It is set on the five Chiave columns, while the real key defined at the
            ' end also includes Sys_NumArc.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)

            'ChiavePadreCustom
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            ' ChiavePadreCustom and ChiaveCustom take three characters, and the other three Chiave
            ' columns take four. A key value longer than its column can never be stored, so
            ' FindByKey never matches it.
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)

            'ChiavePadreMov
            dcChiavePadreMov = New DataColumn("ChiavePadreMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreMov.MaxLength = 4
            dcChiavePadreMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreMov)

            'ChiaveCustom
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)

            'ChiaveMov
            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveMov)

            'TerrPrec
            dcTerrPrec = New DataColumn("TerrPrec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTerrPrec.MaxLength = 1
            ' TerrPrec is a one-character text column, like FLAG, FlagEdit, TotREseImu, ColtDir
            ' and ProdVeg.
            MyBase.Columns.Add(dcTerrPrec)

            'RedDom
            dcRedDom = New DataColumn("RedDom", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' MaxLength applies only to string columns, so the four Decimal columns, RedDom,
            ' RedAgr, Quota and Affitto, have no length limit.
            MyBase.Columns.Add(dcRedDom)

            'Titolo
            dcTitolo = New DataColumn("Titolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Int16 holds -32768 to 32767. Titolo, Giorni and CasiPar are the three Int16 columns,
            ' and their row properties are typed Short to match.
            MyBase.Columns.Add(dcTitolo)

            'RedAgr
            dcRedAgr = New DataColumn("RedAgr", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRedAgr)

            'Giorni
            dcGiorni = New DataColumn("Giorni", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcGiorni)

            'Quota
            dcQuota = New DataColumn("Quota", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuota)

            'Affitto
            dcAffitto = New DataColumn("Affitto", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAffitto)

            'CasiPar
            dcCasiPar = New DataColumn("CasiPar", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCasiPar)

            'TotREseImu
            dcTotREseImu = New DataColumn("TotREseImu", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTotREseImu.MaxLength = 1
            ' TotREseImu is a one-character string column even though its name resembles the Int64
            ' totals, and its row property is a String.
            MyBase.Columns.Add(dcTotREseImu)

            'ColtDir
            dcColtDir = New DataColumn("ColtDir", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcColtDir.MaxLength = 1
            MyBase.Columns.Add(dcColtDir)

            'TotRDom
            dcTotRDom = New DataColumn("TotRDom", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The thirteen columns from TotRDom through DomIAP are all Int64. Their row properties
            ' are Long and read through GetFieldlong.
            MyBase.Columns.Add(dcTotRDom)

            'TotRImpDom
            dcTotRImpDom = New DataColumn("TotRImpDom", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotRImpDom)

            'TotRImpEseIMU
            dcTotRImpEseIMU = New DataColumn("TotRImpEseIMU", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotRImpEseIMU)

            'TotReddDomImp
            dcTotReddDomImp = New DataColumn("TotReddDomImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotReddDomImp)

            'DomNoImp
            dcDomNoImp = New DataColumn("DomNoImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDomNoImp)

            'TotRAgr
            dcTotRAgr = New DataColumn("TotRAgr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotRAgr)

            'TotRImpAgr
            dcTotRImpAgr = New DataColumn("TotRImpAgr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotRImpAgr)

            'TotRNoImpAgr
            dcTotRNoImpAgr = New DataColumn("TotRNoImpAgr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotRNoImpAgr)

            'TotRImpDom_R
            dcTotRImpDom_R = New DataColumn("TotRImpDom_R", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Each _R column is an independent Int64 column with no expression or relation, so
            ' nothing in this table derives TotRImpDom_R from TotRImpDom or keeps the two in step.
            MyBase.Columns.Add(dcTotRImpDom_R)

            'TotRImpEseIMU_R
            dcTotRImpEseIMU_R = New DataColumn("TotRImpEseIMU_R", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotRImpEseIMU_R)

            'TotReddDomImp_R
            dcTotReddDomImp_R = New DataColumn("TotReddDomImp_R", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotReddDomImp_R)

            'TotRImpAgr_R
            dcTotRImpAgr_R = New DataColumn("TotRImpAgr_R", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotRImpAgr_R)

            'DomIAP
            dcDomIAP = New DataColumn("DomIAP", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDomIAP)

            'ProdVeg
            dcProdVeg = New DataColumn("ProdVeg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcProdVeg.MaxLength = 1
            MyBase.Columns.Add(dcProdVeg)

            'Sys_NumArc
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            ' Sys_NumArc is the sixth part of the key. Two rows may share all five Chiave values
            ' only if they differ here.
            MyBase.Columns.Add(dcSys_NumArc)

            'Sys_Identity
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' AllowDBNull False together with AutoIncrement means each new row receives the next
            ' integer, seed 1 and step 1, so the first three rows created get 1, 2 and 3. NewRow
            ' assigns the number, so a row that is created but never added still uses one up.
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)

            'Sys_NumDic
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' This column cannot be null and has no default value or auto-increment, so Sys_NumDic
            ' must be set before the row is added; otherwise Rows.Add raises
            ' NoNullAllowedException.
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)

            ' The True argument makes this unique constraint the table's primary key over the six
            ' columns, in the order listed, and that key is what Rows.Find uses in FindByKey.
            ' While constraints are enforced, adding or editing a row so that all six values equal
            ' another row's raises ConstraintException.
            Constraints.Add(New UniqueConstraint("Uqc740_447", _
               New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiavePadreMov, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
        End Sub

        '*---------------------------------------------------------------------------------------*
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                ' The Column properties return the cached fields, so each returns Nothing until
                ' InitClass or InitVars has bound it. The row properties call them on every
                ' access.
                Return dcFLAG
            End Get
        End Property
        '*---------------------------------------------------------------------------------------*
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return dcDatVar
            End Get
        End Property
        '*---------------------------------------------------------------------------------------*
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return dcOraVar
            End Get
        End Property
        '*---------------------------------------------------------------------------------------*
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property
        '*---------------------------------------------------------------------------------------*
        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return dcChiavePadreDic
            End Get
        End Property
        '*---------------------------------------------------------------------------------------*
        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return dcChiavePadreCustom
            End Get
        End Property
        '*---------------------------------------------------------------------------------------*
        Public ReadOnly Property ChiavePadreMovColumn() As DataColumn
            Get
                Return dcChiavePadreMov
            End Get
        End Property
        '*---------------------------------------------------------------------------------------*
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property
        '*---------------------------------------------------------------------------------------*
        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property
        '*---------------------------------------------------------------------------------------*
        Public ReadOnly Property TerrPrecColumn() As DataColumn
            Get
                Return dcTerrPrec
            End Get
        End Property
        '*---------------------------------------------------------------------------------------*
        Public ReadOnly Property RedDomColumn() As DataColumn
            Get
                Return dcRedDom
            End Get
        End Property
        '*---------------------------------------------------------------------------------------*
        Public ReadOnly Property TitoloColumn() As DataColumn
            Get
                Return dcTitolo
            End Get
        End Property
        '*---------------------------------------------------------------------------------------*
        Public ReadOnly Property RedAgrColumn() As DataColumn
            Get
                Return dcRedAgr
            End Get
        End Property
        '*---------------------------------------------------------------------------------------*
        Public ReadOnly Property GiorniColumn() As DataColumn
            Get
                Return dcGiorni
            End Get
        End Property
        '*---------------------------------------------------------------------------------------*
        Public ReadOnly Property QuotaColumn() As DataColumn
            Get
                Return dcQuota
            End Get
        End Property
        '*---------------------------------------------------------------------------------------*
        Public ReadOnly Property AffittoColumn() As DataColumn
            Get
                Return dcAffitto
            End Get
        End Property
        '*---------------------------------------------------------------------------------------*
        Public ReadOnly Property CasiParColumn() As DataColumn
            Get
                Return dcCasiPar
            End Get
        End Property
        '*---------------------------------------------------------------------------------------*
        Public ReadOnly Property TotREseImuColumn() As DataColumn
            Get
                Return dcTotREseImu
            End Get
        End Property
        '*---------------------------------------------------------------------------------------*
        Public ReadOnly Property ColtDirColumn() As DataColumn
            Get
                Return dcColtDir
            End Get
        End Property
        '*---------------------------------------------------------------------------------------*
        Public ReadOnly Property TotRDomColumn() As DataColumn
            Get
                Return dcTotRDom
            End Get
        End Property
        '*---------------------------------------------------------------------------------------*
        Public ReadOnly Property TotRImpDomColumn() As DataColumn
            Get
                Return dcTotRImpDom
            End Get
        End Property
        '*---------------------------------------------------------------------------------------*
        Public ReadOnly Property TotRImpEseIMUColumn() As DataColumn
            Get
                Return dcTotRImpEseIMU
            End Get
        End Property
        '*---------------------------------------------------------------------------------------*
        Public ReadOnly Property TotReddDomImpColumn() As DataColumn
            Get
                Return dcTotReddDomImp
            End Get
        End Property
        '*---------------------------------------------------------------------------------------*
        Public ReadOnly Property DomNoImpColumn() As DataColumn
            Get
                Return dcDomNoImp
            End Get
        End Property
        '*---------------------------------------------------------------------------------------*
        Public ReadOnly Property TotRAgrColumn() As DataColumn
            Get
                Return dcTotRAgr
            End Get
        End Property
        '*---------------------------------------------------------------------------------------*
        Public ReadOnly Property TotRImpAgrColumn() As DataColumn
            Get
                Return dcTotRImpAgr
            End Get
        End Property
        '*---------------------------------------------------------------------------------------*
        Public ReadOnly Property TotRNoImpAgrColumn() As DataColumn
            Get
                Return dcTotRNoImpAgr
            End Get
        End Property
        '*---------------------------------------------------------------------------------------*
        Public ReadOnly Property TotRImpDom_RColumn() As DataColumn
            Get
                Return dcTotRImpDom_R
            End Get
        End Property
        '*---------------------------------------------------------------------------------------*
        Public ReadOnly Property TotRImpEseIMU_RColumn() As DataColumn
            Get
                Return dcTotRImpEseIMU_R
            End Get
        End Property
        '*---------------------------------------------------------------------------------------*
        Public ReadOnly Property TotReddDomImp_RColumn() As DataColumn
            Get
                Return dcTotReddDomImp_R
            End Get
        End Property
        '*---------------------------------------------------------------------------------------*
        Public ReadOnly Property TotRImpAgr_RColumn() As DataColumn
            Get
                Return dcTotRImpAgr_R
            End Get
        End Property
        '*---------------------------------------------------------------------------------------*
        Public ReadOnly Property DomIAPColumn() As DataColumn
            Get
                Return dcDomIAP
            End Get
        End Property
        '*---------------------------------------------------------------------------------------*
        Public ReadOnly Property ProdVegColumn() As DataColumn
            Get
                Return dcProdVeg
            End Get
        End Property
        '*---------------------------------------------------------------------------------------*
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property
        '*---------------------------------------------------------------------------------------*
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property
        '*---------------------------------------------------------------------------------------*
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property

        '*---------------------------------------------------------------------------------------*
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows that are deleted but not yet accepted, so it can exceed
                ' the number of rows with live data.
                Return MyBase.Rows.Count
            End Get
        End Property
        '*---------------------------------------------------------------------------------------*
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_447Row
            Get
                ' Valid indexes run from 0 to Count - 1, and any other index raises
                ' IndexOutOfRangeException from Rows. The cast succeeds because every row comes
                ' from NewRowFromBuilder.
                Return CType(Me.Rows(index), _740_447Row)
            End Get
        End Property

        '*---------------------------------------------------------------------------------------*
        Public Overrides Function Clone() As DataTable

            'invoco la mia classe base
            Dim cln As _740_447DataTable = CType(MyBase.Clone, _740_447DataTable)

            ' DataTable.Clone copies the structure, without rows, into a new instance of this
            ' type. InitVars then reads the copy's column fields again by name, so they refer to
            ' the copy's own columns and not to this table's.
            cln.InitVars()

            'e gli do in mano il ns
            Return cln

        End Function

        '*---------------------------------------------------------------------------------------*
        Public Function New_740_447Row() As _740_447Row

            ' NewRow returns a detached row with this table's columns, and it joins the table only
            ' through Add_740_447Row. Sys_Identity already holds its auto-increment number at this
            ' point.
            Return CType(Me.NewRow, _740_447Row)

        End Function

        '*---------------------------------------------------------------------------------------*
        Public Sub Remove_740_447Row(ByVal row As _740_447Row)

            ' Rows.Remove deletes the row and accepts the change at once, so it leaves the
            ' collection with no Deleted state behind it. A call to row.Delete would instead keep
            ' it in Rows as Deleted until AcceptChanges.
            Me.Rows.Remove(row)

        End Sub

        '*---------------------------------------------------------------------------------------*
        Public Sub Add_740_447Row(ByVal row As _740_447Row)
            ' Rows.Add checks that Sys_NumDic is not null and that the six key values are unique.
            ' It refuses, with ArgumentException, a row created by a different table.
            Me.Rows.Add(row)
        End Sub

        '*---------------------------------------------------------------------------------------*
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator

            ' The enumerator walks Rows, so For Each yields objects that are _740_447Row at
            ' runtime; as with Count, deleted rows are included.
            Return Me.Rows.GetEnumerator()

        End Function

        '*---------------------------------------------------------------------------------------*
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The DataTable calls this factory whenever it needs a row, whether for NewRow, a load
            ' or a merge, so every row of this table is a _740_447Row, and the row constructor's
            ' cast of Me.Table relies on that.
            Return New _740_447Row(builder)
        End Function

        '*---------------------------------------------------------------------------------------*
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the DataTable which element type to use when it returns rows as an array, for
            ' example from Select.
            Return GetType(_740_447Row)
        End Function

        '*---------------------------------------------------------------------------------------*
        'Ricerca per chiave primaria
        Public Function FindByKey(ByVal _
            ChiavePadreDic As String, _
            ChiavePadreCustom As String, _
            ChiavePadreMov As String, _
            ChiaveCustom As String, _
            ChiaveMov As String, _
            Sys_NumArc As String) As _740_447Row
            ' Arguments must follow the key order of the constraint: ChiavePadreDic,
            ' ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, ChiaveMov, Sys_NumArc. Find returns
            ' Nothing when no row matches, and CType passes that on, so callers must test for
            ' Nothing. Example: a row keyed "A","B","C","D","E","F" is found by
            ' FindByKey("A","B","C","D","E","F"), but not when the first two arguments are
            ' swapped.
            Return CType(Me.Rows.Find(New Object() { _
                ChiavePadreDic, _
                ChiavePadreCustom, _
                ChiavePadreMov, _
                ChiaveCustom, _
                ChiaveMov, _
                Sys_NumArc}), _740_447Row)
        End Function
    End Class

    '*************************************************************************************************
    '                                      INNER CLASS: _740_447Row
    '*************************************************************************************************
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_447Row
        Inherits DataRowBase

        ''' <summary>
        ''' The row's typed table, cached once in the constructor so each property reads its column
        ''' without casting Me.Table again.
        ''' </summary>
        Private dt740_447 As _740_447DataTable

        '*---------------------------------------------------------------------------------------*
        Friend Sub New( _
            ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The builder sets Me.Table, and only this table's NewRowFromBuilder creates these
            ' rows, so the cast always finds a _740_447DataTable.
            dt740_447 = CType(Me.Table, _740_447DataTable)

        End Sub 

        '*---------------------------------------------------------------------------------------*
        'FLAG
        Public Property FLAG() As String
            Get
                ' Each getter reads the cell by column object through the DataRow default indexer,
                ' then passes it and the column name to a base-class helper chosen by the
                ' property's type: GetFieldString, GetFieldDec, GetFieldShort, GetFieldlong or
                ' GetFieldInt.
                Return MyBase.GetFieldString(item(dt740_447.FLAGColumn), dt740_447.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Each setter hands SetField the current cell, the new value and the column name.
                ' FLAG takes one character, so a longer string is refused if it reaches the column
                ' unchanged.
                MyBase.SetField(item(dt740_447.FLAGColumn), Value, dt740_447.FLAGColumn.ColumnName)
            End Set
        End Property

        '*---------------------------------------------------------------------------------------*
        'DatVar
        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(item(dt740_447.DatVarColumn), dt740_447.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' DatVar takes at most six characters; a longer string is refused if written
                ' unchanged.
                MyBase.SetField(item(dt740_447.DatVarColumn), Value, dt740_447.DatVarColumn.ColumnName)
            End Set
        End Property

        '*---------------------------------------------------------------------------------------*
        'OraVar
        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(item(dt740_447.OraVarColumn), dt740_447.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' OraVar takes at most four characters, by the same rule.
                MyBase.SetField(item(dt740_447.OraVarColumn), Value, dt740_447.OraVarColumn.ColumnName)
            End Set
        End Property

        '*---------------------------------------------------------------------------------------*
        'FlagEdit
        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(item(dt740_447.FlagEditColumn), dt740_447.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' FlagEdit is a one-character column, like FLAG.
                MyBase.SetField(item(dt740_447.FlagEditColumn), Value, dt740_447.FlagEditColumn.ColumnName)
            End Set
        End Property

        '*---------------------------------------------------------------------------------------*
        'ChiavePadreDic
        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(item(dt740_447.ChiavePadreDicColumn), dt740_447.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' ChiavePadreDic is part of the primary key. Changing it on a row already in the
                ' table must keep the six values unique, and FindByKey then finds the row only
                ' under its new value.
                MyBase.SetField(item(dt740_447.ChiavePadreDicColumn), Value, dt740_447.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        '*---------------------------------------------------------------------------------------*
        'ChiavePadreCustom
        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(item(dt740_447.ChiavePadreCustomColumn), dt740_447.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' ChiavePadreCustom takes three characters, one fewer than ChiavePadreDic and
                ' ChiavePadreMov.
                MyBase.SetField(item(dt740_447.ChiavePadreCustomColumn), Value, dt740_447.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        '*---------------------------------------------------------------------------------------*
        'ChiavePadreMov
        Public Property ChiavePadreMov() As String
            Get
                Return MyBase.GetFieldString(item(dt740_447.ChiavePadreMovColumn), dt740_447.ChiavePadreMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' ChiavePadreMov is a key column of four characters. Editing it is checked against
                ' the unique key as soon as the change is committed to a row in the table.
                MyBase.SetField(item(dt740_447.ChiavePadreMovColumn), Value, dt740_447.ChiavePadreMovColumn.ColumnName)
            End Set
        End Property

        '*---------------------------------------------------------------------------------------*
        'ChiaveCustom
        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(item(dt740_447.ChiaveCustomColumn), dt740_447.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' ChiaveCustom is a three-character key column, matching ChiavePadreCustom in
                ' length.
                MyBase.SetField(item(dt740_447.ChiaveCustomColumn), Value, dt740_447.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        '*---------------------------------------------------------------------------------------*
        'ChiaveMov
        Public Property ChiaveMov() As String
            Get
                Return MyBase.GetFieldString(item(dt740_447.ChiaveMovColumn), dt740_447.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Example: two rows are equal in every key column except ChiaveMov, "1" and "2".
                ' Setting the second row's ChiaveMov to "1" duplicates the whole key and raises
                ' ConstraintException while constraints are enforced.
                MyBase.SetField(item(dt740_447.ChiaveMovColumn), Value, dt740_447.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        '*---------------------------------------------------------------------------------------*
        'TerrPrec
        Public Property TerrPrec() As String
            Get
                Return MyBase.GetFieldString(item(dt740_447.TerrPrecColumn), dt740_447.TerrPrecColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' TerrPrec takes one character, so any longer value is refused at the column.
                MyBase.SetField(item(dt740_447.TerrPrecColumn), Value, dt740_447.TerrPrecColumn.ColumnName)
            End Set
        End Property

        '*---------------------------------------------------------------------------------------*
        'RedDom
        Public Property RedDom() As Decimal
            Get
                ' The parameterless form always passes False as GetFieldDec's third argument. The
                ' indexed overload below passes the caller's bolNegative instead, and any
                ' difference between the two lies in that helper.
                Return MyBase.GetFieldDec(item(dt740_447.RedDomColumn), dt740_447.RedDomColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(item(dt740_447.RedDomColumn), Value, dt740_447.RedDomColumn.ColumnName)
            End Set
        End Property

        '*---------------------------------------------------------------------------------------*
        'RedDom
        Public ReadOnly Property RedDom(ByVal bolNegative As Boolean) As Decimal
            Get
                ' This overload is read-only; writes always go through the parameterless RedDom
                ' property.
                Return MyBase.GetFieldDec(item(dt740_447.RedDomColumn), dt740_447.RedDomColumn.ColumnName, bolNegative)
            End Get                
        End Property

        '*---------------------------------------------------------------------------------------*
        'Titolo
        Public Property Titolo() As Short
            Get
                ' Short matches the Int16 column, so values from -32768 to 32767 fit.
                ' GetFieldShort takes no third argument, so Titolo has no bolNegative overload.
                Return MyBase.GetFieldShort(item(dt740_447.TitoloColumn), dt740_447.TitoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(item(dt740_447.TitoloColumn), Value, dt740_447.TitoloColumn.ColumnName)
            End Set
        End Property

        '*---------------------------------------------------------------------------------------*
        'RedAgr
        Public Property RedAgr() As Decimal
            Get
                ' RedAgr follows the same Decimal pattern as RedDom: False here, the caller's flag
                ' in the overload.
                Return MyBase.GetFieldDec(item(dt740_447.RedAgrColumn), dt740_447.RedAgrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(item(dt740_447.RedAgrColumn), Value, dt740_447.RedAgrColumn.ColumnName)
            End Set
        End Property

        '*---------------------------------------------------------------------------------------*
        'RedAgr
        Public ReadOnly Property RedAgr(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Read-only counterpart of RedAgr that forwards bolNegative to GetFieldDec.
                Return MyBase.GetFieldDec(item(dt740_447.RedAgrColumn), dt740_447.RedAgrColumn.ColumnName, bolNegative)
            End Get
            
        End Property

        '*---------------------------------------------------------------------------------------*
        'Giorni
        Public Property Giorni() As Short
            Get
                ' Giorni is an Int16 column, so a value above 32767 cannot be held as a Short.
                Return MyBase.GetFieldShort(item(dt740_447.GiorniColumn), dt740_447.GiorniColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(item(dt740_447.GiorniColumn), Value, dt740_447.GiorniColumn.ColumnName)
            End Set
        End Property

        '*---------------------------------------------------------------------------------------*
        'Quota
        Public Property Quota() As Decimal
            Get
                ' Quota is read with False as GetFieldDec's third argument, as the other Decimal
                ' properties are.
                Return MyBase.GetFieldDec(item(dt740_447.QuotaColumn), dt740_447.QuotaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(item(dt740_447.QuotaColumn), Value, dt740_447.QuotaColumn.ColumnName)
            End Set
        End Property

        '*---------------------------------------------------------------------------------------*
        'Quota
        Public ReadOnly Property Quota(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Read-only overload of Quota that forwards bolNegative unchanged.
                Return MyBase.GetFieldDec(item(dt740_447.QuotaColumn), dt740_447.QuotaColumn.ColumnName, bolNegative)
            End Get
            
        End Property

        '*---------------------------------------------------------------------------------------*
        'Affitto
        Public Property Affitto() As Decimal
            Get
                ' Affitto is the last of the four Decimal columns and follows the same getter
                ' pattern.
                Return MyBase.GetFieldDec(item(dt740_447.AffittoColumn), dt740_447.AffittoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(item(dt740_447.AffittoColumn), Value, dt740_447.AffittoColumn.ColumnName)
            End Set
        End Property

        '*---------------------------------------------------------------------------------------*
        'Affitto
        Public ReadOnly Property Affitto(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Read-only overload of Affitto; there is no matching setter.
                Return MyBase.GetFieldDec(item(dt740_447.AffittoColumn), dt740_447.AffittoColumn.ColumnName, bolNegative)
            End Get
            
        End Property

        '*---------------------------------------------------------------------------------------*
        'CasiPar
        Public Property CasiPar() As Short
            Get
                ' CasiPar is the third Int16 column, read through GetFieldShort like Titolo and
                ' Giorni.
                Return MyBase.GetFieldShort(item(dt740_447.CasiParColumn), dt740_447.CasiParColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(item(dt740_447.CasiParColumn), Value, dt740_447.CasiParColumn.ColumnName)
            End Set
        End Property

        '*---------------------------------------------------------------------------------------*
        'TotREseImu
        Public Property TotREseImu() As String
            Get
                ' TotREseImu is a String property reading a one-character column, not a Long
                ' total.
                Return MyBase.GetFieldString(item(dt740_447.TotREseImuColumn), dt740_447.TotREseImuColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(item(dt740_447.TotREseImuColumn), Value, dt740_447.TotREseImuColumn.ColumnName)
            End Set
        End Property

        '*---------------------------------------------------------------------------------------*
        'ColtDir
        Public Property ColtDir() As String
            Get
                ' ColtDir takes one character, like the other flag-sized string columns.
                Return MyBase.GetFieldString(item(dt740_447.ColtDirColumn), dt740_447.ColtDirColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(item(dt740_447.ColtDirColumn), Value, dt740_447.ColtDirColumn.ColumnName)
            End Set
        End Property

        '*---------------------------------------------------------------------------------------*
        'TotRDom
        Public Property TotRDom() As Long
            Get
                ' Long matches the Int64 column, so the property and column types agree across the
                ' whole range up to 9,223,372,036,854,775,807. The parameterless getter passes
                ' False to GetFieldlong.
                Return MyBase.GetFieldlong(item(dt740_447.TotRDomColumn), dt740_447.TotRDomColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(item(dt740_447.TotRDomColumn), Value, dt740_447.TotRDomColumn.ColumnName)
            End Set
        End Property

        '*---------------------------------------------------------------------------------------*
        'TotRDom
        Public ReadOnly Property TotRDom(ByVal bolNegative As Boolean) As Long
            Get
                ' Forwards bolNegative to GetFieldlong; every Long property has one such read-only
                ' overload.
                Return MyBase.GetFieldlong(item(dt740_447.TotRDomColumn), dt740_447.TotRDomColumn.ColumnName, bolNegative)
            End Get
            
        End Property

        '*---------------------------------------------------------------------------------------*
        'TotRImpDom
        Public Property TotRImpDom() As Long
            Get
                ' TotRImpDom has its own column, separate from TotRImpDom_R further down.
                Return MyBase.GetFieldlong(item(dt740_447.TotRImpDomColumn), dt740_447.TotRImpDomColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(item(dt740_447.TotRImpDomColumn), Value, dt740_447.TotRImpDomColumn.ColumnName)
            End Set
        End Property

        '*---------------------------------------------------------------------------------------*
        'TotRImpDom
        Public ReadOnly Property TotRImpDom(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(item(dt740_447.TotRImpDomColumn), dt740_447.TotRImpDomColumn.ColumnName, bolNegative)
            End Get
            
        End Property

        '*---------------------------------------------------------------------------------------*
        'TotRImpEseIMU
        Public Property TotRImpEseIMU() As Long
            Get
                ' TotRImpEseIMU is an Int64 column, unlike TotREseImu, which is a one-character
                ' string.
                Return MyBase.GetFieldlong(item(dt740_447.TotRImpEseIMUColumn), dt740_447.TotRImpEseIMUColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(item(dt740_447.TotRImpEseIMUColumn), Value, dt740_447.TotRImpEseIMUColumn.ColumnName)
            End Set
        End Property

        '*---------------------------------------------------------------------------------------*
        'TotRImpEseIMU
        Public ReadOnly Property TotRImpEseIMU(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(item(dt740_447.TotRImpEseIMUColumn), dt740_447.TotRImpEseIMUColumn.ColumnName, bolNegative)
            End Get
            
        End Property

        '*---------------------------------------------------------------------------------------*
        'TotReddDomImp
        Public Property TotReddDomImp() As Long
            Get
                ' TotReddDomImp and TotRImpDom are distinct columns despite their similar names,
                ' and each property reads only its own column.
                Return MyBase.GetFieldlong(item(dt740_447.TotReddDomImpColumn), dt740_447.TotReddDomImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(item(dt740_447.TotReddDomImpColumn), Value, dt740_447.TotReddDomImpColumn.ColumnName)
            End Set
        End Property

        '*---------------------------------------------------------------------------------------*
        'TotReddDomImp
        Public ReadOnly Property TotReddDomImp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(item(dt740_447.TotReddDomImpColumn), dt740_447.TotReddDomImpColumn.ColumnName, bolNegative)
            End Get
            
        End Property

        '*---------------------------------------------------------------------------------------*
        'DomNoImp
        Public Property DomNoImp() As Long
            Get
                ' DomNoImp has no Tot prefix, yet it is stored and read the same way as the Int64
                ' totals.
                Return MyBase.GetFieldlong(item(dt740_447.DomNoImpColumn), dt740_447.DomNoImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(item(dt740_447.DomNoImpColumn), Value, dt740_447.DomNoImpColumn.ColumnName)
            End Set
        End Property

        '*---------------------------------------------------------------------------------------*
        'DomNoImp
        Public ReadOnly Property DomNoImp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(item(dt740_447.DomNoImpColumn), dt740_447.DomNoImpColumn.ColumnName, bolNegative)
            End Get
            
        End Property

        '*---------------------------------------------------------------------------------------*
        'TotRAgr
        Public Property TotRAgr() As Long
            Get
                ' TotRAgr is read with False as GetFieldlong's third argument, like every
                ' parameterless Long property.
                Return MyBase.GetFieldlong(item(dt740_447.TotRAgrColumn), dt740_447.TotRAgrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(item(dt740_447.TotRAgrColumn), Value, dt740_447.TotRAgrColumn.ColumnName)
            End Set
        End Property

        '*---------------------------------------------------------------------------------------*
        'TotRAgr
        Public ReadOnly Property TotRAgr(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(item(dt740_447.TotRAgrColumn), dt740_447.TotRAgrColumn.ColumnName, bolNegative)
            End Get
            
        End Property

        '*---------------------------------------------------------------------------------------*
        'TotRImpAgr
        Public Property TotRImpAgr() As Long
            Get
                Return MyBase.GetFieldlong(item(dt740_447.TotRImpAgrColumn), dt740_447.TotRImpAgrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(item(dt740_447.TotRImpAgrColumn), Value, dt740_447.TotRImpAgrColumn.ColumnName)
            End Set
        End Property

        '*---------------------------------------------------------------------------------------*
        'TotRImpAgr
        Public ReadOnly Property TotRImpAgr(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(item(dt740_447.TotRImpAgrColumn), dt740_447.TotRImpAgrColumn.ColumnName, bolNegative)
            End Get
            
        End Property

        '*---------------------------------------------------------------------------------------*
        'TotRNoImpAgr
        Public Property TotRNoImpAgr() As Long
            Get
                ' TotRNoImpAgr is an independent Int64 column; nothing here computes it from
                ' TotRAgr or TotRImpAgr.
                Return MyBase.GetFieldlong(item(dt740_447.TotRNoImpAgrColumn), dt740_447.TotRNoImpAgrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(item(dt740_447.TotRNoImpAgrColumn), Value, dt740_447.TotRNoImpAgrColumn.ColumnName)
            End Set
        End Property

        '*---------------------------------------------------------------------------------------*
        'TotRNoImpAgr
        Public ReadOnly Property TotRNoImpAgr(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(item(dt740_447.TotRNoImpAgrColumn), dt740_447.TotRNoImpAgrColumn.ColumnName, bolNegative)
            End Get
            
        End Property

        '*---------------------------------------------------------------------------------------*
        'TotRImpDom_R
        Public Property TotRImpDom_R() As Long
            Get
                ' The _R properties read their own columns, so setting TotRImpDom leaves
                ' TotRImpDom_R unchanged, and the reverse holds too.
                Return MyBase.GetFieldlong(item(dt740_447.TotRImpDom_RColumn), dt740_447.TotRImpDom_RColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(item(dt740_447.TotRImpDom_RColumn), Value, dt740_447.TotRImpDom_RColumn.ColumnName)
            End Set
        End Property

        '*---------------------------------------------------------------------------------------*
        'TotRImpDom_R
        Public ReadOnly Property TotRImpDom_R(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(item(dt740_447.TotRImpDom_RColumn), dt740_447.TotRImpDom_RColumn.ColumnName, bolNegative)
            End Get
            
        End Property

        '*---------------------------------------------------------------------------------------*
        'TotRImpEseIMU_R
        Public Property TotRImpEseIMU_R() As Long
            Get
                Return MyBase.GetFieldlong(item(dt740_447.TotRImpEseIMU_RColumn), dt740_447.TotRImpEseIMU_RColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(item(dt740_447.TotRImpEseIMU_RColumn), Value, dt740_447.TotRImpEseIMU_RColumn.ColumnName)
            End Set
        End Property

        '*---------------------------------------------------------------------------------------*
        'TotRImpEseIMU_R
        Public ReadOnly Property TotRImpEseIMU_R(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(item(dt740_447.TotRImpEseIMU_RColumn), dt740_447.TotRImpEseIMU_RColumn.ColumnName, bolNegative)
            End Get
            
        End Property

        '*---------------------------------------------------------------------------------------*
        'TotReddDomImp_R
        Public Property TotReddDomImp_R() As Long
            Get
                ' TotReddDomImp_R mirrors TotReddDomImp only in name and type; the two are
                ' separate cells.
                Return MyBase.GetFieldlong(item(dt740_447.TotReddDomImp_RColumn), dt740_447.TotReddDomImp_RColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(item(dt740_447.TotReddDomImp_RColumn), Value, dt740_447.TotReddDomImp_RColumn.ColumnName)
            End Set
        End Property

        '*---------------------------------------------------------------------------------------*
        'TotReddDomImp_R
        Public ReadOnly Property TotReddDomImp_R(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(item(dt740_447.TotReddDomImp_RColumn), dt740_447.TotReddDomImp_RColumn.ColumnName, bolNegative)
            End Get
            
        End Property

        '*---------------------------------------------------------------------------------------*
        'TotRImpAgr_R
        Public Property TotRImpAgr_R() As Long
            Get
                Return MyBase.GetFieldlong(item(dt740_447.TotRImpAgr_RColumn), dt740_447.TotRImpAgr_RColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(item(dt740_447.TotRImpAgr_RColumn), Value, dt740_447.TotRImpAgr_RColumn.ColumnName)
            End Set
        End Property

        '*---------------------------------------------------------------------------------------*
        'TotRImpAgr_R
        Public ReadOnly Property TotRImpAgr_R(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(item(dt740_447.TotRImpAgr_RColumn), dt740_447.TotRImpAgr_RColumn.ColumnName, bolNegative)
            End Get
            
        End Property

        '*---------------------------------------------------------------------------------------*
        'DomIAP
        Public Property DomIAP() As Long
            Get
                ' DomIAP is the last Int64 column, with the same pair of plain and bolNegative
                ' getters.
                Return MyBase.GetFieldlong(item(dt740_447.DomIAPColumn), dt740_447.DomIAPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(item(dt740_447.DomIAPColumn), Value, dt740_447.DomIAPColumn.ColumnName)
            End Set
        End Property

        '*---------------------------------------------------------------------------------------*
        'DomIAP
        Public ReadOnly Property DomIAP(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(item(dt740_447.DomIAPColumn), dt740_447.DomIAPColumn.ColumnName, bolNegative)
            End Get
            
        End Property

        '*---------------------------------------------------------------------------------------*
        'ProdVeg
        Public Property ProdVeg() As String
            Get
                ' ProdVeg is the last one-character string column.
                Return MyBase.GetFieldString(item(dt740_447.ProdVegColumn), dt740_447.ProdVegColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(item(dt740_447.ProdVegColumn), Value, dt740_447.ProdVegColumn.ColumnName)
            End Set
        End Property

        '*---------------------------------------------------------------------------------------*
        'Sys_NumArc
        Public Property Sys_NumArc() As String
            Get
                ' Sys_NumArc is the three-character sixth key part. Changing it on a row in the
                ' table must keep the six-column key unique.
                Return MyBase.GetFieldString(item(dt740_447.Sys_NumArcColumn), dt740_447.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(item(dt740_447.Sys_NumArcColumn), Value, dt740_447.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        '*---------------------------------------------------------------------------------------*
        'Sys_Identity
        Public Property Sys_Identity() As Integer
            Get
                ' Sys_Identity is an Int32 read through GetFieldInt. Its value is the
                ' auto-increment number given when the row was created, unless it has been set
                ' since.
                Return MyBase.GetFieldInt(item(dt740_447.Sys_IdentityColumn), dt740_447.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' Writing this property replaces the number assigned at row creation; the column
                ' has no unique constraint of its own.
                MyBase.SetField(item(dt740_447.Sys_IdentityColumn), Value, dt740_447.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        '*---------------------------------------------------------------------------------------*
        'Sys_NumDic
        Public Property Sys_NumDic() As Integer
            Get
                ' Sys_NumDic is an Int32 column that cannot be null. Rows loaded or added always
                ' carry a value, since Add refuses a null one.
                Return MyBase.GetFieldInt(item(dt740_447.Sys_NumDicColumn), dt740_447.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' Set this before Add_740_447Row, because adding a row whose Sys_NumDic is still
                ' null raises NoNullAllowedException.
                MyBase.SetField(item(dt740_447.Sys_NumDicColumn), Value, dt740_447.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
