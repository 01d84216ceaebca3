' Defines a typed DataSet that holds one table named 740_030, whose typed table class keeps a
' DataColumn field for each named column. A new instance builds the table through InitClass. A
' deserialized instance instead rebuilds the table from the XmlSchema string stored in the
' serialization info, merges the schema's columns into a typed table, and then restores data with
' GetSerializationData. The dataset and its table share cached references, the dt740_030 field and
' the column fields, which are valid only once InitVars has run against the current Tables
' collection. The schema-based deserialization path and Clone both call InitVars before returning
' the object.
Option Explicit On
Option Infer Off
Imports Bridator.Framework.Base.Serv_DefBase
<Serializable(),
System.Diagnostics.DebuggerStepThrough()>
Partial Public Class ds740_030
    Inherits DataSetBase
    ''' <summary>
    ''' Cached reference to the typed table, set by InitClass or by InitVars, and read by the
    ''' _740_030 property without looking in Tables again.
    ''' </summary>
    Private dt740_030 As _740_030DataTable

    ''' <summary>
    ''' The base constructor runs first, then InitClass creates and registers the single typed
    ''' table, so a new instance is usable at once.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor: when the info carries a non-null XmlSchema value, the dataset
    ''' is rebuilt from that schema, otherwise it falls back to the same InitClass setup as the
    ''' public constructor. In both branches GetSerializationData runs last, so row data is read
    ''' only after the table structure exists.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' SerializationInfo.GetValue throws when the XmlSchema entry is absent, so only a stored
        ' null value reaches the Else branch below.
        Dim XmlSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If Not (XmlSchema Is Nothing) Then
            ' A scratch DataSet parses the schema text so its table definition and dataset
            ' settings can be copied into this typed instance.
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(XmlSchema)))

            ' The typed table is added under the same name before the merge. The New(table)
            ' overload copies only the name, so at this point the typed table has no columns of
            ' its own.
            If Not (ds.Tables("740_030") Is Nothing) Then Tables.Add(New _740_030DataTable(ds.Tables("740_030")))
            ' Dataset name and constraint enforcement come from the serialized schema rather than
            ' the defaults InitClass would set.
            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints
            ' Merge matches tables by name, so the schema's 740_030 table is merged into the typed
            ' table added above, and MissingSchemaAction.Add creates the columns there. A
            ' schema-only DataSet has no rows, so this step brings structure only.
            Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must follow Merge so the column lookups find the merged columns; run earlier, every
            ' cached column field would be Nothing.
            InitVars()
        Else
            ' Reached when the stored schema value is null: the default structure is built so
            ' GetSerializationData still has a table to fill.
            InitClass()
        End If
        ' GetSerializationData is the DataSet helper that reads serialized data into the tables
        ' already present, which is why it comes after the structure is set up in either branch.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Re-reads the cached table reference from Tables by name and refreshes that table's column
    ''' fields. If no table has the name, the collection returns Nothing, the field becomes Nothing
    ''' and the table-level refresh is skipped. If a table with that name exists but is not a
    ''' _740_030DataTable, the cast throws InvalidCastException.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt740_030 = CType(Tables("740_030"), _740_030DataTable)
        If Not (Me.dt740_030 Is Nothing) Then Me.dt740_030.InitVars()
    End Sub

    ''' <summary>
    ''' Sets up a new instance: the name ds740_030, constraint enforcement on, and one typed table
    ''' stored both in dt740_030 and in Tables, so the field and the collection reference the same
    ''' object.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "ds740_030"
        EnforceConstraints = True

        dt740_030 = New _740_030DataTable()
        Tables.Add(dt740_030)
    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection out of the DataSet's property serialization; the
    ''' table is rebuilt instead by InitClass or by the schema-based constructor.
    ''' </summary>
    Protected Overloads Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same rule for Relations; InitClass adds no relations, so none would be persisted anyway.
    ''' </summary>
    Protected Overloads Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    ''' <summary>
    ''' Returns the first table whose runtime type is exactly objtype, compared by type equality, so
    ''' a base type does not match. GetType(_740_030DataTable) returns the 740_030 table, while
    ''' GetType(DataTableBase) returns Nothing. A Nothing objtype matches no table. objtype must
    ''' derive from DataTableBase, since a table matched by any other type makes the cast throw.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In MyBase.Tables
            If Object.Equals(dt.GetType(), objtype) Then
                Return CType(dt, DataTableBase)
            End If
        Next
        ' Reached when nothing matches, including when Tables is empty.
        Return Nothing
    End Function

#Region "Proprieta' Tabelle"
    ''' <summary>
    ''' Returns the cached reference, not a fresh lookup. It is Nothing when a deserialized schema
    ''' had no 740_030 table, and it can be stale until InitVars runs after the tables change.
    ''' </summary>
    Public ReadOnly Property _740_030() As _740_030DataTable
        Get
            Return dt740_030
        End Get
    End Property

#End Region

    ''' <summary>
    ''' DataSet.Clone creates an object of the same runtime type and copies the schema without rows,
    ''' so the cast holds. InitVars then refreshes the clone's cached fields so they reference the
    ''' table now in the clone's own Tables collection.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_030 = CType(MyBase.Clone(), ds740_030)
        cln.InitVars()
        Return cln
    End Function


#Region "TableClass: _740_030"
    <System.Diagnostics.DebuggerStepThrough()>
    Partial Public Class _740_030DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        ''' <summary>
        ''' One cached DataColumn per named column, all filled by InitVars. Each field stays Nothing
        ''' until InitVars runs, or when its column is absent from Columns.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalcolo As DataColumn
        Private dcForzaQuadro As DataColumn
        Private dcN36 As DataColumn
        Private dcN37 As DataColumn
        Private dcIAcc As DataColumn
        Private dcIIAcc As DataColumn
        Private dcIAccF24 As DataColumn
        Private dcIIAccF24 As DataColumn
        Private dcN38_CU As DataColumn
        Private dcV4CodReg As DataColumn
        Private dcV4Ecc As DataColumn
        Private dcV5 As DataColumn
        Private dcV11DovutoDaPF As DataColumn
        Private dcV11VersatodaF24 As DataColumn
        Private dcV11_CU As DataColumn
        Private dcV12CodCom As DataColumn
        Private dcV12Ecc As DataColumn
        Private dcV13 As DataColumn
        Private dcLC1_c4 As DataColumn
        Private dcLC1_c5 As DataColumn
        Private dcLC1_IAcc As DataColumn
        Private dcLC1_IAccF24 As DataColumn
        Private dcLC1_IIAcc As DataColumn
        Private dcLC1_IIAccF24 As DataColumn
        Private dcLC1_CU As DataColumn
        Private dcLM43 As DataColumn
        Private dcLM44 As DataColumn
        Private dcIAcc_LM45 As DataColumn
        Private dcIIAcc_LM45 As DataColumn
        Private dcIAccF24_LM45 As DataColumn
        Private dcIIAccF24_LM45 As DataColumn
        Private dcQ49EccPrec As DataColumn
        Private dcQ49EccF24 As DataColumn
        Private dcQ49IAccdovuto As DataColumn
        Private dcQ49IAccver As DataColumn
        Private dcQ49IIAccdovuto As DataColumn
        Private dcQ49IIAccver As DataColumn
        Private dcM18c2 As DataColumn
        Private dcM18c3 As DataColumn
        Private dcM18IAccDov As DataColumn
        Private dcM18IAccVerF24 As DataColumn
        Private dcM18IIAccDov As DataColumn
        Private dcM18IIAccVerF24 As DataColumn
        Private dcM32c3 As DataColumn
        Private dcM32c4 As DataColumn
        Private dcM32IAccDov As DataColumn
        Private dcM32IAccVerF24 As DataColumn
        Private dcM32IIAccDov As DataColumn
        Private dcM32IIAccVerF24 As DataColumn
        Private dcW6EccDicPre As DataColumn
        Private dcW6EccComF24 As DataColumn
        Private dcW6IAccDov As DataColumn
        Private dcW6IAccVerF24 As DataColumn
        Private dcW6IIAccDov As DataColumn
        Private dcW6IIAccVerF24 As DataColumn
        Private dcW7EccDicPre As DataColumn
        Private dcW7EccComF24 As DataColumn
        Private dcW7IAccDov As DataColumn
        Private dcW7IAccVerF24 As DataColumn
        Private dcW7IIAccDov As DataColumn
        Private dcW7IIAccVerF24 As DataColumn
        Private dcW8EccDicPre As DataColumn
        Private dcW8EccComF24 As DataColumn
        Private dcW8IAccDov As DataColumn
        Private dcW8IAccVerF24 As DataColumn
        Private dcW8IIAccDov As DataColumn
        Private dcW8IIAccVerF24 As DataColumn
        Private dcX58EccDicPre As DataColumn
        Private dcX58CreImpF24 As DataColumn
        Private dcLibProf_CrePrecRR As DataColumn
        Private dcLibProf_CrePrecF24 As DataColumn
        Private dcLibProf_IAcc As DataColumn
        Private dcLibProf_IIAcc As DataColumn
        Private dcLibProf_IAccF24 As DataColumn
        Private dcLibProf_IIAccF24 As DataColumn
        Private dcLavAut_CrePrecRR As DataColumn
        Private dcLavAut_CrePrecF24 As DataColumn
        Private dcLavAut_IAcc As DataColumn
        Private dcLavAut_IIAcc As DataColumn
        Private dcLavAut_IAccF24 As DataColumn
        Private dcLavAut_IIAccF24 As DataColumn
        Private dcContrIVSMin As DataColumn
        Private dcContrIVSEcc As DataColumn
        Private dcContr10 As DataColumn
        Private dcRivalsa As DataColumn
        Private dcRiportoUti_RMRP As DataColumn
        Private dcCreIvsUti As DataColumn
        Private dcRiporto_RMRP As DataColumn
        Private dcCreIvsF24 As DataColumn
        Private dcSalIRAPRavv As DataColumn
        Private dcAccVerRavv As DataColumn
        Private dcOpzDedIRAP As DataColumn
        Private dcCR7Res As DataColumn
        Private dcCR7DiCui As DataColumn
        Private dcCR9Res As DataColumn
        Private dcCR9DiCui As DataColumn
        Private dcCR10ResPrecDich As DataColumn
        Private dcCR12ResPrec As DataColumn
        Private dcCR12DiCuiF24 As DataColumn
        Private dcCR13ResPrec As DataColumn
        Private dcCR13DiCuiF24 As DataColumn
        Private dcCR14Residuo As DataColumn
        Private dcCR14IIRata As DataColumn
        Private dcCR14RataCredito As DataColumn
        Private dcCR15Residuo As DataColumn
        Private dcCR16DiCui As DataColumn
        Private dcCR17Credito As DataColumn
        Private dcCR17DiCui As DataColumn
        Private dcCR30Prec As DataColumn
        Private dcCR30DiCui As DataColumn
        Private dcCR31Prec As DataColumn
        Private dcCR31DiCui As DataColumn
        Private dcCR31DiCuiCod10 As DataColumn
        Private dcCR31AllSoc As DataColumn
        Private dcCR31DiCuiCod14 As DataColumn
        Private dcCR31Sanificazione As DataColumn
        Private dcCR31Depuratori As DataColumn
        Private dcCR31BonificaRes As DataColumn
        Private dcCR31AttFisAdat As DataColumn
        Private dcCR31SisAcc As DataColumn
        Private dcCR31AcademyRes As DataColumn
        Private dcCR31AcademyAltaRes As DataColumn
        Private dcCR31BonificaRata As DataColumn
        Private dcCR31AcademyRata As DataColumn
        Private dcCR31AcademyAltaRata As DataColumn
        Private dcCR31CrImpNeg As DataColumn
        Private dcCR31CrImpNegDiCui As DataColumn
        Private dcCR31CredImpConcil As DataColumn
        Private dcCR31CompenzazCod16 As DataColumn
        Private dcCR31CredImpContUni As DataColumn
        Private dcCR31CompensazCod18 As DataColumn
        Private dcEccPrecRT As DataColumn
        Private dcEccPrecVART As DataColumn
        Private dcCompF24RT As DataColumn
        Private dcTipoCalcolo As DataColumn
        Private dcCalc_RavvAcc As DataColumn
        Private dcIAccIrpef_Dov As DataColumn
        Private dcIIAccIrpef_Dov As DataColumn
        Private dcIAccIrpef_Prec As DataColumn
        Private dcIIAccIrpef_Prec As DataColumn
        Private dcIAccIrpef_Ric As DataColumn
        Private dcIIAccIrpef_Ric As DataColumn
        Private dcR_IAccIrpef_Prec As DataColumn
        Private dcR_IIAccIrpef_Prec As DataColumn
        Private dcLM63_PFAnnoPrec As DataColumn
        Private dcLM34_PFAnnoPrec As DataColumn
        Private dcApplicaTass_PFPrec As DataColumn
        Private dcN38MaggAccCPB_Dov As DataColumn
        Private dcN38MaggAccCPB_Ver As DataColumn
        Private dcLM45MaggAccCPB_Dov As DataColumn
        Private dcLM45MaggAccCPB_Ver As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' The table name is passed to the base constructor and InitClass runs before the inherited
        ''' settings are assigned. Both constructors assign the same five settings with the same
        ''' values, so a change to one must be matched in the other.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_030")
            InitClass()
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Used by the dataset's deserialization constructor. Only the source table's name is
        ''' taken, so the columns and rows of table are not copied here; the columns come from the
        ''' Merge that follows.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Looks up each column by name in Columns. The collection returns Nothing for an absent
        ''' name, so a missing column leaves its field Nothing instead of raising an error here, and
        ''' the problem shows only where the field is later used. It must run after the columns
        ''' exist, which is why the dataset calls it after Merge and after Clone.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = Columns("FLAG")
            Me.dcDatVar = Columns("DatVar")
            Me.dcOraVar = Columns("OraVar")
            Me.dcFlagEdit = Columns("FlagEdit")
            Me.dcChiavePadre = Columns("ChiavePadre")
            Me.dcChiaveCustom = Columns("ChiaveCustom")
            Me.dcCalcolo = Columns("Calcolo")
            Me.dcForzaQuadro = Columns("ForzaQuadro")
            Me.dcN36 = Columns("N36")
            Me.dcN37 = Columns("N37")
            Me.dcIAcc = Columns("IAcc")
            Me.dcIIAcc = Columns("IIAcc")
            Me.dcIAccF24 = Columns("IAccF24")
            Me.dcIIAccF24 = Columns("IIAccF24")
            Me.dcN38_CU = Columns("N38_CU")
            Me.dcV4CodReg = Columns("V4CodReg")
            Me.dcV4Ecc = Columns("V4Ecc")
            Me.dcV5 = Columns("V5")
            Me.dcV11DovutoDaPF = Columns("V11DovutoDaPF")
            Me.dcV11VersatodaF24 = Columns("V11VersatodaF24")
            Me.dcV11_CU = Columns("V11_CU")
            Me.dcV12CodCom = Columns("V12CodCom")
            Me.dcV12Ecc = Columns("V12Ecc")
            Me.dcV13 = Columns("V13")
            Me.dcLC1_c4 = Columns("LC1_c4")
            Me.dcLC1_c5 = Columns("LC1_c5")
            Me.dcLC1_IAcc = Columns("LC1_IAcc")
            Me.dcLC1_IAccF24 = Columns("LC1_IAccF24")
            Me.dcLC1_IIAcc = Columns("LC1_IIAcc")
            Me.dcLC1_IIAccF24 = Columns("LC1_IIAccF24")
            Me.dcLC1_CU = Columns("LC1_CU")
            Me.dcLM43 = Columns("LM43")
            Me.dcLM44 = Columns("LM44")
            Me.dcIAcc_LM45 = Columns("IAcc_LM45")
            Me.dcIIAcc_LM45 = Columns("IIAcc_LM45")
            Me.dcIAccF24_LM45 = Columns("IAccF24_LM45")
            Me.dcIIAccF24_LM45 = Columns("IIAccF24_LM45")
            Me.dcQ49EccPrec = Columns("Q49EccPrec")
            Me.dcQ49EccF24 = Columns("Q49EccF24")
            Me.dcQ49IAccdovuto = Columns("Q49IAccdovuto")
            Me.dcQ49IAccver = Columns("Q49IAccver")
            Me.dcQ49IIAccdovuto = Columns("Q49IIAccdovuto")
            Me.dcQ49IIAccver = Columns("Q49IIAccver")
            Me.dcM18c2 = Columns("M18c2")
            Me.dcM18c3 = Columns("M18c3")
            Me.dcM18IAccDov = Columns("M18IAccDov")
            Me.dcM18IAccVerF24 = Columns("M18IAccVerF24")
            Me.dcM18IIAccDov = Columns("M18IIAccDov")
            Me.dcM18IIAccVerF24 = Columns("M18IIAccVerF24")
            Me.dcM32c3 = Columns("M32c3")
            Me.dcM32c4 = Columns("M32c4")
            Me.dcM32IAccDov = Columns("M32IAccDov")
            Me.dcM32IAccVerF24 = Columns("M32IAccVerF24")
            Me.dcM32IIAccDov = Columns("M32IIAccDov")
            Me.dcM32IIAccVerF24 = Columns("M32IIAccVerF24")
            Me.dcW6EccDicPre = Columns("W6EccDicPre")
            Me.dcW6EccComF24 = Columns("W6EccComF24")
            Me.dcW6IAccDov = Columns("W6IAccDov")
            Me.dcW6IAccVerF24 = Columns("W6IAccVerF24")
            Me.dcW6IIAccDov = Columns("W6IIAccDov")
            Me.dcW6IIAccVerF24 = Columns("W6IIAccVerF24")
            Me.dcW7EccDicPre = Columns("W7EccDicPre")
            Me.dcW7EccComF24 = Columns("W7EccComF24")
            Me.dcW7IAccDov = Columns("W7IAccDov")
            Me.dcW7IAccVerF24 = Columns("W7IAccVerF24")
            Me.dcW7IIAccDov = Columns("W7IIAccDov")
            Me.dcW7IIAccVerF24 = Columns("W7IIAccVerF24")
            Me.dcW8EccDicPre = Columns("W8EccDicPre")
            Me.dcW8EccComF24 = Columns("W8EccComF24")
            Me.dcW8IAccDov = Columns("W8IAccDov")
            Me.dcW8IAccVerF24 = Columns("W8IAccVerF24")
            Me.dcW8IIAccDov = Columns("W8IIAccDov")
            Me.dcW8IIAccVerF24 = Columns("W8IIAccVerF24")
            Me.dcX58EccDicPre = Columns("X58EccDicPre")
            Me.dcX58CreImpF24 = Columns("X58CreImpF24")
            Me.dcLibProf_CrePrecRR = Columns("LibProf_CrePrecRR")
            Me.dcLibProf_CrePrecF24 = Columns("LibProf_CrePrecF24")
            Me.dcLibProf_IAcc = Columns("LibProf_IAcc")
            Me.dcLibProf_IIAcc = Columns("LibProf_IIAcc")
            Me.dcLibProf_IAccF24 = Columns("LibProf_IAccF24")
            Me.dcLibProf_IIAccF24 = Columns("LibProf_IIAccF24")
            Me.dcLavAut_CrePrecRR = Columns("LavAut_CrePrecRR")
            Me.dcLavAut_CrePrecF24 = Columns("LavAut_CrePrecF24")
            Me.dcLavAut_IAcc = Columns("LavAut_IAcc")
            Me.dcLavAut_IIAcc = Columns("LavAut_IIAcc")
            Me.dcLavAut_IAccF24 = Columns("LavAut_IAccF24")
            Me.dcLavAut_IIAccF24 = Columns("LavAut_IIAccF24")
            Me.dcContrIVSMin = Columns("ContrIVSMin")
            Me.dcContrIVSEcc = Columns("ContrIVSEcc")
            Me.dcContr10 = Columns("Contr10")
            Me.dcRivalsa = Columns("Rivalsa")
            Me.dcRiportoUti_RMRP = Columns("RiportoUti_RMRP")
            Me.dcCreIvsUti = Columns("CreIvsUti")
            Me.dcRiporto_RMRP = Columns("Riporto_RMRP")
            Me.dcCreIvsF24 = Columns("CreIvsF24")
            Me.dcSalIRAPRavv = Columns("SalIRAPRavv")
            Me.dcAccVerRavv = Columns("AccVerRavv")
            Me.dcOpzDedIRAP = Columns("OpzDedIRAP")
            Me.dcCR7Res = Columns("CR7Res")
            Me.dcCR7DiCui = Columns("CR7DiCui")
            Me.dcCR9Res = Columns("CR9Res")
            Me.dcCR9DiCui = Columns("CR9DiCui")
            Me.dcCR10ResPrecDich = Columns("CR10ResPrecDich")
            Me.dcCR12ResPrec = Columns("CR12ResPrec")
            Me.dcCR12DiCuiF24 = Columns("CR12DiCuiF24")
            Me.dcCR13ResPrec = Columns("CR13ResPrec")
            Me.dcCR13DiCuiF24 = Columns("CR13DiCuiF24")
            Me.dcCR14Residuo = Columns("CR14Residuo")
            Me.dcCR14IIRata = Columns("CR14IIRata")
            Me.dcCR14RataCredito = Columns("CR14RataCredito")
            Me.dcCR15Residuo = Columns("CR15Residuo")
            Me.dcCR16DiCui = Columns("CR16DiCui")
            Me.dcCR17Credito = Columns("CR17Credito")
            Me.dcCR17DiCui = Columns("CR17DiCui")
            Me.dcCR30Prec = Columns("CR30Prec")
            Me.dcCR30DiCui = Columns("CR30DiCui")
            Me.dcCR31Prec = Columns("CR31Prec")
            Me.dcCR31DiCui = Columns("CR31DiCui")
            Me.dcCR31DiCuiCod10 = Columns("CR31DiCuiCod10")
            Me.dcCR31AllSoc = Columns("CR31AllSoc")
            Me.dcCR31DiCuiCod14 = Columns("CR31DiCuiCod14")
            Me.dcCR31Sanificazione = Columns("CR31Sanificazione")
            Me.dcCR31Depuratori = Columns("CR31Depuratori")
            Me.dcCR31BonificaRes = Columns("CR31BonificaRes")
            Me.dcCR31AttFisAdat = Columns("CR31AttFisAdat")
            Me.dcCR31SisAcc = Columns("CR31SisAcc")
            Me.dcCR31AcademyRes = Columns("CR31AcademyRes")
            Me.dcCR31AcademyAltaRes = Columns("CR31AcademyAltaRes")
            Me.dcCR31BonificaRata = Columns("CR31BonificaRata")
            Me.dcCR31AcademyRata = Columns("CR31AcademyRata")
            Me.dcCR31AcademyAltaRata = Columns("CR31AcademyAltaRata")
            Me.dcCR31CrImpNeg = Columns("CR31CrImpNeg")
            Me.dcCR31CrImpNegDiCui = Columns("CR31CrImpNegDiCui")
            Me.dcCR31CredImpConcil = Columns("CR31CredImpConcil")
            Me.dcCR31CompenzazCod16 = Columns("CR31CompenzazCod16")
            Me.dcCR31CredImpContUni = Columns("CR31CredImpContUni")
            Me.dcCR31CompensazCod18 = Columns("CR31CompensazCod18")
            Me.dcEccPrecRT = Columns("EccPrecRT")
            Me.dcEccPrecVART = Columns("EccPrecVART")
            Me.dcCompF24RT = Columns("CompF24RT")
            Me.dcTipoCalcolo = Columns("TipoCalcolo")
            Me.dcCalc_RavvAcc = Columns("Calc_RavvAcc")
            Me.dcIAccIrpef_Dov = Columns("IAccIrpef_Dov")
            Me.dcIIAccIrpef_Dov = Columns("IIAccIrpef_Dov")
            Me.dcIAccIrpef_Prec = Columns("IAccIrpef_Prec")
            Me.dcIIAccIrpef_Prec = Columns("IIAccIrpef_Prec")
            Me.dcIAccIrpef_Ric = Columns("IAccIrpef_Ric")
            Me.dcIIAccIrpef_Ric = Columns("IIAccIrpef_Ric")
            Me.dcR_IAccIrpef_Prec = Columns("R_IAccIrpef_Prec")
            Me.dcR_IIAccIrpef_Prec = Columns("R_IIAccIrpef_Prec")
            Me.dcLM63_PFAnnoPrec = Columns("LM63_PFAnnoPrec")
            Me.dcLM34_PFAnnoPrec = Columns("LM34_PFAnnoPrec")
            Me.dcApplicaTass_PFPrec = Columns("ApplicaTass_PFPrec")
            Me.dcN38MaggAccCPB_Dov = Columns("N38MaggAccCPB_Dov")
            Me.dcN38MaggAccCPB_Ver = Columns("N38MaggAccCPB_Ver")
            Me.dcLM45MaggAccCPB_Dov = Columns("LM45MaggAccCPB_Dov")
            Me.dcLM45MaggAccCPB_Ver = Columns("LM45MaggAccCPB_Ver")
            ' The Sys_ columns are resolved the same way as the data columns, so a schema without
            ' them leaves these fields Nothing as well.
            Me.dcSys_NumArc = Columns("Sys_NumArc")
            Me.dcSys_Identity = Columns("Sys_Identity")
            Me.dcSys_NumDic = Columns("Sys_NumDic")
        End Sub

    End Class

#End Region

End Class
