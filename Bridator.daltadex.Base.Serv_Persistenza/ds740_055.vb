' Defines a typed DataSet that holds a single typed table, 740_055, and exposes that table's many
' columns through cached DataColumn fields. The dataset keeps its table in dt740_055, and the
' table keeps one field per column. Both sets of references are filled by looking tables and
' columns up by name, so they must be refreshed whenever the tables are rebuilt, as after binary
' deserialization or Clone. A new instance builds its table through InitClass. The serialization
' constructor instead rebuilds the structure from an XML schema string, merges it in and rebinds
' the fields, then hands the remaining serialization data to the base class. GetTabellaByType lets
' callers find a table by its exact runtime type.
<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Partial Public Class ds740_055
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached reference to the typed table, returned by the _740_055 property. InitClass sets it
    ''' for a new dataset, and InitVars sets it after deserialization or cloning. InitVars leaves it
    ''' Nothing when Tables holds no table named 740_055.
    ''' </summary>
    Private dt740_055 As _740_055DataTable


    ''' <summary>
    ''' The base constructor runs first. InitClass then names the dataset, turns constraint checking
    ''' on and adds a new empty typed table, so the _740_055 property works as soon as construction
    ''' ends.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Call InitClass()

    End Sub

    ''' <summary>
    ''' Rebuilds the dataset from binary serialization data. The structure arrives as an XML schema
    ''' string under the key XmlSchema. When that string is present, the table and its columns are
    ''' recreated from it; otherwise the dataset gets the same layout as a new instance. In both
    ''' branches the base GetSerializationData call comes last, so it works on tables that already
    ''' exist.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' SerializationInfo.GetValue throws when no entry named XmlSchema exists, so the data must
        ' have been written with that key. A Nothing value converts to Nothing and selects the
        ' Else branch.
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
        If Not (strSchema Is Nothing) Then
            ' Scratch DataSet used only to parse the schema. Its tables are never added directly;
            ' Merge below copies its structure into this instance.
            Dim ds As DataSet = New DataSet

            ' Reads only structure from the string, such as tables, columns, constraints and
            ' names. No rows are loaded here.
            ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' Only a table named 740_055 is wrapped in the typed class. Any other table in the
            ' schema is still added by Merge below, but as a plain DataTable without the typed
            ' wrapper.
            If Not (ds.Tables("740_055") Is Nothing) Then
                ' The table-taking constructor copies only the name, so this adds an empty typed
                ' table with no columns. It has to be in Tables before Merge runs: Merge matches
                ' tables by name, so it reuses this typed instance and adds its columns instead of
                ' creating a plain DataTable.
                Me.Tables.Add(New _740_055DataTable(ds.Tables("740_055")))
            End If
            ' The name is taken from the schema rather than from the default InitClass would set,
            ' so a round trip keeps the sender's value.
            Me.DataSetName = ds.DataSetName
            ' Constraint checking is likewise copied from the parsed schema, so a sender that had
            ' turned it off is not forced back to True.
            Me.EnforceConstraints = ds.EnforceConstraints

            ' With preserveChanges False and MissingSchemaAction.Add, every table, column and
            ' constraint in the parsed schema that this dataset lacks is added. Because ds holds
            ' no rows, only structure changes here.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Fields are bound only now, after Merge has created the columns. Calling InitVars
            ' before Merge would leave every column field Nothing.
            Call InitVars()

        Else

            ' No schema string was stored, so the default layout is built exactly as the
            ' parameterless constructor does.
            Call InitClass()

        End If

        ' Passes the remaining serialization data to the base class. It runs after the structure
        ' exists in both branches, so whatever the base reads has tables and columns to land in.
        Call MyBase.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached table field by name, then calls the table's own InitVars to rebind every
    ''' column field. It creates nothing itself and must run whenever the tables have been rebuilt:
    ''' here after the schema Merge and after Clone.
    ''' </summary>
    Friend Sub InitVars()
        ' CType on the name lookup gives Nothing when no table named 740_055 exists. It throws
        ' InvalidCastException when such a table exists but is a plain DataTable rather than the
        ' typed class.
        dt740_055 = CType(MyBase.Tables("740_055"), _740_055DataTable)
        ' This guard keeps a dataset without the table usable; the _740_055 property then simply
        ' returns Nothing.
        If Not dt740_055 Is Nothing Then
            dt740_055.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Default layout for a new instance. The cached field is assigned straight from the new table,
    ''' so no name lookup is needed here.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds740_055"
        Me.EnforceConstraints = True
        ' Creating the table through its parameterless constructor gives it the fixed name
        ' 740_055. InitVars and the serialization constructor later rely on that name when they
        ' look the table up.
        dt740_055 = New _740_055DataTable
        Me.Tables.Add(dt740_055)
    End Sub

    ''' <summary>
    ''' Returning False tells the DataSet's serialization support not to write the Tables collection
    ''' as its own property. The structure travels instead in the XML schema that the serialization
    ''' constructor reads back.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same rule for Relations; InitClass adds none, and any relations in a stored schema come back
    ''' through Merge.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Finds a table by its exact runtime type. Object.Equals on Type objects matches only the
    ''' identical type, never a base type or subclass. Tables are scanned in collection order, and
    ''' the first match wins. For example, GetType(_740_055DataTable) returns the typed table, while
    ''' GetType(DataTableBase) returns Nothing because the table's runtime type is the derived
    ''' class.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim dt As DataTable

        ' A For Each over Tables visits tables in the order they were added. With only the default
        ' layout, this is a single iteration.
        For Each dt In Me.Tables
            If Object.Equals(dt.GetType, objtype) Then
                ' The cast succeeds only when objtype itself derives from DataTableBase. If a
                ' caller passes GetType(DataTable) and a plain table added by the schema Merge is
                ' present, this line throws InvalidCastException.
                Return CType(dt, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next

        ' Also the result for an empty Tables collection or a Nothing objtype, since no table's
        ' type equals Nothing.
        Return Nothing
    End Function

    ''' <summary>
    ''' Typed accessor for the table. It returns the cached field, so it is meaningful only after
    ''' InitClass or InitVars has run. It can be Nothing after deserializing a schema that had no
    ''' table named 740_055.
    ''' </summary>
    Public ReadOnly Property _740_055() As _740_055DataTable
        Get
            Return Me.dt740_055
        End Get
    End Property

    ''' <summary>
    ''' The base clone produces a new instance of this class with the structure copied but no rows.
    ''' Its cached fields are not reliable for the copied tables until InitVars rebinds them by
    ''' name.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As ds740_055 = CType(MyBase.Clone, ds740_055)

        ' Without this call, the clone's _740_055 property and column fields could refer to a
        ' table that is not in the clone's own Tables collection.
        cln.InitVars()

        Return cln
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _740_055DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable


        ''' <summary>
        ''' Each dc field caches one column whose name is the field name without the dc prefix, for
        ''' example dcFLAG holds column FLAG. Fields are assigned only in InitVars. They stay
        ''' Nothing after the table-taking constructor until InitVars runs, and a field stays
        ''' Nothing if its column is absent from the schema.
        ''' </summary>
        Private dcFLAG As System.Data.DataColumn
        Private dcDatVar As System.Data.DataColumn
        Private dcOraVar As System.Data.DataColumn
        Private dcFlagEdit As System.Data.DataColumn
        Private dcChiavePadreDic As System.Data.DataColumn
        Private dcChiavePadreCustom As System.Data.DataColumn
        Private dcChiaveCustom As System.Data.DataColumn
        Private dcCalc_N As System.Data.DataColumn
        Private dcImprOrdRF_Acc As System.Data.DataColumn
        Private dcImprSemRG_Acc As System.Data.DataColumn
        Private dcParteRH_Acc As System.Data.DataColumn
        Private dcAllevaRD_Acc As System.Data.DataColumn
        Private dcImprSemRG_Perd As System.Data.DataColumn
        Private dcParteRH_Perd As System.Data.DataColumn
        Private dcTot_Acc As System.Data.DataColumn
        Private dcTot_Perd As System.Data.DataColumn
        Private dcDifferenza_Acc As System.Data.DataColumn
        Private dcF58_c3_Acc As System.Data.DataColumn
        Private dcG26_c3_Acc As System.Data.DataColumn
        Private dcH7_c1_Acc As System.Data.DataColumn
        Private dcReddMin_Acc As System.Data.DataColumn
        Private dcReddCompl_Acc As System.Data.DataColumn
        Private dcReddEccMin_Acc As System.Data.DataColumn
        Private dcResiduoPerd_Acc As System.Data.DataColumn
        Private dcParteReddZero As System.Data.DataColumn
        Private dcReddDedAuto As System.Data.DataColumn
        Private dcN1Est_Acc As System.Data.DataColumn
        Private dcN1Perd_Ires As System.Data.DataColumn
        Private dcN1RedMin_Ires As System.Data.DataColumn
        Private dcN1_Acc As System.Data.DataColumn
        Private dcN2DedAb_Acc As System.Data.DataColumn
        Private dcN3_Acc As System.Data.DataColumn
        Private dcN4_Acc As System.Data.DataColumn
        Private dcN5_L_Comp_Acc As System.Data.DataColumn
        Private dcN5_L_Ord_Acc As System.Data.DataColumn
        Private dcN5_Acc As System.Data.DataColumn
        Private dcCalc_Detr_Ires As System.Data.DataColumn
        Private dcN6c1_Ires As System.Data.DataColumn
        Private dcN6c2_Ires As System.Data.DataColumn
        Private dcN6c4_Ires As System.Data.DataColumn
        Private dcN7c1_Ires As System.Data.DataColumn
        Private dcN7c2_Ires As System.Data.DataColumn
        Private dcN7c3_Ires As System.Data.DataColumn
        Private dcN7c4_Ires As System.Data.DataColumn
        Private dcN8_Ires As System.Data.DataColumn
        Private dcN12c1_Ires As System.Data.DataColumn
        Private dcN12c2_Ires As System.Data.DataColumn
        Private dcN12c3_Ires As System.Data.DataColumn
        Private dcN13c2_Acc As System.Data.DataColumn
        Private dcN13c3_Acc As System.Data.DataColumn
        Private dcN13c4_Acc As System.Data.DataColumn
        Private dcN13c5_Acc As System.Data.DataColumn
        Private dcN13c6_Acc As System.Data.DataColumn
        Private dcN13c7_Acc As System.Data.DataColumn
        Private dcN13c8_Acc As System.Data.DataColumn
        Private dcN14c1_Acc As System.Data.DataColumn
        Private dcN16c2_Ires As System.Data.DataColumn
        Private dcN17Arm_Ires As System.Data.DataColumn
        Private dcN17_Ires As System.Data.DataColumn
        Private dcN22_Acc As System.Data.DataColumn
        Private dcN23_Acc As System.Data.DataColumn
        Private dcN24c1_Acc As System.Data.DataColumn
        Private dcN24c2_Acc As System.Data.DataColumn
        Private dcN24c3_Acc As System.Data.DataColumn
        Private dcN24c4_Acc As System.Data.DataColumn
        Private dcN24c5_Acc As System.Data.DataColumn
        Private dcN24c6_Acc As System.Data.DataColumn
        Private dcN24c7_Acc As System.Data.DataColumn
        Private dcN25_Acc As System.Data.DataColumn
        Private dcN26_Acc As System.Data.DataColumn
        Private dcN27_Acc As System.Data.DataColumn
        Private dcN28_Acc As System.Data.DataColumn
        Private dcN31_Acc As System.Data.DataColumn
        Private dcN29Altro_Acc As System.Data.DataColumn
        Private dcN29DaCE_Acc As System.Data.DataColumn
        Private dcN29Fig_Acc As System.Data.DataColumn
        Private dcN29_Flag_Acc As System.Data.DataColumn
        Private dcN29_Acc As System.Data.DataColumn
        Private dcN32CR_Acc As System.Data.DataColumn
        Private dcN32CFC_RF_Acc As System.Data.DataColumn
        Private dcN32CFC_RG_Acc As System.Data.DataColumn
        Private dcN32AltCre_Acc As System.Data.DataColumn
        Private dcN32_Flag_Acc As System.Data.DataColumn
        Private dcN32FondiOrd_Acc As System.Data.DataColumn
        Private dcN32_Acc As System.Data.DataColumn
        Private dcN32C4_Acc As System.Data.DataColumn
        Private dcN32C5_Acc As System.Data.DataColumn
        Private dcN32C6_Acc As System.Data.DataColumn
        Private dcN32C7_Acc As System.Data.DataColumn
        Private dcN32C8_Acc As System.Data.DataColumn
        Private dcN32C10_Acc As System.Data.DataColumn
        Private dcN32C11_Acc As System.Data.DataColumn
        Private dcN32C12_Acc As System.Data.DataColumn
        Private dcN32C13_Acc As System.Data.DataColumn
        Private dcN32C14_Acc As System.Data.DataColumn
        Private dcN32C15_Acc As System.Data.DataColumn
        Private dcN32C16_Acc As System.Data.DataColumn
        Private dcN32C17_Acc As System.Data.DataColumn
        Private dcN32C18_Acc As System.Data.DataColumn
        Private dcN32C19_Acc As System.Data.DataColumn
        Private dcN33DiCuiNoUti_Acc As System.Data.DataColumn
        Private dcN33Sos_Acc As System.Data.DataColumn
        Private dcN33Rit_Acc As System.Data.DataColumn
        Private dcN33_Acc As System.Data.DataColumn
        Private dcN34_Acc As System.Data.DataColumn
        Private dcN47c1_Acc As System.Data.DataColumn
        Private dcN47c2_Acc As System.Data.DataColumn
        Private dcN47c3_Acc As System.Data.DataColumn
        Private dcN47c6_Acc_Flag As System.Data.DataColumn
        Private dcN47c6_Acc As System.Data.DataColumn
        Private dcN47c11_Acc As System.Data.DataColumn
        Private dcN47c12_Acc As System.Data.DataColumn
        Private dcN47c13_Acc As System.Data.DataColumn
        Private dcN47c14_Acc As System.Data.DataColumn
        Private dcN47c15_Acc As System.Data.DataColumn
        Private dcN47c21_Acc As System.Data.DataColumn
        Private dcN47c26_Acc As System.Data.DataColumn
        Private dcN47c27_Acc As System.Data.DataColumn
        Private dcN47c28_Acc As System.Data.DataColumn
        Private dcN47c31_Acc As System.Data.DataColumn
        Private dcN47c32_Acc As System.Data.DataColumn
        Private dcN47c33_Acc As System.Data.DataColumn
        Private dcN47c36_Acc As System.Data.DataColumn
        Private dcN47c37_Acc As System.Data.DataColumn
        Private dcN47c38_Acc As System.Data.DataColumn
        Private dcN47c39_Acc As System.Data.DataColumn
        Private dcN47c40_Acc As System.Data.DataColumn
        Private dcN47c42_Acc As System.Data.DataColumn
        Private dcLM40_c1_Acc As System.Data.DataColumn
        Private dcLM40_c2_Acc As System.Data.DataColumn
        Private dcLM40_c3_Acc As System.Data.DataColumn
        Private dcLM40_c4_Acc As System.Data.DataColumn
        Private dcLM40_c5_Acc As System.Data.DataColumn
        Private dcLM40_c6_Acc As System.Data.DataColumn
        Private dcLM40_c7_Acc As System.Data.DataColumn
        Private dcLM40_c8_Acc As System.Data.DataColumn
        Private dcLM40_c9_Acc As System.Data.DataColumn
        Private dcLM40_c10_Acc As System.Data.DataColumn
        Private dcLM40_c11_Acc As System.Data.DataColumn
        Private dcLM40_c12_Acc As System.Data.DataColumn
        Private dcLM40_c13_Acc As System.Data.DataColumn
        Private dcLM40_c14_Acc As System.Data.DataColumn
        Private dcLM40_c16_Acc As System.Data.DataColumn
        Private dcLM40_c17_Acc As System.Data.DataColumn
        Private dcLM40_c40_Acc As System.Data.DataColumn
        Private dcS37_c10_Acc As System.Data.DataColumn
        Private dcH_S37_Acc As System.Data.DataColumn
        Private dcRedEsIA_Acc As System.Data.DataColumn
        Private dcPerEsIA_Acc As System.Data.DataColumn
        Private dcProventiM35_Acc As System.Data.DataColumn
        Private dcSpeseM35_Acc As System.Data.DataColumn
        Private dcN15_Acc As System.Data.DataColumn
        Private dcN21RP80_Acc As System.Data.DataColumn
        Private dcN21Detrazione_Acc As System.Data.DataColumn
        Private dcN13Ripc2_Acc As System.Data.DataColumn
        Private dcN13Ripc3_Acc As System.Data.DataColumn
        Private dcN13Ripc4_Acc As System.Data.DataColumn
        Private dcN13Ripc5_Acc As System.Data.DataColumn
        Private dcN13Ripc6_Acc As System.Data.DataColumn
        Private dcN13Ripc7_Acc As System.Data.DataColumn
        Private dcN13Ripc8_Acc As System.Data.DataColumn
        Private dcProventiRH_Acc As System.Data.DataColumn
        Private dcProventiTot_Acc As System.Data.DataColumn
        Private dcN20c1_Acc As System.Data.DataColumn
        Private dcN20c2_Acc As System.Data.DataColumn
        Private dcN30c1_Acc As System.Data.DataColumn
        Private dcN30c2_Acc As System.Data.DataColumn
        Private dcN30c3_Acc As System.Data.DataColumn
        Private dcHImpQuoRedTer_Acc As System.Data.DataColumn
        Private dcN18c1_Acc As System.Data.DataColumn
        Private dcN18c2_Acc As System.Data.DataColumn
        Private dcN19c1_Acc As System.Data.DataColumn
        Private dcN19c2_Acc As System.Data.DataColumn
        Private dcN30c5_Acc As System.Data.DataColumn
        Private dcN30c6_Acc As System.Data.DataColumn
        Private dcN30c7_Acc As System.Data.DataColumn
        Private dcN30CredUt_Acc As System.Data.DataColumn
        Private dcN13_Acc As System.Data.DataColumn
        Private dcN47c43_Acc As System.Data.DataColumn
        Private dcN47c44_Acc As System.Data.DataColumn
        Private dcN47c45_Acc As System.Data.DataColumn
        Private dcN47c46_Acc As System.Data.DataColumn
        Private dcN47c47_Acc As System.Data.DataColumn
        Private dcN32FondiOrd_Acc_Flag As System.Data.DataColumn
        Private dcN1Agev_Ires As System.Data.DataColumn
        Private dcN5_RS37_Ires As System.Data.DataColumn
        Private dcN45_CS As System.Data.DataColumn
        Private dcN46_CS As System.Data.DataColumn
        Private dcReddImpAdd As System.Data.DataColumn
        Private dcAddRegDov As System.Data.DataColumn
        Private dcAddRegDebCre As System.Data.DataColumn
        Private dcAddComDov As System.Data.DataColumn
        Private dcAddComDebCre As System.Data.DataColumn
        Private dcReddFabbr_CS As System.Data.DataColumn
        Private dcTotCanoneStab As System.Data.DataColumn
        Private dcTotImponCedSecca As System.Data.DataColumn
        Private dcReddCompDedInvRS37 As System.Data.DataColumn
        Private dcLM40_c15_Acc As System.Data.DataColumn
        Private dcN47c48_Acc As System.Data.DataColumn
        Private dcN47c51_Acc As System.Data.DataColumn
        Private dcN47c52_Acc As System.Data.DataColumn
        Private dcN47c53_Acc As System.Data.DataColumn
        Private dcN47c54_Acc As System.Data.DataColumn
        Private dcN47c55_Acc As System.Data.DataColumn
        Private dcN47c56_Acc As System.Data.DataColumn
        Private dcN21_RP80A_Acc As System.Data.DataColumn
        Private dcN21Detrazione2_Acc As System.Data.DataColumn
        ''' <summary>
        ''' These fields follow the same pattern as all the others. A new column needs both a field
        ''' here and a matching lookup in InitVars; with only one of them, the field stays Nothing.
        ''' </summary>
        Private dcSys_NumArc As System.Data.DataColumn
        Private dcSys_Identity As System.Data.DataColumn
        Private dcSys_NumDic As System.Data.DataColumn


        ''' <summary>
        ''' Constructor for a brand-new table. It passes the fixed name 740_055 to the base, builds
        ''' the structure through InitClass, and then sets the base properties NomeDatabase,
        ''' YearForDbUnico, Schema, OrdineAggiornamento and ProgramNs to fixed values.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_055")
            Call InitClass()
            ' These property values match the table-taking constructor. The two lists must be kept
            ' in step, or a deserialized table would carry different settings from a new one.
            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub



        ''' <summary>
        ''' Used by the dataset's serialization constructor. Only table.TableName is taken from the
        ''' argument: the passed table's columns, rows and constraints are not copied, and InitClass
        ''' is not called. The resulting empty table receives its columns from the dataset's Merge,
        ''' after which InitVars binds the fields.
        ''' </summary>
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)
            ' Same fixed property values as the parameterless constructor, set here because this
            ' path skips that constructor entirely.
            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub


        ''' <summary>
        ''' Binds every column field by name against the current Columns collection.
        ''' DataColumnCollection returns Nothing for an unknown name, so a missing column leaves its
        ''' field Nothing instead of throwing. The dataset's InitVars calls this only after the
        ''' columns exist, following the schema Merge or Clone.
        ''' </summary>
        Friend Sub InitVars()
            ' Each assignment is independent of the others, so the order of these lines does not
            ' matter. Each name must match the column name in the schema, or the field stays
            ' Nothing.
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcCalc_N = MyBase.Columns("Calc_N")
            dcImprOrdRF_Acc = MyBase.Columns("ImprOrdRF_Acc")
            dcImprSemRG_Acc = MyBase.Columns("ImprSemRG_Acc")
            dcParteRH_Acc = MyBase.Columns("ParteRH_Acc")
            dcAllevaRD_Acc = MyBase.Columns("AllevaRD_Acc")
            dcImprSemRG_Perd = MyBase.Columns("ImprSemRG_Perd")
            dcParteRH_Perd = MyBase.Columns("ParteRH_Perd")
            dcTot_Acc = MyBase.Columns("Tot_Acc")
            dcTot_Perd = MyBase.Columns("Tot_Perd")
            dcDifferenza_Acc = MyBase.Columns("Differenza_Acc")
            dcF58_c3_Acc = MyBase.Columns("F58_c3_Acc")
            dcG26_c3_Acc = MyBase.Columns("G26_c3_Acc")
            dcH7_c1_Acc = MyBase.Columns("H7_c1_Acc")
            dcReddMin_Acc = MyBase.Columns("ReddMin_Acc")
            dcReddCompl_Acc = MyBase.Columns("ReddCompl_Acc")
            dcReddEccMin_Acc = MyBase.Columns("ReddEccMin_Acc")
            dcResiduoPerd_Acc = MyBase.Columns("ResiduoPerd_Acc")
            dcParteReddZero = MyBase.Columns("ParteReddZero")
            dcReddDedAuto = MyBase.Columns("ReddDedAuto")
            dcN1Est_Acc = MyBase.Columns("N1Est_Acc")
            dcN1Perd_Ires = MyBase.Columns("N1Perd_Ires")
            dcN1RedMin_Ires = MyBase.Columns("N1RedMin_Ires")
            dcN1_Acc = MyBase.Columns("N1_Acc")
            dcN2DedAb_Acc = MyBase.Columns("N2DedAb_Acc")
            dcN3_Acc = MyBase.Columns("N3_Acc")
            dcN4_Acc = MyBase.Columns("N4_Acc")
            dcN5_L_Comp_Acc = MyBase.Columns("N5_L_Comp_Acc")
            dcN5_L_Ord_Acc = MyBase.Columns("N5_L_Ord_Acc")
            dcN5_Acc = MyBase.Columns("N5_Acc")
            dcCalc_Detr_Ires = MyBase.Columns("Calc_Detr_Ires")
            dcN6c1_Ires = MyBase.Columns("N6c1_Ires")
            dcN6c2_Ires = MyBase.Columns("N6c2_Ires")
            dcN6c4_Ires = MyBase.Columns("N6c4_Ires")
            dcN7c1_Ires = MyBase.Columns("N7c1_Ires")
            dcN7c2_Ires = MyBase.Columns("N7c2_Ires")
            dcN7c3_Ires = MyBase.Columns("N7c3_Ires")
            dcN7c4_Ires = MyBase.Columns("N7c4_Ires")
            dcN8_Ires = MyBase.Columns("N8_Ires")
            dcN12c1_Ires = MyBase.Columns("N12c1_Ires")
            dcN12c2_Ires = MyBase.Columns("N12c2_Ires")
            dcN12c3_Ires = MyBase.Columns("N12c3_Ires")
            dcN13c2_Acc = MyBase.Columns("N13c2_Acc")
            dcN13c3_Acc = MyBase.Columns("N13c3_Acc")
            dcN13c4_Acc = MyBase.Columns("N13c4_Acc")
            dcN13c5_Acc = MyBase.Columns("N13c5_Acc")
            dcN13c6_Acc = MyBase.Columns("N13c6_Acc")
            dcN13c7_Acc = MyBase.Columns("N13c7_Acc")
            dcN13c8_Acc = MyBase.Columns("N13c8_Acc")
            dcN14c1_Acc = MyBase.Columns("N14c1_Acc")
            dcN16c2_Ires = MyBase.Columns("N16c2_Ires")
            dcN17Arm_Ires = MyBase.Columns("N17Arm_Ires")
            dcN17_Ires = MyBase.Columns("N17_Ires")
            dcN22_Acc = MyBase.Columns("N22_Acc")
            dcN23_Acc = MyBase.Columns("N23_Acc")
            dcN24c1_Acc = MyBase.Columns("N24c1_Acc")
            dcN24c2_Acc = MyBase.Columns("N24c2_Acc")
            dcN24c3_Acc = MyBase.Columns("N24c3_Acc")
            dcN24c4_Acc = MyBase.Columns("N24c4_Acc")
            dcN24c5_Acc = MyBase.Columns("N24c5_Acc")
            dcN24c6_Acc = MyBase.Columns("N24c6_Acc")
            dcN24c7_Acc = MyBase.Columns("N24c7_Acc")
            dcN25_Acc = MyBase.Columns("N25_Acc")
            dcN26_Acc = MyBase.Columns("N26_Acc")
            dcN27_Acc = MyBase.Columns("N27_Acc")
            dcN28_Acc = MyBase.Columns("N28_Acc")
            dcN31_Acc = MyBase.Columns("N31_Acc")
            dcN29Altro_Acc = MyBase.Columns("N29Altro_Acc")
            dcN29DaCE_Acc = MyBase.Columns("N29DaCE_Acc")
            dcN29Fig_Acc = MyBase.Columns("N29Fig_Acc")
            dcN29_Flag_Acc = MyBase.Columns("N29_Flag_Acc")
            dcN29_Acc = MyBase.Columns("N29_Acc")
            dcN32CR_Acc = MyBase.Columns("N32CR_Acc")
            dcN32CFC_RF_Acc = MyBase.Columns("N32CFC_RF_Acc")
            dcN32CFC_RG_Acc = MyBase.Columns("N32CFC_RG_Acc")
            dcN32AltCre_Acc = MyBase.Columns("N32AltCre_Acc")
            dcN32_Flag_Acc = MyBase.Columns("N32_Flag_Acc")
            dcN32FondiOrd_Acc = MyBase.Columns("N32FondiOrd_Acc")
            dcN32_Acc = MyBase.Columns("N32_Acc")
            dcN32C4_Acc = MyBase.Columns("N32C4_Acc")
            dcN32C5_Acc = MyBase.Columns("N32C5_Acc")
            dcN32C6_Acc = MyBase.Columns("N32C6_Acc")
            dcN32C7_Acc = MyBase.Columns("N32C7_Acc")
            dcN32C8_Acc = MyBase.Columns("N32C8_Acc")
            dcN32C10_Acc = MyBase.Columns("N32C10_Acc")
            dcN32C11_Acc = MyBase.Columns("N32C11_Acc")
            dcN32C12_Acc = MyBase.Columns("N32C12_Acc")
            dcN32C13_Acc = MyBase.Columns("N32C13_Acc")
            dcN32C14_Acc = MyBase.Columns("N32C14_Acc")
            dcN32C15_Acc = MyBase.Columns("N32C15_Acc")
            dcN32C16_Acc = MyBase.Columns("N32C16_Acc")
            dcN32C17_Acc = MyBase.Columns("N32C17_Acc")
            dcN32C18_Acc = MyBase.Columns("N32C18_Acc")
            dcN32C19_Acc = MyBase.Columns("N32C19_Acc")
            dcN33DiCuiNoUti_Acc = MyBase.Columns("N33DiCuiNoUti_Acc")
            dcN33Sos_Acc = MyBase.Columns("N33Sos_Acc")
            dcN33Rit_Acc = MyBase.Columns("N33Rit_Acc")
            dcN33_Acc = MyBase.Columns("N33_Acc")
            dcN34_Acc = MyBase.Columns("N34_Acc")
            dcN47c1_Acc = MyBase.Columns("N47c1_Acc")
            dcN47c2_Acc = MyBase.Columns("N47c2_Acc")
            dcN47c3_Acc = MyBase.Columns("N47c3_Acc")
            dcN47c6_Acc_Flag = MyBase.Columns("N47c6_Acc_Flag")
            dcN47c6_Acc = MyBase.Columns("N47c6_Acc")
            dcN47c11_Acc = MyBase.Columns("N47c11_Acc")
            dcN47c12_Acc = MyBase.Columns("N47c12_Acc")
            dcN47c13_Acc = MyBase.Columns("N47c13_Acc")
            dcN47c14_Acc = MyBase.Columns("N47c14_Acc")
            dcN47c15_Acc = MyBase.Columns("N47c15_Acc")
            dcN47c21_Acc = MyBase.Columns("N47c21_Acc")
            dcN47c26_Acc = MyBase.Columns("N47c26_Acc")
            dcN47c27_Acc = MyBase.Columns("N47c27_Acc")
            dcN47c28_Acc = MyBase.Columns("N47c28_Acc")
            dcN47c31_Acc = MyBase.Columns("N47c31_Acc")
            dcN47c32_Acc = MyBase.Columns("N47c32_Acc")
            dcN47c33_Acc = MyBase.Columns("N47c33_Acc")
            dcN47c36_Acc = MyBase.Columns("N47c36_Acc")
            dcN47c37_Acc = MyBase.Columns("N47c37_Acc")
            dcN47c38_Acc = MyBase.Columns("N47c38_Acc")
            dcN47c39_Acc = MyBase.Columns("N47c39_Acc")
            dcN47c40_Acc = MyBase.Columns("N47c40_Acc")
            dcN47c42_Acc = MyBase.Columns("N47c42_Acc")
            dcLM40_c1_Acc = MyBase.Columns("LM40_c1_Acc")
            dcLM40_c2_Acc = MyBase.Columns("LM40_c2_Acc")
            dcLM40_c3_Acc = MyBase.Columns("LM40_c3_Acc")
            dcLM40_c4_Acc = MyBase.Columns("LM40_c4_Acc")
            dcLM40_c5_Acc = MyBase.Columns("LM40_c5_Acc")
            dcLM40_c6_Acc = MyBase.Columns("LM40_c6_Acc")
            dcLM40_c7_Acc = MyBase.Columns("LM40_c7_Acc")
            dcLM40_c8_Acc = MyBase.Columns("LM40_c8_Acc")
            dcLM40_c9_Acc = MyBase.Columns("LM40_c9_Acc")
            dcLM40_c10_Acc = MyBase.Columns("LM40_c10_Acc")
            dcLM40_c11_Acc = MyBase.Columns("LM40_c11_Acc")
            dcLM40_c12_Acc = MyBase.Columns("LM40_c12_Acc")
            dcLM40_c13_Acc = MyBase.Columns("LM40_c13_Acc")
            dcLM40_c14_Acc = MyBase.Columns("LM40_c14_Acc")
            dcLM40_c16_Acc = MyBase.Columns("LM40_c16_Acc")
            dcLM40_c17_Acc = MyBase.Columns("LM40_c17_Acc")
            dcLM40_c40_Acc = MyBase.Columns("LM40_c40_Acc")
            dcS37_c10_Acc = MyBase.Columns("S37_c10_Acc")
            dcH_S37_Acc = MyBase.Columns("H_S37_Acc")
            dcRedEsIA_Acc = MyBase.Columns("RedEsIA_Acc")
            dcPerEsIA_Acc = MyBase.Columns("PerEsIA_Acc")
            dcProventiM35_Acc = MyBase.Columns("ProventiM35_Acc")
            dcSpeseM35_Acc = MyBase.Columns("SpeseM35_Acc")
            dcN15_Acc = MyBase.Columns("N15_Acc")
            dcN21RP80_Acc = MyBase.Columns("N21RP80_Acc")
            dcN21Detrazione_Acc = MyBase.Columns("N21Detrazione_Acc")
            dcN13Ripc2_Acc = MyBase.Columns("N13Ripc2_Acc")
            dcN13Ripc3_Acc = MyBase.Columns("N13Ripc3_Acc")
            dcN13Ripc4_Acc = MyBase.Columns("N13Ripc4_Acc")
            dcN13Ripc5_Acc = MyBase.Columns("N13Ripc5_Acc")
            dcN13Ripc6_Acc = MyBase.Columns("N13Ripc6_Acc")
            dcN13Ripc7_Acc = MyBase.Columns("N13Ripc7_Acc")
            dcN13Ripc8_Acc = MyBase.Columns("N13Ripc8_Acc")
            dcProventiRH_Acc = MyBase.Columns("ProventiRH_Acc")
            dcProventiTot_Acc = MyBase.Columns("ProventiTot_Acc")
            dcN20c1_Acc = MyBase.Columns("N20c1_Acc")
            dcN20c2_Acc = MyBase.Columns("N20c2_Acc")
            dcN30c1_Acc = MyBase.Columns("N30c1_Acc")
            dcN30c2_Acc = MyBase.Columns("N30c2_Acc")
            dcN30c3_Acc = MyBase.Columns("N30c3_Acc")
            dcHImpQuoRedTer_Acc = MyBase.Columns("HImpQuoRedTer_Acc")
            dcN18c1_Acc = MyBase.Columns("N18c1_Acc")
            dcN18c2_Acc = MyBase.Columns("N18c2_Acc")
            dcN19c1_Acc = MyBase.Columns("N19c1_Acc")
            dcN19c2_Acc = MyBase.Columns("N19c2_Acc")
            dcN30c5_Acc = MyBase.Columns("N30c5_Acc")
            dcN30c6_Acc = MyBase.Columns("N30c6_Acc")
            dcN30c7_Acc = MyBase.Columns("N30c7_Acc")
            dcN30CredUt_Acc = MyBase.Columns("N30CredUt_Acc")
            dcN13_Acc = MyBase.Columns("N13_Acc")
            dcN47c43_Acc = MyBase.Columns("N47c43_Acc")
            dcN47c44_Acc = MyBase.Columns("N47c44_Acc")
            dcN47c45_Acc = MyBase.Columns("N47c45_Acc")
            dcN47c46_Acc = MyBase.Columns("N47c46_Acc")
            dcN47c47_Acc = MyBase.Columns("N47c47_Acc")
            dcN32FondiOrd_Acc_Flag = MyBase.Columns("N32FondiOrd_Acc_Flag")
            dcN1Agev_Ires = MyBase.Columns("N1Agev_Ires")
            dcN5_RS37_Ires = MyBase.Columns("N5_RS37_Ires")
            dcN45_CS = MyBase.Columns("N45_CS")
            dcN46_CS = MyBase.Columns("N46_CS")
            dcReddImpAdd = MyBase.Columns("ReddImpAdd")
            dcAddRegDov = MyBase.Columns("AddRegDov")
            dcAddRegDebCre = MyBase.Columns("AddRegDebCre")
            dcAddComDov = MyBase.Columns("AddComDov")
            dcAddComDebCre = MyBase.Columns("AddComDebCre")
            dcReddFabbr_CS = MyBase.Columns("ReddFabbr_CS")
            dcTotCanoneStab = MyBase.Columns("TotCanoneStab")
            dcTotImponCedSecca = MyBase.Columns("TotImponCedSecca")
            dcReddCompDedInvRS37 = MyBase.Columns("ReddCompDedInvRS37")
            dcLM40_c15_Acc = MyBase.Columns("LM40_c15_Acc")
            dcN47c48_Acc = MyBase.Columns("N47c48_Acc")
            dcN47c51_Acc = MyBase.Columns("N47c51_Acc")
            dcN47c52_Acc = MyBase.Columns("N47c52_Acc")
            dcN47c53_Acc = MyBase.Columns("N47c53_Acc")
            dcN47c54_Acc = MyBase.Columns("N47c54_Acc")
            dcN47c55_Acc = MyBase.Columns("N47c55_Acc")
            dcN47c56_Acc = MyBase.Columns("N47c56_Acc")
            dcN21_RP80A_Acc = MyBase.Columns("N21_RP80A_Acc")
            dcN21Detrazione2_Acc = MyBase.Columns("N21Detrazione2_Acc")
            ' The Sys_ columns are looked up in the same way, and nothing here treats them
            ' differently from the other columns.
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")

        End Sub

    End Class

End Class
