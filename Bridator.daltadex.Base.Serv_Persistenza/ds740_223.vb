'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Partial Public Class ds740_223
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached reference to the single typed table. InitClass or InitVars set it, and the _740_223
    ''' property returns it. It stays Nothing when a deserialized schema has no table named
    ''' "740_223".
    ''' </summary>
    Private dt740_223 As _740_223DataTable

    ''' <summary>
    ''' Builds an empty dataset with its typed table already created and registered, so the _740_223
    ''' property is usable right after construction.
    ''' </summary>
    Public Sub New()
        Call InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. The schema is rebuilt first, then GetSerializationData loads
    ''' the row values into it. If the order were reversed, the rows would have no table or columns
    ''' to land in.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' Reads the schema text stored under the "XmlSchema" entry. If that stored value is
        ' Nothing, the Else branch builds the default schema through InitClass instead.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If strSchema IsNot Nothing Then
            Dim ds As New System.Data.DataSet()
            ' The schema is parsed into a throwaway DataSet. Its table definitions and settings
            ' can then be copied onto this instance before any data is read.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table is created only when the schema contains a table with exactly this
            ' name. Otherwise no typed table is added, and dt740_223 stays Nothing after InitVars.
            If (ds.Tables("740_223") IsNot Nothing) Then
                ' The typed table constructor takes only the name from the schema table. The
                ' columns are added by the Merge call below, so at this point the typed table has
                ' no columns.
                MyBase.Tables.Add(New _740_223DataTable(ds.Tables("740_223")))
            End If
            MyBase.DataSetName = ds.DataSetName
            MyBase.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add copies every table and column from the parsed
            ' schema that this instance lacks. For example, it fills the empty "740_223" table
            ' with its columns, and it also adds any other tables in the schema as plain tables.
            ' With preserveChanges set to False, incoming values take precedence.
            MyBase.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Runs only after Merge, because InitVars binds the column fields by name and those
            ' columns exist only from this point on.
            Call InitVars()
        Else
            Call InitClass()
        End If
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds dt740_223 and every cached column field to the tables this instance currently holds.
    ''' Call it after the Tables collection has been changed by deserialization or cloning. If a
    ''' "740_223" table exists but is not a _740_223DataTable, the CType cast fails with an
    ''' InvalidCastException.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt740_223 = CType(Me.Tables("740_223"), _740_223DataTable)
        ' This guard lets a dataset whose schema lacks the table finish initializing without
        ' binding column fields.
        If (Not (Me.dt740_223) Is Nothing) Then
            Me.dt740_223.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Default schema setup used by the public constructor and by deserialization when no schema
    ''' was stored. The table is added under the name "740_223", which the other lookups in this
    ''' file rely on.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds740_223"
        ' With constraints enforced, unique and foreign-key rules on the table are checked as rows
        ' change, not deferred.
        Me.EnforceConstraints = True

        Me.dt740_223 = New _740_223DataTable()
        Me.Tables.Add(Me.dt740_223)
    End Sub

    ''' <summary>
    ''' Returning False stops the Tables collection from being treated as a property value to
    ''' persist. The table is always recreated by InitClass or by the deserialization constructor.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returning False likewise stops the Relations collection from being persisted as a property
    ''' value. No relations are created anywhere in this file.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Scans the tables in collection order and returns the first one whose runtime type equals
    ''' objtype exactly. A subclass or base type does not match, and Nothing is returned when no
    ''' table matches. For example, passing GetType(_740_223DataTable) returns the same object as
    ''' the _740_223 property.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim tb As System.Data.DataTable
        For Each tb In Me.Tables
            ' Equals on the two Type objects is an exact identity check, not an IsAssignableFrom
            ' test.
            If (Equals(tb.GetType, objtype)) Then
                Return CType(tb, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Typed access to the table. It can return Nothing after deserializing a schema that lacked
    ''' "740_223".
    ''' </summary>
    Public ReadOnly Property _740_223() As _740_223DataTable
        Get
            Return Me.dt740_223
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the schema into a new instance of this class. InitVars is then needed
    ''' so that dt740_223 and the column fields on the copy point at the copy's own table, not at
    ''' this instance's table.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As ds740_223 = CType(MyBase.Clone, ds740_223)
        cln.InitVars()
        Return cln
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _740_223DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each dc field caches one DataColumn of the table. All of them are assigned only by
        ''' InitVars, using the column name that follows the "dc" prefix. Any field whose column is
        ''' absent stays Nothing.
        ''' </summary>
        Private dcFLAG As System.Data.DataColumn

        Private dcDatVar As System.Data.DataColumn

        Private dcOraVar As System.Data.DataColumn

        Private dcFlagEdit As System.Data.DataColumn

        Private dcCodice As System.Data.DataColumn

        Private dcDescrizione As System.Data.DataColumn

        Private dcMaxComp As System.Data.DataColumn

        Private dcBase As System.Data.DataColumn

        Private dcBaseNoPIva As System.Data.DataColumn

        Private dcImpQuadroCompilato As System.Data.DataColumn

        Private dcImpImmCedSecca As System.Data.DataColumn

        Private dcImpStudi As System.Data.DataColumn

        Private dcImpScelta258 As System.Data.DataColumn

        Private dcImpInvioDichNoParIva As System.Data.DataColumn

        Private dcImpInvioDichSiParIva As System.Data.DataColumn

        Private dcImpQuadroLM As System.Data.DataColumn

        Private dcImpQuadroRF As System.Data.DataColumn

        Private dcImpIrpefIAcc As System.Data.DataColumn

        Private dcImpIrpefIIAcc As System.Data.DataColumn

        Private dcImpCedSeccaIAcc As System.Data.DataColumn

        Private dcImpCedSeccaIIAcc As System.Data.DataColumn

        Private dcImpLMIAcc As System.Data.DataColumn

        Private dcImpLMIIAcc As System.Data.DataColumn

        Private dcImpEticaIAcc As System.Data.DataColumn

        Private dcImpEticaIIAcc As System.Data.DataColumn

        Private dcImpRMIAcc As System.Data.DataColumn

        Private dcImpRMIIAcc As System.Data.DataColumn

        Private dcImpIVAFEIAcc As System.Data.DataColumn

        Private dcImpIVAFEIIAcc As System.Data.DataColumn

        Private dcImpIVIEIAcc As System.Data.DataColumn

        Private dcImpIVIEIIAcc As System.Data.DataColumn

        ''' <summary>
        ''' The N1 through N6 groups each repeat the same five columns, Da, A, Minimo, Massimo and
        ''' Perc. InitVars binds them in that order for each group.
        ''' </summary>
        Private dcN1_Da As System.Data.DataColumn

        Private dcN1_A As System.Data.DataColumn

        Private dcN1_Minimo As System.Data.DataColumn

        Private dcN1_Massimo As System.Data.DataColumn

        Private dcN1_Perc As System.Data.DataColumn

        Private dcN2_Da As System.Data.DataColumn

        Private dcN2_A As System.Data.DataColumn

        Private dcN2_Minimo As System.Data.DataColumn

        Private dcN2_Massimo As System.Data.DataColumn

        Private dcN2_Perc As System.Data.DataColumn

        Private dcN3_Da As System.Data.DataColumn

        Private dcN3_A As System.Data.DataColumn

        Private dcN3_Minimo As System.Data.DataColumn

        Private dcN3_Massimo As System.Data.DataColumn

        Private dcN3_Perc As System.Data.DataColumn

        Private dcN4_Da As System.Data.DataColumn

        Private dcN4_A As System.Data.DataColumn

        Private dcN4_Minimo As System.Data.DataColumn

        Private dcN4_Massimo As System.Data.DataColumn

        Private dcN4_Perc As System.Data.DataColumn

        Private dcN5_Da As System.Data.DataColumn

        Private dcN5_A As System.Data.DataColumn

        Private dcN5_Minimo As System.Data.DataColumn

        Private dcN5_Massimo As System.Data.DataColumn

        Private dcN5_Perc As System.Data.DataColumn

        Private dcN6_Da As System.Data.DataColumn

        Private dcN6_A As System.Data.DataColumn

        Private dcN6_Minimo As System.Data.DataColumn

        Private dcN6_Massimo As System.Data.DataColumn

        Private dcN6_Perc As System.Data.DataColumn

        ''' <summary>
        ''' The Mov_ group and the Fra_ group each hold twelve columns, with the same suffixes in a
        ''' slightly different order (RM and RL are swapped). The Comp_ group carries many of the
        ''' same suffixes and adds more of its own.
        ''' </summary>
        Private dcMov_Fam As System.Data.DataColumn

        Private dcMov_RA As System.Data.DataColumn

        Private dcMov_RB As System.Data.DataColumn

        Private dcMov_RC As System.Data.DataColumn

        Private dcMov_CR As System.Data.DataColumn

        Private dcMov_RH As System.Data.DataColumn

        Private dcMov_RL As System.Data.DataColumn

        Private dcMov_RM As System.Data.DataColumn

        Private dcMov_RP As System.Data.DataColumn

        Private dcMov_RR_Art As System.Data.DataColumn

        Private dcMov_RR_Prof As System.Data.DataColumn

        Private dcMov_RW As System.Data.DataColumn

        Private dcFra_Fam As System.Data.DataColumn

        Private dcFra_RA As System.Data.DataColumn

        Private dcFra_RB As System.Data.DataColumn

        Private dcFra_RC As System.Data.DataColumn

        Private dcFra_CR As System.Data.DataColumn

        Private dcFra_RH As System.Data.DataColumn

        Private dcFra_RM As System.Data.DataColumn

        Private dcFra_RL As System.Data.DataColumn

        Private dcFra_RP As System.Data.DataColumn

        Private dcFra_RR_Art As System.Data.DataColumn

        Private dcFra_RR_Prof As System.Data.DataColumn

        Private dcFra_RW As System.Data.DataColumn

        ''' <summary>
        ''' The Comp_ columns are bound consecutively in InitVars, except Comp_CP, which is bound
        ''' near the end of the list.
        ''' </summary>
        Private dcComp_Fam As System.Data.DataColumn

        Private dcComp_RA As System.Data.DataColumn

        Private dcComp_RB As System.Data.DataColumn

        Private dcComp_RC As System.Data.DataColumn

        Private dcComp_RP As System.Data.DataColumn

        Private dcComp_RV As System.Data.DataColumn

        Private dcComp_CR As System.Data.DataColumn

        Private dcComp_RX As System.Data.DataColumn

        Private dcComp_RD As System.Data.DataColumn

        Private dcComp_RE As System.Data.DataColumn

        Private dcComp_RF As System.Data.DataColumn

        Private dcComp_RG As System.Data.DataColumn

        Private dcComp_RH As System.Data.DataColumn

        Private dcComp_CE As System.Data.DataColumn

        Private dcComp_TR As System.Data.DataColumn

        Private dcComp_RL As System.Data.DataColumn

        Private dcComp_RM As System.Data.DataColumn

        Private dcComp_RQ As System.Data.DataColumn

        Private dcComp_RR As System.Data.DataColumn

        Private dcComp_RS As System.Data.DataColumn

        Private dcComp_RT As System.Data.DataColumn

        Private dcComp_RU As System.Data.DataColumn

        Private dcComp_RW As System.Data.DataColumn

        Private dcComp_FC As System.Data.DataColumn

        Private dcComp_AC As System.Data.DataColumn

        Private dcComp_LM As System.Data.DataColumn

        Private dcComp_LC As System.Data.DataColumn

        Private dcComp_DI As System.Data.DataColumn

        Private dcComp_VO As System.Data.DataColumn

        Private dcComp_NR As System.Data.DataColumn

        Private dcComp_RN As System.Data.DataColumn

        Private dcComp_IVSCollab As System.Data.DataColumn

        Private dcComp_Studi As System.Data.DataColumn

        Private dcDescr1 As System.Data.DataColumn

        Private dcDescr2 As System.Data.DataColumn

        Private dcDescr3 As System.Data.DataColumn

        Private dcImpRMXVII_IAcc As System.Data.DataColumn

        Private dcImpRMXVII_IIAcc As System.Data.DataColumn

        Private dcImpICIAcc As System.Data.DataColumn

        Private dcImpICIIAcc As System.Data.DataColumn

        Private dcComp_CP As System.Data.DataColumn

        ''' <summary>
        ''' The last column bound by InitVars. It is looked up by name like every other column.
        ''' </summary>
        Private dcSys_Identity As System.Data.DataColumn

        ''' <summary>
        ''' Constructor used by InitClass. The name "740_223" passed to the base class must match
        ''' the key used by the dataset's Tables lookups. Otherwise InitVars and the deserialization
        ''' constructor would not find this table.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_223")
            ' InitClass runs before the base-class properties below are assigned.
            Call Me.InitClass()
            ' The same five DataTableBase properties are set to identical values in both
            ' constructors. A change to one constructor needs the same change in the other.
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Constructor used during deserialization. Only the TableName of the given table is used,
        ''' and its columns and rows are not read here. The columns reach this instance later
        ''' through the dataset's Merge, and InitVars binds them afterwards.
        ''' </summary>
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Looks up each column by name through the Columns indexer, which returns Nothing for a
        ''' name that is not present. The table therefore tolerates a schema without some columns,
        ''' but the matching fields are then Nothing. Call it only once the columns exist, as the
        ''' dataset's deserialization constructor does after Merge.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcCodice = MyBase.Columns("Codice")
            Me.dcDescrizione = MyBase.Columns("Descrizione")
            Me.dcMaxComp = MyBase.Columns("MaxComp")
            Me.dcBase = MyBase.Columns("Base")
            Me.dcBaseNoPIva = MyBase.Columns("BaseNoPIva")
            Me.dcImpQuadroCompilato = MyBase.Columns("ImpQuadroCompilato")
            Me.dcImpImmCedSecca = MyBase.Columns("ImpImmCedSecca")
            Me.dcImpStudi = MyBase.Columns("ImpStudi")
            Me.dcImpScelta258 = MyBase.Columns("ImpScelta258")
            Me.dcImpInvioDichNoParIva = MyBase.Columns("ImpInvioDichNoParIva")
            Me.dcImpInvioDichSiParIva = MyBase.Columns("ImpInvioDichSiParIva")
            Me.dcImpQuadroLM = MyBase.Columns("ImpQuadroLM")
            Me.dcImpQuadroRF = MyBase.Columns("ImpQuadroRF")
            Me.dcImpIrpefIAcc = MyBase.Columns("ImpIrpefIAcc")
            Me.dcImpIrpefIIAcc = MyBase.Columns("ImpIrpefIIAcc")
            Me.dcImpCedSeccaIAcc = MyBase.Columns("ImpCedSeccaIAcc")
            Me.dcImpCedSeccaIIAcc = MyBase.Columns("ImpCedSeccaIIAcc")
            Me.dcImpLMIAcc = MyBase.Columns("ImpLMIAcc")
            Me.dcImpLMIIAcc = MyBase.Columns("ImpLMIIAcc")
            Me.dcImpEticaIAcc = MyBase.Columns("ImpEticaIAcc")
            Me.dcImpEticaIIAcc = MyBase.Columns("ImpEticaIIAcc")
            Me.dcImpRMIAcc = MyBase.Columns("ImpRMIAcc")
            Me.dcImpRMIIAcc = MyBase.Columns("ImpRMIIAcc")
            Me.dcImpIVAFEIAcc = MyBase.Columns("ImpIVAFEIAcc")
            Me.dcImpIVAFEIIAcc = MyBase.Columns("ImpIVAFEIIAcc")
            Me.dcImpIVIEIAcc = MyBase.Columns("ImpIVIEIAcc")
            Me.dcImpIVIEIIAcc = MyBase.Columns("ImpIVIEIIAcc")
            Me.dcN1_Da = MyBase.Columns("N1_Da")
            Me.dcN1_A = MyBase.Columns("N1_A")
            Me.dcN1_Minimo = MyBase.Columns("N1_Minimo")
            Me.dcN1_Massimo = MyBase.Columns("N1_Massimo")
            Me.dcN1_Perc = MyBase.Columns("N1_Perc")
            Me.dcN2_Da = MyBase.Columns("N2_Da")
            Me.dcN2_A = MyBase.Columns("N2_A")
            Me.dcN2_Minimo = MyBase.Columns("N2_Minimo")
            Me.dcN2_Massimo = MyBase.Columns("N2_Massimo")
            Me.dcN2_Perc = MyBase.Columns("N2_Perc")
            Me.dcN3_Da = MyBase.Columns("N3_Da")
            Me.dcN3_A = MyBase.Columns("N3_A")
            Me.dcN3_Minimo = MyBase.Columns("N3_Minimo")
            Me.dcN3_Massimo = MyBase.Columns("N3_Massimo")
            Me.dcN3_Perc = MyBase.Columns("N3_Perc")
            Me.dcN4_Da = MyBase.Columns("N4_Da")
            Me.dcN4_A = MyBase.Columns("N4_A")
            Me.dcN4_Minimo = MyBase.Columns("N4_Minimo")
            Me.dcN4_Massimo = MyBase.Columns("N4_Massimo")
            Me.dcN4_Perc = MyBase.Columns("N4_Perc")
            Me.dcN5_Da = MyBase.Columns("N5_Da")
            Me.dcN5_A = MyBase.Columns("N5_A")
            Me.dcN5_Minimo = MyBase.Columns("N5_Minimo")
            Me.dcN5_Massimo = MyBase.Columns("N5_Massimo")
            Me.dcN5_Perc = MyBase.Columns("N5_Perc")
            Me.dcN6_Da = MyBase.Columns("N6_Da")
            Me.dcN6_A = MyBase.Columns("N6_A")
            Me.dcN6_Minimo = MyBase.Columns("N6_Minimo")
            Me.dcN6_Massimo = MyBase.Columns("N6_Massimo")
            Me.dcN6_Perc = MyBase.Columns("N6_Perc")
            Me.dcMov_Fam = MyBase.Columns("Mov_Fam")
            Me.dcMov_RA = MyBase.Columns("Mov_RA")
            Me.dcMov_RB = MyBase.Columns("Mov_RB")
            Me.dcMov_RC = MyBase.Columns("Mov_RC")
            Me.dcMov_CR = MyBase.Columns("Mov_CR")
            Me.dcMov_RH = MyBase.Columns("Mov_RH")
            Me.dcMov_RL = MyBase.Columns("Mov_RL")
            Me.dcMov_RM = MyBase.Columns("Mov_RM")
            Me.dcMov_RP = MyBase.Columns("Mov_RP")
            Me.dcMov_RR_Art = MyBase.Columns("Mov_RR_Art")
            Me.dcMov_RR_Prof = MyBase.Columns("Mov_RR_Prof")
            Me.dcMov_RW = MyBase.Columns("Mov_RW")
            Me.dcFra_Fam = MyBase.Columns("Fra_Fam")
            Me.dcFra_RA = MyBase.Columns("Fra_RA")
            Me.dcFra_RB = MyBase.Columns("Fra_RB")
            Me.dcFra_RC = MyBase.Columns("Fra_RC")
            Me.dcFra_CR = MyBase.Columns("Fra_CR")
            Me.dcFra_RH = MyBase.Columns("Fra_RH")
            Me.dcFra_RM = MyBase.Columns("Fra_RM")
            Me.dcFra_RL = MyBase.Columns("Fra_RL")
            Me.dcFra_RP = MyBase.Columns("Fra_RP")
            Me.dcFra_RR_Art = MyBase.Columns("Fra_RR_Art")
            Me.dcFra_RR_Prof = MyBase.Columns("Fra_RR_Prof")
            Me.dcFra_RW = MyBase.Columns("Fra_RW")
            Me.dcComp_Fam = MyBase.Columns("Comp_Fam")
            Me.dcComp_RA = MyBase.Columns("Comp_RA")
            Me.dcComp_RB = MyBase.Columns("Comp_RB")
            Me.dcComp_RC = MyBase.Columns("Comp_RC")
            Me.dcComp_RP = MyBase.Columns("Comp_RP")
            Me.dcComp_RV = MyBase.Columns("Comp_RV")
            Me.dcComp_CR = MyBase.Columns("Comp_CR")
            Me.dcComp_RX = MyBase.Columns("Comp_RX")
            Me.dcComp_RD = MyBase.Columns("Comp_RD")
            Me.dcComp_RE = MyBase.Columns("Comp_RE")
            Me.dcComp_RF = MyBase.Columns("Comp_RF")
            Me.dcComp_RG = MyBase.Columns("Comp_RG")
            Me.dcComp_RH = MyBase.Columns("Comp_RH")
            Me.dcComp_CE = MyBase.Columns("Comp_CE")
            Me.dcComp_TR = MyBase.Columns("Comp_TR")
            Me.dcComp_RL = MyBase.Columns("Comp_RL")
            Me.dcComp_RM = MyBase.Columns("Comp_RM")
            Me.dcComp_RQ = MyBase.Columns("Comp_RQ")
            Me.dcComp_RR = MyBase.Columns("Comp_RR")
            Me.dcComp_RS = MyBase.Columns("Comp_RS")
            Me.dcComp_RT = MyBase.Columns("Comp_RT")
            Me.dcComp_RU = MyBase.Columns("Comp_RU")
            Me.dcComp_RW = MyBase.Columns("Comp_RW")
            Me.dcComp_FC = MyBase.Columns("Comp_FC")
            Me.dcComp_AC = MyBase.Columns("Comp_AC")
            Me.dcComp_LM = MyBase.Columns("Comp_LM")
            Me.dcComp_LC = MyBase.Columns("Comp_LC")
            Me.dcComp_DI = MyBase.Columns("Comp_DI")
            Me.dcComp_VO = MyBase.Columns("Comp_VO")
            Me.dcComp_NR = MyBase.Columns("Comp_NR")
            Me.dcComp_RN = MyBase.Columns("Comp_RN")
            Me.dcComp_IVSCollab = MyBase.Columns("Comp_IVSCollab")
            Me.dcComp_Studi = MyBase.Columns("Comp_Studi")
            Me.dcDescr1 = MyBase.Columns("Descr1")
            Me.dcDescr2 = MyBase.Columns("Descr2")
            Me.dcDescr3 = MyBase.Columns("Descr3")
            Me.dcImpRMXVII_IAcc = MyBase.Columns("ImpRMXVII_IAcc")
            Me.dcImpRMXVII_IIAcc = MyBase.Columns("ImpRMXVII_IIAcc")
            Me.dcImpICIAcc = MyBase.Columns("ImpICIAcc")
            Me.dcImpICIIAcc = MyBase.Columns("ImpICIIAcc")
            Me.dcComp_CP = MyBase.Columns("Comp_CP")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
        End Sub
    End Class

End Class
