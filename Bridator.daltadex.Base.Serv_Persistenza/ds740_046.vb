' Defines a typed ADO.NET DataSet with one table, 740_046. Its nested table class builds a fixed
' set of string, Short, Long, Decimal and Integer columns under a four-column primary key, and its
' nested row class exposes each column as a property. A new instance builds the table through
' InitClass. A deserialized instance rebuilds the table from the stored XmlSchema string, merges
' the columns in, then calls InitVars. Row properties reach their cells only through cached column
' fields, so every path that creates tables or columns elsewhere, Clone included, must end with
' InitVars. The Calc_AZ and Sesso setters refuse values outside fixed lists.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization
Imports System.Data.Common


''' <summary>
''' Serializable works together with the protected constructor that takes SerializationInfo, so the
''' runtime can rebuild an instance from a serialized stream. DebuggerStepThrough makes the debugger
''' step over this class's code instead of into it.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_046
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the single table, kept in step with Tables by InitClass and InitVars.
    ''' The _740_046 property returns it, so every typed access to rows and columns from the DataSet
    ''' starts here. It is Nothing when a deserialized schema carried no table named 740_046.
    ''' </summary>
    Private dt740_046 As _740_046DataTable

    'Creazione del DataSet
    Public Sub New()

        ' Runs the DataSetBase constructor first, so the inherited Tables collection exists before
        ' InitClass adds the table to it.
        MyBase.New()
        ' A fresh instance gets its table only through this call. The deserializing constructor
        ' takes a different path and ends with InitVars instead.
        InitClass()

    End Sub

    'Creazione del DataSet in deserializzazione
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)

        'legge lo schema
        Dim strSchema As String = info.GetValue("XmlSchema", GetType(String))
        ' SerializationInfo.GetValue throws when no entry named XmlSchema exists, so the Else
        ' branch runs only when the entry is present but holds Nothing. Option Strict Off lets the
        ' returned Object be assigned to a String without a cast.
        If Not strSchema Is Nothing Then

            'crea un dataset provvisorio per leggere lo schema
            Dim dsSchema As New DataSet
            ' Reading the schema into a scratch DataSet yields the table and column definitions
            ' without touching this instance. Nothing from dsSchema is kept except what the
            ' following lines copy or merge.
            dsSchema.ReadXmlSchema(New Xml.XmlTextReader(New IO.StringReader(strSchema)))

            'inizializza le var oggetto
            If dsSchema.Tables("740_046") IsNot Nothing Then Tables.Add(New _740_046DataTable(dsSchema.Tables("740_046")))
            ' If a typed table was added just above, it was built from the schema table's name
            ' only, so at this point it has no columns yet. DataSetName is copied from the schema
            ' instead of being set to ds740_046 as InitClass would set it.
            Me.DataSetName = dsSchema.DataSetName
            ' The stored setting is taken over instead of being forced to True. An instance
            ' serialized with constraints off therefore comes back with them off.
            MyBase.EnforceConstraints = dsSchema.EnforceConstraints
            ' With MissingSchemaAction.Add, the merge matches the column-less typed table by its
            ' name 740_046 and adds the schema's columns to it. A schema table with any other name
            ' is added as a plain DataTable. The scratch DataSet holds schema only, so
            ' preserveChanges False has no rows to act on.
            Me.Merge(dsSchema, False, Data.MissingSchemaAction.Add)
            ' Must follow Merge, because the columns exist only from that point; called earlier,
            ' InitVars would bind Nothing to every column field. The rows are loaded afterwards by
            ' GetSerializationData, which therefore works on a table whose fields are already
            ' bound.
            InitVars()

        Else

            ' No stored schema, so the table and its columns are built exactly as the public
            ' constructor builds them.
            InitClass()

        End If

        'Comportamento previsto dalla classe base
        MyBase.GetSerializationData(info, context)

    End Sub

    'Collegamento alle var con le rispettive tabelle
    Friend Sub InitVars()

        ' Looks the table up by name, and DataTableCollection returns Nothing for a missing name.
        ' Option Strict Off makes the conversion to _740_046DataTable implicit. The precondition
        ' is that a table called 740_046, if present, is an instance of the typed class; otherwise
        ' the conversion throws InvalidCastException.
        dt740_046 = Tables("740_046")
        ' The column fields are rebound only when the table exists. With no table, both dt740_046
        ' and the _740_046 property stay Nothing.
        If Not dt740_046 Is Nothing Then dt740_046.InitVars()

    End Sub

    'Costruzione delle tabelle del DataSet
    Private Sub InitClass()

        ' DataSetName is the root name used when the DataSet is written as XML or schema. The
        ' deserializing constructor replaces it with the name stored in the schema.
        DataSetName = "ds740_046"
        ' With constraints enforced, a row that repeats the four-column key raises
        ' ConstraintException when it is added or its key is changed. It is not accepted silently.
        MyBase.EnforceConstraints = True

        'istanzia e aggiunge le tabelle "semplici"
        dt740_046 = New _740_046DataTable()
        ' The table's own constructor has already built every column and the key constraint, so
        ' the table is complete when it joins the DataSet.
        MyBase.Tables.Add(dt740_046)

    End Sub

    ''' <summary>
    ''' Follows the component-model ShouldSerialize pattern. Returning False keeps design-time
    ''' serialization from writing out the Tables collection, because InitClass recreates it in
    ''' code.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' InitClass creates no relations, and any relations a stored schema brings in are likewise
    ''' left out of design-time serialization.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Scans Tables in order and returns the first table whose runtime type is exactly objtype.
    ''' With the single table built by InitClass,
    ''' GetTabellaByType(GetType(ds740_046._740_046DataTable)) returns the same object as _740_046.
    ''' A type that no table has gives Nothing.
    ''' </summary>
    Public Function GetTabellaByType(objtype As Type) As DataTableBase
        For Each _dt As DataTable In Tables
            ' Equals compares exact types, so a base class of the table's type does not match.
            ' Passing GetType(DataTableBase) finds nothing even though the typed table derives
            ' from it.
            If _dt.[GetType].Equals(objtype) Then
                ' Option Strict Off converts the DataTable to DataTableBase implicitly at run
                ' time. The conversion succeeds for tables that derive from DataTableBase, such as
                ' the typed table.
                Return _dt
            End If
        Next
        ' Reached when no table matches, including when Tables is empty, so callers must check the
        ' result for Nothing.
        Return Nothing
    End Function

    'Metodi di collegamento tra il DS e le tabelle esplicite
    Public ReadOnly Property _740_046() As _740_046dataTable
        Get
            ' Returns the field, not a fresh lookup in Tables. It is Nothing when InitVars found
            ' no table of that name.
            Return dt740_046
        End Get
    End Property

    ''' <summary>
    ''' The base Clone returns a new DataSet of this same type with the structure copied and no
    ''' rows. Option Strict Off lets the result be assigned to ds740_046 without a cast.
    ''' </summary>
    Overrides Function Clone() As DataSet

        Dim clone740_046 As ds740_046 = MyBase.Clone
        ' Rebinds the clone's table field, and through the table's InitVars its column fields, to
        ' the objects now in the clone's Tables collection. _740_046 and the row properties of the
        ' clone then work on the clone's own table and columns.
        clone740_046.InitVars()
        Return clone740_046

    End Function

    '===================================================================================
    '========================DICHIARAZIONE DELLE TABELLE================================
    '===================================================================================

    ' TABELLA 740_046
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_046DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        'Dichiarazione delle var oggetto associate ad ogni colonna
        Private dcFLAG As DataColumn
        ''' <summary>
        ''' The table class keeps one DataColumn field per column. InitClass sets these fields when
        ''' it creates the columns; InitVars sets them again by name when the columns were created
        ''' by Merge or Clone. Every row property goes through these fields, so a field left Nothing
        ''' makes the matching row property fail when it is used.
        ''' </summary>
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        ''' <summary>
        ''' First of the four key columns, together with ChiavePadreCustom, ChiaveCustom and
        ''' Sys_NumArc. Its values are at most 4 characters; each of the other three allows at most
        ''' 3.
        ''' </summary>
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        ''' <summary>
        ''' Short column. The row setter accepts only 0 and 1 for it.
        ''' </summary>
        Private dcCalc_AZ As DataColumn
        Private dcCodAna As DataColumn
        Private dcDatVarAna As DataColumn
        Private dcOraVarAna As DataColumn
        Private dcDatVarCar As DataColumn
        Private dcOraVarCar As DataColumn
        Private dcCodFis As DataColumn
        Private dcCognome As DataColumn
        Private dcNome As DataColumn
        Private dcCodifNew As DataColumn
        Private dcCodComRes As DataColumn
        Private dcComRes As DataColumn
        Private dcProRes As DataColumn
        Private dcIndRes As DataColumn
        Private dcCapRes As DataColumn
        Private dcBarCont As DataColumn
        Private dcPerdIll As DataColumn
        Private dcRedImpIrp As DataColumn
        Private dcQuoRedIrp As DataColumn
        Private dcQuoRitIrp As DataColumn
        Private dcQuoDiCuiNoUti As DataColumn
        Private dcCreImpIrp As DataColumn
        Private dcUtiCreLim As DataColumn
        Private dcEccImp As DataColumn
        Private dcAccVers As DataColumn
        ''' <summary>
        ''' The _Ires field names a Long column separate from RedImpIrp. The two are stored and read
        ''' independently, and nothing in this class ties their values together.
        ''' </summary>
        Private dcRedImpIrp_Ires As DataColumn
        Private dcQuoRedIrp_Ires As DataColumn
        Private dcRedMin As DataColumn
        Private dcRedMin_Ires As DataColumn
        Private dcQuoMin As DataColumn
        Private dcQuoMin_Ires As DataColumn
        Private dcPerdNoComp As DataColumn
        Private dcPerdNoComp_Ires As DataColumn
        Private dcQuoPerdNoComp As DataColumn
        Private dcQuoPerdNoComp_Ires As DataColumn
        ''' <summary>
        ''' One-character column. Its row setter admits only Nothing, an empty string, a blank, M or
        ''' F.
        ''' </summary>
        Private dcSesso As DataColumn
        Private dcPerPartCon As DataColumn
        Private dcQuoACE As DataColumn
        Private dcTelefono As DataColumn
        Private dcCodComN As DataColumn
        Private dcComNas As DataColumn
        Private dcProNas As DataColumn
        Private dcDatNas As DataColumn
        Private dcCodComD As DataColumn
        Private dcComDom As DataColumn
        Private dcProDom As DataColumn
        Private dcIndDom As DataColumn
        Private dcCapDom As DataColumn
        Private dcReddEseZFU As DataColumn
        Private dcQuoEseZFU As DataColumn
        Private dcImpContrEst As DataColumn
        Private dcPerdNoCompIll As DataColumn
        Private dcPerdNoCompIll_Ires As DataColumn
        Private dcQuoPerdNoCompIll As DataColumn
        ''' <summary>
        ''' The column name ends in _Ire, not _Ires like the names around it. InitClass and InitVars
        ''' both use exactly this spelling, so renaming it on one side only would leave the field
        ''' Nothing.
        ''' </summary>
        Private dcQuoPerdNoCompIll_Ire As DataColumn
        Private dcReddAgeZES As DataColumn
        Private dcQuoAgeZES As DataColumn
        Private dcCredACEInn As DataColumn
        Private dcQuoCredACEInn As DataColumn
        Private dcRecAgeZES As DataColumn
        Private dcQuoRecAgeZES As DataColumn
        Private dcRedImpSostCPB As DataColumn
        Private dcImpSostCPB As DataColumn
        Private dcRedEffettivoCPB As DataColumn
        Private dcSogliaCPB As DataColumn
        Private dcPerditaCPB As DataColumn
        Private dcMaggAccCPB As DataColumn
        Private dcQuoRedImpSostCPB As DataColumn
        Private dcQuoImpSostCPB As DataColumn
        Private dcQuoRedEffettivoCPB As DataColumn
        Private dcQuoSogliaCPB As DataColumn
        Private dcQuoPerditaCPB As DataColumn
        Private dcQuoMaggAccCPB As DataColumn
        Private dcAccRedEffettivoCPB As DataColumn
        Private dcAccQuoRedEffettCPB As DataColumn
        ''' <summary>
        ''' Fourth key column, at most 3 characters. It carries no PK extended property, unlike the
        ''' other three key columns, so code that reads that tag sees three key columns while the
        ''' constraint uses four.
        ''' </summary>
        Private dcSys_NumArc As DataColumn
        ''' <summary>
        ''' Auto-increment Integer that does not allow nulls. Each row created by New_740_046Row
        ''' takes the next number from the table.
        ''' </summary>
        Private dcSys_Identity As DataColumn
        ''' <summary>
        ''' Integer column that does not allow nulls and has no default value, so each row must be
        ''' given a value before it is added.
        ''' </summary>
        Private dcSys_NumDic As DataColumn

        'Costruzione della tabella
        Friend Sub New()

            ' Passes the table name 740_046, which the DataSet's InitVars and the deserializing
            ' constructor look up. InitClass then builds the columns and the key constraint before
            ' anything else touches the table.
            MyBase.New("740_046")
            InitClass()
            ' NomeDatabase, YearForDbUnico, Schema, OrdineAggiornamento and ProgramNs are
            ' inherited DataTableBase properties. Both constructors set the same five values, so a
            ' deserialized table ends up with the same settings as a newly built one.
            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"

        End Sub

        'Dichiarazione della classe tabella
        Friend Sub New(ByVal table As DataTable)

            ' Used by the deserializing DataSet constructor. Only the schema table's name is taken
            ' and the table argument is not kept. InitClass is not called, so the table starts
            ' with no columns until Merge adds them.
            MyBase.New(table.TableName)
            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"

        End Sub

        'Collegamento alle var con le rispettive tabelle
        Friend Sub InitVars()

            ' Rebinds every column field by name, for tables whose columns were added by Merge or
            ' copied by Clone instead of being created by InitClass. DataColumnCollection returns
            ' Nothing for a missing name, so a column absent from a stored schema leaves its field
            ' Nothing without any error at this point.
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcCalc_AZ = MyBase.Columns("Calc_AZ")
            dcCodAna = MyBase.Columns("CodAna")
            dcDatVarAna = MyBase.Columns("DatVarAna")
            dcOraVarAna = MyBase.Columns("OraVarAna")
            dcDatVarCar = MyBase.Columns("DatVarCar")
            dcOraVarCar = MyBase.Columns("OraVarCar")
            dcCodFis = MyBase.Columns("CodFis")
            dcCognome = MyBase.Columns("Cognome")
            dcNome = MyBase.Columns("Nome")
            dcCodifNew = MyBase.Columns("CodifNew")
            dcCodComRes = MyBase.Columns("CodComRes")
            dcComRes = MyBase.Columns("ComRes")
            dcProRes = MyBase.Columns("ProRes")
            dcIndRes = MyBase.Columns("IndRes")
            dcCapRes = MyBase.Columns("CapRes")
            dcBarCont = MyBase.Columns("BarCont")
            dcPerdIll = MyBase.Columns("PerdIll")
            dcRedImpIrp = MyBase.Columns("RedImpIrp")
            dcQuoRedIrp = MyBase.Columns("QuoRedIrp")
            dcQuoRitIrp = MyBase.Columns("QuoRitIrp")
            dcQuoDiCuiNoUti = MyBase.Columns("QuoDiCuiNoUti")
            dcCreImpIrp = MyBase.Columns("CreImpIrp")
            dcUtiCreLim = MyBase.Columns("UtiCreLim")
            dcEccImp = MyBase.Columns("EccImp")
            dcAccVers = MyBase.Columns("AccVers")
            dcRedImpIrp_Ires = MyBase.Columns("RedImpIrp_Ires")
            dcQuoRedIrp_Ires = MyBase.Columns("QuoRedIrp_Ires")
            dcRedMin = MyBase.Columns("RedMin")
            dcRedMin_Ires = MyBase.Columns("RedMin_Ires")
            dcQuoMin = MyBase.Columns("QuoMin")
            dcQuoMin_Ires = MyBase.Columns("QuoMin_Ires")
            dcPerdNoComp = MyBase.Columns("PerdNoComp")
            dcPerdNoComp_Ires = MyBase.Columns("PerdNoComp_Ires")
            dcQuoPerdNoComp = MyBase.Columns("QuoPerdNoComp")
            dcQuoPerdNoComp_Ires = MyBase.Columns("QuoPerdNoComp_Ires")
            dcSesso = MyBase.Columns("Sesso")
            dcPerPartCon = MyBase.Columns("PerPartCon")
            dcQuoACE = MyBase.Columns("QuoACE")
            dcTelefono = MyBase.Columns("Telefono")
            dcCodComN = MyBase.Columns("CodComN")
            dcComNas = MyBase.Columns("ComNas")
            dcProNas = MyBase.Columns("ProNas")
            dcDatNas = MyBase.Columns("DatNas")
            dcCodComD = MyBase.Columns("CodComD")
            dcComDom = MyBase.Columns("ComDom")
            dcProDom = MyBase.Columns("ProDom")
            dcIndDom = MyBase.Columns("IndDom")
            dcCapDom = MyBase.Columns("CapDom")
            dcReddEseZFU = MyBase.Columns("ReddEseZFU")
            dcQuoEseZFU = MyBase.Columns("QuoEseZFU")
            dcImpContrEst = MyBase.Columns("ImpContrEst")
            dcPerdNoCompIll = MyBase.Columns("PerdNoCompIll")
            dcPerdNoCompIll_Ires = MyBase.Columns("PerdNoCompIll_Ires")
            dcQuoPerdNoCompIll = MyBase.Columns("QuoPerdNoCompIll")
            dcQuoPerdNoCompIll_Ire = MyBase.Columns("QuoPerdNoCompIll_Ire")
            dcReddAgeZES = MyBase.Columns("ReddAgeZES")
            dcQuoAgeZES = MyBase.Columns("QuoAgeZES")
            dcCredACEInn = MyBase.Columns("CredACEInn")
            dcQuoCredACEInn = MyBase.Columns("QuoCredACEInn")
            dcRecAgeZES = MyBase.Columns("RecAgeZES")
            dcQuoRecAgeZES = MyBase.Columns("QuoRecAgeZES")
            dcRedImpSostCPB = MyBase.Columns("RedImpSostCPB")
            dcImpSostCPB = MyBase.Columns("ImpSostCPB")
            dcRedEffettivoCPB = MyBase.Columns("RedEffettivoCPB")
            dcSogliaCPB = MyBase.Columns("SogliaCPB")
            dcPerditaCPB = MyBase.Columns("PerditaCPB")
            dcMaggAccCPB = MyBase.Columns("MaggAccCPB")
            dcQuoRedImpSostCPB = MyBase.Columns("QuoRedImpSostCPB")
            dcQuoImpSostCPB = MyBase.Columns("QuoImpSostCPB")
            dcQuoRedEffettivoCPB = MyBase.Columns("QuoRedEffettivoCPB")
            dcQuoSogliaCPB = MyBase.Columns("QuoSogliaCPB")
            dcQuoPerditaCPB = MyBase.Columns("QuoPerditaCPB")
            dcQuoMaggAccCPB = MyBase.Columns("QuoMaggAccCPB")
            dcAccRedEffettivoCPB = MyBase.Columns("AccRedEffettivoCPB")
            dcAccQuoRedEffettCPB = MyBase.Columns("AccQuoRedEffettCPB")
            ' Each lookup is by name, so the order of these assignments has no effect. They follow
            ' the InitClass order only to stay easy to compare with it.
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")

        End Sub

        ''' <summary>
        ''' Creates every column in a fixed order, sets string lengths and identity settings, adds
        ''' each column to Columns, and finally adds the key constraint. The creation order is the
        ''' table's column order, and therefore the element order in any XML or schema written from
        ''' the table.
        ''' </summary>
        Private Sub InitClass()

            'Istanziazione delle var oggetto con le relative definzione di colonna
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' MaxLength is enforced by the column itself. Storing a string longer than 1 character
            ' in FLAG, such as AB, raises an ArgumentException, and each string column below
            ' applies the same rule with its own limit.
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            ' DatVar allows 6 characters and OraVar 4, whereas DatVarAna and DatVarCar allow 8 and
            ' their time columns 6. An 8-character value copied from DatVarAna into DatVar is
            ' therefore refused.
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The PK entry in ExtendedProperties is only a tag stored with the column for code
            ' that reads it. The key itself comes from the UniqueConstraint added at the end of
            ' this method.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            ' The third constructor argument, Nothing, means no expression, so the value of this
            ' and every other column is stored rather than computed. A new row holds DBNull here
            ' until a value is set.
            dcCalc_AZ = New DataColumn("Calc_AZ", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_AZ)
            dcCodAna = New DataColumn("CodAna", GetType(String), Nothing, System.Data.MappingType.Element)
            ' CodAna takes up to 12 characters. Like every non-key string column, it keeps the
            ' default AllowDBNull of True, so DBNull is accepted.
            dcCodAna.MaxLength = 12
            MyBase.Columns.Add(dcCodAna)
            dcDatVarAna = New DataColumn("DatVarAna", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVarAna.MaxLength = 8
            MyBase.Columns.Add(dcDatVarAna)
            dcOraVarAna = New DataColumn("OraVarAna", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVarAna.MaxLength = 6
            MyBase.Columns.Add(dcOraVarAna)
            dcDatVarCar = New DataColumn("DatVarCar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVarCar.MaxLength = 8
            MyBase.Columns.Add(dcDatVarCar)
            dcOraVarCar = New DataColumn("OraVarCar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVarCar.MaxLength = 6
            MyBase.Columns.Add(dcOraVarCar)
            dcCodFis = New DataColumn("CodFis", GetType(String), Nothing, System.Data.MappingType.Element)
            ' CodFis allows 16 characters, Cognome 20 and Nome 18. A 17-character value in CodFis
            ' is refused by the column, not truncated.
            dcCodFis.MaxLength = 16
            MyBase.Columns.Add(dcCodFis)
            dcCognome = New DataColumn("Cognome", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCognome.MaxLength = 20
            MyBase.Columns.Add(dcCognome)
            dcNome = New DataColumn("Nome", GetType(String), Nothing, System.Data.MappingType.Element)
            dcNome.MaxLength = 18
            MyBase.Columns.Add(dcNome)
            dcCodifNew = New DataColumn("CodifNew", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodifNew.MaxLength = 6
            MyBase.Columns.Add(dcCodifNew)
            dcCodComRes = New DataColumn("CodComRes", GetType(String), Nothing, System.Data.MappingType.Element)
            ' The Res group uses CodComRes 4, ComRes 18, ProRes 2, IndRes 20 and CapRes 5. The Dom
            ' group later has the same limits, except ComDom, which allows 20.
            dcCodComRes.MaxLength = 4
            MyBase.Columns.Add(dcCodComRes)
            dcComRes = New DataColumn("ComRes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComRes.MaxLength = 18
            MyBase.Columns.Add(dcComRes)
            dcProRes = New DataColumn("ProRes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcProRes.MaxLength = 2
            MyBase.Columns.Add(dcProRes)
            dcIndRes = New DataColumn("IndRes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcIndRes.MaxLength = 20
            MyBase.Columns.Add(dcIndRes)
            dcCapRes = New DataColumn("CapRes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCapRes.MaxLength = 5
            MyBase.Columns.Add(dcCapRes)
            dcBarCont = New DataColumn("BarCont", GetType(String), Nothing, System.Data.MappingType.Element)
            ' BarCont and PerdIll are one-character strings without a setter check, so any single
            ' character is stored.
            dcBarCont.MaxLength = 1
            MyBase.Columns.Add(dcBarCont)
            dcPerdIll = New DataColumn("PerdIll", GetType(String), Nothing, System.Data.MappingType.Element)
            dcPerdIll.MaxLength = 1
            MyBase.Columns.Add(dcPerdIll)
            ' The Long columns are created without MaxLength, default value or null restriction.
            ' They accept any 64-bit value or DBNull.
            dcRedImpIrp = New DataColumn("RedImpIrp", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRedImpIrp)
            dcQuoRedIrp = New DataColumn("QuoRedIrp", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoRedIrp)
            dcQuoRitIrp = New DataColumn("QuoRitIrp", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoRitIrp)
            dcQuoDiCuiNoUti = New DataColumn("QuoDiCuiNoUti", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoDiCuiNoUti)
            dcCreImpIrp = New DataColumn("CreImpIrp", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCreImpIrp)
            dcUtiCreLim = New DataColumn("UtiCreLim", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcUtiCreLim)
            dcEccImp = New DataColumn("EccImp", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcEccImp)
            dcAccVers = New DataColumn("AccVers", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAccVers)
            ' RedImpIrp_Ires and QuoRedIrp_Ires are stored columns in their own right, created
            ' like RedImpIrp and QuoRedIrp with no expression linking them.
            dcRedImpIrp_Ires = New DataColumn("RedImpIrp_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRedImpIrp_Ires)
            dcQuoRedIrp_Ires = New DataColumn("QuoRedIrp_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoRedIrp_Ires)
            dcRedMin = New DataColumn("RedMin", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRedMin)
            dcRedMin_Ires = New DataColumn("RedMin_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRedMin_Ires)
            dcQuoMin = New DataColumn("QuoMin", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoMin)
            dcQuoMin_Ires = New DataColumn("QuoMin_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoMin_Ires)
            dcPerdNoComp = New DataColumn("PerdNoComp", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcPerdNoComp)
            dcPerdNoComp_Ires = New DataColumn("PerdNoComp_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcPerdNoComp_Ires)
            dcQuoPerdNoComp = New DataColumn("QuoPerdNoComp", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoPerdNoComp)
            dcQuoPerdNoComp_Ires = New DataColumn("QuoPerdNoComp_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoPerdNoComp_Ires)
            ' Sesso is limited to one character here. The row setter narrows it further to a
            ' blank, M or F.
            dcSesso = New DataColumn("Sesso", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSesso.MaxLength = 1
            MyBase.Columns.Add(dcSesso)
            ' Decimal keeps fractional values exactly, unlike the Long columns around it.
            ' PerPartCon, MaggAccCPB and QuoMaggAccCPB are the only Decimal columns in the table.
            dcPerPartCon = New DataColumn("PerPartCon", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcPerPartCon)
            dcQuoACE = New DataColumn("QuoACE", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoACE)
            dcTelefono = New DataColumn("Telefono", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Telefono allows 14 characters. A longer number has to be shortened before it is set,
            ' because the column refuses it.
            dcTelefono.MaxLength = 14
            MyBase.Columns.Add(dcTelefono)
            dcCodComN = New DataColumn("CodComN", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodComN.MaxLength = 4
            MyBase.Columns.Add(dcCodComN)
            dcComNas = New DataColumn("ComNas", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComNas.MaxLength = 18
            MyBase.Columns.Add(dcComNas)
            dcProNas = New DataColumn("ProNas", GetType(String), Nothing, System.Data.MappingType.Element)
            dcProNas.MaxLength = 2
            MyBase.Columns.Add(dcProNas)
            dcDatNas = New DataColumn("DatNas", GetType(String), Nothing, System.Data.MappingType.Element)
            ' DatNas is a string of up to 8 characters, not a DateTime column, so no date check
            ' happens at the column level.
            dcDatNas.MaxLength = 8
            MyBase.Columns.Add(dcDatNas)
            dcCodComD = New DataColumn("CodComD", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodComD.MaxLength = 4
            MyBase.Columns.Add(dcCodComD)
            dcComDom = New DataColumn("ComDom", GetType(String), Nothing, System.Data.MappingType.Element)
            ' ComDom allows 20 characters, two more than ComRes and ComNas.
            dcComDom.MaxLength = 20
            MyBase.Columns.Add(dcComDom)
            dcProDom = New DataColumn("ProDom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcProDom.MaxLength = 2
            MyBase.Columns.Add(dcProDom)
            dcIndDom = New DataColumn("IndDom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcIndDom.MaxLength = 20
            MyBase.Columns.Add(dcIndDom)
            dcCapDom = New DataColumn("CapDom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCapDom.MaxLength = 5
            MyBase.Columns.Add(dcCapDom)
            dcReddEseZFU = New DataColumn("ReddEseZFU", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcReddEseZFU)
            dcQuoEseZFU = New DataColumn("QuoEseZFU", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoEseZFU)
            dcImpContrEst = New DataColumn("ImpContrEst", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpContrEst)
            dcPerdNoCompIll = New DataColumn("PerdNoCompIll", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcPerdNoCompIll)
            dcPerdNoCompIll_Ires = New DataColumn("PerdNoCompIll_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcPerdNoCompIll_Ires)
            dcQuoPerdNoCompIll = New DataColumn("QuoPerdNoCompIll", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoPerdNoCompIll)
            dcQuoPerdNoCompIll_Ire = New DataColumn("QuoPerdNoCompIll_Ire", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoPerdNoCompIll_Ire)
            dcReddAgeZES = New DataColumn("ReddAgeZES", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcReddAgeZES)
            dcQuoAgeZES = New DataColumn("QuoAgeZES", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoAgeZES)
            dcCredACEInn = New DataColumn("CredACEInn", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCredACEInn)
            dcQuoCredACEInn = New DataColumn("QuoCredACEInn", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoCredACEInn)
            dcRecAgeZES = New DataColumn("RecAgeZES", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRecAgeZES)
            dcQuoRecAgeZES = New DataColumn("QuoRecAgeZES", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoRecAgeZES)
            ' The CPB group is Long except MaggAccCPB and QuoMaggAccCPB, which are Decimal. Their
            ' row properties read them through GetFieldDec instead of GetFieldlong.
            dcRedImpSostCPB = New DataColumn("RedImpSostCPB", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRedImpSostCPB)
            dcImpSostCPB = New DataColumn("ImpSostCPB", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpSostCPB)
            dcRedEffettivoCPB = New DataColumn("RedEffettivoCPB", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRedEffettivoCPB)
            dcSogliaCPB = New DataColumn("SogliaCPB", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSogliaCPB)
            dcPerditaCPB = New DataColumn("PerditaCPB", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcPerditaCPB)
            dcMaggAccCPB = New DataColumn("MaggAccCPB", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMaggAccCPB)
            dcQuoRedImpSostCPB = New DataColumn("QuoRedImpSostCPB", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoRedImpSostCPB)
            dcQuoImpSostCPB = New DataColumn("QuoImpSostCPB", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoImpSostCPB)
            dcQuoRedEffettivoCPB = New DataColumn("QuoRedEffettivoCPB", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoRedEffettivoCPB)
            dcQuoSogliaCPB = New DataColumn("QuoSogliaCPB", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoSogliaCPB)
            dcQuoPerditaCPB = New DataColumn("QuoPerditaCPB", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoPerditaCPB)
            dcQuoMaggAccCPB = New DataColumn("QuoMaggAccCPB", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoMaggAccCPB)
            dcAccRedEffettivoCPB = New DataColumn("AccRedEffettivoCPB", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAccRedEffettivoCPB)
            dcAccQuoRedEffettCPB = New DataColumn("AccQuoRedEffettCPB", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAccQuoRedEffettCPB)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Sys_NumArc is a 3-character string and the last column of the four-column key.
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' Because AutoIncrement is on, New_740_046Row already fills the value, so AllowDBNull
            ' False does not force callers to set it.
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            ' Seed 1 and step 1 mean that in a new, empty table the first row created gets 1, the
            ' next 2, and so on. A number taken by a row that is later removed is not handed out
            ' again.
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            ' Sys_NumDic does not allow nulls and has no default, so a row that reaches
            ' Add_740_046Row without it is refused. The constraint added next is created with
            ' isPrimaryKey True, so its four columns become the table's primary key, which
            ' Rows.Find in FindByKey requires. A second row with the same four values, such as
            ' 0001, 001, 001, 001, raises ConstraintException.
            MyBase.Columns.Add(dcSys_NumDic)

            'Creazione del vincolo UniqueConstraint 
            MyBase.Constraints.Add(New UniqueConstraint("Uqc740_046", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc}, True))

        End Sub

        ' OGGETTI DATACOLUMNBASE
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                ' Each Column property returns the field bound by InitClass or InitVars. It is
                ' therefore Nothing on a table whose stored schema lacked that column. The row
                ' class reads every cell and column name through these properties.
                Return dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        ''' <summary>
        ''' ChiavePadreDicColumn and the other key-column properties return the primary-key columns
        ''' in the same order in which FindByKey takes its arguments.
        ''' </summary>
        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        ''' <summary>
        ''' The 0/1 rule lives only in the row setter. Writing through this column object directly,
        ''' as row(Calc_AZColumn) = 5, bypasses it and is limited only by the Short type.
        ''' </summary>
        Public ReadOnly Property Calc_AZColumn() As DataColumn
            Get
                Return dcCalc_AZ
            End Get
        End Property

        Public ReadOnly Property CodAnaColumn() As DataColumn
            Get
                Return dcCodAna
            End Get
        End Property

        Public ReadOnly Property DatVarAnaColumn() As DataColumn
            Get
                Return dcDatVarAna
            End Get
        End Property

        Public ReadOnly Property OraVarAnaColumn() As DataColumn
            Get
                Return dcOraVarAna
            End Get
        End Property

        Public ReadOnly Property DatVarCarColumn() As DataColumn
            Get
                Return dcDatVarCar
            End Get
        End Property

        Public ReadOnly Property OraVarCarColumn() As DataColumn
            Get
                Return dcOraVarCar
            End Get
        End Property

        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return dcCodFis
            End Get
        End Property

        Public ReadOnly Property CognomeColumn() As DataColumn
            Get
                Return dcCognome
            End Get
        End Property

        Public ReadOnly Property NomeColumn() As DataColumn
            Get
                Return dcNome
            End Get
        End Property

        Public ReadOnly Property CodifNewColumn() As DataColumn
            Get
                Return dcCodifNew
            End Get
        End Property

        Public ReadOnly Property CodComResColumn() As DataColumn
            Get
                Return dcCodComRes
            End Get
        End Property

        Public ReadOnly Property ComResColumn() As DataColumn
            Get
                Return dcComRes
            End Get
        End Property

        Public ReadOnly Property ProResColumn() As DataColumn
            Get
                Return dcProRes
            End Get
        End Property

        Public ReadOnly Property IndResColumn() As DataColumn
            Get
                Return dcIndRes
            End Get
        End Property

        Public ReadOnly Property CapResColumn() As DataColumn
            Get
                Return dcCapRes
            End Get
        End Property

        Public ReadOnly Property BarContColumn() As DataColumn
            Get
                Return dcBarCont
            End Get
        End Property

        Public ReadOnly Property PerdIllColumn() As DataColumn
            Get
                Return dcPerdIll
            End Get
        End Property

        Public ReadOnly Property RedImpIrpColumn() As DataColumn
            Get
                Return dcRedImpIrp
            End Get
        End Property

        Public ReadOnly Property QuoRedIrpColumn() As DataColumn
            Get
                Return dcQuoRedIrp
            End Get
        End Property

        Public ReadOnly Property QuoRitIrpColumn() As DataColumn
            Get
                Return dcQuoRitIrp
            End Get
        End Property

        Public ReadOnly Property QuoDiCuiNoUtiColumn() As DataColumn
            Get
                Return dcQuoDiCuiNoUti
            End Get
        End Property

        Public ReadOnly Property CreImpIrpColumn() As DataColumn
            Get
                Return dcCreImpIrp
            End Get
        End Property

        Public ReadOnly Property UtiCreLimColumn() As DataColumn
            Get
                Return dcUtiCreLim
            End Get
        End Property

        Public ReadOnly Property EccImpColumn() As DataColumn
            Get
                Return dcEccImp
            End Get
        End Property

        Public ReadOnly Property AccVersColumn() As DataColumn
            Get
                Return dcAccVers
            End Get
        End Property

        Public ReadOnly Property RedImpIrp_IresColumn() As DataColumn
            Get
                Return dcRedImpIrp_Ires
            End Get
        End Property

        Public ReadOnly Property QuoRedIrp_IresColumn() As DataColumn
            Get
                Return dcQuoRedIrp_Ires
            End Get
        End Property

        Public ReadOnly Property RedMinColumn() As DataColumn
            Get
                Return dcRedMin
            End Get
        End Property

        Public ReadOnly Property RedMin_IresColumn() As DataColumn
            Get
                Return dcRedMin_Ires
            End Get
        End Property

        Public ReadOnly Property QuoMinColumn() As DataColumn
            Get
                Return dcQuoMin
            End Get
        End Property

        Public ReadOnly Property QuoMin_IresColumn() As DataColumn
            Get
                Return dcQuoMin_Ires
            End Get
        End Property

        Public ReadOnly Property PerdNoCompColumn() As DataColumn
            Get
                Return dcPerdNoComp
            End Get
        End Property

        Public ReadOnly Property PerdNoComp_IresColumn() As DataColumn
            Get
                Return dcPerdNoComp_Ires
            End Get
        End Property

        Public ReadOnly Property QuoPerdNoCompColumn() As DataColumn
            Get
                Return dcQuoPerdNoComp
            End Get
        End Property

        Public ReadOnly Property QuoPerdNoComp_IresColumn() As DataColumn
            Get
                Return dcQuoPerdNoComp_Ires
            End Get
        End Property

        ''' <summary>
        ''' As with Calc_AZ, an assignment through row(SessoColumn) skips the list check of the row
        ''' property and is limited only by MaxLength 1.
        ''' </summary>
        Public ReadOnly Property SessoColumn() As DataColumn
            Get
                Return dcSesso
            End Get
        End Property

        Public ReadOnly Property PerPartConColumn() As DataColumn
            Get
                Return dcPerPartCon
            End Get
        End Property

        Public ReadOnly Property QuoACEColumn() As DataColumn
            Get
                Return dcQuoACE
            End Get
        End Property

        Public ReadOnly Property TelefonoColumn() As DataColumn
            Get
                Return dcTelefono
            End Get
        End Property

        Public ReadOnly Property CodComNColumn() As DataColumn
            Get
                Return dcCodComN
            End Get
        End Property

        Public ReadOnly Property ComNasColumn() As DataColumn
            Get
                Return dcComNas
            End Get
        End Property

        Public ReadOnly Property ProNasColumn() As DataColumn
            Get
                Return dcProNas
            End Get
        End Property

        Public ReadOnly Property DatNasColumn() As DataColumn
            Get
                Return dcDatNas
            End Get
        End Property

        Public ReadOnly Property CodComDColumn() As DataColumn
            Get
                Return dcCodComD
            End Get
        End Property

        Public ReadOnly Property ComDomColumn() As DataColumn
            Get
                Return dcComDom
            End Get
        End Property

        Public ReadOnly Property ProDomColumn() As DataColumn
            Get
                Return dcProDom
            End Get
        End Property

        Public ReadOnly Property IndDomColumn() As DataColumn
            Get
                Return dcIndDom
            End Get
        End Property

        Public ReadOnly Property CapDomColumn() As DataColumn
            Get
                Return dcCapDom
            End Get
        End Property

        Public ReadOnly Property ReddEseZFUColumn() As DataColumn
            Get
                Return dcReddEseZFU
            End Get
        End Property

        Public ReadOnly Property QuoEseZFUColumn() As DataColumn
            Get
                Return dcQuoEseZFU
            End Get
        End Property

        Public ReadOnly Property ImpContrEstColumn() As DataColumn
            Get
                Return dcImpContrEst
            End Get
        End Property

        Public ReadOnly Property PerdNoCompIllColumn() As DataColumn
            Get
                Return dcPerdNoCompIll
            End Get
        End Property

        Public ReadOnly Property PerdNoCompIll_IresColumn() As DataColumn
            Get
                Return dcPerdNoCompIll_Ires
            End Get
        End Property

        Public ReadOnly Property QuoPerdNoCompIllColumn() As DataColumn
            Get
                Return dcQuoPerdNoCompIll
            End Get
        End Property

        Public ReadOnly Property QuoPerdNoCompIll_IreColumn() As DataColumn
            Get
                Return dcQuoPerdNoCompIll_Ire
            End Get
        End Property

        Public ReadOnly Property ReddAgeZESColumn() As DataColumn
            Get
                Return dcReddAgeZES
            End Get
        End Property

        Public ReadOnly Property QuoAgeZESColumn() As DataColumn
            Get
                Return dcQuoAgeZES
            End Get
        End Property

        Public ReadOnly Property CredACEInnColumn() As DataColumn
            Get
                Return dcCredACEInn
            End Get
        End Property

        Public ReadOnly Property QuoCredACEInnColumn() As DataColumn
            Get
                Return dcQuoCredACEInn
            End Get
        End Property

        Public ReadOnly Property RecAgeZESColumn() As DataColumn
            Get
                Return dcRecAgeZES
            End Get
        End Property

        Public ReadOnly Property QuoRecAgeZESColumn() As DataColumn
            Get
                Return dcQuoRecAgeZES
            End Get
        End Property

        Public ReadOnly Property RedImpSostCPBColumn() As DataColumn
            Get
                Return dcRedImpSostCPB
            End Get
        End Property

        Public ReadOnly Property ImpSostCPBColumn() As DataColumn
            Get
                Return dcImpSostCPB
            End Get
        End Property

        Public ReadOnly Property RedEffettivoCPBColumn() As DataColumn
            Get
                Return dcRedEffettivoCPB
            End Get
        End Property

        Public ReadOnly Property SogliaCPBColumn() As DataColumn
            Get
                Return dcSogliaCPB
            End Get
        End Property

        Public ReadOnly Property PerditaCPBColumn() As DataColumn
            Get
                Return dcPerditaCPB
            End Get
        End Property

        Public ReadOnly Property MaggAccCPBColumn() As DataColumn
            Get
                Return dcMaggAccCPB
            End Get
        End Property

        Public ReadOnly Property QuoRedImpSostCPBColumn() As DataColumn
            Get
                Return dcQuoRedImpSostCPB
            End Get
        End Property

        Public ReadOnly Property QuoImpSostCPBColumn() As DataColumn
            Get
                Return dcQuoImpSostCPB
            End Get
        End Property

        Public ReadOnly Property QuoRedEffettivoCPBColumn() As DataColumn
            Get
                Return dcQuoRedEffettivoCPB
            End Get
        End Property

        Public ReadOnly Property QuoSogliaCPBColumn() As DataColumn
            Get
                Return dcQuoSogliaCPB
            End Get
        End Property

        Public ReadOnly Property QuoPerditaCPBColumn() As DataColumn
            Get
                Return dcQuoPerditaCPB
            End Get
        End Property

        Public ReadOnly Property QuoMaggAccCPBColumn() As DataColumn
            Get
                Return dcQuoMaggAccCPB
            End Get
        End Property

        Public ReadOnly Property AccRedEffettivoCPBColumn() As DataColumn
            Get
                Return dcAccRedEffettivoCPB
            End Get
        End Property

        Public ReadOnly Property AccQuoRedEffettCPBColumn() As DataColumn
            Get
                Return dcAccQuoRedEffettCPB
            End Get
        End Property

        ''' <summary>
        ''' The last key column, whose value FindByKey takes as its fourth argument.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        ''' <summary>
        ''' Exposes the auto-increment column. Its AutoIncrementStep is 1, the amount by which each
        ''' new row's Sys_Identity exceeds that of the row created before it.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property

        'Metodo di accesso ai dati delle righe
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in Rows, including rows marked Deleted but not yet accepted,
                ' because DataRowCollection keeps them until AcceptChanges.
                Return MyBase.Rows.Count
            End Get
        End Property

        Public ReadOnly Property Item(ByVal index As Integer) As _740_046Row
            Get
                ' The index is zero-based, and an index outside 0 to Count - 1 throws from the
                ' Rows indexer. The cast holds because NewRowFromBuilder makes each row of this
                ' table a _740_046Row.
                Return CType(MyBase.Rows(index), _740_046Row)
            End Get
        End Property

        Overrides Function Clone() As DataTable

            ' DataTable.Clone copies the structure, without rows, into a new instance of this
            ' class. Option Strict Off lets the result be assigned to the typed variable without a
            ' cast.
            Dim clone740_046 As _740_046DataTable = MyBase.Clone
            ' Rebinds the column fields by name to the columns of the copy, so the copy's row
            ' properties use its own columns.
            clone740_046.InitVars()
            Return clone740_046

        End Function

        'Metodo di creazione di una nuova riga
        Public Function New_740_046Row() As _740_046Row

            ' NewRow builds the row through NewRowFromBuilder, so it is a _740_046Row. It is
            ' detached, already has its Sys_Identity number, and enters the table only through
            ' Add_740_046Row.
            Return CType(MyBase.NewRow, _740_046Row)

        End Function

        Public Sub Remove_740_046Row(ByVal row As _740_046Row)

            ' Rows.Remove takes the row out at once without leaving a Deleted state. A later pass
            ' over the table's changes therefore does not see it as a deletion. Removing a row
            ' that is not in this table throws.
            MyBase.Rows.Remove(row)

        End Sub

        'Metodo di aggiunta di una nuova riga
        Public Sub Add_740_046Row(ByVal row As _740_046Row)

            ' Constraints are checked here. A repeated four-column key raises ConstraintException,
            ' a missing Sys_NumDic is refused, and a row that already belongs to a table cannot be
            ' added again.
            MyBase.Rows.Add(row)

        End Sub

        'Gestione dell'enumerazione
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator

            ' Returns the Rows enumerator, so For Each over the table yields DataRow objects that
            ' can be cast to _740_046Row.
            Return Me.Rows.GetEnumerator()

        End Function

        '==== METODI DI LEVA ===
        '================================================================================                               
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The DataTable calls this whenever it needs a new row object, whether through NewRow,
            ' loading or merging. That is how every row of this table becomes a _740_046Row.
            Return New _740_046Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            ' Tells the DataTable which class its rows have; it uses this when it creates arrays
            ' of rows.
            Return GetType(_740_046Row)
        End Function

        '==== METODI DI LEVA PER RECUPERO RIGA DA CHIAVE ===
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _740_046Row
            ' The array must follow the key's column order: ChiavePadreDic, ChiavePadreCustom,
            ' ChiaveCustom, Sys_NumArc. Find returns Nothing when no row matches, so
            ' FindByKey("0001", "001", "001", "001") on an empty table gives Nothing. Swapping two
            ' arguments searches for a different key.
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc}), _740_046Row)
        End Function

    End Class

    '===================================================================================
    '========================DICHIARAZIONE DELLE RIGHE==================================
    '===================================================================================

    ' RIGA DELLA TABELLA 740_046

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_046Row
        Inherits DataRowBase

        'Dichiarazione della var oggetto alla tabella associata
        Private dt740_046 As _740_046DataTable

        'Costruzione della riga
        Friend Sub New(ByVal rb As DataRowBuilder)

            ' Rows are created only through the table's NewRowFromBuilder, which passes the
            ' builder here. The base DataRow binds the row to its table during this call, so
            ' Me.Table is set by the next step.
            MyBase.New(rb)
            ' Caches the owning table, cast to the typed class, so every property reaches its
            ' column through dt740_046 without casting Me.Table on each access. The field keeps
            ' the table the row was built for.
            dt740_046 = CType(Me.Table, _740_046DataTable)

        End Sub

        'Metodi di accesso ai dati della riga per ogni colonna
        Public Property FLAG() As String
            Get
                ' Passes the raw cell value and the column name to the inherited GetFieldString.
                ' What a DBNull cell turns into is decided there, not in this class.
                Return MyBase.GetFieldString(Me.Item(dt740_046.FLAGColumn), dt740_046.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' SetField receives the current cell, the new value and the column name.
                ' Me.Item(...) is a property, so if SetField declares its first parameter ByRef,
                ' VB writes the result back into the cell after the call.
                MyBase.SetField(Me.Item(dt740_046.FLAGColumn), value, dt740_046.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dt740_046.DatVarColumn), dt740_046.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dt740_046.DatVarColumn), value, dt740_046.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dt740_046.OraVarColumn), dt740_046.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dt740_046.OraVarColumn), value, dt740_046.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dt740_046.FlagEditColumn), dt740_046.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dt740_046.FlagEditColumn), value, dt740_046.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                ' The value is part of the primary key. Changing it on a row already in the table
                ' so that all four key values match another row raises ConstraintException.
                Return MyBase.GetFieldString(Me.Item(dt740_046.ChiavePadreDicColumn), dt740_046.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dt740_046.ChiavePadreDicColumn), value, dt740_046.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dt740_046.ChiavePadreCustomColumn), dt740_046.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Same key rule as ChiavePadreDic, with a limit of 3 characters from the column.
                MyBase.SetField(Me.Item(dt740_046.ChiavePadreCustomColumn), value, dt740_046.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dt740_046.ChiaveCustomColumn), dt740_046.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dt740_046.ChiaveCustomColumn), value, dt740_046.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Calc_AZ() As Short
            Get
                ' GetFieldShort reads the Short column. Only this setter and the Sesso setter
                ' filter their input before calling SetField.
                Return MyBase.GetFieldShort(Me.Item(dt740_046.Calc_AZColumn), dt740_046.Calc_AZColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Value.ToString is searched as a substring of 0|1. The value 0 gives "0" and 1
                ' gives "1", both found and stored; 2 gives "2" and 10 gives "10", neither found,
                ' so both are refused.
                Dim _strAmmessi As String = "0|1"
                If Not _strAmmessi.Contains(Value.ToString) Then
                    ' A refused value is reported in a modal message box, not an exception. The
                    ' Set ends without storing, so the caller's assignment completes and the old
                    ' value remains.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_AZ della tabella 740_046", Value.ToString))
                    Exit Property
                End If
                ' Reached only for 0 or 1.
                MyBase.SetField(Me.Item(dt740_046.Calc_AZColumn), value, dt740_046.Calc_AZColumn.ColumnName)
            End Set
        End Property

        Public Property CodAna() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dt740_046.CodAnaColumn), dt740_046.CodAnaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dt740_046.CodAnaColumn), value, dt740_046.CodAnaColumn.ColumnName)
            End Set
        End Property

        Public Property DatVarAna() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dt740_046.DatVarAnaColumn), dt740_046.DatVarAnaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dt740_046.DatVarAnaColumn), value, dt740_046.DatVarAnaColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarAna() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dt740_046.OraVarAnaColumn), dt740_046.OraVarAnaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dt740_046.OraVarAnaColumn), value, dt740_046.OraVarAnaColumn.ColumnName)
            End Set
        End Property

        Public Property DatVarCar() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dt740_046.DatVarCarColumn), dt740_046.DatVarCarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dt740_046.DatVarCarColumn), value, dt740_046.DatVarCarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarCar() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dt740_046.OraVarCarColumn), dt740_046.OraVarCarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dt740_046.OraVarCarColumn), value, dt740_046.OraVarCarColumn.ColumnName)
            End Set
        End Property

        Public Property CodFis() As String
            Get
                ' No format check is made here. The only limit on CodFis is the column's MaxLength
                ' of 16.
                Return MyBase.GetFieldString(Me.Item(dt740_046.CodFisColumn), dt740_046.CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dt740_046.CodFisColumn), value, dt740_046.CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property Cognome() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dt740_046.CognomeColumn), dt740_046.CognomeColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dt740_046.CognomeColumn), value, dt740_046.CognomeColumn.ColumnName)
            End Set
        End Property

        Public Property Nome() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dt740_046.NomeColumn), dt740_046.NomeColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dt740_046.NomeColumn), value, dt740_046.NomeColumn.ColumnName)
            End Set
        End Property

        Public Property CodifNew() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dt740_046.CodifNewColumn), dt740_046.CodifNewColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dt740_046.CodifNewColumn), value, dt740_046.CodifNewColumn.ColumnName)
            End Set
        End Property

        Public Property CodComRes() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dt740_046.CodComResColumn), dt740_046.CodComResColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dt740_046.CodComResColumn), value, dt740_046.CodComResColumn.ColumnName)
            End Set
        End Property

        Public Property ComRes() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dt740_046.ComResColumn), dt740_046.ComResColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dt740_046.ComResColumn), value, dt740_046.ComResColumn.ColumnName)
            End Set
        End Property

        Public Property ProRes() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dt740_046.ProResColumn), dt740_046.ProResColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dt740_046.ProResColumn), value, dt740_046.ProResColumn.ColumnName)
            End Set
        End Property

        Public Property IndRes() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dt740_046.IndResColumn), dt740_046.IndResColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dt740_046.IndResColumn), value, dt740_046.IndResColumn.ColumnName)
            End Set
        End Property

        Public Property CapRes() As String
            Get
                ' CapRes is stored as a string of up to 5 characters, so leading zeros are kept as
                ' entered.
                Return MyBase.GetFieldString(Me.Item(dt740_046.CapResColumn), dt740_046.CapResColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dt740_046.CapResColumn), value, dt740_046.CapResColumn.ColumnName)
            End Set
        End Property

        Public Property BarCont() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dt740_046.BarContColumn), dt740_046.BarContColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dt740_046.BarContColumn), value, dt740_046.BarContColumn.ColumnName)
            End Set
        End Property

        Public Property PerdIll() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dt740_046.PerdIllColumn), dt740_046.PerdIllColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dt740_046.PerdIllColumn), value, dt740_046.PerdIllColumn.ColumnName)
            End Set
        End Property

        Public Property RedImpIrp() As Long
            Get
                ' GetFieldlong receives the raw cell and the column name; the conversion to Long
                ' and the handling of DBNull happen in the base class.
                Return MyBase.GetFieldlong(Me.Item(dt740_046.RedImpIrpColumn), dt740_046.RedImpIrpColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' The setter makes no range or sign check of its own, so -500 reaches SetField as
                ' given. Any further check is SetField's.
                MyBase.SetField(Me.Item(dt740_046.RedImpIrpColumn), value, dt740_046.RedImpIrpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload that passes bolNegative as a third argument to the same base getter.
        ''' Reads can choose either form, but writes go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property RedImpIrp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.RedImpIrpColumn), dt740_046.RedImpIrpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoRedIrp() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.QuoRedIrpColumn), dt740_046.QuoRedIrpColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(dt740_046.QuoRedIrpColumn), value, dt740_046.QuoRedIrpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoRedIrp(ByVal bolNegative As Boolean) As Long
            Get
                ' Reads the same QuoRedIrp cell as the property above. Only the argument handed to
                ' GetFieldlong differs.
                Return MyBase.GetFieldlong(Me.Item(dt740_046.QuoRedIrpColumn), dt740_046.QuoRedIrpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoRitIrp() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.QuoRitIrpColumn), dt740_046.QuoRitIrpColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(dt740_046.QuoRitIrpColumn), value, dt740_046.QuoRitIrpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoRitIrp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.QuoRitIrpColumn), dt740_046.QuoRitIrpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoDiCuiNoUti() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.QuoDiCuiNoUtiColumn), dt740_046.QuoDiCuiNoUtiColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(dt740_046.QuoDiCuiNoUtiColumn), value, dt740_046.QuoDiCuiNoUtiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoDiCuiNoUti(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.QuoDiCuiNoUtiColumn), dt740_046.QuoDiCuiNoUtiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CreImpIrp() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.CreImpIrpColumn), dt740_046.CreImpIrpColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' CreImpIrp, like the other Long properties, is written with SetField and read
                ' with GetFieldlong, so both directions go through the base class.
                MyBase.SetField(Me.Item(dt740_046.CreImpIrpColumn), value, dt740_046.CreImpIrpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreImpIrp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.CreImpIrpColumn), dt740_046.CreImpIrpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property UtiCreLim() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.UtiCreLimColumn), dt740_046.UtiCreLimColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(dt740_046.UtiCreLimColumn), value, dt740_046.UtiCreLimColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property UtiCreLim(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.UtiCreLimColumn), dt740_046.UtiCreLimColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccImp() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.EccImpColumn), dt740_046.EccImpColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(dt740_046.EccImpColumn), value, dt740_046.EccImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccImp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.EccImpColumn), dt740_046.EccImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AccVers() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.AccVersColumn), dt740_046.AccVersColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(dt740_046.AccVersColumn), value, dt740_046.AccVersColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AccVers(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.AccVersColumn), dt740_046.AccVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RedImpIrp_Ires() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.RedImpIrp_IresColumn), dt740_046.RedImpIrp_IresColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' Writes the _Ires column only. RedImpIrp keeps its own value, so callers that
                ' need both set each property separately.
                MyBase.SetField(Me.Item(dt740_046.RedImpIrp_IresColumn), value, dt740_046.RedImpIrp_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RedImpIrp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.RedImpIrp_IresColumn), dt740_046.RedImpIrp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoRedIrp_Ires() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.QuoRedIrp_IresColumn), dt740_046.QuoRedIrp_IresColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(dt740_046.QuoRedIrp_IresColumn), value, dt740_046.QuoRedIrp_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoRedIrp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.QuoRedIrp_IresColumn), dt740_046.QuoRedIrp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RedMin() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.RedMinColumn), dt740_046.RedMinColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' RedMin and RedMin_Ires are two separate cells. Setting one leaves the other
                ' unchanged.
                MyBase.SetField(Me.Item(dt740_046.RedMinColumn), value, dt740_046.RedMinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RedMin(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.RedMinColumn), dt740_046.RedMinColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RedMin_Ires() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.RedMin_IresColumn), dt740_046.RedMin_IresColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(dt740_046.RedMin_IresColumn), value, dt740_046.RedMin_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RedMin_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.RedMin_IresColumn), dt740_046.RedMin_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoMin() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.QuoMinColumn), dt740_046.QuoMinColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(dt740_046.QuoMinColumn), value, dt740_046.QuoMinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoMin(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.QuoMinColumn), dt740_046.QuoMinColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoMin_Ires() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.QuoMin_IresColumn), dt740_046.QuoMin_IresColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(dt740_046.QuoMin_IresColumn), value, dt740_046.QuoMin_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoMin_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.QuoMin_IresColumn), dt740_046.QuoMin_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerdNoComp() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.PerdNoCompColumn), dt740_046.PerdNoCompColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(dt740_046.PerdNoCompColumn), value, dt740_046.PerdNoCompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdNoComp(ByVal bolNegative As Boolean) As Long
            Get
                ' The Boolean overload reads PerdNoComp through GetFieldlong with bolNegative.
                ' There is no matching overload for writing.
                Return MyBase.GetFieldlong(Me.Item(dt740_046.PerdNoCompColumn), dt740_046.PerdNoCompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerdNoComp_Ires() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.PerdNoComp_IresColumn), dt740_046.PerdNoComp_IresColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(dt740_046.PerdNoComp_IresColumn), value, dt740_046.PerdNoComp_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdNoComp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.PerdNoComp_IresColumn), dt740_046.PerdNoComp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoPerdNoComp() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.QuoPerdNoCompColumn), dt740_046.QuoPerdNoCompColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(dt740_046.QuoPerdNoCompColumn), value, dt740_046.QuoPerdNoCompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoPerdNoComp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.QuoPerdNoCompColumn), dt740_046.QuoPerdNoCompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoPerdNoComp_Ires() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.QuoPerdNoComp_IresColumn), dt740_046.QuoPerdNoComp_IresColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' Writes the QuoPerdNoComp_Ires cell only. QuoPerdNoComp is untouched.
                MyBase.SetField(Me.Item(dt740_046.QuoPerdNoComp_IresColumn), value, dt740_046.QuoPerdNoComp_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoPerdNoComp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.QuoPerdNoComp_IresColumn), dt740_046.QuoPerdNoComp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sesso() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dt740_046.SessoColumn), dt740_046.SessoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Unlike Calc_AZ, Value is matched whole against the entries of " |M|F". A blank,
                ' "M" or "F" passes. "X" is not found, so the message is shown and Sesso keeps
                ' its old value. The match is case-sensitive, so "m" and "f" are refused too.
                Dim _strAmmessi As String = " |M|F"
                ' Nothing also skips the list, because VB's <> treats Nothing as equal to an empty
                ' string, so both Nothing and "" reach SetField. A value such as "MF" is not a
                ' single entry of the list and is refused.
                If Value <> "" AndAlso Array.IndexOf(_strAmmessi.Split("|"c), Value) < 0 Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Sesso della tabella 740_046", Value.ToString))
                    Exit Property
                End If
                ' Reached for Nothing, an empty string, a blank, M or F.
                MyBase.SetField(Me.Item(dt740_046.SessoColumn), value, dt740_046.SessoColumn.ColumnName)
            End Set
        End Property

        Public Property PerPartCon() As Decimal
            Get
                ' Reads the Decimal column through GetFieldDec, the getter that MaggAccCPB and
                ' QuoMaggAccCPB also use.
                Return MyBase.GetFieldDec(Me.Item(dt740_046.PerPartConColumn), dt740_046.PerPartConColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me.Item(dt740_046.PerPartConColumn), value, dt740_046.PerPartConColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Decimal overload passes bolNegative to GetFieldDec, as the Long overloads do to
        ''' GetFieldlong.
        ''' </summary>
        Public ReadOnly Property PerPartCon(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(dt740_046.PerPartConColumn), dt740_046.PerPartConColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoACE() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.QuoACEColumn), dt740_046.QuoACEColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' QuoACE is a Long column. No link to CredACEInn or QuoCredACEInn exists in this
                ' class.
                MyBase.SetField(Me.Item(dt740_046.QuoACEColumn), value, dt740_046.QuoACEColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoACE(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.QuoACEColumn), dt740_046.QuoACEColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Telefono() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dt740_046.TelefonoColumn), dt740_046.TelefonoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' No format check is made. The column's 14-character limit is the only restriction
                ' on what is stored.
                MyBase.SetField(Me.Item(dt740_046.TelefonoColumn), value, dt740_046.TelefonoColumn.ColumnName)
            End Set
        End Property

        Public Property CodComN() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dt740_046.CodComNColumn), dt740_046.CodComNColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dt740_046.CodComNColumn), value, dt740_046.CodComNColumn.ColumnName)
            End Set
        End Property

        Public Property ComNas() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dt740_046.ComNasColumn), dt740_046.ComNasColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dt740_046.ComNasColumn), value, dt740_046.ComNasColumn.ColumnName)
            End Set
        End Property

        Public Property ProNas() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dt740_046.ProNasColumn), dt740_046.ProNasColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dt740_046.ProNasColumn), value, dt740_046.ProNasColumn.ColumnName)
            End Set
        End Property

        Public Property DatNas() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dt740_046.DatNasColumn), dt740_046.DatNasColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' DatNas is written as a plain string. Any date layout is up to the caller, within
                ' the 8-character limit.
                MyBase.SetField(Me.Item(dt740_046.DatNasColumn), value, dt740_046.DatNasColumn.ColumnName)
            End Set
        End Property

        Public Property CodComD() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dt740_046.CodComDColumn), dt740_046.CodComDColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dt740_046.CodComDColumn), value, dt740_046.CodComDColumn.ColumnName)
            End Set
        End Property

        Public Property ComDom() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dt740_046.ComDomColumn), dt740_046.ComDomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' ComDom accepts up to 20 characters, while ComRes and ComNas accept 18.
                MyBase.SetField(Me.Item(dt740_046.ComDomColumn), value, dt740_046.ComDomColumn.ColumnName)
            End Set
        End Property

        Public Property ProDom() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dt740_046.ProDomColumn), dt740_046.ProDomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dt740_046.ProDomColumn), value, dt740_046.ProDomColumn.ColumnName)
            End Set
        End Property

        Public Property IndDom() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dt740_046.IndDomColumn), dt740_046.IndDomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dt740_046.IndDomColumn), value, dt740_046.IndDomColumn.ColumnName)
            End Set
        End Property

        Public Property CapDom() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dt740_046.CapDomColumn), dt740_046.CapDomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dt740_046.CapDomColumn), value, dt740_046.CapDomColumn.ColumnName)
            End Set
        End Property

        Public Property ReddEseZFU() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.ReddEseZFUColumn), dt740_046.ReddEseZFUColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' ReddEseZFU and QuoEseZFU are separate Long cells, written one at a time.
                MyBase.SetField(Me.Item(dt740_046.ReddEseZFUColumn), value, dt740_046.ReddEseZFUColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddEseZFU(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.ReddEseZFUColumn), dt740_046.ReddEseZFUColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoEseZFU() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.QuoEseZFUColumn), dt740_046.QuoEseZFUColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(dt740_046.QuoEseZFUColumn), value, dt740_046.QuoEseZFUColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoEseZFU(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.QuoEseZFUColumn), dt740_046.QuoEseZFUColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpContrEst() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.ImpContrEstColumn), dt740_046.ImpContrEstColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(dt740_046.ImpContrEstColumn), value, dt740_046.ImpContrEstColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpContrEst(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.ImpContrEstColumn), dt740_046.ImpContrEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerdNoCompIll() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.PerdNoCompIllColumn), dt740_046.PerdNoCompIllColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(dt740_046.PerdNoCompIllColumn), value, dt740_046.PerdNoCompIllColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdNoCompIll(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.PerdNoCompIllColumn), dt740_046.PerdNoCompIllColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerdNoCompIll_Ires() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.PerdNoCompIll_IresColumn), dt740_046.PerdNoCompIll_IresColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(dt740_046.PerdNoCompIll_IresColumn), value, dt740_046.PerdNoCompIll_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdNoCompIll_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.PerdNoCompIll_IresColumn), dt740_046.PerdNoCompIll_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoPerdNoCompIll() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.QuoPerdNoCompIllColumn), dt740_046.QuoPerdNoCompIllColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(dt740_046.QuoPerdNoCompIllColumn), value, dt740_046.QuoPerdNoCompIllColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoPerdNoCompIll(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.QuoPerdNoCompIllColumn), dt740_046.QuoPerdNoCompIllColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoPerdNoCompIll_Ire() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.QuoPerdNoCompIll_IreColumn), dt740_046.QuoPerdNoCompIll_IreColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' The property uses the _Ire spelling through QuoPerdNoCompIll_IreColumn, which
                ' must keep matching the name used in InitClass and InitVars.
                MyBase.SetField(Me.Item(dt740_046.QuoPerdNoCompIll_IreColumn), value, dt740_046.QuoPerdNoCompIll_IreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoPerdNoCompIll_Ire(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.QuoPerdNoCompIll_IreColumn), dt740_046.QuoPerdNoCompIll_IreColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddAgeZES() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.ReddAgeZESColumn), dt740_046.ReddAgeZESColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(dt740_046.ReddAgeZESColumn), value, dt740_046.ReddAgeZESColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddAgeZES(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.ReddAgeZESColumn), dt740_046.ReddAgeZESColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoAgeZES() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.QuoAgeZESColumn), dt740_046.QuoAgeZESColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(dt740_046.QuoAgeZESColumn), value, dt740_046.QuoAgeZESColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoAgeZES(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.QuoAgeZESColumn), dt740_046.QuoAgeZESColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CredACEInn() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.CredACEInnColumn), dt740_046.CredACEInnColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' CredACEInn and QuoCredACEInn are written independently. Nothing in the setter
                ' derives one from the other.
                MyBase.SetField(Me.Item(dt740_046.CredACEInnColumn), value, dt740_046.CredACEInnColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CredACEInn(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.CredACEInnColumn), dt740_046.CredACEInnColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoCredACEInn() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.QuoCredACEInnColumn), dt740_046.QuoCredACEInnColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(dt740_046.QuoCredACEInnColumn), value, dt740_046.QuoCredACEInnColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoCredACEInn(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.QuoCredACEInnColumn), dt740_046.QuoCredACEInnColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RecAgeZES() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.RecAgeZESColumn), dt740_046.RecAgeZESColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(dt740_046.RecAgeZESColumn), value, dt740_046.RecAgeZESColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RecAgeZES(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.RecAgeZESColumn), dt740_046.RecAgeZESColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoRecAgeZES() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.QuoRecAgeZESColumn), dt740_046.QuoRecAgeZESColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(dt740_046.QuoRecAgeZESColumn), value, dt740_046.QuoRecAgeZESColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoRecAgeZES(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.QuoRecAgeZESColumn), dt740_046.QuoRecAgeZESColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RedImpSostCPB() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.RedImpSostCPBColumn), dt740_046.RedImpSostCPBColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' The CPB Long setters follow the same SetField call with no extra check, like the
                ' other Long columns.
                MyBase.SetField(Me.Item(dt740_046.RedImpSostCPBColumn), value, dt740_046.RedImpSostCPBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RedImpSostCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.RedImpSostCPBColumn), dt740_046.RedImpSostCPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpSostCPB() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.ImpSostCPBColumn), dt740_046.ImpSostCPBColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(dt740_046.ImpSostCPBColumn), value, dt740_046.ImpSostCPBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSostCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.ImpSostCPBColumn), dt740_046.ImpSostCPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RedEffettivoCPB() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.RedEffettivoCPBColumn), dt740_046.RedEffettivoCPBColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(dt740_046.RedEffettivoCPBColumn), value, dt740_046.RedEffettivoCPBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RedEffettivoCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.RedEffettivoCPBColumn), dt740_046.RedEffettivoCPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SogliaCPB() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.SogliaCPBColumn), dt740_046.SogliaCPBColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(dt740_046.SogliaCPBColumn), value, dt740_046.SogliaCPBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SogliaCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.SogliaCPBColumn), dt740_046.SogliaCPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerditaCPB() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.PerditaCPBColumn), dt740_046.PerditaCPBColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(dt740_046.PerditaCPBColumn), value, dt740_046.PerditaCPBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerditaCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.PerditaCPBColumn), dt740_046.PerditaCPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property MaggAccCPB() As Decimal
            Get
                ' MaggAccCPB is one of the three Decimal properties, so fractional values survive
                ' the round trip through the cell.
                Return MyBase.GetFieldDec(Me.Item(dt740_046.MaggAccCPBColumn), dt740_046.MaggAccCPBColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me.Item(dt740_046.MaggAccCPBColumn), value, dt740_046.MaggAccCPBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property MaggAccCPB(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(dt740_046.MaggAccCPBColumn), dt740_046.MaggAccCPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoRedImpSostCPB() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.QuoRedImpSostCPBColumn), dt740_046.QuoRedImpSostCPBColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(dt740_046.QuoRedImpSostCPBColumn), value, dt740_046.QuoRedImpSostCPBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoRedImpSostCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.QuoRedImpSostCPBColumn), dt740_046.QuoRedImpSostCPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoImpSostCPB() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.QuoImpSostCPBColumn), dt740_046.QuoImpSostCPBColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(dt740_046.QuoImpSostCPBColumn), value, dt740_046.QuoImpSostCPBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoImpSostCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.QuoImpSostCPBColumn), dt740_046.QuoImpSostCPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoRedEffettivoCPB() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.QuoRedEffettivoCPBColumn), dt740_046.QuoRedEffettivoCPBColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(dt740_046.QuoRedEffettivoCPBColumn), value, dt740_046.QuoRedEffettivoCPBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoRedEffettivoCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.QuoRedEffettivoCPBColumn), dt740_046.QuoRedEffettivoCPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoSogliaCPB() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.QuoSogliaCPBColumn), dt740_046.QuoSogliaCPBColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(dt740_046.QuoSogliaCPBColumn), value, dt740_046.QuoSogliaCPBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoSogliaCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.QuoSogliaCPBColumn), dt740_046.QuoSogliaCPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoPerditaCPB() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.QuoPerditaCPBColumn), dt740_046.QuoPerditaCPBColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(dt740_046.QuoPerditaCPBColumn), value, dt740_046.QuoPerditaCPBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoPerditaCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.QuoPerditaCPBColumn), dt740_046.QuoPerditaCPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoMaggAccCPB() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(dt740_046.QuoMaggAccCPBColumn), dt740_046.QuoMaggAccCPBColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                ' Writes the Decimal QuoMaggAccCPB cell. MaggAccCPB keeps its own value.
                MyBase.SetField(Me.Item(dt740_046.QuoMaggAccCPBColumn), value, dt740_046.QuoMaggAccCPBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoMaggAccCPB(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(dt740_046.QuoMaggAccCPBColumn), dt740_046.QuoMaggAccCPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AccRedEffettivoCPB() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.AccRedEffettivoCPBColumn), dt740_046.AccRedEffettivoCPBColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' AccRedEffettivoCPB and AccQuoRedEffettCPB are separate Long cells, and each is
                ' set through its own property.
                MyBase.SetField(Me.Item(dt740_046.AccRedEffettivoCPBColumn), value, dt740_046.AccRedEffettivoCPBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AccRedEffettivoCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.AccRedEffettivoCPBColumn), dt740_046.AccRedEffettivoCPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AccQuoRedEffettCPB() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.AccQuoRedEffettCPBColumn), dt740_046.AccQuoRedEffettCPBColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(dt740_046.AccQuoRedEffettCPBColumn), value, dt740_046.AccQuoRedEffettCPBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AccQuoRedEffettCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_046.AccQuoRedEffettCPBColumn), dt740_046.AccQuoRedEffettCPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As String
            Get
                ' Sys_NumArc is the last key column. Changing it on a row in the table is checked
                ' against the four-column key just as the other key setters are.
                Return MyBase.GetFieldString(Me.Item(dt740_046.Sys_NumArcColumn), dt740_046.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dt740_046.Sys_NumArcColumn), value, dt740_046.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                ' Sys_Identity is filled when New_740_046Row creates the row. The setter can
                ' overwrite it, and a number already used by another row is not rejected, because
                ' Sys_Identity is outside the unique constraint.
                Return MyBase.GetFieldInt(Me.Item(dt740_046.Sys_IdentityColumn), dt740_046.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(Me.Item(dt740_046.Sys_IdentityColumn), value, dt740_046.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                ' GetFieldInt reads the Integer column that must hold a value before the row is
                ' added.
                Return MyBase.GetFieldInt(Me.Item(dt740_046.Sys_NumDicColumn), dt740_046.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' Setting Sys_NumDic before Add_740_046Row is what lets the row pass the column's
                ' non-null rule.
                MyBase.SetField(Me.Item(dt740_046.Sys_NumDicColumn), value, dt740_046.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class
End Class
