' Defines a typed DataSet holding one table named 740_058, with that table's class nested inside
' it. The dataset either builds the table from scratch through InitClass or, when deserialized,
' rebuilds it from a stored XML schema string and then rebinds its cached field through InitVars.
' Every path that creates or replaces the table (the default constructor, the serialization
' constructor and Clone) ends with dt740_058 assigned, and the _740_058 property and
' GetTabellaByType rely on that. The nested table class declares one DataColumn field per column
' and, in each constructor, sets the database, schema, ordering and program namespace properties
' it inherits.
Imports System
Imports System.Collections
Imports System.Data
Imports System.Data.SqlTypes
Imports System.Runtime.Serialization

Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Partial Public Class ds740_058
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    ''' <summary>
    ''' Cached typed reference to the table in Tables. It is valid only after InitClass or InitVars
    ''' has run, and it stays Nothing when a deserialized schema contained no 740_058 table.
    ''' </summary>
    Private dt740_058 As _740_058DataTable



#Region " COSTRUTTORI "
    ' Costrutor (standard)
    Public Sub New()
        MyBase.New()
        ' InitClass assigns dt740_058 directly, so the default path needs no InitVars call.
        InitClass()
    End Sub


    ' Costruttore con serializzazione (solo x Serializzazione)
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()
        ' CStr of a missing or Nothing value yields Nothing, so the check below picks between
        ' rebuilding from the schema and building from scratch.
        Dim schema As String = CStr(info.GetValue("XmlSchema", GetType(String)))

        If Not schema Is Nothing Then
            ' Scratch dataset used only to parse the schema. Its tables reach this instance
            ' through the typed wrapper and the Merge below.
            Dim ds As New DataSet()

            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New IO.StringReader(schema)))

            ' The lookup uses the literal table name, which must match the name the table's
            ' default constructor passes to its base. If the name is absent, no typed table is
            ' added and InitVars later leaves the field Nothing.
            If Not ds.Tables("740_058") Is Nothing Then Me.Tables.Add(New _740_058DataTable(ds.Tables("740_058")))
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints

            ' Merge matches tables by name, so MissingSchemaAction.Add gives the typed table the
            ' columns it lacks (its wrapper copied only the name). Any other tables in the schema
            ' are added as plain DataTables. The False argument means existing values are not
            ' preserved over incoming ones.
            Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must run after Merge so the field and the table's own bindings see the final column
            ' set.
            InitVars()
        Else
            ' With no schema entry, fall back to the same table construction as the default
            ' constructor.
            InitClass()
        End If

        ' Runs after either branch, so the table set is already in place when the base applies the
        ' serialized data.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds dt740_058 by looking the table up by name. CType throws InvalidCastException if a
    ''' table of that name exists but is a plain DataTable rather than _740_058DataTable. The
    ''' table's own InitVars runs only when the lookup found something.
    ''' </summary>
    Friend Sub InitVars()

        dt740_058 = CType(Tables("740_058"), _740_058DataTable)
        If Not dt740_058 Is Nothing Then dt740_058.InitVars()

    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds740_058"
        ' With constraints enforced, row changes that break a table constraint raise an exception
        ' instead of being accepted.
        Me.EnforceConstraints = True

        ' Creazione tabella 740_058
        dt740_058 = New _740_058DataTable()
        Me.Tables.Add(dt740_058)
    End Sub
#End Region

#Region " SERIALIZZAZIONE "
    ' * Override metodi per la serializzazione
    ' * delle tabelle, inibita per
    ' * ottimizzare lo stream.
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' The deserialization constructor rebuilds tables from the XmlSchema entry, not from the
        ' Tables property, so nothing here depends on that property being written.
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' InitClass creates no relations, so none are lost by skipping them.
        Return False
    End Function
#End Region

#Region " GET TABELLA "
    ''' <summary>
    ''' Linear scan that returns the first table whose runtime type equals objtype exactly, or
    ''' Nothing if none matches. Subclasses do not match: GetType(_740_058DataTable) returns the
    ''' table, but GetType(DataTableBase) returns Nothing even though the table derives from it.
    ''' </summary>
    Public Overloads Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dt As DataTable

        For Each dt In Tables
            If Object.Equals(dt.GetType(), objtype) Then Return CType(dt, DataTableBase)
        Next

        Return Nothing
    End Function
#End Region

#Region " PROPERTY TABELLE "
    Public ReadOnly Property _740_058() As _740_058DataTable
        Get
            ' Returns the cached field with no lookup, so after a Tables change outside InitClass
            ' or InitVars it can be stale until InitVars runs.
            Return dt740_058
        End Get
    End Property
#End Region

#Region " CLONE "
    Public Overrides Function Clone() As DataSet
        ' The cast relies on the base clone producing an instance of this derived type.
        Dim cln As ds740_058 = CType(MyBase.Clone, ds740_058)

        ' Without this call the clone's dt740_058 would not point at the clone's own table, and
        ' its _740_058 property would return a wrong or empty reference.
        cln.InitVars()
        Return cln
    End Function
#End Region
 
#Region " classe _740_058DataTable "
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _740_058DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Column references held by the table, one per column. The constructors shown here assign
        ''' none of them.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcForzaQuadro As DataColumn
        Private dcCalc_LM As DataColumn
        Private dcImpresa As DataColumn
        Private dcAutonomo As DataColumn
        Private dcImpFamBar As DataColumn
        Private dcBarCon As DataColumn
        Private dcPerPart As DataColumn
        Private dcNumMod As DataColumn
        Private dcLM1 As DataColumn
        Private dcLM2 As DataColumn
        Private dcLM3 As DataColumn
        Private dcLM4 As DataColumn
        Private dcLM5_L208 As DataColumn
        Private dcLM5_Comma8 As DataColumn
        Private dcLM5_Comma9 As DataColumn
        Private dcLM5_Comma10 As DataColumn
        Private dcLM5 As DataColumn
        Private dcLM6 As DataColumn
        Private dcLM7c1 As DataColumn
        Private dcLM7c2 As DataColumn
        Private dcLM8 As DataColumn
        Private dcLM9c1 As DataColumn
        Private dcLM9c2 As DataColumn
        Private dcLM9c3 As DataColumn
        Private dcLM10 As DataColumn
        Private dcLM11 As DataColumn
        Private dcLM1DatCesAtt As DataColumn
        Private dcDesAt As DataColumn
        Private dcLM3DaUnicoOld As DataColumn
        Private dcLM3DaContab As DataColumn
        Private dcLM5_AltCompNeg As DataColumn
        Private dcLM06_PerdIll As DataColumn
        Private dcLM07_Flag As DataColumn
        Private dcLM07_IVS As DataColumn
        Private dcLM07_Altri As DataColumn
        Private dcCessazioneCPB As DataColumn
        Private dcDecadenzaCPB As DataColumn
        Private dcLM21c1 As DataColumn
        Private dcLM21c2 As DataColumn
        Private dcLM21c3 As DataColumn
        Private dcLM21c4 As DataColumn
        Private dcLM22c1 As DataColumn
        Private dcLM22c2 As DataColumn
        Private dcLM22c3 As DataColumn
        Private dcLM22c4 As DataColumn
        Private dcLM22c5 As DataColumn
        Private dcLM22LavAutImp As DataColumn
        Private dcLM22Casi As DataColumn
        Private dcLM23c1 As DataColumn
        Private dcLM23c2 As DataColumn
        Private dcLM23c3 As DataColumn
        Private dcLM23c4 As DataColumn
        Private dcLM23c5 As DataColumn
        Private dcLM23LavAutImp As DataColumn
        Private dcLM23Casi As DataColumn
        Private dcLM24c1 As DataColumn
        Private dcLM24c2 As DataColumn
        Private dcLM24c3 As DataColumn
        Private dcLM24c4 As DataColumn
        Private dcLM24c5 As DataColumn
        Private dcLM24LavAutImp As DataColumn
        Private dcLM24Casi As DataColumn
        Private dcLM25c1 As DataColumn
        Private dcLM25c2 As DataColumn
        Private dcLM25c3 As DataColumn
        Private dcLM25c4 As DataColumn
        Private dcLM25c5 As DataColumn
        Private dcLM25LavAutImp As DataColumn
        Private dcLM25Casi As DataColumn
        Private dcLM26c1 As DataColumn
        Private dcLM26c2 As DataColumn
        Private dcLM26c3 As DataColumn
        Private dcLM26c4 As DataColumn
        Private dcLM26c5 As DataColumn
        Private dcLM26LavAutImp As DataColumn
        Private dcLM26Casi As DataColumn
        Private dcLM27c1 As DataColumn
        Private dcLM27c2 As DataColumn
        Private dcLM27c3 As DataColumn
        Private dcLM27c4 As DataColumn
        Private dcLM27c5 As DataColumn
        Private dcLM27LavAutImp As DataColumn
        Private dcLM27Casi As DataColumn
        Private dcLM32c1 As DataColumn
        Private dcLM32c2 As DataColumn
        Private dcLM32c3 As DataColumn
        Private dcLM33c1 As DataColumn
        Private dcLM34c1 As DataColumn
        Private dcLM34c2 As DataColumn
        Private dcLM34c3 As DataColumn
        Private dcLM35c1 As DataColumn
        Private dcLM35c2 As DataColumn
        Private dcLM36 As DataColumn
        Private dcLM37c1 As DataColumn
        Private dcLM37c2 As DataColumn
        Private dcLM37c3 As DataColumn
        Private dcLM37c4 As DataColumn
        Private dcLM37c5 As DataColumn
        Private dcLM38 As DataColumn
        Private dcLM39c1 As DataColumn
        Private dcLM39 As DataColumn
        Private dcImpresa_II As DataColumn
        Private dcAutonomo_II As DataColumn
        Private dcImpFamBar_II As DataColumn
        Private dcLM22Categ As DataColumn
        Private dcLM23Categ As DataColumn
        Private dcLM24Categ As DataColumn
        Private dcLM25Categ As DataColumn
        Private dcLM26Categ As DataColumn
        Private dcLM27Categ As DataColumn
        Private dcLM34c3Flag As DataColumn
        Private dcLM35_AltContr As DataColumn
        Private dcLM35_CalcContrIVS As DataColumn
        Private dcLM35_ContrIVS As DataColumn
        Private dcNumModSezII As DataColumn
        Private dcLM63_PFAnnoPrec As DataColumn
        Private dcLM34_PFAnnoPrec As DataColumn
        Private dcApplicaTass_PFPrecF As DataColumn
        Private dcApplicaTass_PFPrec As DataColumn
        ''' <summary>
        ''' LM40 columns come in numbered variants, and several numbers are absent from the plain
        ''' series (14, 18, 19 among them). The _Man and _Calc companions below do not mirror it one
        ''' to one.
        ''' </summary>
        Private dcLM40c1 As DataColumn
        Private dcLM40c2 As DataColumn
        Private dcLM40c3 As DataColumn
        Private dcLM40c4 As DataColumn
        Private dcLM40c5 As DataColumn
        Private dcLM40c6 As DataColumn
        Private dcLM40c7 As DataColumn
        Private dcLM40c8 As DataColumn
        Private dcLM40c9 As DataColumn
        Private dcLM40c10 As DataColumn
        Private dcLM40c11 As DataColumn
        Private dcLM40c12 As DataColumn
        Private dcLM40c13 As DataColumn
        Private dcLM40c15 As DataColumn
        Private dcLM40c16 As DataColumn
        Private dcLM40c17 As DataColumn
        Private dcLM40c20 As DataColumn
        Private dcLM40c21 As DataColumn
        Private dcLM40c22 As DataColumn
        Private dcLM40c23 As DataColumn
        Private dcLM40c40 As DataColumn
        Private dcLM40c41 As DataColumn
        ''' <summary>
        ''' Companion columns for LM40 entries. Most numbers have a _Man and a _Calc pair, c18 and
        ''' c19 have only _Man, and c1 and c2 add _DaCR (with c2 also having _DaCE).
        ''' </summary>
        Private dcLM40c1_DaCR As DataColumn
        Private dcLM40c2_Man As DataColumn
        Private dcLM40c2_DaCR As DataColumn
        Private dcLM40c2_DaCE As DataColumn
        Private dcLM40c4_Man As DataColumn
        Private dcLM40c4_Calc As DataColumn
        Private dcLM40c5_Man As DataColumn
        Private dcLM40c5_Calc As DataColumn
        Private dcLM40c6_Man As DataColumn
        Private dcLM40c6_Calc As DataColumn
        Private dcLM40c7_Man As DataColumn
        Private dcLM40c7_Calc As DataColumn
        Private dcLM40c8_Man As DataColumn
        Private dcLM40c8_Calc As DataColumn
        Private dcLM40c9_Man As DataColumn
        Private dcLM40c9_Calc As DataColumn
        Private dcLM40c10_Man As DataColumn
        Private dcLM40c10_Calc As DataColumn
        Private dcLM40c11_Man As DataColumn
        Private dcLM40c11_Calc As DataColumn
        Private dcLM40c12_Man As DataColumn
        Private dcLM40c12_Calc As DataColumn
        Private dcLM40c13_Man As DataColumn
        Private dcLM40c13_Calc As DataColumn
        Private dcLM40c14_Man As DataColumn
        Private dcLM40c14_Calc As DataColumn
        Private dcLM40c15_Man As DataColumn
        Private dcLM40c15_Calc As DataColumn
        Private dcLM40c16_Man As DataColumn
        Private dcLM40c16_Calc As DataColumn
        Private dcLM40c17_Man As DataColumn
        Private dcLM40c17_Calc As DataColumn
        Private dcLM40c18_Man As DataColumn
        Private dcLM40c19_Man As DataColumn
        Private dcLM40c20_Man As DataColumn
        Private dcLM40c20_Calc As DataColumn
        Private dcLM40c21_Man As DataColumn
        Private dcLM40c21_Calc As DataColumn
        Private dcLM40c22_Man As DataColumn
        Private dcLM40c22_Calc As DataColumn
        Private dcLM40c23_Man As DataColumn
        Private dcLM40c23_Calc As DataColumn
        Private dcLM40c40_Man As DataColumn
        Private dcLM40c40_Calc As DataColumn
        Private dcLM41DaRS33 As DataColumn
        Private dcLM41DaRS40 As DataColumn
        Private dcFlagLM41 As DataColumn
        Private dcLM41 As DataColumn
        Private dcLM42 As DataColumn
        Private dcLM43 As DataColumn
        Private dcLM44 As DataColumn
        Private dcLM45c1 As DataColumn
        Private dcLM45c2 As DataColumn
        Private dcLM46 As DataColumn
        Private dcLM47 As DataColumn
        Private dcLM48 As DataColumn
        Private dcLM49 As DataColumn
        Private dcContrIVSPrec As DataColumn
        Private dcQuoteCollNew As DataColumn
        Private dcQuoteColl As DataColumn
        Private dcLM_Sogg As DataColumn
        Private dcLM_ArtComm_Calc As DataColumn
        Private dcLM_ArtComm As DataColumn
        Private dcLM_Profess_Calc As DataColumn
        Private dcLM_Profess As DataColumn
        Private dcLM_CassaPrev As DataColumn
        Private dcCalcSezRS As DataColumn
        Private dcNumModUti As DataColumn
        Private dcTotUtiDistr As DataColumn
        Private dcTotCreImpRedd As DataColumn
        Private dcTotCreImpUtDis As DataColumn
        Private dcTotAccCeduto As DataColumn
        Private dcNumS23 As DataColumn
        ''' <summary>
        ''' Columns with the _Ires suffix repeat selected LM entries as a separate set, and those
        ''' marked _II_Ires repeat a subset again.
        ''' </summary>
        Private dcLM08_Ires As DataColumn
        Private dcLM9c1_Ires As DataColumn
        Private dcLM9c2_Ires As DataColumn
        Private dcLM9c3_Ires As DataColumn
        Private dcLM10_Ires As DataColumn
        Private dcLM11_Ires As DataColumn
        Private dcLM36_Ires As DataColumn
        Private dcLM37c4_Ires As DataColumn
        Private dcLM37c5_Ires As DataColumn
        Private dcLM37c6_Ires As DataColumn
        Private dcLM38_Ires As DataColumn
        Private dcLM39_Ires As DataColumn
        Private dcLM40c5_Ires As DataColumn
        Private dcLM41_Ires As DataColumn
        Private dcLM42_Ires As DataColumn
        Private dcLM36_II_Ires As DataColumn
        Private dcLM37c4_II_Ires As DataColumn
        Private dcLM37c5_II_Ires As DataColumn
        Private dcLM37c6_II_Ires As DataColumn
        Private dcLM38_II_Ires As DataColumn
        Private dcLM39_II_Ires As DataColumn
        Private dcLM37c3Flag As DataColumn
        Private dcLM37c4Flag As DataColumn
        Private dcLM37c4Flag_Ires As DataColumn
        Private dcLM37c5Flag_Ires As DataColumn
        Private dcLM37c4Flag_II_Ires As DataColumn
        Private dcLM37c5Flag_II_Ires As DataColumn
        Private dcLM40c24 As DataColumn
        Private dcLM40c24_Man As DataColumn
        Private dcLM40c24_Calc As DataColumn
        Private dcLM34c1Flag As DataColumn
        Private dcLM34c2Flag As DataColumn
        Private dcLM40c14ContrUnif As DataColumn
        Private dcLM_Tipologia As DataColumn
        Private dcLM_PSDilett_Calc As DataColumn
        Private dcLM_PSDilett As DataColumn
        Private dcLM_CPprof_Calc As DataColumn
        Private dcLM_CPprof As DataColumn
        Private dcLM_PSDilettIII_Calc As DataColumn
        Private dcLM_PSDilettIII As DataColumn
        ''' <summary>
        ''' Columns prefixed Sys_, declared after all the data columns.
        ''' </summary>
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn



#Region " COSTRUTTORI "
        Friend Sub New()
            ' The name passed here is the key ds740_058 uses in Tables lookups and in the schema
            ' check during deserialization, so renaming it breaks both.
            MyBase.New("740_058")
            InitClass()

            ' ** Gestione nomi database, tabella, schema e soggetto nel caso di tabella standard ** 
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            ' **********************************
            Me.ProgramNs = "daltadex"

        End Sub


        Friend Sub New(ByVal table As DataTable)
            ' Takes only the source table's name and calls no InitClass, so this instance starts
            ' without the source's columns. In the deserialization path, the Merge that follows
            ' supplies them.
            MyBase.New(table.TableName)
            ' ** Gestione nomi database, tabella, schema e soggetto nel caso di tabella standard ** 
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            ' **********************************
            Me.ProgramNs = "daltadex"

        End Sub


#End Region


    End Class

#End Region

End Class
