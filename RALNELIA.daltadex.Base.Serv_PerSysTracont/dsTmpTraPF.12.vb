' Defines X804RFDataTable, a typed table nested in the dsTmpTraPF data set that derives from
' Serv_DefBase.DataTableBase and holds one private DataColumn reference for each of its columns.
' The parameterless constructor passes the name "X804RF" to the base class, runs InitClass, and
' then sets NomeDatabase and OrdineAggiornamento. The constructor that takes a DataTable takes
' only that table's name and sets the same two values, but it does not call InitClass. Because the
' column fields are Private, only code inside X804RFDataTable can read or assign them. The
' DebuggerStepThrough attribute makes the debugger step over this class's code instead of into it.
Imports Bridator.Framework.Base

Partial Public Class dsTmpTraPF
    Inherits Serv_DefBase.DataSetBase

#Region "Da Not va in Can"
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class X804RFDataTable
        Inherits Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Friend means only code in the same assembly can create the table this way. The base
        ''' constructor receives the table name before InitClass runs, so InitClass already sees the
        ''' name "X804RF".
        ''' </summary>
        Friend Sub New()
            MyBase.New("X804RF")
            ' Only this constructor calls InitClass. The overload that takes a DataTable skips it,
            ' so the two ways of building the table do not run the same setup.
            Call InitClass()
            ' These two assignments come after InitClass, so when construction ends NomeDatabase
            ' is an empty string and OrdineAggiornamento is 0, whatever InitClass may have set
            ' before them.
            NomeDatabase = ""
            OrdineAggiornamento = 0

        End Sub

        ''' <summary>
        ''' Only table.TableName is read. The rows, columns and constraints of the given table are
        ''' not copied here, and because InitClass is not called, every dcX804_ field is still
        ''' Nothing when this constructor returns. If table is Nothing, reading TableName raises a
        ''' NullReferenceException before the base constructor runs.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            ' These are the same values the parameterless constructor assigns, so both
            ' constructors leave NomeDatabase and OrdineAggiornamento the same.
            NomeDatabase = ""
            OrdineAggiornamento = 0

        End Sub

        ''' <summary>
        ''' Each field below is only a reference holder. Declaring it creates no DataColumn and adds
        ''' nothing to the table's Columns collection, and the order of these declarations does not
        ''' set the order of columns in the table. Column order comes from the order in which
        ''' columns are added to Columns.
        ''' </summary>
        Private dcX804_DB7402023TCO As DataColumn
        Private dcX804_FLAG As DataColumn
        Private dcX804_Chiave As DataColumn
        Private dcX804_CodFis As DataColumn
        Private dcX804_SubIns As DataColumn
        Private dcX804_ImpDal As DataColumn
        Private dcX804_ImpAl As DataColumn
        Private dcX804_Simulazione As DataColumn
        Private dcX804_TipoDich As DataColumn
        Private dcX804_RipCodif As DataColumn
        Private dcX804_F1DesAt As DataColumn
        Private dcX804_F1Codif As DataColumn
        Private dcX804_TraStudi As DataColumn
        Private dcX804_CausaEsclStudi As DataColumn
        Private dcX804_VarAttF As DataColumn
        Private dcX804_CodCom As DataColumn
        Private dcX804_ComAt As DataColumn
        Private dcX804_IndAt As DataColumn
        Private dcX804_CapAt As DataColumn
        Private dcX804_ProAt As DataColumn
        Private dcX804_DatCessAtt As DataColumn
        Private dcX804_BarArt As DataColumn
        Private dcX804_RegForfSucc As DataColumn
        Private dcX804_AzCong As DataColumn
        Private dcX804_ImpFam As DataColumn
        Private dcX804_F4F5 As DataColumn
        Private dcX804_SpeImmobili As DataColumn
        Private dcX804_RicAltro As DataColumn
        Private dcX804_Rim92_92b_93_94 As DataColumn
        Private dcX804_AltriInt As DataColumn
        Private dcX804_TotOnPas As DataColumn
        Private dcX804_TotRicComp As DataColumn
        Private dcX804_TotRicNoTas As DataColumn
        Private dcX804_ImpIndedTOT As DataColumn
        Private dcX804_OneriAltro As DataColumn
        Private dcX804_OneriInded As DataColumn
        Private dcX804_SpeseArt164 As DataColumn
        Private dcX804_MinusvNeg As DataColumn
        Private dcX804_AltreMinusv As DataColumn
        Private dcX804_MinusvEsenti As DataColumn
        Private dcX804_AmmNoDedBeniMat As DataColumn
        Private dcX804_BeniInf516Euro As DataColumn
        Private dcX804_AmmNoDedBeniNoMat As DataColumn
        Private dcX804_AmmNoDed104 As DataColumn
        Private dcX804_AltriAmmoInded As DataColumn
        Private dcX804_CostiInd As DataColumn
        Private dcX804_AltreSpese As DataColumn
        Private dcX804_AltreSpSost As DataColumn
        Private dcX804_SpeRappInded As DataColumn
        Private dcX804_SpeRappDed100 As DataColumn
        Private dcX804_SpeDedParziale As DataColumn
        ''' <summary>
        ''' The Filler fields are numbered 01 to 16 but are not declared in numeric order. Filler12
        ''' and Filler13 come before Filler02, and the rest are spread among other columns, so find
        ''' a Filler field by its name, not by where it sits in this list.
        ''' </summary>
        Private dcX804_Filler01 As DataColumn
        Private dcX804_SpeAlb As DataColumn
        Private dcX804_Art105_c1 As DataColumn
        Private dcX804_AltriAccSval As DataColumn
        Private dcX804_SpEccQuotaDed As DataColumn
        Private dcX804_DiffCambiAum As DataColumn
        Private dcX804_CompPosDivAltri As DataColumn
        Private dcX804_VarDivAum As DataColumn
        ''' <summary>
        ''' QuoLeaseBk_03 has a partner, QuoLeaseBk_04, which is declared much further down at the
        ''' start of the VarDimVal run, so the pair is split across two blocks.
        ''' </summary>
        Private dcX804_QuoLeaseBk_03 As DataColumn
        Private dcX804_QuoPlusvCess As DataColumn
        Private dcX804_AltriEsPrec As DataColumn
        Private dcX804_SpeTrasfContab As DataColumn
        ''' <summary>
        ''' The VarAumVal suffixes skip numbers. This run holds 01, 03 to 07, 10, 13, 15, 17, 18,
        ''' 29, 30, 33 to 35, 39, 43, 44, 47, 53, 54 and 56 to 59. Suffixes 41, 62, 63, 66, 67, 68
        ''' and 69 are declared later, so a missing number has no field and the suffixes are not
        ''' declared in ascending order.
        ''' </summary>
        Private dcX804_VarAumVal01 As DataColumn
        Private dcX804_VarAumVal03 As DataColumn
        Private dcX804_VarAumVal04 As DataColumn
        Private dcX804_VarAumVal05 As DataColumn
        Private dcX804_VarAumVal06 As DataColumn
        Private dcX804_VarAumVal07 As DataColumn
        Private dcX804_VarAumVal10 As DataColumn
        Private dcX804_VarAumVal13 As DataColumn
        Private dcX804_VarAumVal15 As DataColumn
        Private dcX804_VarAumVal17 As DataColumn
        Private dcX804_VarAumVal18 As DataColumn
        Private dcX804_VarAumVal29 As DataColumn
        Private dcX804_VarAumVal30 As DataColumn
        Private dcX804_VarAumVal33 As DataColumn
        Private dcX804_VarAumVal34 As DataColumn
        Private dcX804_VarAumVal35 As DataColumn
        ''' <summary>
        ''' TraVal39 sits between VarAumVal35 and VarAumVal39 but does not use the VarAumVal prefix,
        ''' so a search by prefix will not find it.
        ''' </summary>
        Private dcX804_TraVal39 As DataColumn
        Private dcX804_VarAumVal39 As DataColumn
        Private dcX804_VarAumVal43 As DataColumn
        Private dcX804_VarAumVal44 As DataColumn
        Private dcX804_VarAumVal47 As DataColumn
        Private dcX804_VarAumVal53 As DataColumn
        Private dcX804_VarAumVal54 As DataColumn
        Private dcX804_VarAumVal56 As DataColumn
        Private dcX804_VarAumVal57 As DataColumn
        Private dcX804_VarAumVal58 As DataColumn
        Private dcX804_VarAumVal59 As DataColumn
        Private dcX804_UtiPar As DataColumn
        Private dcX804_UtiTraspUnico As DataColumn
        Private dcX804_ProvImmNoStrum As DataColumn
        Private dcX804_Util95c6 As DataColumn
        Private dcX804_AltreSpeseDim As DataColumn
        Private dcX804_ProvNoCompAltro As DataColumn
        Private dcX804_DiffCambiDim As DataColumn
        Private dcX804_PlusvPartEs_DivSucc As DataColumn
        Private dcX804_PlusvPartEs_BlackLis As DataColumn
        Private dcX804_DivIncassati As DataColumn
        Private dcX804_DivEsclusi_DivSucc As DataColumn
        Private dcX804_DivInc_BlackList As DataColumn
        Private dcX804_DivEscl_BlackList As DataColumn
        Private dcX804_BonusCapEsente As DataColumn
        Private dcX804_PatentBox_c2 As DataColumn
        Private dcX804_EsNaviPescaC5 As DataColumn
        Private dcX804_C10AltriCompNeg_PF As DataColumn
        Private dcX804_BILANCI_Ric85 As DataColumn
        Private dcX804_ImuVersata As DataColumn
        Private dcX804_DedForfAut As DataColumn
        Private dcX804_DedAutoRegione As DataColumn
        Private dcX804_VarDivSucc99 As DataColumn
        Private dcX804_CreImp99 As DataColumn
        Private dcX804_ImpIndirEsPrec As DataColumn
        Private dcX804_CostiEsPrec As DataColumn
        Private dcX804_QuoLeaseBk_04 As DataColumn
        ''' <summary>
        ''' The VarDimVal run starts here at 01 and goes up to 69, with gaps and with Filler12 and
        ''' Filler13 placed inside it. Further VarDimVal fields (21, 71, 75 to 77, 79 to 82, 85, 29,
        ''' 86, 89) appear later, so this run is not the full set.
        ''' </summary>
        Private dcX804_VarDimVal01 As DataColumn
        Private dcX804_VarDimVal03 As DataColumn
        Private dcX804_VarDimVal04 As DataColumn
        Private dcX804_VarDimVal05 As DataColumn
        Private dcX804_VarDimVal14 As DataColumn
        Private dcX804_VarDimVal15 As DataColumn
        Private dcX804_VarDimVal24 As DataColumn
        Private dcX804_VarDimVal25 As DataColumn
        Private dcX804_VarDimVal31 As DataColumn
        Private dcX804_VarDimVal32 As DataColumn
        Private dcX804_VarDimVal34 As DataColumn
        Private dcX804_VarDimVal40 As DataColumn
        Private dcX804_VarDimVal47 As DataColumn
        Private dcX804_VarDimVal50 As DataColumn
        Private dcX804_VarDimVal53 As DataColumn
        Private dcX804_Filler12 As DataColumn
        Private dcX804_VarDimVal55 As DataColumn
        Private dcX804_VarDimVal56 As DataColumn
        Private dcX804_VarDimVal57 As DataColumn
        Private dcX804_VarDimVal58 As DataColumn
        Private dcX804_VarDimVal59 As DataColumn
        Private dcX804_VarDimVal60 As DataColumn
        Private dcX804_VarDimVal61 As DataColumn
        Private dcX804_VarDimVal62 As DataColumn
        Private dcX804_VarDimVal63 As DataColumn
        Private dcX804_Filler13 As DataColumn
        Private dcX804_VarDimVal67 As DataColumn
        Private dcX804_VarDimVal68 As DataColumn
        Private dcX804_VarDimVal69 As DataColumn
        Private dcX804_ReddPart_c1 As DataColumn
        Private dcX804_PerdPart_c1 As DataColumn
        Private dcX804_ProvEse_c1 As DataColumn
        Private dcX804_AV_CreFondC1 As DataColumn
        Private dcX804_AV_CreEsteroC1 As DataColumn
        Private dcX804_AV_CreAltriC1 As DataColumn
        Private dcX804_F52c5Man As DataColumn
        Private dcX804_AV_RitC1 As DataColumn
        Private dcX804_AV_EccTrasC1 As DataColumn
        Private dcX804_AV_AccTrasC1 As DataColumn
        Private dcX804_AV_ImpEstereC1 As DataColumn
        ''' <summary>
        ''' S25 and S26 each have four fields, c1 to c4, and the suffix alternates between Num and
        ''' Imp: c1 and c3 end in Num, c2 and c4 end in Imp.
        ''' </summary>
        Private dcX804_S25_c1Num As DataColumn
        Private dcX804_S25_c2Imp As DataColumn
        Private dcX804_S25_c3Num As DataColumn
        Private dcX804_S25_c4Imp As DataColumn
        Private dcX804_S26_c1Num As DataColumn
        Private dcX804_S26_c2Imp As DataColumn
        Private dcX804_S26_c3Num As DataColumn
        Private dcX804_S26_c4Imp As DataColumn
        Private dcX804_SpNewCostEsPrec As DataColumn
        Private dcX804_SpNewCostEsCorr As DataColumn
        Private dcX804_S32PossessoDoc As DataColumn
        Private dcX804_S32CompPositivi As DataColumn
        Private dcX804_S32CompNegativi As DataColumn
        Private dcX804_S40TotRit As DataColumn
        Private dcX804_RipSvalEsPrec As DataColumn
        ''' <summary>
        ''' The CR_ fields form two uneven sets. The C1 set has five fields (AmmComp, Sval, RivCre,
        ''' RisFin, Valore), while the C2 set has only AmmComp and Valore.
        ''' </summary>
        Private dcX804_CR_AmmCompC1 As DataColumn
        Private dcX804_CR_SvalC1 As DataColumn
        Private dcX804_CR_RivCreC1 As DataColumn
        Private dcX804_CR_RisFinC1 As DataColumn
        Private dcX804_CR_ValoreC1 As DataColumn
        Private dcX804_CR_AmmCompC2 As DataColumn
        Private dcX804_CR_ValoreC2 As DataColumn
        ''' <summary>
        ''' Three fields end in _Bil but only two end in _Fis. UtilFondo has a _Bil field and no
        ''' _Fis field.
        ''' </summary>
        Private dcX804_PerditaCrediti_Bil As DataColumn
        Private dcX804_UtilFondo_Bil As DataColumn
        Private dcX804_PerdNoRil_Bil As DataColumn
        Private dcX804_PerditaCrediti_Fis As DataColumn
        Private dcX804_PerdNoRil_Fis As DataColumn
        ''' <summary>
        ''' The S-numbered fields from S97 to S120 have no field for 106 or 115. RipSalIni,
        ''' PNDaContab and TraVariazione sit between numbered ones, and S98, S117 and S119 each
        ''' appear more than once with different c-suffixes.
        ''' </summary>
        Private dcX804_S97ImmImmat As DataColumn
        Private dcX804_S98_c1FdoAmmort As DataColumn
        Private dcX804_S98_c2ImmMat As DataColumn
        Private dcX804_S99ImmFin As DataColumn
        Private dcX804_S100Rimanenze As DataColumn
        Private dcX804_S101CrClienti As DataColumn
        Private dcX804_S102AltriCred As DataColumn
        Private dcX804_S103AttFinNoImm As DataColumn
        Private dcX804_S104DispLiq As DataColumn
        Private dcX804_S105RatRiscAtt As DataColumn
        Private dcX804_RipSalIni As DataColumn
        Private dcX804_S107_c1PNIniz As DataColumn
        Private dcX804_PNDaContab As DataColumn
        Private dcX804_S108FdoRisc As DataColumn
        Private dcX804_S109TFR As DataColumn
        Private dcX804_S110DebEntro12 As DataColumn
        Private dcX804_S111DebOltre12 As DataColumn
        Private dcX804_S112DebFor As DataColumn
        Private dcX804_S113AltriDeb As DataColumn
        Private dcX804_S114RatRiscPass As DataColumn
        Private dcX804_S116Ric As DataColumn
        Private dcX804_S117_c1CostiDip As DataColumn
        Private dcX804_S117_c2Costi As DataColumn
        Private dcX804_S118_c2Minusv As DataColumn
        Private dcX804_S119_c2Minusv As DataColumn
        Private dcX804_S119_c4Minusv As DataColumn
        Private dcX804_S119_c5Divid As DataColumn
        Private dcX804_TraVariazione As DataColumn
        Private dcX804_S120VarCritVal As DataColumn
        ''' <summary>
        ''' TotaleErog is followed by ErogLibLett fields for A, B, D, G, H, O, O_ter and Ded.
        ''' ErogLibDaContab has the same ErogLib prefix but is declared much further down with the
        ''' cost fields.
        ''' </summary>
        Private dcX804_TotaleErog As DataColumn
        Private dcX804_ErogLibLettA As DataColumn
        Private dcX804_ErogLibLettB As DataColumn
        Private dcX804_ErogLibLettD As DataColumn
        Private dcX804_ErogLibLettG As DataColumn
        Private dcX804_ErogLibLettH As DataColumn
        Private dcX804_ErogLibLettO As DataColumn
        Private dcX804_ErogLibLettO_ter As DataColumn
        Private dcX804_ErogLibLettDed As DataColumn
        Private dcX804_Ricavi As DataColumn
        Private dcX804_RicaviLettF As DataColumn
        Private dcX804_AltriProvRic As DataColumn
        Private dcX804_IncrLavInt As DataColumn
        Private dcX804_AltriCompPosImp As DataColumn
        Private dcX804_Filler02 As DataColumn
        Private dcX804_Filler03 As DataColumn
        Private dcX804_EsIniOpere As DataColumn
        Private dcX804_Filler04 As DataColumn
        Private dcX804_RimFinOpere As DataColumn
        Private dcX804_RicAggioFisso As DataColumn
        Private dcX804_EsIniAggFisso As DataColumn
        Private dcX804_RimFinAggFisso As DataColumn
        Private dcX804_CostiAggFisso As DataColumn
        Private dcX804_BeniDistrAggio As DataColumn
        ''' <summary>
        ''' The merci fields come in _Tot and _Min pairs for both EsIni and RimFin, four fields in
        ''' all.
        ''' </summary>
        Private dcX804_EsIniMerci_Tot As DataColumn
        Private dcX804_EsIniMerci_Min As DataColumn
        Private dcX804_RimFinMerci_Tot As DataColumn
        Private dcX804_RimFinMerci_Min As DataColumn
        Private dcX804_CostiMatPrime As DataColumn
        Private dcX804_CostiProdServ As DataColumn
        Private dcX804_Filler05 As DataColumn
        Private dcX804_AltriCostiServ As DataColumn
        Private dcX804_LeasingBeniMob As DataColumn
        Private dcX804_GodBMobNoFin As DataColumn
        Private dcX804_CanoniB_Strum As DataColumn
        Private dcX804_Filler06 As DataColumn
        Private dcX804_AltriCostiGodBeni As DataColumn
        Private dcX804_AltreSpProfEst As DataColumn
        Private dcX804_Filler07 As DataColumn
        Private dcX804_AltreSpCoCoCo As DataColumn
        Private dcX804_AltreSpLavDip As DataColumn
        Private dcX804_AmmBeniStrum As DataColumn
        Private dcX804_SpBeni516Euro As DataColumn
        Private dcX804_AltreQuoteAmm As DataColumn
        Private dcX804_Accantonamenti As DataColumn
        Private dcX804_Filler08 As DataColumn
        Private dcX804_AssSoloLavoro As DataColumn
        Private dcX804_Trasferimenti As DataColumn
        Private dcX804_MinusvalenzeF23 As DataColumn
        Private dcX804_AccTFRFondi As DataColumn
        Private dcX804_ImpIndirEsCorr As DataColumn
        Private dcX804_ErogLibDaContab As DataColumn
        Private dcX804_CostiEsCorr As DataColumn
        Private dcX804_AltriCompNeg As DataColumn
        Private dcX804_AltroGestFin As DataColumn
        Private dcX804_AltriIntOneriFin As DataColumn
        Private dcX804_Filler09 As DataColumn
        Private dcX804_BeniLocFin As DataColumn
        Private dcX804_AltriBeniStrum As DataColumn
        ''' <summary>
        ''' The Iva fields include IvaDiCuiAnniPrec and IvaDiCuiAnnoCorr next to Iva and
        ''' SplitPayment. F32_StudiB and F35_StudiC are placed among them although their prefixes
        ''' differ.
        ''' </summary>
        Private dcX804_EsenteIva As DataColumn
        Private dcX804_VolAff As DataColumn
        Private dcX804_F32_StudiB As DataColumn
        Private dcX804_AltreOp As DataColumn
        Private dcX804_Iva As DataColumn
        Private dcX804_SplitPayment As DataColumn
        Private dcX804_IvaDiCuiAnniPrec As DataColumn
        Private dcX804_IvaDiCuiAnnoCorr As DataColumn
        Private dcX804_IvaIntrattenimento As DataColumn
        Private dcX804_F35_StudiC As DataColumn
        Private dcX804_AltraIva As DataColumn
        ''' <summary>
        ''' The VarAumVal fields in this block (41, 62, 63, 66) continue the earlier series, even
        ''' though 41 is lower than suffixes already declared above.
        ''' </summary>
        Private dcX804_VarAumVal41 As DataColumn
        Private dcX804_VarAumVal62 As DataColumn
        Private dcX804_VarAumVal63 As DataColumn
        Private dcX804_VarAumVal66 As DataColumn
        Private dcX804_Documentazione As DataColumn
        Private dcX804_NaviRegistroInt As DataColumn
        ''' <summary>
        ''' More VarDimVal fields begin here, starting with 21, which is lower than the last suffix
        ''' of the earlier run. From this point the suffixes are not in ascending order across the
        ''' class.
        ''' </summary>
        Private dcX804_VarDimVal21 As DataColumn
        Private dcX804_VarDimVal71 As DataColumn
        Private dcX804_VarDimVal75 As DataColumn
        Private dcX804_VarDimVal76 As DataColumn
        Private dcX804_VarDimVal77 As DataColumn
        Private dcX804_VarDimVal79 As DataColumn
        Private dcX804_VarDimVal80 As DataColumn
        Private dcX804_RicVendPrest As DataColumn
        Private dcX804_AltriRicProv As DataColumn
        Private dcX804_VarAumVal68 As DataColumn
        Private dcX804_FlagCassa As DataColumn
        ''' <summary>
        ''' The CompPosZ fields run from 901 to 904 with no gap, unlike the VarAumVal and VarDimVal
        ''' series.
        ''' </summary>
        Private dcX804_CompPosZ901 As DataColumn
        Private dcX804_CompPosZ902 As DataColumn
        Private dcX804_CompPosZ903 As DataColumn
        Private dcX804_CompPosZ904 As DataColumn
        Private dcX804_VarDimVal81 As DataColumn
        Private dcX804_VarDimVal82 As DataColumn
        Private dcX804_Filler10 As DataColumn
        Private dcX804_Filler11 As DataColumn
        Private dcX804_VarDimVal85 As DataColumn
        Private dcX804_VarAumVal67 As DataColumn
        Private dcX804_VarAumVal69 As DataColumn
        ''' <summary>
        ''' VarDimVal29 is declared after VarDimVal85 and before VarDimVal86 and VarDimVal89, which
        ''' is the last place where the declared order of suffixes goes backwards.
        ''' </summary>
        Private dcX804_VarDimVal29 As DataColumn
        Private dcX804_VarDimVal86 As DataColumn
        Private dcX804_VarDimVal89 As DataColumn
        Private dcX804_PlusvDedCessAz As DataColumn
        Private dcX804_Filler14 As DataColumn
        Private dcX804_Filler15 As DataColumn
        ''' <summary>
        ''' Filler14 to Filler16 are the last fields. Neither constructor assigns them, and in the
        ''' DataTable overload they stay Nothing just like the other column fields.
        ''' </summary>
        Private dcX804_Filler16 As DataColumn
    End Class

#End Region


End Class
