' Defines a serializable typed DataSet holding one table named 740_696, plus the nested table
' class that keeps one cached DataColumn reference per column of that table. A new instance
' creates the table through InitClass. A deserialized instance rebuilds the table from the
' XmlSchema string in the serialization info, merges in the schema's columns, and then rebinds the
' cached fields through the two InitVars methods. The dataset's dt740_696 field and the table's
' column fields are shared state, so InitVars must refresh them whenever the Tables collection is
' rebuilt, as happens after deserialization or Clone. Both table constructors assign the same
' fixed values to the base-class properties.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Xml
Imports System.Diagnostics

<System.Serializable(), _
 DebuggerStepThrough()> _
Partial Public Class ds740_696
    Inherits DataSetBase
#Region "inizializzazione delle variabili"
    ''' <summary>
    ''' Typed shortcut to the table registered under the name 740_696. It is set by InitClass or
    ''' InitVars, and the _740_696 property returns it as is, so it is Nothing if the table was
    ''' never added.
    ''' </summary>
    Private dt740_696 As _740_696DataTable
#End Region
    ''' <summary>
    ''' The normal creation path builds the single table directly. No schema or merge step is
    ''' involved, so the column fields are bound only by the table's own setup.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub
#Region "DataSet Serialization"
    ''' <summary>
    ''' This is the deserialization path. It rebuilds the table layout from the stored schema first
    ''' and only then loads the serialized content. Running those two steps in the other order would
    ''' leave the data with no typed table to land in.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' prendi le serializzazioni dei dataset [bloccante+figli]
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        ' When the info carries a schema, the layout comes from that schema. When it does not, the
        ' constructor falls back to the same fresh setup used by the parameterless constructor.
        If (Not (strSchema) Is Nothing) Then
            Dim ds As New DataSet()
            ' ReadXmlSchema loads only structure (tables, columns, constraints) into the temporary
            ' dataset, so ds has no rows at this point.
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' Only the table named 740_696 is replaced by the typed class. Any other table in the
            ' schema is not added here; it arrives as a plain DataTable through the Merge below.
            If (Not (ds.Tables("740_696")) Is Nothing) Then
                ' The copying constructor takes only the table name from the schema table, not its
                ' columns. The columns are attached afterwards by Merge, which matches tables by
                ' name.
                Me.Tables.Add(New _740_696DataTable(ds.Tables("740_696")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With MissingSchemaAction.Add, Merge adds every column and table from ds that this
            ' dataset lacks, which fills in the typed table created above. Because ds holds no
            ' rows, only schema is merged, and the False for preserveChanges has no rows to act
            ' on.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' This must run after Merge. The column lookups inside the table's InitVars find only
            ' the columns that Merge has already added; any column not yet present would leave its
            ' field Nothing.
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        ' Reads the serialized content into the tables now in place. It relies on the table named
        ' 740_696 already existing as the typed class.
        Me.GetSerializationData(info, context)
    End Sub
#End Region
#Region "inizialize funzioni per DataTable"
    ''' <summary>
    ''' Rebinds the typed field to whatever table currently sits under the name 740_696, then lets
    ''' that table rebind its column fields. If no such table exists, the field becomes Nothing and
    ''' the column step is skipped.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt740_696 = CType(MyBase.Tables("740_696"), _740_696DataTable)
        If Not Me.dt740_696 Is Nothing Then
            Me.dt740_696.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Sets up a fresh instance. The table is added to the base Tables collection so that
    ''' name-based lookups such as the one in InitVars find the same object held in dt740_696.
    ''' </summary>
    Private Sub InitClass()
        MyBase.DataSetName = "ds740_696"
        ' With constraints enforced, unique and foreign-key rules in the table are checked as rows
        ' change rather than deferred.
        MyBase.EnforceConstraints = True
        Me.dt740_696 = New _740_696DataTable()
        MyBase.Tables.Add(Me.dt740_696)
    End Sub

    ''' <summary>
    ''' Returning False stops the Tables collection from being persisted as a property of its own.
    ''' For this class, the table layout is rebuilt from the XmlSchema entry read in the
    ''' deserialization constructor.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Relations are likewise not persisted as a separate property; they are whatever the schema
    ''' and the Merge reproduce.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
#End Region

    ''' <summary>
    ''' Performs a linear scan over the Tables collection and returns the first table whose runtime
    ''' type is exactly objtype; a base or derived type does not match. For example,
    ''' GetType(_740_696DataTable) returns the single typed table, while GetType(DataTableBase)
    ''' returns Nothing because no table's runtime type is that exact class.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        For Each tbl As DataTable In Me.Tables
            ' Uses the shared Object.Equals on the two Type objects. Each runtime type has one
            ' Type instance, so this is an exact type comparison.
            If Equals(tbl.GetType, objtype) Then
                Return CType(tbl, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Exposes the cached field without looking up the table again. Callers receive Nothing when
    ''' the dataset was deserialized from a schema that lacked the table.
    ''' </summary>
    Public ReadOnly Property _740_696() As _740_696DataTable
        Get
            Return Me.dt740_696
        End Get
    End Property

    ''' <summary>
    ''' After the base class copies the structure, the clone's cached table and column fields are
    ''' rebound to the clone's own Tables collection. This lets the typed property and column fields
    ''' of the copy work on the copy's table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        ' The cast assumes the base Clone produces an instance of this same runtime type.
        Dim cln As ds740_696 = CType(MyBase.Clone, ds740_696)
        cln.InitVars()
        Return cln
    End Function

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <DebuggerStepThrough()>
    Partial Public Class _740_696DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
#Region "definizione delle colonne delle tabelle di appoggio e copia"
        ''' <summary>
        ''' Cached column references that InitVars fills by name lookup. Each field stays Nothing
        ''' when the table has no column with exactly that name, so callers reading these fields
        ''' must be able to handle Nothing.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalcolo As DataColumn
        Private dcCodOnere As DataColumn
        Private dcOnereDic As DataColumn
        Private dcOnereSpe As DataColumn
        Private dcAltriOneri As DataColumn
        Private dcAltriOneriSC As DataColumn
        Private dcDetr36RK As DataColumn
        Private dcBarCost As DataColumn
        Private dcCostRK As DataColumn
        Private dcOneri41RK As DataColumn
        Private dcOneri22RK As DataColumn
        Private dcOneri23RK As DataColumn
        Private dcOneri24RK As DataColumn
        Private dcOneri26RK As DataColumn
        Private dcOneri27RK As DataColumn
        Private dcTotaleSpet As DataColumn
        Private dcRettaFiglio As DataColumn
        Private dcPercRettaFiglio As DataColumn
        Private dcCodFisFiglio As DataColumn
        Private dcDatNasFiglio As DataColumn
        Private dcCopyTipo As DataColumn
        Private dcSpeseInt As DataColumn
        Private dcAliSpeInt As DataColumn
        Private dcCalcEC18 As DataColumn
        Private dcTotaleSpesa As DataColumn
        Private dcAliquota As DataColumn
        Private dcTotaleSpesa_2 As DataColumn
        Private dcAliquota_2 As DataColumn
        Private dcTotaleSpesa_3 As DataColumn
        Private dcAliquota_3 As DataColumn
        Private dcTotaleSpesa_4 As DataColumn
        Private dcAliquota_4 As DataColumn
        Private dcTotaleSpesa_5 As DataColumn
        Private dcAliquota_5 As DataColumn
        Private dcBar50 As DataColumn
        Private dcDetr50RK As DataColumn
        Private dcP8RO As DataColumn
        Private dcP8CalcTotInt As DataColumn
        Private dcP8NoAbPrinc As DataColumn
        Private dcP8CostoAcqImmo As DataColumn
        Private dcP8CapitaleMutuo As DataColumn
        Private dcP8InteressiPagati As DataColumn
        Private dcP8OneriAccessori As DataColumn
        Private dcP8MutuoContr As DataColumn
        Private dcP8Man As DataColumn
        Private dcP8Ali As DataColumn
        Private dcP8_Calc As DataColumn
        Private dcP8BCalcTotInt As DataColumn
        Private dcP8BNoAbPrinc As DataColumn
        Private dcP8BCostoAcqImmo As DataColumn
        Private dcP8BCapitaleMutuo As DataColumn
        Private dcP8BInteressiPagati As DataColumn
        Private dcP8BOneriAccessori As DataColumn
        Private dcP8BMutuoContr As DataColumn
        Private dcP8BMan As DataColumn
        Private dcP8BAli As DataColumn
        Private dcP8B_Calc As DataColumn
        Private dcP8_NumIns As DataColumn
        Private dcP9RK As DataColumn
        Private dcCalcP9 As DataColumn
        Private dcP9IntPagati As DataColumn
        Private dcP9CapMuto As DataColumn
        Private dcP9SpRistr As DataColumn
        Private dcP9SpAnniPrec As DataColumn
        Private dcP9TotInt As DataColumn
        Private dcP9Oneri As DataColumn
        Private dcP9Ali As DataColumn
        Private dcP10IntPagati As DataColumn
        Private dcP10CapMuto As DataColumn
        Private dcP10SpRistr As DataColumn
        Private dcP10SpAnniPrec As DataColumn
        Private dcP10CapRimb As DataColumn
        Private dcP10CapNewMutuo As DataColumn
        Private dcP10Oneri As DataColumn
        Private dcCalcP10 As DataColumn
        Private dcP10TotInt As DataColumn
        Private dcP10Ali As DataColumn
        Private dcP10Calc As DataColumn
        Private dcP10Det As DataColumn
        Private dcP10BIntPagati As DataColumn
        Private dcP10BCapMuto As DataColumn
        Private dcP10BSpRistr As DataColumn
        Private dcP10BSpAnniPrec As DataColumn
        Private dcP10BCapRimb As DataColumn
        Private dcP10BCapNewMutuo As DataColumn
        Private dcP10BOneri As DataColumn
        Private dcCalcP10B As DataColumn
        Private dcP10BTotInt As DataColumn
        Private dcP10BAli As DataColumn
        Private dcP10BCalc As DataColumn
        Private dcP10BDet As DataColumn
        Private dcP10_NumIns As DataColumn
        Private dcP11RK As DataColumn
        Private dcP36PremiV As DataColumn
        Private dcP36ImportoDetr As DataColumn
        Private dcP38PremiD As DataColumn
        Private dcP38ImportoDetr As DataColumn
        Private dcP39PremiR As DataColumn
        Private dcP39ImportoDetr As DataColumn
        Private dcP14Spese As DataColumn
        Private dcP14Aliq As DataColumn
        Private dcP15Imp1 As DataColumn
        Private dcP15Perc1 As DataColumn
        Private dcP15Imp2 As DataColumn
        Private dcP15Perc2 As DataColumn
        Private dcOnereDic2041 As DataColumn
        Private dcOnereSpe2041 As DataColumn
        Private dcOneri2041RK As DataColumn
        Private dcProvenienza As DataColumn
        Private dcProCodFis As DataColumn
        Private dcProStato As DataColumn
        Private dcOneri20RK As DataColumn
        Private dcOneri42DaSC As DataColumn
        Private dcNumFam As DataColumn
        Private dcSpeMaxTeo As DataColumn
        Private dcCalcSpeMaxTeo As DataColumn
        Private dcP12SpesaFiglio As DataColumn
        Private dcP12Perc As DataColumn
        Private dcP12SpesaCFFiglio As DataColumn
        Private dcP16TotSpesa As DataColumn
        Private dcP16Perc As DataColumn
        Private dcP16CodFiscale As DataColumn
        Private dcP16DatNas As DataColumn
        Private dcSpeAccoIrpef As DataColumn
        Private dcOneri71RO As DataColumn
        Private dcOneri76RO As DataColumn
        Private dcP40TotSpesa As DataColumn
        Private dcP40Perc As DataColumn
        Private dcImportoxZoom As DataColumn
        Private dcSpesaDetraibile As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
#End Region
        ''' <summary>
        ''' Used by InitClass on the fresh-creation path. The table gets its fixed name here, its
        ''' own InitClass runs, and then the base-class settings are assigned.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_696")
            Me.InitClass()
            ' These five base-class values are repeated unchanged in the copying constructor
            ' below, so both construction paths end with identical settings. A change to one
            ' constructor needs the same change in the other.
            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Used on the deserialization path. Only the name of the given table is taken, and
        ''' InitClass is not called, so the new table starts without the schema's columns until the
        ''' dataset's Merge adds them.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            ' These assignments must match those in the parameterless constructor so that a
            ' deserialized table is indistinguishable in these settings from a newly built one.
            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub

#Region "inizializzazione delle variabili"
        ''' <summary>
        ''' Binds every cached column field by looking up its name in the current Columns
        ''' collection. It must run after the columns exist, as after the Merge in the dataset's
        ''' deserialization constructor or after Clone. Running it again simply overwrites each
        ''' field with the current lookup.
        ''' </summary>
        Friend Sub InitVars()
            ' The name given in each string must match the column name in the schema exactly. A
            ' lookup that finds no column returns Nothing instead of raising an error.
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcCalcolo = MyBase.Columns("Calcolo")
            Me.dcCodOnere = MyBase.Columns("CodOnere")
            Me.dcOnereDic = MyBase.Columns("OnereDic")
            Me.dcOnereSpe = MyBase.Columns("OnereSpe")
            Me.dcAltriOneri = MyBase.Columns("AltriOneri")
            Me.dcAltriOneriSC = MyBase.Columns("AltriOneriSC")
            Me.dcDetr36RK = MyBase.Columns("Detr36RK")
            Me.dcBarCost = MyBase.Columns("BarCost")
            Me.dcCostRK = MyBase.Columns("CostRK")
            Me.dcOneri41RK = MyBase.Columns("Oneri41RK")
            Me.dcOneri22RK = MyBase.Columns("Oneri22RK")
            Me.dcOneri23RK = MyBase.Columns("Oneri23RK")
            Me.dcOneri24RK = MyBase.Columns("Oneri24RK")
            Me.dcOneri26RK = MyBase.Columns("Oneri26RK")
            Me.dcOneri27RK = MyBase.Columns("Oneri27RK")
            Me.dcTotaleSpet = MyBase.Columns("TotaleSpet")
            Me.dcRettaFiglio = MyBase.Columns("RettaFiglio")
            Me.dcPercRettaFiglio = MyBase.Columns("PercRettaFiglio")
            Me.dcCodFisFiglio = MyBase.Columns("CodFisFiglio")
            Me.dcDatNasFiglio = MyBase.Columns("DatNasFiglio")
            Me.dcCopyTipo = MyBase.Columns("CopyTipo")
            Me.dcSpeseInt = MyBase.Columns("SpeseInt")
            Me.dcAliSpeInt = MyBase.Columns("AliSpeInt")
            Me.dcCalcEC18 = MyBase.Columns("CalcEC18")
            Me.dcTotaleSpesa = MyBase.Columns("TotaleSpesa")
            Me.dcAliquota = MyBase.Columns("Aliquota")
            Me.dcTotaleSpesa_2 = MyBase.Columns("TotaleSpesa_2")
            Me.dcAliquota_2 = MyBase.Columns("Aliquota_2")
            Me.dcTotaleSpesa_3 = MyBase.Columns("TotaleSpesa_3")
            Me.dcAliquota_3 = MyBase.Columns("Aliquota_3")
            Me.dcTotaleSpesa_4 = MyBase.Columns("TotaleSpesa_4")
            Me.dcAliquota_4 = MyBase.Columns("Aliquota_4")
            Me.dcTotaleSpesa_5 = MyBase.Columns("TotaleSpesa_5")
            Me.dcAliquota_5 = MyBase.Columns("Aliquota_5")
            Me.dcBar50 = MyBase.Columns("Bar50")
            Me.dcDetr50RK = MyBase.Columns("Detr50RK")
            Me.dcP8RO = MyBase.Columns("P8RO")
            Me.dcP8CalcTotInt = MyBase.Columns("P8CalcTotInt")
            Me.dcP8NoAbPrinc = MyBase.Columns("P8NoAbPrinc")
            Me.dcP8CostoAcqImmo = MyBase.Columns("P8CostoAcqImmo")
            Me.dcP8CapitaleMutuo = MyBase.Columns("P8CapitaleMutuo")
            Me.dcP8InteressiPagati = MyBase.Columns("P8InteressiPagati")
            Me.dcP8OneriAccessori = MyBase.Columns("P8OneriAccessori")
            Me.dcP8MutuoContr = MyBase.Columns("P8MutuoContr")
            Me.dcP8Man = MyBase.Columns("P8Man")
            Me.dcP8Ali = MyBase.Columns("P8Ali")
            Me.dcP8_Calc = MyBase.Columns("P8_Calc")
            Me.dcP8BCalcTotInt = MyBase.Columns("P8BCalcTotInt")
            Me.dcP8BNoAbPrinc = MyBase.Columns("P8BNoAbPrinc")
            Me.dcP8BCostoAcqImmo = MyBase.Columns("P8BCostoAcqImmo")
            Me.dcP8BCapitaleMutuo = MyBase.Columns("P8BCapitaleMutuo")
            Me.dcP8BInteressiPagati = MyBase.Columns("P8BInteressiPagati")
            Me.dcP8BOneriAccessori = MyBase.Columns("P8BOneriAccessori")
            Me.dcP8BMutuoContr = MyBase.Columns("P8BMutuoContr")
            Me.dcP8BMan = MyBase.Columns("P8BMan")
            Me.dcP8BAli = MyBase.Columns("P8BAli")
            Me.dcP8B_Calc = MyBase.Columns("P8B_Calc")
            Me.dcP8_NumIns = MyBase.Columns("P8_NumIns")
            Me.dcP9RK = MyBase.Columns("P9RK")
            Me.dcCalcP9 = MyBase.Columns("CalcP9")
            Me.dcP9IntPagati = MyBase.Columns("P9IntPagati")
            Me.dcP9CapMuto = MyBase.Columns("P9CapMuto")
            Me.dcP9SpRistr = MyBase.Columns("P9SpRistr")
            Me.dcP9SpAnniPrec = MyBase.Columns("P9SpAnniPrec")
            Me.dcP9TotInt = MyBase.Columns("P9TotInt")
            Me.dcP9Oneri = MyBase.Columns("P9Oneri")
            Me.dcP9Ali = MyBase.Columns("P9Ali")
            Me.dcP10IntPagati = MyBase.Columns("P10IntPagati")
            Me.dcP10CapMuto = MyBase.Columns("P10CapMuto")
            Me.dcP10SpRistr = MyBase.Columns("P10SpRistr")
            Me.dcP10SpAnniPrec = MyBase.Columns("P10SpAnniPrec")
            Me.dcP10CapRimb = MyBase.Columns("P10CapRimb")
            Me.dcP10CapNewMutuo = MyBase.Columns("P10CapNewMutuo")
            Me.dcP10Oneri = MyBase.Columns("P10Oneri")
            Me.dcCalcP10 = MyBase.Columns("CalcP10")
            Me.dcP10TotInt = MyBase.Columns("P10TotInt")
            Me.dcP10Ali = MyBase.Columns("P10Ali")
            Me.dcP10Calc = MyBase.Columns("P10Calc")
            Me.dcP10Det = MyBase.Columns("P10Det")
            Me.dcP10BIntPagati = MyBase.Columns("P10BIntPagati")
            Me.dcP10BCapMuto = MyBase.Columns("P10BCapMuto")
            Me.dcP10BSpRistr = MyBase.Columns("P10BSpRistr")
            Me.dcP10BSpAnniPrec = MyBase.Columns("P10BSpAnniPrec")
            Me.dcP10BCapRimb = MyBase.Columns("P10BCapRimb")
            Me.dcP10BCapNewMutuo = MyBase.Columns("P10BCapNewMutuo")
            Me.dcP10BOneri = MyBase.Columns("P10BOneri")
            Me.dcCalcP10B = MyBase.Columns("CalcP10B")
            Me.dcP10BTotInt = MyBase.Columns("P10BTotInt")
            Me.dcP10BAli = MyBase.Columns("P10BAli")
            Me.dcP10BCalc = MyBase.Columns("P10BCalc")
            Me.dcP10BDet = MyBase.Columns("P10BDet")
            Me.dcP10_NumIns = MyBase.Columns("P10_NumIns")
            Me.dcP11RK = MyBase.Columns("P11RK")
            Me.dcP36PremiV = MyBase.Columns("P36PremiV")
            Me.dcP36ImportoDetr = MyBase.Columns("P36ImportoDetr")
            Me.dcP38PremiD = MyBase.Columns("P38PremiD")
            Me.dcP38ImportoDetr = MyBase.Columns("P38ImportoDetr")
            Me.dcP39PremiR = MyBase.Columns("P39PremiR")
            Me.dcP39ImportoDetr = MyBase.Columns("P39ImportoDetr")
            Me.dcP14Spese = MyBase.Columns("P14Spese")
            Me.dcP14Aliq = MyBase.Columns("P14Aliq")
            Me.dcP15Imp1 = MyBase.Columns("P15Imp1")
            Me.dcP15Perc1 = MyBase.Columns("P15Perc1")
            Me.dcP15Imp2 = MyBase.Columns("P15Imp2")
            Me.dcP15Perc2 = MyBase.Columns("P15Perc2")
            Me.dcOnereDic2041 = MyBase.Columns("OnereDic2041")
            Me.dcOnereSpe2041 = MyBase.Columns("OnereSpe2041")
            Me.dcOneri2041RK = MyBase.Columns("Oneri2041RK")
            Me.dcProvenienza = MyBase.Columns("Provenienza")
            Me.dcProCodFis = MyBase.Columns("ProCodFis")
            Me.dcProStato = MyBase.Columns("ProStato")
            Me.dcOneri20RK = MyBase.Columns("Oneri20RK")
            Me.dcOneri42DaSC = MyBase.Columns("Oneri42DaSC")
            Me.dcNumFam = MyBase.Columns("NumFam")
            Me.dcSpeMaxTeo = MyBase.Columns("SpeMaxTeo")
            Me.dcCalcSpeMaxTeo = MyBase.Columns("CalcSpeMaxTeo")
            Me.dcP12SpesaFiglio = MyBase.Columns("P12SpesaFiglio")
            Me.dcP12Perc = MyBase.Columns("P12Perc")
            Me.dcP12SpesaCFFiglio = MyBase.Columns("P12SpesaCFFiglio")
            Me.dcP16TotSpesa = MyBase.Columns("P16TotSpesa")
            Me.dcP16Perc = MyBase.Columns("P16Perc")
            Me.dcP16CodFiscale = MyBase.Columns("P16CodFiscale")
            Me.dcP16DatNas = MyBase.Columns("P16DatNas")
            Me.dcSpeAccoIrpef = MyBase.Columns("SpeAccoIrpef")
            Me.dcOneri71RO = MyBase.Columns("Oneri71RO")
            Me.dcOneri76RO = MyBase.Columns("Oneri76RO")
            Me.dcP40TotSpesa = MyBase.Columns("P40TotSpesa")
            Me.dcP40Perc = MyBase.Columns("P40Perc")
            Me.dcImportoxZoom = MyBase.Columns("ImportoxZoom")
            Me.dcSpesaDetraibile = MyBase.Columns("SpesaDetraibile")
            ' The Sys_ columns are bound in the same way as every other column. If one of them is
            ' renamed in the schema, its field silently stays Nothing rather than causing a
            ' failure here.
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub
#End Region
    End Class

End Class
