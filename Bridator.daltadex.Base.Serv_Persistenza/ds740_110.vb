' Defines a typed DataSet that holds one typed table named "740_110". The nested table class keeps
' a DataColumn reference for each of its named columns. A new instance builds its table through
' InitClass. Deserialization with a schema rebuilds the table from the "XmlSchema" entry, merges
' that structure in and then restores the data. Both that path and Clone must call InitVars after
' the columns exist, because InitVars looks up the table and each column by name and caches the
' results in fields. The _740_110 property and GetTabellaByType are how callers reach the table.
<System.Serializable()> _
<System.Diagnostics.DebuggerStepThrough()> _
Partial Public Class ds740_110
    Inherits Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached typed reference to the table in Me.Tables. InitClass and InitVars set it, and the
    ''' _740_110 property returns it. It is Nothing when InitVars finds no table named "740_110".
    ''' </summary>
    Private dt740_110 As _740_110DataTable

    ''' <summary>
    ''' A fresh dataset gets its structure from InitClass, not from a schema, so it always contains
    ''' one typed table.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. SerializationInfo.GetValue throws a SerializationException if
    ''' no "XmlSchema" entry was stored, so this path expects that entry to exist, even if its value
    ''' is Nothing.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        ' With a schema, the structure comes from the stream. Without one, the dataset falls back
        ' to the same layout a new instance would have.
        If (Not (strSchema) Is Nothing) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table must be added before Merge. Merge then finds an existing table named
            ' "740_110" and adds the schema's columns to it. Otherwise Merge would add a plain
            ' DataTable, and the CType in InitVars would fail on it.
            If Not (ds.Tables("740_110") Is Nothing) Then
                ' The wrapping constructor copies only the table name from the schema table. Its
                ' columns are added later, by the Merge below.
                Me.Tables.Add(New _740_110DataTable(ds.Tables("740_110")))
            End If
            ' Name and EnforceConstraints follow the serialized schema instead of the defaults
            ' InitClass would set.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add makes Merge create every column and table the schema has
            ' that this dataset lacks. If the schema has no "740_110" table, Merge adds whatever
            ' tables it does have, and the typed field stays Nothing.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Binds the cached table and column fields only after Merge has created the columns.
            ' Run earlier, every column lookup would return Nothing.
            InitVars()
        Else
            InitClass()
        End If
        ' Restores the row data last, so the rows load into the structure built above.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the typed table field and then the table's column fields. Tables("740_110") returns
    ''' Nothing when the name is absent. CType throws if a table with that name exists but is not a
    ''' _740_110DataTable.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt740_110 = CType(Me.Tables("740_110"), _740_110DataTable)
        If Not (Me.dt740_110 Is Nothing) Then
            Me.dt740_110.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Default structure: a table created by the table's parameterless constructor, added under the
    ''' name it gives itself. This method does not call the table's InitVars.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds740_110"
        Me.EnforceConstraints = True
        Me.dt740_110 = New _740_110DataTable()
        Me.Tables.Add(Me.dt740_110)
    End Sub

    ''' <summary>
    ''' Returning False stops the Tables property from being persisted on its own. Structure and
    ''' data reach the other side through the schema entry and GetSerializationData instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Relations are excluded for the same reason as Tables. This class also defines no relations
    ''' of its own.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type is exactly objtype, or Nothing if there is none.
    ''' Subclasses do not match, because the test compares Type objects with Is and not by
    ''' assignability. Passing GetType(_740_110DataTable) returns the typed table. Passing
    ''' GetType(System.Data.DataTable) while a plain DataTable is present matches it, and the cast
    ''' to DataTableBase then throws an InvalidCastException.
    ''' </summary>
    Public Overloads Function GetTabellaByType(ByVal objtype As Type) As Framework.Base.Serv_DefBase.DataTableBase
        Dim dt As System.Data.DataTable

        For Each dt In Me.Tables
            If dt.GetType() Is objtype Then
                Return CType(dt, Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the field cached by InitClass or InitVars without searching Tables. It is Nothing
    ''' after schema deserialization when the schema had no "740_110" table.
    ''' </summary>
    Public ReadOnly Property _740_110() As _740_110DataTable
        Get
            Return Me.dt740_110
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies structure only, with no rows, and returns an object of this runtime
    ''' type, so the CType succeeds. InitVars then points the clone's cached fields at the clone's
    ''' own table and columns.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim obj As ds740_110
        obj = CType(MyBase.Clone, ds740_110)
        obj.InitVars()
        Return obj
    End Function


    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _740_110DataTable
        Inherits Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each of these fields holds one column of this table and is set only by InitVars, so all
        ''' of them are Nothing until InitVars runs. Any column the table lacks keeps its field at
        ''' Nothing. New columns need a field here and a matching lookup in InitVars, using the same
        ''' column name string.
        ''' </summary>
        Private dcFLAG As System.Data.DataColumn
        Private dcDatVar As System.Data.DataColumn
        Private dcOraVar As System.Data.DataColumn
        Private dcFlagEdit As System.Data.DataColumn
        Private dcChiavePadre As System.Data.DataColumn
        Private dcChiaveCustom As System.Data.DataColumn
        Private dcForza As System.Data.DataColumn
        Private dcCalc_D As System.Data.DataColumn
        Private dcNumMod As System.Data.DataColumn
        Private dcBarFam As System.Data.DataColumn
        Private dcBarCon As System.Data.DataColumn
        Private dcPerPar As System.Data.DataColumn
        Private dcD1D As System.Data.DataColumn
        Private dcD1C As System.Data.DataColumn
        Private dcD1_Agr As System.Data.DataColumn
        Private dcD1_Nor As System.Data.DataColumn
        Private dcD2D As System.Data.DataColumn
        Private dcD2C As System.Data.DataColumn
        Private dcD2_Agr As System.Data.DataColumn
        Private dcD2_Nor As System.Data.DataColumn
        Private dcD3D As System.Data.DataColumn
        Private dcD3C As System.Data.DataColumn
        Private dcD3_Agr As System.Data.DataColumn
        Private dcD3_Nor As System.Data.DataColumn
        Private dcD4D As System.Data.DataColumn
        Private dcD4C As System.Data.DataColumn
        Private dcD4_Agr As System.Data.DataColumn
        Private dcD4_Nor As System.Data.DataColumn
        Private dcD5D As System.Data.DataColumn
        Private dcD5C As System.Data.DataColumn
        Private dcD5_Agr As System.Data.DataColumn
        Private dcD5_Nor As System.Data.DataColumn
        Private dcD6D As System.Data.DataColumn
        Private dcD6C As System.Data.DataColumn
        Private dcD6_Agr As System.Data.DataColumn
        Private dcD6_Nor As System.Data.DataColumn
        Private dcTotD_D As System.Data.DataColumn
        Private dcTotD_C As System.Data.DataColumn
        Private dcTotDNor As System.Data.DataColumn
        Private dcNumCapi1 As System.Data.DataColumn
        Private dcNumCapiN1 As System.Data.DataColumn
        Private dcNumCapi2 As System.Data.DataColumn
        Private dcNumCapiN2 As System.Data.DataColumn
        Private dcNumCapi25 As System.Data.DataColumn
        Private dcNumCapiN25 As System.Data.DataColumn
        Private dcNumCapi3 As System.Data.DataColumn
        Private dcNumCapiN3 As System.Data.DataColumn
        Private dcNumCapi26 As System.Data.DataColumn
        Private dcNumCapiN26 As System.Data.DataColumn
        Private dcNumCapi4 As System.Data.DataColumn
        Private dcNumCapiN4 As System.Data.DataColumn
        Private dcNumCapi27 As System.Data.DataColumn
        Private dcNumCapiN27 As System.Data.DataColumn
        Private dcNumCapi5 As System.Data.DataColumn
        Private dcNumCapiN5 As System.Data.DataColumn
        Private dcNumCapi28 As System.Data.DataColumn
        Private dcNumCapiN28 As System.Data.DataColumn
        Private dcNumCapi6 As System.Data.DataColumn
        Private dcNumCapiN6 As System.Data.DataColumn
        Private dcNumCapi29 As System.Data.DataColumn
        Private dcNumCapiN29 As System.Data.DataColumn
        Private dcNumCapi7 As System.Data.DataColumn
        Private dcNumCapiN7 As System.Data.DataColumn
        Private dcNumCapi30 As System.Data.DataColumn
        Private dcNumCapiN30 As System.Data.DataColumn
        Private dcNumCapi8 As System.Data.DataColumn
        Private dcNumCapiN8 As System.Data.DataColumn
        Private dcNumCapi31 As System.Data.DataColumn
        Private dcNumCapiN31 As System.Data.DataColumn
        Private dcNumCapi9 As System.Data.DataColumn
        Private dcNumCapiN9 As System.Data.DataColumn
        Private dcNumCapi32 As System.Data.DataColumn
        Private dcNumCapiN32 As System.Data.DataColumn
        Private dcNumCapi10 As System.Data.DataColumn
        Private dcNumCapiN10 As System.Data.DataColumn
        Private dcNumCapi33 As System.Data.DataColumn
        Private dcNumCapiN33 As System.Data.DataColumn
        Private dcNumCapi11 As System.Data.DataColumn
        Private dcNumCapiN11 As System.Data.DataColumn
        Private dcNumCapi34 As System.Data.DataColumn
        Private dcNumCapiN34 As System.Data.DataColumn
        Private dcNumCapi12 As System.Data.DataColumn
        Private dcNumCapiN12 As System.Data.DataColumn
        Private dcNumCapi35 As System.Data.DataColumn
        Private dcNumCapiN35 As System.Data.DataColumn
        Private dcNumCapi13 As System.Data.DataColumn
        Private dcNumCapiN13 As System.Data.DataColumn
        Private dcNumCapi36 As System.Data.DataColumn
        Private dcNumCapiN36 As System.Data.DataColumn
        Private dcNumCapi14 As System.Data.DataColumn
        Private dcNumCapiN14 As System.Data.DataColumn
        Private dcNumCapi37 As System.Data.DataColumn
        Private dcNumCapiN37 As System.Data.DataColumn
        Private dcNumCapi15 As System.Data.DataColumn
        Private dcNumCapiN15 As System.Data.DataColumn
        Private dcNumCapi38 As System.Data.DataColumn
        Private dcNumCapiN38 As System.Data.DataColumn
        Private dcNumCapi16 As System.Data.DataColumn
        Private dcNumCapiN16 As System.Data.DataColumn
        Private dcNumCapi39 As System.Data.DataColumn
        Private dcNumCapiN39 As System.Data.DataColumn
        Private dcNumCapi17 As System.Data.DataColumn
        Private dcNumCapiN17 As System.Data.DataColumn
        Private dcNumCapi40 As System.Data.DataColumn
        Private dcNumCapiN40 As System.Data.DataColumn
        Private dcNumCapi18 As System.Data.DataColumn
        Private dcNumCapiN18 As System.Data.DataColumn
        Private dcNumCapi41 As System.Data.DataColumn
        Private dcNumCapiN41 As System.Data.DataColumn
        Private dcNumCapi19 As System.Data.DataColumn
        Private dcNumCapiN19 As System.Data.DataColumn
        Private dcNumCapi42 As System.Data.DataColumn
        Private dcNumCapiN42 As System.Data.DataColumn
        Private dcNumCapi20 As System.Data.DataColumn
        Private dcNumCapiN20 As System.Data.DataColumn
        Private dcNumCapi43 As System.Data.DataColumn
        Private dcNumCapiN43 As System.Data.DataColumn
        Private dcNumCapi21 As System.Data.DataColumn
        Private dcNumCapiN21 As System.Data.DataColumn
        Private dcNumCapi44 As System.Data.DataColumn
        Private dcNumCapiN44 As System.Data.DataColumn
        Private dcNumCapi22 As System.Data.DataColumn
        Private dcNumCapiN22 As System.Data.DataColumn
        Private dcNumCapi45 As System.Data.DataColumn
        Private dcNumCapiN45 As System.Data.DataColumn
        Private dcNumCapi23 As System.Data.DataColumn
        Private dcNumCapiN23 As System.Data.DataColumn
        Private dcNumCapi46 As System.Data.DataColumn
        Private dcNumCapiN46 As System.Data.DataColumn
        Private dcNumCapi24 As System.Data.DataColumn
        Private dcNumCapiN24 As System.Data.DataColumn
        Private dcTotParz As System.Data.DataColumn
        Private dcTotB As System.Data.DataColumn
        Private dcCodifNew As System.Data.DataColumn
        Private dcDesAtNew As System.Data.DataColumn
        Private dcDatCessAtt As System.Data.DataColumn
        Private dcD2 As System.Data.DataColumn
        Private dcD3 As System.Data.DataColumn
        Private dcD4 As System.Data.DataColumn
        Private dcImpiego As System.Data.DataColumn
        Private dcD5 As System.Data.DataColumn
        Private dcD6TotPro As System.Data.DataColumn
        Private dcD6TerPro As System.Data.DataColumn
        Private dcD7 As System.Data.DataColumn
        Private dcD8 As System.Data.DataColumn
        Private dcD9 As System.Data.DataColumn
        Private dcD6ATotPro As System.Data.DataColumn
        Private dcD6ATerPro As System.Data.DataColumn
        Private dcD7A As System.Data.DataColumn
        Private dcD8A As System.Data.DataColumn
        Private dcD9A As System.Data.DataColumn
        Private dcD10Agri As System.Data.DataColumn
        Private dcD10Prod As System.Data.DataColumn
        Private dcD10Forn As System.Data.DataColumn
        Private dcD10CommPiante As System.Data.DataColumn
        Private dcD10EnergiaRinnov As System.Data.DataColumn
        Private dcD10Enoturismo As System.Data.DataColumn
        Private dcD10ProdBeniArt32 As System.Data.DataColumn
        Private dcD10 As System.Data.DataColumn
        Private dcD11 As System.Data.DataColumn
        Private dcD12 As System.Data.DataColumn
        Private dcD14 As System.Data.DataColumn
        Private dcQuot As System.Data.DataColumn
        Private dcD16Impr As System.Data.DataColumn
        Private dcD17Perd As System.Data.DataColumn
        Private dcPerdPiena As System.Data.DataColumn
        Private dcPerdDiCui As System.Data.DataColumn
        Private dcD17 As System.Data.DataColumn
        Private dcImpatriati As System.Data.DataColumn
        Private dcD18 As System.Data.DataColumn
        Private dcD19Rit As System.Data.DataColumn
        Private dcD19Quo As System.Data.DataColumn
        Private dcRitNonUtil_Flag As System.Data.DataColumn
        Private dcRitNonUtil As System.Data.DataColumn
        Private dcFiller01 As System.Data.DataColumn
        Private dcFiller02 As System.Data.DataColumn
        Private dcFlagCredACEInn As System.Data.DataColumn
        Private dcCredACEInn As System.Data.DataColumn
        Private dcCredACEInnDiCui As System.Data.DataColumn
        Private dcRecuperoZES As System.Data.DataColumn
        Private dcRecuperoZESDiCui As System.Data.DataColumn
        Private dcReddAgeZES As System.Data.DataColumn
        Private dcReddAgeZESDiCui As System.Data.DataColumn
        Private dcRedd_Rid As System.Data.DataColumn
        Private dcQuoteColl_IrpefPf As System.Data.DataColumn
        Private dcD16Impr_Ires As System.Data.DataColumn
        Private dcPerdAnno_Rid As System.Data.DataColumn
        Private dcPerPiena_Ires As System.Data.DataColumn
        Private dcDiCui_Ires As System.Data.DataColumn
        Private dcPerdImp_Rid As System.Data.DataColumn
        Private dcRedRid_Ires As System.Data.DataColumn
        Private dcNumModZES As System.Data.DataColumn
        Private dcSys_NumArc As System.Data.DataColumn
        Private dcSys_Identity As System.Data.DataColumn
        Private dcSys_NumDic As System.Data.DataColumn

        ''' <summary>
        ''' Standalone constructor used by the dataset's InitClass. It names the table "740_110" and
        ''' runs the table's own InitClass before setting the base properties below.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_110")
            Me.InitClass()
            ' The five base properties are set to the same values in both constructors, so a
            ' change to one must also be made in the other. Otherwise tables built fresh and
            ' tables rebuilt from a schema would carry different settings.
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Used during deserialization. Only TableName is taken from the given table, and the
        ''' table's InitClass is not called here. The new table therefore starts without the columns
        ''' of the passed table, and the dataset's Merge supplies them.
        ''' </summary>
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Looks up each column by its exact name and caches the result in the matching field.
        ''' DataColumnCollection returns Nothing for a name it does not have, so a missing column
        ''' leaves its field Nothing instead of raising an error. The dataset's InitVars calls this
        ''' after Merge, and it must also run again whenever the column set is rebuilt.
        ''' </summary>
        Friend Sub InitVars()

            ' The lookups are by name, so the order of these assignments has no effect. The
            ' interleaved NumCapi/NumCapiN sequence only mirrors the field declarations.
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcForza = MyBase.Columns("Forza")
            Me.dcCalc_D = MyBase.Columns("Calc_D")
            Me.dcNumMod = MyBase.Columns("NumMod")
            Me.dcBarFam = MyBase.Columns("BarFam")
            Me.dcBarCon = MyBase.Columns("BarCon")
            Me.dcPerPar = MyBase.Columns("PerPar")
            Me.dcD1D = MyBase.Columns("D1D")
            Me.dcD1C = MyBase.Columns("D1C")
            Me.dcD1_Agr = MyBase.Columns("D1_Agr")
            Me.dcD1_Nor = MyBase.Columns("D1_Nor")
            Me.dcD2D = MyBase.Columns("D2D")
            Me.dcD2C = MyBase.Columns("D2C")
            Me.dcD2_Agr = MyBase.Columns("D2_Agr")
            Me.dcD2_Nor = MyBase.Columns("D2_Nor")
            Me.dcD3D = MyBase.Columns("D3D")
            Me.dcD3C = MyBase.Columns("D3C")
            Me.dcD3_Agr = MyBase.Columns("D3_Agr")
            Me.dcD3_Nor = MyBase.Columns("D3_Nor")
            Me.dcD4D = MyBase.Columns("D4D")
            Me.dcD4C = MyBase.Columns("D4C")
            Me.dcD4_Agr = MyBase.Columns("D4_Agr")
            Me.dcD4_Nor = MyBase.Columns("D4_Nor")
            Me.dcD5D = MyBase.Columns("D5D")
            Me.dcD5C = MyBase.Columns("D5C")
            Me.dcD5_Agr = MyBase.Columns("D5_Agr")
            Me.dcD5_Nor = MyBase.Columns("D5_Nor")
            Me.dcD6D = MyBase.Columns("D6D")
            Me.dcD6C = MyBase.Columns("D6C")
            Me.dcD6_Agr = MyBase.Columns("D6_Agr")
            Me.dcD6_Nor = MyBase.Columns("D6_Nor")
            Me.dcTotD_D = MyBase.Columns("TotD_D")
            Me.dcTotD_C = MyBase.Columns("TotD_C")
            Me.dcTotDNor = MyBase.Columns("TotDNor")
            ' Each NumCapiX column has a NumCapiNX partner, and each pair is bound by its own two
            ' lookups. Adding a new pair means adding both fields and both lookups.
            Me.dcNumCapi1 = MyBase.Columns("NumCapi1")
            Me.dcNumCapiN1 = MyBase.Columns("NumCapiN1")
            Me.dcNumCapi2 = MyBase.Columns("NumCapi2")
            Me.dcNumCapiN2 = MyBase.Columns("NumCapiN2")
            Me.dcNumCapi25 = MyBase.Columns("NumCapi25")
            Me.dcNumCapiN25 = MyBase.Columns("NumCapiN25")
            Me.dcNumCapi3 = MyBase.Columns("NumCapi3")
            Me.dcNumCapiN3 = MyBase.Columns("NumCapiN3")
            Me.dcNumCapi26 = MyBase.Columns("NumCapi26")
            Me.dcNumCapiN26 = MyBase.Columns("NumCapiN26")
            Me.dcNumCapi4 = MyBase.Columns("NumCapi4")
            Me.dcNumCapiN4 = MyBase.Columns("NumCapiN4")
            Me.dcNumCapi27 = MyBase.Columns("NumCapi27")
            Me.dcNumCapiN27 = MyBase.Columns("NumCapiN27")
            Me.dcNumCapi5 = MyBase.Columns("NumCapi5")
            Me.dcNumCapiN5 = MyBase.Columns("NumCapiN5")
            Me.dcNumCapi28 = MyBase.Columns("NumCapi28")
            Me.dcNumCapiN28 = MyBase.Columns("NumCapiN28")
            Me.dcNumCapi6 = MyBase.Columns("NumCapi6")
            Me.dcNumCapiN6 = MyBase.Columns("NumCapiN6")
            Me.dcNumCapi29 = MyBase.Columns("NumCapi29")
            Me.dcNumCapiN29 = MyBase.Columns("NumCapiN29")
            Me.dcNumCapi7 = MyBase.Columns("NumCapi7")
            Me.dcNumCapiN7 = MyBase.Columns("NumCapiN7")
            Me.dcNumCapi30 = MyBase.Columns("NumCapi30")
            Me.dcNumCapiN30 = MyBase.Columns("NumCapiN30")
            Me.dcNumCapi8 = MyBase.Columns("NumCapi8")
            Me.dcNumCapiN8 = MyBase.Columns("NumCapiN8")
            Me.dcNumCapi31 = MyBase.Columns("NumCapi31")
            Me.dcNumCapiN31 = MyBase.Columns("NumCapiN31")
            Me.dcNumCapi9 = MyBase.Columns("NumCapi9")
            Me.dcNumCapiN9 = MyBase.Columns("NumCapiN9")
            Me.dcNumCapi32 = MyBase.Columns("NumCapi32")
            Me.dcNumCapiN32 = MyBase.Columns("NumCapiN32")
            Me.dcNumCapi10 = MyBase.Columns("NumCapi10")
            Me.dcNumCapiN10 = MyBase.Columns("NumCapiN10")
            Me.dcNumCapi33 = MyBase.Columns("NumCapi33")
            Me.dcNumCapiN33 = MyBase.Columns("NumCapiN33")
            Me.dcNumCapi11 = MyBase.Columns("NumCapi11")
            Me.dcNumCapiN11 = MyBase.Columns("NumCapiN11")
            Me.dcNumCapi34 = MyBase.Columns("NumCapi34")
            Me.dcNumCapiN34 = MyBase.Columns("NumCapiN34")
            Me.dcNumCapi12 = MyBase.Columns("NumCapi12")
            Me.dcNumCapiN12 = MyBase.Columns("NumCapiN12")
            Me.dcNumCapi35 = MyBase.Columns("NumCapi35")
            Me.dcNumCapiN35 = MyBase.Columns("NumCapiN35")
            Me.dcNumCapi13 = MyBase.Columns("NumCapi13")
            Me.dcNumCapiN13 = MyBase.Columns("NumCapiN13")
            Me.dcNumCapi36 = MyBase.Columns("NumCapi36")
            Me.dcNumCapiN36 = MyBase.Columns("NumCapiN36")
            Me.dcNumCapi14 = MyBase.Columns("NumCapi14")
            Me.dcNumCapiN14 = MyBase.Columns("NumCapiN14")
            Me.dcNumCapi37 = MyBase.Columns("NumCapi37")
            Me.dcNumCapiN37 = MyBase.Columns("NumCapiN37")
            Me.dcNumCapi15 = MyBase.Columns("NumCapi15")
            Me.dcNumCapiN15 = MyBase.Columns("NumCapiN15")
            Me.dcNumCapi38 = MyBase.Columns("NumCapi38")
            Me.dcNumCapiN38 = MyBase.Columns("NumCapiN38")
            Me.dcNumCapi16 = MyBase.Columns("NumCapi16")
            Me.dcNumCapiN16 = MyBase.Columns("NumCapiN16")
            Me.dcNumCapi39 = MyBase.Columns("NumCapi39")
            Me.dcNumCapiN39 = MyBase.Columns("NumCapiN39")
            Me.dcNumCapi17 = MyBase.Columns("NumCapi17")
            Me.dcNumCapiN17 = MyBase.Columns("NumCapiN17")
            Me.dcNumCapi40 = MyBase.Columns("NumCapi40")
            Me.dcNumCapiN40 = MyBase.Columns("NumCapiN40")
            Me.dcNumCapi18 = MyBase.Columns("NumCapi18")
            Me.dcNumCapiN18 = MyBase.Columns("NumCapiN18")
            Me.dcNumCapi41 = MyBase.Columns("NumCapi41")
            Me.dcNumCapiN41 = MyBase.Columns("NumCapiN41")
            Me.dcNumCapi19 = MyBase.Columns("NumCapi19")
            Me.dcNumCapiN19 = MyBase.Columns("NumCapiN19")
            Me.dcNumCapi42 = MyBase.Columns("NumCapi42")
            Me.dcNumCapiN42 = MyBase.Columns("NumCapiN42")
            Me.dcNumCapi20 = MyBase.Columns("NumCapi20")
            Me.dcNumCapiN20 = MyBase.Columns("NumCapiN20")
            Me.dcNumCapi43 = MyBase.Columns("NumCapi43")
            Me.dcNumCapiN43 = MyBase.Columns("NumCapiN43")
            Me.dcNumCapi21 = MyBase.Columns("NumCapi21")
            Me.dcNumCapiN21 = MyBase.Columns("NumCapiN21")
            Me.dcNumCapi44 = MyBase.Columns("NumCapi44")
            Me.dcNumCapiN44 = MyBase.Columns("NumCapiN44")
            Me.dcNumCapi22 = MyBase.Columns("NumCapi22")
            Me.dcNumCapiN22 = MyBase.Columns("NumCapiN22")
            Me.dcNumCapi45 = MyBase.Columns("NumCapi45")
            Me.dcNumCapiN45 = MyBase.Columns("NumCapiN45")
            Me.dcNumCapi23 = MyBase.Columns("NumCapi23")
            Me.dcNumCapiN23 = MyBase.Columns("NumCapiN23")
            Me.dcNumCapi46 = MyBase.Columns("NumCapi46")
            Me.dcNumCapiN46 = MyBase.Columns("NumCapiN46")
            Me.dcNumCapi24 = MyBase.Columns("NumCapi24")
            Me.dcNumCapiN24 = MyBase.Columns("NumCapiN24")
            ' These lookups cover the remaining named columns one at a time. A column name
            ' misspelled here binds nothing and produces no error.
            Me.dcTotParz = MyBase.Columns("TotParz")
            Me.dcTotB = MyBase.Columns("TotB")
            Me.dcCodifNew = MyBase.Columns("CodifNew")
            Me.dcDesAtNew = MyBase.Columns("DesAtNew")
            Me.dcDatCessAtt = MyBase.Columns("DatCessAtt")
            Me.dcD2 = MyBase.Columns("D2")
            Me.dcD3 = MyBase.Columns("D3")
            Me.dcD4 = MyBase.Columns("D4")
            Me.dcImpiego = MyBase.Columns("Impiego")
            Me.dcD5 = MyBase.Columns("D5")
            Me.dcD6TotPro = MyBase.Columns("D6TotPro")
            Me.dcD6TerPro = MyBase.Columns("D6TerPro")
            Me.dcD7 = MyBase.Columns("D7")
            Me.dcD8 = MyBase.Columns("D8")
            Me.dcD9 = MyBase.Columns("D9")
            Me.dcD6ATotPro = MyBase.Columns("D6ATotPro")
            Me.dcD6ATerPro = MyBase.Columns("D6ATerPro")
            Me.dcD7A = MyBase.Columns("D7A")
            Me.dcD8A = MyBase.Columns("D8A")
            Me.dcD9A = MyBase.Columns("D9A")
            Me.dcD10Agri = MyBase.Columns("D10Agri")
            Me.dcD10Prod = MyBase.Columns("D10Prod")
            Me.dcD10Forn = MyBase.Columns("D10Forn")
            Me.dcD10CommPiante = MyBase.Columns("D10CommPiante")
            Me.dcD10EnergiaRinnov = MyBase.Columns("D10EnergiaRinnov")
            Me.dcD10Enoturismo = MyBase.Columns("D10Enoturismo")
            Me.dcD10ProdBeniArt32 = MyBase.Columns("D10ProdBeniArt32")
            Me.dcD10 = MyBase.Columns("D10")
            Me.dcD11 = MyBase.Columns("D11")
            Me.dcD12 = MyBase.Columns("D12")
            Me.dcD14 = MyBase.Columns("D14")
            Me.dcQuot = MyBase.Columns("Quot")
            Me.dcD16Impr = MyBase.Columns("D16Impr")
            Me.dcD17Perd = MyBase.Columns("D17Perd")
            Me.dcPerdPiena = MyBase.Columns("PerdPiena")
            Me.dcPerdDiCui = MyBase.Columns("PerdDiCui")
            Me.dcD17 = MyBase.Columns("D17")
            Me.dcImpatriati = MyBase.Columns("Impatriati")
            Me.dcD18 = MyBase.Columns("D18")
            Me.dcD19Rit = MyBase.Columns("D19Rit")
            Me.dcD19Quo = MyBase.Columns("D19Quo")
            Me.dcRitNonUtil_Flag = MyBase.Columns("RitNonUtil_Flag")
            Me.dcRitNonUtil = MyBase.Columns("RitNonUtil")
            Me.dcFiller01 = MyBase.Columns("Filler01")
            Me.dcFiller02 = MyBase.Columns("Filler02")
            Me.dcFlagCredACEInn = MyBase.Columns("FlagCredACEInn")
            Me.dcCredACEInn = MyBase.Columns("CredACEInn")
            Me.dcCredACEInnDiCui = MyBase.Columns("CredACEInnDiCui")
            Me.dcRecuperoZES = MyBase.Columns("RecuperoZES")
            Me.dcRecuperoZESDiCui = MyBase.Columns("RecuperoZESDiCui")
            Me.dcReddAgeZES = MyBase.Columns("ReddAgeZES")
            Me.dcReddAgeZESDiCui = MyBase.Columns("ReddAgeZESDiCui")
            Me.dcRedd_Rid = MyBase.Columns("Redd_Rid")
            Me.dcQuoteColl_IrpefPf = MyBase.Columns("QuoteColl_IrpefPf")
            Me.dcD16Impr_Ires = MyBase.Columns("D16Impr_Ires")
            Me.dcPerdAnno_Rid = MyBase.Columns("PerdAnno_Rid")
            Me.dcPerPiena_Ires = MyBase.Columns("PerPiena_Ires")
            Me.dcDiCui_Ires = MyBase.Columns("DiCui_Ires")
            Me.dcPerdImp_Rid = MyBase.Columns("PerdImp_Rid")
            Me.dcRedRid_Ires = MyBase.Columns("RedRid_Ires")
            Me.dcNumModZES = MyBase.Columns("NumModZES")
            ' The Sys_ columns are bound like all the others, only if they are present. Code that
            ' reads these fields must allow for Nothing when the loaded schema does not define
            ' them.
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

    End Class

End Class
