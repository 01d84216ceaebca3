' Defines a typed DataSet with one table named 740_154, whose nested table class carries a long
' fixed list of column fields and the database settings each instance gets. A new instance builds
' its table through InitClass. A deserialized instance rebuilds the table from the stored XML
' schema, merges in the schema's columns, and then loads row data through GetSerializationData.
' InitVars keeps the cached table field in step with the Tables collection, so it must run after
' anything that replaces the tables, as Clone and the deserializing constructor do. Callers reach
' the table through the _740_154 property or, by runtime type, through GetTabellaByType.
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable()> _
<DebuggerStepThrough()> _
Partial Public Class ds740_154
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the table in Tables. InitClass or InitVars sets it, and the _740_154
    ''' property returns it as is, so it is Nothing when a deserialized schema had no table of that
    ''' name.
    ''' </summary>
    Private dt740_154 As _740_154DataTable
    ''' <summary>
    ''' Builds an empty DataSet with its single table through InitClass; no rows are loaded.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. The stored XmlSchema string decides whether the table is
    ''' rebuilt from the schema or created fresh, and in both branches the row data is read last.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' Reads the schema text saved under the XmlSchema key; a Nothing value sends control to
        ' the InitClass branch below.
        Dim xsdSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)

        If Not (xsdSchema Is Nothing) Then
            ' Scratch DataSet used only to parse the schema; its contents reach this instance only
            ' through the Merge below.
            Dim ds As New DataSet

            ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(xsdSchema)))

            ' Only the name is taken from the parsed table, because the _740_154DataTable(table)
            ' constructor copies TableName and nothing else, so the new table starts without the
            ' parsed columns. If the schema has no table with this name, nothing is added here.
            If Not (ds.Tables("740_154") Is Nothing) Then Tables.Add(New _740_154DataTable(ds.Tables("740_154")))

            ' Name and constraint mode come from the saved schema rather than from InitClass
            ' defaults, so a DataSet saved with EnforceConstraints off comes back the same way.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints

            ' Merge with MissingSchemaAction.Add copies into this instance the columns and tables
            ' it lacks from the parsed schema, which is what gives the name-only table added above
            ' its columns; any other tables in the schema arrive as plain DataTables. Passing
            ' False for preserveChanges lets incoming values win.
            Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must follow Merge: InitVars re-reads the now populated 740_154 table into dt740_154
            ' and calls the table's own InitVars only after its columns exist.
            InitVars()
        Else
            ' No schema string was stored, so the default name, constraint setting and table are
            ' built instead.
            InitClass()
        End If

        ' Loads the serialized row data into the tables prepared by either branch; it comes after
        ' the schema work because rows can only land in tables and columns that already exist.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Re-binds dt740_154 to whatever table is currently named 740_154 in Tables and forwards to
    ''' that table's InitVars. When no such table exists, the field becomes Nothing and the forward
    ''' is skipped. A table of that name that is not a _740_154DataTable makes the CType throw
    ''' InvalidCastException.
    ''' </summary>
    Friend Sub InitVars()


        dt740_154 = CType(Tables("740_154"), _740_154DataTable)

        If Not (dt740_154 Is Nothing) Then
            dt740_154.InitVars()
        End If

    End Sub

    ''' <summary>
    ''' Sets up a fresh instance: fixed DataSetName, constraints on, and one new table added to
    ''' Tables and cached in dt740_154. It expects Tables to hold no 740_154 table yet, since adding
    ''' a second table with the same name makes Tables.Add throw DuplicateNameException.
    ''' </summary>
    Private Sub InitClass()

        DataSetName = "ds740_154"
        ' New instances check constraints; deserialized ones copy the saved setting instead.
        EnforceConstraints = True


        dt740_154 = New _740_154DataTable()
        Tables.Add(dt740_154)

    End Sub

    ''' <summary>
    ''' Returning False keeps Tables out of property-based (designer) serialization. The
    ''' constructors recreate the table, and in binary serialization its shape travels in the
    ''' XmlSchema string that the deserializing constructor reads.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same rule for Relations: nothing is persisted through this path, and this class adds no
    ''' relations.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function


    ''' <summary>
    ''' Returns the first table in Tables whose runtime type equals objtype exactly, or Nothing when
    ''' none matches. Subclasses do not match: GetType(DataTableBase) finds nothing in a default
    ''' instance, while GetType(_740_154DataTable) returns the single table built by InitClass.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim dt As DataTable
        ' Linear scan in Tables order; a default instance holds one table, so this is a single
        ' comparison.
        For Each dt In Tables
            If Object.Equals(dt.GetType, objtype) Then
                ' The cast throws InvalidCastException when objtype is a DataTable type not
                ' derived from DataTableBase, for example GetType(DataTable) matching a plain
                ' table added by Merge during deserialization.
                Return CType(dt, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field, not a fresh Tables lookup, so it reflects the last InitClass or
    ''' InitVars call.
    ''' </summary>
    Public ReadOnly Property _740_154() As _740_154DataTable
        Get
            Return dt740_154
        End Get
    End Property


    ''' <summary>
    ''' The base Clone copies structure but not rows into a new ds740_154. InitVars is then needed
    ''' so the clone's dt740_154 points at the clone's own 740_154 table, not whatever construction
    ''' left in the field.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_154 = CType(MyBase.Clone(), ds740_154)
        cln.InitVars()
        Return cln
    End Function

    <DebuggerStepThrough()> _
    Partial Public Class _740_154DataTable
        Inherits DataTableBase
        Implements IEnumerable


        ''' <summary>
        ''' Column references for the table. After the leading fields, they fall into blocks keyed
        ''' by a prefix letter (A, B, C, D, E, F, G and I); each block opens with a Calc_ field and
        ''' ends with an Annota1 and Annota2 pair. Three Sys_ fields close the list outside that
        ''' scheme.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcTipoIns As DataColumn
        ''' <summary>
        ''' Block A pattern, repeated for B, G and I: Calc_ and Imp_ for suffixes 07 to 11 and Plus_
        ''' for 11 to 15. Then, for each suffix nn from 07 to 11, a Calc_A_nn field is followed by
        ''' columns nn_11 up to nn plus 4; for 09 that is 09_11, 09_12 and 09_13. Tot_ runs from 11
        ''' to 15.
        ''' </summary>
        Private dcCalc_A As DataColumn
        Private dcA_Calc_07 As DataColumn
        Private dcA_Calc_08 As DataColumn
        Private dcA_Calc_09 As DataColumn
        Private dcA_Calc_10 As DataColumn
        Private dcA_Calc_11 As DataColumn
        Private dcA_Imp_07 As DataColumn
        Private dcA_Imp_08 As DataColumn
        Private dcA_Imp_09 As DataColumn
        Private dcA_Imp_10 As DataColumn
        Private dcA_Imp_11 As DataColumn
        Private dcA_Plus_11 As DataColumn
        Private dcA_Plus_12 As DataColumn
        Private dcA_Plus_13 As DataColumn
        Private dcA_Plus_14 As DataColumn
        Private dcA_Plus_15 As DataColumn
        Private dcCalc_A_07 As DataColumn
        Private dcA_07_11 As DataColumn
        Private dcCalc_A_08 As DataColumn
        Private dcA_08_11 As DataColumn
        Private dcA_08_12 As DataColumn
        Private dcCalc_A_09 As DataColumn
        Private dcA_09_11 As DataColumn
        Private dcA_09_12 As DataColumn
        Private dcA_09_13 As DataColumn
        Private dcCalc_A_10 As DataColumn
        Private dcA_10_11 As DataColumn
        Private dcA_10_12 As DataColumn
        Private dcA_10_13 As DataColumn
        Private dcA_10_14 As DataColumn
        Private dcCalc_A_11 As DataColumn
        Private dcA_11_11 As DataColumn
        Private dcA_11_12 As DataColumn
        Private dcA_11_13 As DataColumn
        Private dcA_11_14 As DataColumn
        Private dcA_11_15 As DataColumn
        Private dcA_Tot_11 As DataColumn
        Private dcA_Tot_12 As DataColumn
        Private dcA_Tot_13 As DataColumn
        Private dcA_Tot_14 As DataColumn
        Private dcA_Tot_15 As DataColumn
        Private dcA_Annota1 As DataColumn
        Private dcA_Annota2 As DataColumn
        Private dcCalc_B As DataColumn
        Private dcB_Calc_07 As DataColumn
        Private dcB_Calc_08 As DataColumn
        Private dcB_Calc_09 As DataColumn
        Private dcB_Calc_10 As DataColumn
        Private dcB_Calc_11 As DataColumn
        Private dcB_Imp_07 As DataColumn
        Private dcB_Imp_08 As DataColumn
        Private dcB_Imp_09 As DataColumn
        Private dcB_Imp_10 As DataColumn
        Private dcB_Imp_11 As DataColumn
        Private dcB_Plus_11 As DataColumn
        Private dcB_Plus_12 As DataColumn
        Private dcB_Plus_13 As DataColumn
        Private dcB_Plus_14 As DataColumn
        Private dcB_Plus_15 As DataColumn
        Private dcCalc_B_07 As DataColumn
        Private dcB_07_11 As DataColumn
        Private dcCalc_B_08 As DataColumn
        Private dcB_08_11 As DataColumn
        Private dcB_08_12 As DataColumn
        Private dcCalc_B_09 As DataColumn
        Private dcB_09_11 As DataColumn
        Private dcB_09_12 As DataColumn
        Private dcB_09_13 As DataColumn
        Private dcCalc_B_10 As DataColumn
        Private dcB_10_11 As DataColumn
        Private dcB_10_12 As DataColumn
        Private dcB_10_13 As DataColumn
        Private dcB_10_14 As DataColumn
        Private dcCalc_B_11 As DataColumn
        Private dcB_11_11 As DataColumn
        Private dcB_11_12 As DataColumn
        Private dcB_11_13 As DataColumn
        Private dcB_11_14 As DataColumn
        Private dcB_11_15 As DataColumn
        Private dcB_Tot_11 As DataColumn
        Private dcB_Tot_12 As DataColumn
        Private dcB_Tot_13 As DataColumn
        Private dcB_Tot_14 As DataColumn
        Private dcB_Tot_15 As DataColumn
        Private dcB_Annota1 As DataColumn
        Private dcB_Annota2 As DataColumn
        ''' <summary>
        ''' Block C departs from that pattern. It has GGPeriodo and GGAnnoSol pairs for 06 to 11,
        ''' and a Cos, Spe, Ded and Res quartet for each of 5, 11, 15 and 25 under every suffix 06
        ''' to 11, which is 4 times 4 times 6, or 96 fields. Its Calc_, Plus_ and Tot_ groups run
        ''' one step further, to 12 and 16, and the 12 group starts at 12_12 rather than 12_11.
        ''' </summary>
        Private dcCalc_C As DataColumn
        Private dcC_GGPeriodo_06 As DataColumn
        Private dcC_GGAnnoSol_06 As DataColumn
        Private dcC_GGPeriodo_07 As DataColumn
        Private dcC_GGAnnoSol_07 As DataColumn
        Private dcC_GGPeriodo_08 As DataColumn
        Private dcC_GGAnnoSol_08 As DataColumn
        Private dcC_GGPeriodo_09 As DataColumn
        Private dcC_GGAnnoSol_09 As DataColumn
        Private dcC_GGPeriodo_10 As DataColumn
        Private dcC_GGAnnoSol_10 As DataColumn
        Private dcC_GGPeriodo_11 As DataColumn
        Private dcC_GGAnnoSol_11 As DataColumn
        Private dcC_Cos5_06 As DataColumn
        Private dcC_Spe5_06 As DataColumn
        Private dcC_Ded5_06 As DataColumn
        Private dcC_Res5_06 As DataColumn
        Private dcC_Cos11_06 As DataColumn
        Private dcC_Spe11_06 As DataColumn
        Private dcC_Ded11_06 As DataColumn
        Private dcC_Res11_06 As DataColumn
        Private dcC_Cos15_06 As DataColumn
        Private dcC_Spe15_06 As DataColumn
        Private dcC_Ded15_06 As DataColumn
        Private dcC_Res15_06 As DataColumn
        Private dcC_Cos25_06 As DataColumn
        Private dcC_Spe25_06 As DataColumn
        Private dcC_Ded25_06 As DataColumn
        Private dcC_Res25_06 As DataColumn
        Private dcC_Cos5_07 As DataColumn
        Private dcC_Spe5_07 As DataColumn
        Private dcC_Ded5_07 As DataColumn
        Private dcC_Res5_07 As DataColumn
        Private dcC_Cos11_07 As DataColumn
        Private dcC_Spe11_07 As DataColumn
        Private dcC_Ded11_07 As DataColumn
        Private dcC_Res11_07 As DataColumn
        Private dcC_Cos15_07 As DataColumn
        Private dcC_Spe15_07 As DataColumn
        Private dcC_Ded15_07 As DataColumn
        Private dcC_Res15_07 As DataColumn
        Private dcC_Cos25_07 As DataColumn
        Private dcC_Spe25_07 As DataColumn
        Private dcC_Ded25_07 As DataColumn
        Private dcC_Res25_07 As DataColumn
        Private dcC_Cos5_08 As DataColumn
        Private dcC_Spe5_08 As DataColumn
        Private dcC_Ded5_08 As DataColumn
        Private dcC_Res5_08 As DataColumn
        Private dcC_Cos11_08 As DataColumn
        Private dcC_Spe11_08 As DataColumn
        Private dcC_Ded11_08 As DataColumn
        Private dcC_Res11_08 As DataColumn
        Private dcC_Cos15_08 As DataColumn
        Private dcC_Spe15_08 As DataColumn
        Private dcC_Ded15_08 As DataColumn
        Private dcC_Res15_08 As DataColumn
        Private dcC_Cos25_08 As DataColumn
        Private dcC_Spe25_08 As DataColumn
        Private dcC_Ded25_08 As DataColumn
        Private dcC_Res25_08 As DataColumn
        Private dcC_Cos5_09 As DataColumn
        Private dcC_Spe5_09 As DataColumn
        Private dcC_Ded5_09 As DataColumn
        Private dcC_Res5_09 As DataColumn
        Private dcC_Cos11_09 As DataColumn
        Private dcC_Spe11_09 As DataColumn
        Private dcC_Ded11_09 As DataColumn
        Private dcC_Res11_09 As DataColumn
        Private dcC_Cos15_09 As DataColumn
        Private dcC_Spe15_09 As DataColumn
        Private dcC_Ded15_09 As DataColumn
        Private dcC_Res15_09 As DataColumn
        Private dcC_Cos25_09 As DataColumn
        Private dcC_Spe25_09 As DataColumn
        Private dcC_Ded25_09 As DataColumn
        Private dcC_Res25_09 As DataColumn
        Private dcC_Cos5_10 As DataColumn
        Private dcC_Spe5_10 As DataColumn
        Private dcC_Ded5_10 As DataColumn
        Private dcC_Res5_10 As DataColumn
        Private dcC_Cos11_10 As DataColumn
        Private dcC_Spe11_10 As DataColumn
        Private dcC_Ded11_10 As DataColumn
        Private dcC_Res11_10 As DataColumn
        Private dcC_Cos15_10 As DataColumn
        Private dcC_Spe15_10 As DataColumn
        Private dcC_Ded15_10 As DataColumn
        Private dcC_Res15_10 As DataColumn
        Private dcC_Cos25_10 As DataColumn
        Private dcC_Spe25_10 As DataColumn
        Private dcC_Ded25_10 As DataColumn
        Private dcC_Res25_10 As DataColumn
        Private dcC_Cos5_11 As DataColumn
        Private dcC_Spe5_11 As DataColumn
        Private dcC_Ded5_11 As DataColumn
        Private dcC_Res5_11 As DataColumn
        Private dcC_Cos11_11 As DataColumn
        Private dcC_Spe11_11 As DataColumn
        Private dcC_Ded11_11 As DataColumn
        Private dcC_Res11_11 As DataColumn
        Private dcC_Cos15_11 As DataColumn
        Private dcC_Spe15_11 As DataColumn
        Private dcC_Ded15_11 As DataColumn
        Private dcC_Res15_11 As DataColumn
        Private dcC_Cos25_11 As DataColumn
        Private dcC_Spe25_11 As DataColumn
        Private dcC_Ded25_11 As DataColumn
        Private dcC_Res25_11 As DataColumn
        Private dcCalc_C_07 As DataColumn
        Private dcCalc_C_08 As DataColumn
        Private dcCalc_C_09 As DataColumn
        Private dcCalc_C_10 As DataColumn
        Private dcCalc_C_11 As DataColumn
        Private dcCalc_C_12 As DataColumn
        Private dcC_Plus_11 As DataColumn
        Private dcC_Plus_12 As DataColumn
        Private dcC_Plus_13 As DataColumn
        Private dcC_Plus_14 As DataColumn
        Private dcC_Plus_15 As DataColumn
        Private dcC_Plus_16 As DataColumn
        Private dcC_07_11 As DataColumn
        Private dcC_08_11 As DataColumn
        Private dcC_08_12 As DataColumn
        Private dcC_09_11 As DataColumn
        Private dcC_09_12 As DataColumn
        Private dcC_09_13 As DataColumn
        Private dcC_10_11 As DataColumn
        Private dcC_10_12 As DataColumn
        Private dcC_10_13 As DataColumn
        Private dcC_10_14 As DataColumn
        Private dcC_11_11 As DataColumn
        Private dcC_11_12 As DataColumn
        Private dcC_11_13 As DataColumn
        Private dcC_11_14 As DataColumn
        Private dcC_11_15 As DataColumn
        Private dcC_12_12 As DataColumn
        Private dcC_12_13 As DataColumn
        Private dcC_12_14 As DataColumn
        Private dcC_12_15 As DataColumn
        Private dcC_12_16 As DataColumn
        Private dcC_Tot_11 As DataColumn
        Private dcC_Tot_12 As DataColumn
        Private dcC_Tot_13 As DataColumn
        Private dcC_Tot_14 As DataColumn
        Private dcC_Tot_15 As DataColumn
        Private dcC_Tot_16 As DataColumn
        Private dcC_Annota1 As DataColumn
        Private dcC_Annota2 As DataColumn
        ''' <summary>
        ''' Block D replaces the per-suffix Calc_ and Imp_ pairs with Imp_ and Cod_ pairs for 07 to
        ''' 11; the rest follows the block A pattern.
        ''' </summary>
        Private dcCalc_D As DataColumn
        Private dcD_Imp_07 As DataColumn
        Private dcD_Cod_07 As DataColumn
        Private dcD_Imp_08 As DataColumn
        Private dcD_Cod_08 As DataColumn
        Private dcD_Imp_09 As DataColumn
        Private dcD_Cod_09 As DataColumn
        Private dcD_Imp_10 As DataColumn
        Private dcD_Cod_10 As DataColumn
        Private dcD_Imp_11 As DataColumn
        Private dcD_Cod_11 As DataColumn
        Private dcD_Plus_11 As DataColumn
        Private dcD_Plus_12 As DataColumn
        Private dcD_Plus_13 As DataColumn
        Private dcD_Plus_14 As DataColumn
        Private dcD_Plus_15 As DataColumn
        Private dcCalc_D_07 As DataColumn
        Private dcD_07_11 As DataColumn
        Private dcCalc_D_08 As DataColumn
        Private dcD_08_11 As DataColumn
        Private dcD_08_12 As DataColumn
        Private dcCalc_D_09 As DataColumn
        Private dcD_09_11 As DataColumn
        Private dcD_09_12 As DataColumn
        Private dcD_09_13 As DataColumn
        Private dcCalc_D_10 As DataColumn
        Private dcD_10_11 As DataColumn
        Private dcD_10_12 As DataColumn
        Private dcD_10_13 As DataColumn
        Private dcD_10_14 As DataColumn
        Private dcCalc_D_11 As DataColumn
        Private dcD_11_11 As DataColumn
        Private dcD_11_12 As DataColumn
        Private dcD_11_13 As DataColumn
        Private dcD_11_14 As DataColumn
        Private dcD_11_15 As DataColumn
        Private dcD_Tot_11 As DataColumn
        Private dcD_Tot_12 As DataColumn
        Private dcD_Tot_13 As DataColumn
        Private dcD_Tot_14 As DataColumn
        Private dcD_Tot_15 As DataColumn
        Private dcD_Annota1 As DataColumn
        Private dcD_Annota2 As DataColumn
        ''' <summary>
        ''' Block E has no per-suffix head fields. Each Calc_E_nn group carries an Imp column before
        ''' its nn_11 onward columns, and both Plus_ and Tot_ gain an Imp entry ahead of 11 to 15.
        ''' </summary>
        Private dcCalc_E As DataColumn
        Private dcE_Plus_Imp As DataColumn
        Private dcE_Plus_11 As DataColumn
        Private dcE_Plus_12 As DataColumn
        Private dcE_Plus_13 As DataColumn
        Private dcE_Plus_14 As DataColumn
        Private dcE_Plus_15 As DataColumn
        Private dcCalc_E_07 As DataColumn
        Private dcE_07_Imp As DataColumn
        Private dcE_07_11 As DataColumn
        Private dcCalc_E_08 As DataColumn
        Private dcE_08_Imp As DataColumn
        Private dcE_08_11 As DataColumn
        Private dcE_08_12 As DataColumn
        Private dcCalc_E_09 As DataColumn
        Private dcE_09_Imp As DataColumn
        Private dcE_09_11 As DataColumn
        Private dcE_09_12 As DataColumn
        Private dcE_09_13 As DataColumn
        Private dcCalc_E_10 As DataColumn
        Private dcE_10_Imp As DataColumn
        Private dcE_10_11 As DataColumn
        Private dcE_10_12 As DataColumn
        Private dcE_10_13 As DataColumn
        Private dcE_10_14 As DataColumn
        Private dcCalc_E_11 As DataColumn
        Private dcE_11_Imp As DataColumn
        Private dcE_11_11 As DataColumn
        Private dcE_11_12 As DataColumn
        Private dcE_11_13 As DataColumn
        Private dcE_11_14 As DataColumn
        Private dcE_11_15 As DataColumn
        Private dcE_Tot_Imp As DataColumn
        Private dcE_Tot_11 As DataColumn
        Private dcE_Tot_12 As DataColumn
        Private dcE_Tot_13 As DataColumn
        Private dcE_Tot_14 As DataColumn
        Private dcE_Tot_15 As DataColumn
        Private dcE_Annota1 As DataColumn
        Private dcE_Annota2 As DataColumn
        ''' <summary>
        ''' Block F is the shortest: only suffix 07, with Imp and Spe columns next to 11 and 12 in
        ''' Plus_ and Tot_, and next to 11 under Calc_F_07.
        ''' </summary>
        Private dcCalc_F As DataColumn
        Private dcF_Plus_Imp As DataColumn
        Private dcF_Plus_Spe As DataColumn
        Private dcF_Plus_11 As DataColumn
        Private dcF_Plus_12 As DataColumn
        Private dcCalc_F_07 As DataColumn
        Private dcF_07_Imp As DataColumn
        Private dcF_07_Spe As DataColumn
        Private dcF_07_11 As DataColumn
        Private dcF_Tot_Imp As DataColumn
        Private dcF_Tot_Spe As DataColumn
        Private dcF_Tot_11 As DataColumn
        Private dcF_Tot_12 As DataColumn
        Private dcF_Annota1 As DataColumn
        Private dcF_Annota2 As DataColumn
        Private dcCalc_G As DataColumn
        Private dcG_Calc_07 As DataColumn
        Private dcG_Calc_08 As DataColumn
        Private dcG_Calc_09 As DataColumn
        Private dcG_Calc_10 As DataColumn
        Private dcG_Calc_11 As DataColumn
        Private dcG_Imp_07 As DataColumn
        Private dcG_Imp_08 As DataColumn
        Private dcG_Imp_09 As DataColumn
        Private dcG_Imp_10 As DataColumn
        Private dcG_Imp_11 As DataColumn
        Private dcG_Plus_11 As DataColumn
        Private dcG_Plus_12 As DataColumn
        Private dcG_Plus_13 As DataColumn
        Private dcG_Plus_14 As DataColumn
        Private dcG_Plus_15 As DataColumn
        Private dcCalc_G_07 As DataColumn
        Private dcG_07_11 As DataColumn
        Private dcCalc_G_08 As DataColumn
        Private dcG_08_11 As DataColumn
        Private dcG_08_12 As DataColumn
        Private dcCalc_G_09 As DataColumn
        Private dcG_09_11 As DataColumn
        Private dcG_09_12 As DataColumn
        Private dcG_09_13 As DataColumn
        Private dcCalc_G_10 As DataColumn
        Private dcG_10_11 As DataColumn
        Private dcG_10_12 As DataColumn
        Private dcG_10_13 As DataColumn
        Private dcG_10_14 As DataColumn
        Private dcCalc_G_11 As DataColumn
        Private dcG_11_11 As DataColumn
        Private dcG_11_12 As DataColumn
        Private dcG_11_13 As DataColumn
        Private dcG_11_14 As DataColumn
        Private dcG_11_15 As DataColumn
        Private dcG_Tot_11 As DataColumn
        Private dcG_Tot_12 As DataColumn
        Private dcG_Tot_13 As DataColumn
        Private dcG_Tot_14 As DataColumn
        Private dcG_Tot_15 As DataColumn
        Private dcG_Annota1 As DataColumn
        Private dcG_Annota2 As DataColumn
        Private dcCalc_I As DataColumn
        Private dcI_Calc_07 As DataColumn
        Private dcI_Calc_08 As DataColumn
        Private dcI_Calc_09 As DataColumn
        Private dcI_Calc_10 As DataColumn
        Private dcI_Calc_11 As DataColumn
        Private dcI_Imp_07 As DataColumn
        Private dcI_Imp_08 As DataColumn
        Private dcI_Imp_09 As DataColumn
        Private dcI_Imp_10 As DataColumn
        Private dcI_Imp_11 As DataColumn
        Private dcI_Plus_11 As DataColumn
        Private dcI_Plus_12 As DataColumn
        Private dcI_Plus_13 As DataColumn
        Private dcI_Plus_14 As DataColumn
        Private dcI_Plus_15 As DataColumn
        Private dcCalc_I_07 As DataColumn
        Private dcI_07_11 As DataColumn
        Private dcCalc_I_08 As DataColumn
        Private dcI_08_11 As DataColumn
        Private dcI_08_12 As DataColumn
        Private dcCalc_I_09 As DataColumn
        Private dcI_09_11 As DataColumn
        Private dcI_09_12 As DataColumn
        Private dcI_09_13 As DataColumn
        Private dcCalc_I_10 As DataColumn
        Private dcI_10_11 As DataColumn
        Private dcI_10_12 As DataColumn
        Private dcI_10_13 As DataColumn
        Private dcI_10_14 As DataColumn
        Private dcCalc_I_11 As DataColumn
        Private dcI_11_11 As DataColumn
        Private dcI_11_12 As DataColumn
        Private dcI_11_13 As DataColumn
        Private dcI_11_14 As DataColumn
        Private dcI_11_15 As DataColumn
        Private dcI_Tot_11 As DataColumn
        Private dcI_Tot_12 As DataColumn
        Private dcI_Tot_13 As DataColumn
        Private dcI_Tot_14 As DataColumn
        Private dcI_Tot_15 As DataColumn
        Private dcI_Annota1 As DataColumn
        Private dcI_Annota2 As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
        ''' <summary>
        ''' Parameterless constructor: names the table 740_154 through the base, runs InitClass,
        ''' then assigns the five DataTableBase settings below.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_154")
            InitClass()
            ' The same five assignments appear in the other constructor. A change here must be
            ' copied there, or tables rebuilt during deserialization will carry different settings
            ' from freshly built ones.
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Used by the deserializing DataSet constructor. It takes only the TableName of the passed
        ''' table, copying no columns, rows or constraints, and it skips InitClass, so the later
        ''' Merge supplies the columns.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

    End Class

End Class
