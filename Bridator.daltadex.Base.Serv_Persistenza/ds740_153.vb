' Provides a serializable typed DataSet with one table, "740_153", whose nested typed table keeps
' a private DataColumn field for each of its columns. There are two ways to build it. The default
' constructor runs InitClass, which creates the table directly. The serialization constructor
' rebuilds the schema from an "XmlSchema" string, merges it in and then calls InitVars to rebind
' the cached fields by name. The outer InitVars must run only after the table and its columns are
' in Tables, because until then the _740_153 property and the column fields hold Nothing. Clone
' follows the same order: the base clone runs first, then InitVars.
<Serializable(), System.Diagnostics.DebuggerStepThrough()>
Partial Public Class ds740_153
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached reference to the single typed table. InitClass sets it directly, while InitVars sets
    ''' it by name lookup after deserialization or cloning.
    ''' </summary>
    Private dt740_153 As _740_153DataTable

    ''' <summary>
    ''' Builds a fresh instance through InitClass, so the table exists and this field points to it
    ''' without InitVars.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization path. No base constructor is called explicitly, so the parameterless DataSet
    ''' constructor runs first, and this code then builds the schema before GetSerializationData
    ''' loads the serialized content.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' SerializationInfo.GetValue throws if the "XmlSchema" entry is absent, so that case never
        ' reaches the Nothing check below. The check only handles an entry whose stored value is
        ' Nothing.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), System.String)
        If Not strSchema Is Nothing Then
            Dim ds As New DataSet
            ' Reads the schema into a throwaway DataSet, used only as a source of table, name and
            ' constraint settings for this instance.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' Adds a typed table under the schema table's name before the merge. Merge matches
            ' tables by name, so it fills this typed instance instead of adding a plain DataTable.
            ' The name must equal the "740_153" key that InitVars looks up.
            If Not ds.Tables("740_153") Is Nothing Then Tables.Add(New _740_153DataTable(ds.Tables("740_153")))
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' preserveChanges False keeps nothing of this instance's own values over the incoming
            ' ones. MissingSchemaAction.Add adds to the target any columns and tables from the
            ' schema that it lacks, which is how the typed table gets its columns on this path.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Runs after Merge so that the columns InitVars looks up by name already exist. If it
            ' ran earlier, every column field would stay Nothing.
            InitVars()
        Else
            ' When the stored schema is Nothing, falls back to the same setup as the default
            ' constructor.
            InitClass()
        End If
        ' Runs on both branches, after the schema is in place, so the serialized content has
        ' matching tables and columns to load into.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the table field by name and then lets the table rebind its own column fields. If no
    ''' table named "740_153" exists, the field becomes Nothing and the table step is skipped. A
    ''' table by that name that is not the typed class makes the CType conversion throw.
    ''' </summary>
    Friend Overloads Sub InitVars()
        dt740_153 = CType(Tables("740_153"), _740_153DataTable)
        If Not dt740_153 Is Nothing Then dt740_153.InitVars()
    End Sub

    ''' <summary>
    ''' Sets the DataSet name, turns constraint checking on and creates the typed table through its
    ''' parameterless constructor. The new instance is both assigned to the field and added to
    ''' Tables, so no InitVars call is needed here.
    ''' </summary>
    Private Overloads Sub InitClass()
        DataSetName = "ds740_153"
        EnforceConstraints = True

        dt740_153 = New _740_153DataTable()
        Tables.Add(dt740_153)

    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection from being serialized as a property of its own;
    ''' table content reaches serialization through the schema and data path used by the constructor
    ''' above.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same as ShouldSerializeTables, but for Relations.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type is exactly objtype, or Nothing when none matches
    ''' or Tables is empty. Matching uses Type equality, not inheritance. For example,
    ''' GetType(ds740_153._740_153DataTable) finds the table, while GetType(DataTableBase) finds
    ''' nothing, even though the typed table derives from it.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As Framework.Base.Serv_DefBase.DataTableBase
        Dim dt As DataTable
        For Each dt In Tables
            ' Object.Equals on two Type objects compares type identity, so a subclass or base
            ' class of objtype does not match.
            If Object.Equals(dt.GetType, objtype) Then
                Return dt
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field without looking anything up, so it reflects the most recent
    ''' InitClass or InitVars call.
    ''' </summary>
    Public ReadOnly Property _740_153() As _740_153DataTable
        Get
            Return dt740_153
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the schema without rows into a new instance of this same runtime type,
    ''' which is why the CType conversion succeeds.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_153 = CType(MyBase.Clone(), ds740_153)
        ' Rebinds the clone's table and column fields by name to the tables the clone actually
        ' holds, so its _740_153 property and cached columns match its own Tables collection.
        cln.InitVars()
        Return cln
    End Function

    <System.Diagnostics.DebuggerStepThrough()>
    Partial Public Class _740_153DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Each column field is Nothing until InitVars runs. It stays Nothing if the table has no
        ''' column of that name, because a name lookup in DataColumnCollection returns Nothing for
        ''' unknown names.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcExCalcolo As DataColumn
        Private dcAliquota As DataColumn
        Private dcAmmLoc As DataColumn
        Private dcCodSedeINPS As DataColumn
        Private dcSedeINPS As DataColumn
        Private dcMesiDa As DataColumn
        Private dcMesiA As DataColumn
        Private dcMesiADa As DataColumn
        Private dcMesiAA As DataColumn
        Private dcRipRedditi As DataColumn
        Private dcRedE As DataColumn
        Private dcRedH As DataColumn
        Private dcRedLM As DataColumn
        Private dcRedL26 As DataColumn
        Private dcRedLavAut As DataColumn
        Private dcRedL As DataColumn
        Private dcAltriComp As DataColumn
        Private dcAltriReddAss As DataColumn
        Private dcAltreSpese As DataColumn
        Private dcReddito As DataColumn
        Private dcImpAmmLoc As DataColumn
        ''' <summary>
        ''' First of three parallel groups (R1_, R1B_ and R1C_) that use the same column suffixes.
        ''' Unlike the other two, this group has no BaseImpFlag or RedMistoFlag column.
        ''' </summary>
        Private dcR1_Dal As DataColumn
        Private dcR1_Al As DataColumn
        Private dcR1_Reddito As DataColumn
        Private dcR1_Mesi As DataColumn
        Private dcR1_QuoAmmLoc As DataColumn
        Private dcR1_RedImp As DataColumn
        Private dcR1_Codice As DataColumn
        Private dcR1_ContrDov As DataColumn
        Private dcR1_AccVer As DataColumn
        Private dcR1_CodiceContrSosp As DataColumn
        Private dcR1_ContrSosp As DataColumn
        Private dcR1_BaseImp As DataColumn
        Private dcR1_RedCPBFlag As DataColumn
        Private dcR1_RedCPB As DataColumn
        Private dcR1_RedEffettivoFlag As DataColumn
        Private dcR1_RedEffettivo As DataColumn
        Private dcR1_RedMisto As DataColumn
        Private dcTotDov As DataColumn
        Private dcTotVer As DataColumn
        Private dcEccPrec As DataColumn
        Private dcEccVerF24 As DataColumn
        Private dcSaldo As DataColumn
        Private dcInsMan As DataColumn
        Private dcImpAcc As DataColumn
        Private dcTotAcc As DataColumn
        Private dcN1Acc As DataColumn
        Private dcN2Acc As DataColumn
        Private dcForzaQuadro As DataColumn
        Private dcR1_Redd1 As DataColumn
        Private dcR1_Redd2 As DataColumn
        Private dcR1_Redd3 As DataColumn
        Private dcR1_Redd4 As DataColumn
        Private dcR1_Redd5 As DataColumn
        ''' <summary>
        ''' Second parallel group. It has the same suffixes as the R1_ group, plus BaseImpFlag and
        ''' RedMistoFlag.
        ''' </summary>
        Private dcR1B_Dal As DataColumn
        Private dcR1B_Al As DataColumn
        Private dcR1B_Reddito As DataColumn
        Private dcR1B_Mesi As DataColumn
        Private dcR1B_QuoAmmLoc As DataColumn
        Private dcR1B_RedImp As DataColumn
        Private dcR1B_Codice As DataColumn
        Private dcR1B_ContrDov As DataColumn
        Private dcR1B_AccVer As DataColumn
        Private dcR1B_CodiceContrSosp As DataColumn
        Private dcR1B_ContrSosp As DataColumn
        Private dcR1B_BaseImpFlag As DataColumn
        Private dcR1B_BaseImp As DataColumn
        Private dcR1B_RedCPBFlag As DataColumn
        Private dcR1B_RedCPB As DataColumn
        Private dcR1B_RedEffettivoFlag As DataColumn
        Private dcR1B_RedEffettivo As DataColumn
        Private dcR1B_RedMistoFlag As DataColumn
        Private dcR1B_RedMisto As DataColumn
        Private dcR1B_Redd1 As DataColumn
        Private dcR1B_Redd2 As DataColumn
        Private dcR1B_Redd3 As DataColumn
        Private dcR1B_Redd4 As DataColumn
        Private dcR1B_Redd5 As DataColumn
        ''' <summary>
        ''' Third parallel group, with the same column suffixes as the R1B_ group.
        ''' </summary>
        Private dcR1C_Dal As DataColumn
        Private dcR1C_Al As DataColumn
        Private dcR1C_Reddito As DataColumn
        Private dcR1C_Mesi As DataColumn
        Private dcR1C_QuoAmmLoc As DataColumn
        Private dcR1C_RedImp As DataColumn
        Private dcR1C_Codice As DataColumn
        Private dcR1C_ContrDov As DataColumn
        Private dcR1C_AccVer As DataColumn
        Private dcR1C_CodiceContrSosp As DataColumn
        Private dcR1C_ContrSosp As DataColumn
        Private dcR1C_BaseImpFlag As DataColumn
        Private dcR1C_BaseImp As DataColumn
        Private dcR1C_RedCPBFlag As DataColumn
        Private dcR1C_RedCPB As DataColumn
        Private dcR1C_RedEffettivoFlag As DataColumn
        Private dcR1C_RedEffettivo As DataColumn
        Private dcR1C_RedMistoFlag As DataColumn
        Private dcR1C_RedMisto As DataColumn
        Private dcR1C_Redd1 As DataColumn
        Private dcR1C_Redd2 As DataColumn
        Private dcR1C_Redd3 As DataColumn
        Private dcR1C_Redd4 As DataColumn
        Private dcR1C_Redd5 As DataColumn
        Private dcCredito As DataColumn
        Private dcInComp As DataColumn
        Private dcRimborso As DataColumn
        Private dcPrecRimborso As DataColumn
        Private dcAltriReddSep As DataColumn
        Private dcCalcCodRedL As DataColumn
        Private dcCodRedLavAut As DataColumn
        Private dcCodRedL As DataColumn
        Private dcCodAltriComp As DataColumn
        Private dcCodAltriReddSep As DataColumn
        Private dcCodImpAmmLoc As DataColumn
        Private dcCodAltriReddAss As DataColumn
        ''' <summary>
        ''' Five numbered code columns for each of the three groups, paired by number with the
        ''' R1_Redd1 to R1C_Redd5 columns declared above.
        ''' </summary>
        Private dcR1_Cod1 As DataColumn
        Private dcR1_Cod2 As DataColumn
        Private dcR1_Cod3 As DataColumn
        Private dcR1_Cod4 As DataColumn
        Private dcR1_Cod5 As DataColumn
        Private dcR1B_Cod1 As DataColumn
        Private dcR1B_Cod2 As DataColumn
        Private dcR1B_Cod3 As DataColumn
        Private dcR1B_Cod4 As DataColumn
        Private dcR1B_Cod5 As DataColumn
        Private dcR1C_Cod1 As DataColumn
        Private dcR1C_Cod2 As DataColumn
        Private dcR1C_Cod3 As DataColumn
        Private dcR1C_Cod4 As DataColumn
        Private dcR1C_Cod5 As DataColumn
        Private dcSoggIscritto As DataColumn
        Private dcContributiVersati As DataColumn
        Private dcN1AccDaVers As DataColumn
        Private dcN2AccDaVers As DataColumn
        Private dcCalcolo As DataColumn
        Private dcCalcR1_Codice As DataColumn
        Private dcCalcR1B_Codice As DataColumn
        Private dcCalcR1C_Codice As DataColumn
        Private dcFlagCodRedLavAut As DataColumn
        Private dcFlagCodRedL As DataColumn
        Private dcFlagCodAltriComp As DataColumn
        Private dcFlagCodAltriReddSep As DataColumn
        Private dcFlagCodImpAmmLoc As DataColumn
        Private dcFlagCodAltriReddAss As DataColumn
        Private dcFlagReddito As DataColumn
        ''' <summary>
        ''' The B, C and D variants each repeat the same triple as AltriReddAss: a value, a Cod
        ''' column and a FlagCod column.
        ''' </summary>
        Private dcAltriReddAssB As DataColumn
        Private dcCodAltriReddAssB As DataColumn
        Private dcFlagCodAltriReddAssB As DataColumn
        Private dcAltriReddAssC As DataColumn
        Private dcCodAltriReddAssC As DataColumn
        Private dcFlagCodAltriReddAssC As DataColumn
        Private dcAltriReddAssD As DataColumn
        Private dcCodAltriReddAssD As DataColumn
        Private dcFlagCodAltriReddAssD As DataColumn
        Private dcRedLavCPB As DataColumn
        ''' <summary>
        ''' Columns whose names carry the Sys_ prefix, bound in InitVars the same way as every other
        ''' column.
        ''' </summary>
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn


        ''' <summary>
        ''' Table name "740_153" passed to the base is the key the outer DataSet's InitVars and
        ''' serialization constructor use to find this table. InitClass runs before the properties
        ''' below are set.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_153")
            InitClass()

            ' The copy constructor below assigns the same five values, so a change here must be
            ' made there too.
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"

        End Sub

        ''' <summary>
        ''' Takes only the source table's name and, unlike the parameterless constructor, does not
        ''' call InitClass. On the deserialization path its columns come from the Merge that follows
        ''' in the outer constructor.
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
        ''' Binds every column field by column name. It is called through the outer InitVars after
        ''' deserialization and after Clone. The string names here must match the column names in
        ''' the table's schema exactly, or the matching field silently stays Nothing.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadre = Columns("ChiavePadre")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcExCalcolo = Columns("ExCalcolo")
            dcAliquota = Columns("Aliquota")
            dcAmmLoc = Columns("AmmLoc")
            dcCodSedeINPS = Columns("CodSedeINPS")
            dcSedeINPS = Columns("SedeINPS")
            dcMesiDa = Columns("MesiDa")
            dcMesiA = Columns("MesiA")
            dcMesiADa = Columns("MesiADa")
            dcMesiAA = Columns("MesiAA")
            dcRipRedditi = Columns("RipRedditi")
            dcRedE = Columns("RedE")
            dcRedH = Columns("RedH")
            dcRedLM = Columns("RedLM")
            dcRedL26 = Columns("RedL26")
            dcRedLavAut = Columns("RedLavAut")
            dcRedL = Columns("RedL")
            dcAltriComp = Columns("AltriComp")
            dcAltriReddAss = Columns("AltriReddAss")
            dcAltreSpese = Columns("AltreSpese")
            dcReddito = Columns("Reddito")
            dcImpAmmLoc = Columns("ImpAmmLoc")
            dcR1_Dal = Columns("R1_Dal")
            dcR1_Al = Columns("R1_Al")
            dcR1_Reddito = Columns("R1_Reddito")
            dcR1_Mesi = Columns("R1_Mesi")
            dcR1_QuoAmmLoc = Columns("R1_QuoAmmLoc")
            dcR1_RedImp = Columns("R1_RedImp")
            dcR1_Codice = Columns("R1_Codice")
            dcR1_ContrDov = Columns("R1_ContrDov")
            dcR1_AccVer = Columns("R1_AccVer")
            dcR1_CodiceContrSosp = Columns("R1_CodiceContrSosp")
            dcR1_ContrSosp = Columns("R1_ContrSosp")
            dcR1_BaseImp = Columns("R1_BaseImp")
            dcR1_RedCPBFlag = Columns("R1_RedCPBFlag")
            dcR1_RedCPB = Columns("R1_RedCPB")
            dcR1_RedEffettivoFlag = Columns("R1_RedEffettivoFlag")
            dcR1_RedEffettivo = Columns("R1_RedEffettivo")
            dcR1_RedMisto = Columns("R1_RedMisto")
            dcTotDov = Columns("TotDov")
            dcTotVer = Columns("TotVer")
            dcEccPrec = Columns("EccPrec")
            dcEccVerF24 = Columns("EccVerF24")
            dcSaldo = Columns("Saldo")
            dcInsMan = Columns("InsMan")
            dcImpAcc = Columns("ImpAcc")
            dcTotAcc = Columns("TotAcc")
            dcN1Acc = Columns("N1Acc")
            dcN2Acc = Columns("N2Acc")
            dcForzaQuadro = Columns("ForzaQuadro")
            dcR1_Redd1 = Columns("R1_Redd1")
            dcR1_Redd2 = Columns("R1_Redd2")
            dcR1_Redd3 = Columns("R1_Redd3")
            dcR1_Redd4 = Columns("R1_Redd4")
            dcR1_Redd5 = Columns("R1_Redd5")
            dcR1B_Dal = Columns("R1B_Dal")
            dcR1B_Al = Columns("R1B_Al")
            dcR1B_Reddito = Columns("R1B_Reddito")
            dcR1B_Mesi = Columns("R1B_Mesi")
            dcR1B_QuoAmmLoc = Columns("R1B_QuoAmmLoc")
            dcR1B_RedImp = Columns("R1B_RedImp")
            dcR1B_Codice = Columns("R1B_Codice")
            dcR1B_ContrDov = Columns("R1B_ContrDov")
            dcR1B_AccVer = Columns("R1B_AccVer")
            dcR1B_CodiceContrSosp = Columns("R1B_CodiceContrSosp")
            dcR1B_ContrSosp = Columns("R1B_ContrSosp")
            dcR1B_BaseImpFlag = Columns("R1B_BaseImpFlag")
            dcR1B_BaseImp = Columns("R1B_BaseImp")
            dcR1B_RedCPBFlag = Columns("R1B_RedCPBFlag")
            dcR1B_RedCPB = Columns("R1B_RedCPB")
            dcR1B_RedEffettivoFlag = Columns("R1B_RedEffettivoFlag")
            dcR1B_RedEffettivo = Columns("R1B_RedEffettivo")
            dcR1B_RedMistoFlag = Columns("R1B_RedMistoFlag")
            dcR1B_RedMisto = Columns("R1B_RedMisto")
            dcR1B_Redd1 = Columns("R1B_Redd1")
            dcR1B_Redd2 = Columns("R1B_Redd2")
            dcR1B_Redd3 = Columns("R1B_Redd3")
            dcR1B_Redd4 = Columns("R1B_Redd4")
            dcR1B_Redd5 = Columns("R1B_Redd5")
            dcR1C_Dal = Columns("R1C_Dal")
            dcR1C_Al = Columns("R1C_Al")
            dcR1C_Reddito = Columns("R1C_Reddito")
            dcR1C_Mesi = Columns("R1C_Mesi")
            dcR1C_QuoAmmLoc = Columns("R1C_QuoAmmLoc")
            dcR1C_RedImp = Columns("R1C_RedImp")
            dcR1C_Codice = Columns("R1C_Codice")
            dcR1C_ContrDov = Columns("R1C_ContrDov")
            dcR1C_AccVer = Columns("R1C_AccVer")
            dcR1C_CodiceContrSosp = Columns("R1C_CodiceContrSosp")
            dcR1C_ContrSosp = Columns("R1C_ContrSosp")
            dcR1C_BaseImpFlag = Columns("R1C_BaseImpFlag")
            dcR1C_BaseImp = Columns("R1C_BaseImp")
            dcR1C_RedCPBFlag = Columns("R1C_RedCPBFlag")
            dcR1C_RedCPB = Columns("R1C_RedCPB")
            dcR1C_RedEffettivoFlag = Columns("R1C_RedEffettivoFlag")
            dcR1C_RedEffettivo = Columns("R1C_RedEffettivo")
            dcR1C_RedMistoFlag = Columns("R1C_RedMistoFlag")
            dcR1C_RedMisto = Columns("R1C_RedMisto")
            dcR1C_Redd1 = Columns("R1C_Redd1")
            dcR1C_Redd2 = Columns("R1C_Redd2")
            dcR1C_Redd3 = Columns("R1C_Redd3")
            dcR1C_Redd4 = Columns("R1C_Redd4")
            dcR1C_Redd5 = Columns("R1C_Redd5")
            dcCredito = Columns("Credito")
            dcInComp = Columns("InComp")
            dcRimborso = Columns("Rimborso")
            dcPrecRimborso = Columns("PrecRimborso")
            dcAltriReddSep = Columns("AltriReddSep")
            dcCalcCodRedL = Columns("CalcCodRedL")
            dcCodRedLavAut = Columns("CodRedLavAut")
            dcCodRedL = Columns("CodRedL")
            dcCodAltriComp = Columns("CodAltriComp")
            dcCodAltriReddSep = Columns("CodAltriReddSep")
            dcCodImpAmmLoc = Columns("CodImpAmmLoc")
            dcCodAltriReddAss = Columns("CodAltriReddAss")
            dcR1_Cod1 = Columns("R1_Cod1")
            dcR1_Cod2 = Columns("R1_Cod2")
            dcR1_Cod3 = Columns("R1_Cod3")
            dcR1_Cod4 = Columns("R1_Cod4")
            dcR1_Cod5 = Columns("R1_Cod5")
            dcR1B_Cod1 = Columns("R1B_Cod1")
            dcR1B_Cod2 = Columns("R1B_Cod2")
            dcR1B_Cod3 = Columns("R1B_Cod3")
            dcR1B_Cod4 = Columns("R1B_Cod4")
            dcR1B_Cod5 = Columns("R1B_Cod5")
            dcR1C_Cod1 = Columns("R1C_Cod1")
            dcR1C_Cod2 = Columns("R1C_Cod2")
            dcR1C_Cod3 = Columns("R1C_Cod3")
            dcR1C_Cod4 = Columns("R1C_Cod4")
            dcR1C_Cod5 = Columns("R1C_Cod5")
            dcSoggIscritto = Columns("SoggIscritto")
            dcContributiVersati = Columns("ContributiVersati")
            dcN1AccDaVers = Columns("N1AccDaVers")
            dcN2AccDaVers = Columns("N2AccDaVers")
            dcCalcolo = Columns("Calcolo")
            dcCalcR1_Codice = Columns("CalcR1_Codice")
            dcCalcR1B_Codice = Columns("CalcR1B_Codice")
            dcCalcR1C_Codice = Columns("CalcR1C_Codice")
            dcFlagCodRedLavAut = Columns("FlagCodRedLavAut")
            dcFlagCodRedL = Columns("FlagCodRedL")
            dcFlagCodAltriComp = Columns("FlagCodAltriComp")
            dcFlagCodAltriReddSep = Columns("FlagCodAltriReddSep")
            dcFlagCodImpAmmLoc = Columns("FlagCodImpAmmLoc")
            dcFlagCodAltriReddAss = Columns("FlagCodAltriReddAss")
            dcFlagReddito = Columns("FlagReddito")
            dcAltriReddAssB = Columns("AltriReddAssB")
            dcCodAltriReddAssB = Columns("CodAltriReddAssB")
            dcFlagCodAltriReddAssB = Columns("FlagCodAltriReddAssB")
            dcAltriReddAssC = Columns("AltriReddAssC")
            dcCodAltriReddAssC = Columns("CodAltriReddAssC")
            dcFlagCodAltriReddAssC = Columns("FlagCodAltriReddAssC")
            dcAltriReddAssD = Columns("AltriReddAssD")
            dcCodAltriReddAssD = Columns("CodAltriReddAssD")
            dcFlagCodAltriReddAssD = Columns("FlagCodAltriReddAssD")
            dcRedLavCPB = Columns("RedLavCPB")
            ' The three Sys_ columns are bound last, in the same way as the rest, so a schema
            ' without them leaves only these fields Nothing.
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")

        End Sub

    End Class

End Class
