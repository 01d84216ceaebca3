' Declares, inside the dsTraIMP_Dichiarazione dataset, the typed table class _IMP_088DataTable: a
' DataTableBase subclass that holds one private DataColumn reference per column and has two Friend
' constructors, so only code in the same assembly can create it. The parameterless constructor
' gives the table the fixed name IMP_088, calls InitClass, and then sets the NomeDatabase,
' YearForDbUnico, Schema, OrdineAggiornamento and ProgramNs members. The constructor that takes an
' existing DataTable reuses only that table's name and sets the same five members to the same
' values, but it never calls InitClass.
Imports Microsoft.VisualBasic
Imports System
Imports System.Data
Imports System.Collections
Imports System.xml
Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class dsTraIMP_Dichiarazione
    Inherits DataSetBase

    <System.Diagnostics.DebuggerStepThrough>
    Partial Public Class _IMP_088DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Each field below is a private DataColumn reference for one column of this table. Each
        ''' stays Nothing until code assigns it, and neither constructor body assigns any of them
        ''' directly.
        ''' </summary>
        Private dcFLAG As DataColumn
        ''' <summary>
        ''' DatVar and OraVar form the first of several Dat or Data plus Ora pairs in this table.
        ''' Other pairs carry a suffix naming their group, such as ExpSc1N, Conv, F24 or Paghe.
        ''' </summary>
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        ''' <summary>
        ''' Var_Data, Var_Ora and Var_SiglaOp form a three-field group. DatCtrl, OraCtrl and
        ''' SiglaOpCtrl just below, and DatImpCorr, OraImpCorr and SiglaOpImpCorr further down,
        ''' follow the same shape. A new group of this kind should keep the same three parts.
        ''' </summary>
        Private dcVar_Data As DataColumn
        Private dcVar_Ora As DataColumn
        Private dcVar_SiglaOp As DataColumn
        Private dcDatCtrl As DataColumn
        Private dcOraCtrl As DataColumn
        Private dcSiglaOpCtrl As DataColumn
        Private dcPronSta As DataColumn
        Private dcDaCalcolare As DataColumn
        ''' <summary>
        ''' The R_ series holds 24 fields, from PlusPatr to AltroRS. The C_ series that follows
        ''' repeats the same 24 suffixes in the same order, so adding or renaming a suffix in one
        ''' series needs the matching change in the other.
        ''' </summary>
        Private dcR_PlusPatr As DataColumn
        Private dcR_LeaseBack As DataColumn
        Private dcR_SoprAtt As DataColumn
        Private dcR_SpeEs As DataColumn
        Private dcR_SpeStu As DataColumn
        Private dcR_Manut As DataColumn
        Private dcR_ContrLib As DataColumn
        Private dcR_CompAmm As DataColumn
        Private dcR_CompAmmCorr As DataColumn
        Private dcR_ImpNoPag As DataColumn
        Private dcR_ImpCompFut As DataColumn
        Private dcR_Quiescenza As DataColumn
        Private dcR_CompNeg As DataColumn
        Private dcR_RicGen As DataColumn
        Private dcR_AmmAnt As DataColumn
        Private dcR_UtPer As DataColumn
        Private dcR_PerdFis As DataColumn
        Private dcR_RiepFin As DataColumn
        Private dcR_SocNoOp As DataColumn
        Private dcR_RivCiv As DataColumn
        Private dcR_FG As DataColumn
        Private dcR_IrapUni As DataColumn
        Private dcR_ACE As DataColumn
        Private dcR_AltroRS As DataColumn
        ''' <summary>
        ''' This series mirrors the R_ series above one for one, in the same order. Its C_Old
        ''' counterpart further down uses a different order and a different set of suffixes.
        ''' </summary>
        Private dcC_PlusPatr As DataColumn
        Private dcC_LeaseBack As DataColumn
        Private dcC_SoprAtt As DataColumn
        Private dcC_SpeEs As DataColumn
        Private dcC_SpeStu As DataColumn
        Private dcC_Manut As DataColumn
        Private dcC_ContrLib As DataColumn
        Private dcC_CompAmm As DataColumn
        Private dcC_CompAmmCorr As DataColumn
        Private dcC_ImpNoPag As DataColumn
        Private dcC_ImpCompFut As DataColumn
        Private dcC_Quiescenza As DataColumn
        Private dcC_CompNeg As DataColumn
        Private dcC_RicGen As DataColumn
        Private dcC_AmmAnt As DataColumn
        Private dcC_UtPer As DataColumn
        Private dcC_PerdFis As DataColumn
        Private dcC_RiepFin As DataColumn
        Private dcC_SocNoOp As DataColumn
        Private dcC_RivCiv As DataColumn
        Private dcC_FG As DataColumn
        Private dcC_IrapUni As DataColumn
        Private dcC_ACE As DataColumn
        Private dcC_AltroRS As DataColumn
        Private dcTipoStampa As DataColumn
        Private dcDisplaySt As DataColumn
        Private dcMessaggi As DataColumn
        Private dcEseguiMes As DataColumn
        Private dcCodTabRacc_Ires As DataColumn
        Private dcCodTabRacc_Irap As DataColumn
        Private dcBlackOut As DataColumn
        ''' <summary>
        ''' Check-list fields come in triplets ending Yes, No and UnNec. Some triplets are followed
        ''' by their own Var_Data and Var_Ora pair with the same group suffix, as ExpSc1N is here.
        ''' </summary>
        Private dcChkLst_ExpSc1NYes As DataColumn
        Private dcChkLst_ExpSc1NNo As DataColumn
        Private dcChkLst_ExpSc1NUnNec As DataColumn
        Private dcVar_DataExpSc1N As DataColumn
        Private dcVar_OraExpSc1N As DataColumn
        Private dcChkLst_OpzFroYes As DataColumn
        Private dcChkLst_OpzFroNo As DataColumn
        Private dcChkLst_OpzFroUnNec As DataColumn
        Private dcChkLst_SocNoOpYes As DataColumn
        Private dcChkLst_SocNoOpNo As DataColumn
        Private dcChkLst_SocNoOpUnNec As DataColumn
        Private dcChkLst_IntPassYes As DataColumn
        Private dcChkLst_IntPassNo As DataColumn
        Private dcChkLst_IntPassUnNec As DataColumn
        Private dcChkLst_ImpCorrYes As DataColumn
        Private dcChkLst_ImpCorrNo As DataColumn
        Private dcChkLst_ImpCorrUnNec As DataColumn
        Private dcChkLst_PerditeYes As DataColumn
        Private dcChkLst_PerditeNo As DataColumn
        Private dcChkLst_PerditeUnNec As DataColumn
        Private dcChkLst_SimIrapYes As DataColumn
        Private dcChkLst_SimIrapNo As DataColumn
        Private dcChkLst_SimIrapUnNec As DataColumn
        Private dcChkLst_DebCreVYes As DataColumn
        Private dcChkLst_DebCreVNo As DataColumn
        Private dcChkLst_DebCreVUnNec As DataColumn
        Private dcChkLst_VerQuaVYes As DataColumn
        Private dcChkLst_VerQuaVNo As DataColumn
        Private dcChkLst_VerQuaVUnNec As DataColumn
        Private dcChkLst_ConvYes As DataColumn
        Private dcChkLst_ConvNo As DataColumn
        Private dcChkLst_ConvUnNec As DataColumn
        ''' <summary>
        ''' DatVarConv and OraVarConv use the DatVar and OraVar spelling rather than Var_Data and
        ''' Var_Ora, so searches for a group's date fields must cover both spellings.
        ''' </summary>
        Private dcDatVarConv As DataColumn
        Private dcOraVarConv As DataColumn
        Private dcChkLst_AnagYes As DataColumn
        Private dcChkLst_AnagNo As DataColumn
        Private dcChkLst_AnagUnNec As DataColumn
        Private dcDatVarOmn As DataColumn
        Private dcOraVarOmn As DataColumn
        Private dcChkLst_TraVerYes As DataColumn
        Private dcChkLst_TraVerNo As DataColumn
        Private dcChkLst_TraVerUnNec As DataColumn
        Private dcVar_DataF24 As DataColumn
        Private dcVar_OraF24 As DataColumn
        Private dcChkLst_TraContYes As DataColumn
        Private dcChkLst_TraContNo As DataColumn
        Private dcChkLst_TraContUnNec As DataColumn
        Private dcVar_DataContab As DataColumn
        Private dcVar_OraContab As DataColumn
        Private dcChkLst_TraPagheYes As DataColumn
        Private dcChkLst_TraPagheNo As DataColumn
        Private dcChkLst_TraPagheUnNec As DataColumn
        Private dcVar_DataPaghe As DataColumn
        Private dcVar_OraPaghe As DataColumn
        Private dcChkLst_TraUniYes As DataColumn
        Private dcChkLst_TraUniNo As DataColumn
        Private dcChkLst_TraUniUnNec As DataColumn
        Private dcVar_DataUnico As DataColumn
        Private dcVar_OraUnico As DataColumn
        Private dcVar_DataIrap As DataColumn
        Private dcVar_OraIrap As DataColumn
        ''' <summary>
        ''' The ten Altro check-list slots, 01 to 10, each have four fields: Cod, Dex, Yes and No.
        ''' Unlike the named triplets above, they have no UnNec field, so code that walks all
        ''' check-list groups cannot treat every group as a Yes, No, UnNec triplet.
        ''' </summary>
        Private dcChkLst_Altro01Cod As DataColumn
        Private dcChkLst_Altro01Dex As DataColumn
        Private dcChkLst_Altro01Yes As DataColumn
        Private dcChkLst_Altro01No As DataColumn
        Private dcChkLst_Altro02Cod As DataColumn
        Private dcChkLst_Altro02Dex As DataColumn
        Private dcChkLst_Altro02Yes As DataColumn
        Private dcChkLst_Altro02No As DataColumn
        Private dcChkLst_Altro03Cod As DataColumn
        Private dcChkLst_Altro03Dex As DataColumn
        Private dcChkLst_Altro03Yes As DataColumn
        Private dcChkLst_Altro03No As DataColumn
        Private dcChkLst_Altro04Cod As DataColumn
        Private dcChkLst_Altro04Dex As DataColumn
        Private dcChkLst_Altro04Yes As DataColumn
        Private dcChkLst_Altro04No As DataColumn
        Private dcChkLst_Altro05Cod As DataColumn
        Private dcChkLst_Altro05Dex As DataColumn
        Private dcChkLst_Altro05Yes As DataColumn
        Private dcChkLst_Altro05No As DataColumn
        Private dcChkLst_Altro06Cod As DataColumn
        Private dcChkLst_Altro06Dex As DataColumn
        Private dcChkLst_Altro06Yes As DataColumn
        Private dcChkLst_Altro06No As DataColumn
        Private dcChkLst_Altro07Cod As DataColumn
        Private dcChkLst_Altro07Dex As DataColumn
        Private dcChkLst_Altro07Yes As DataColumn
        Private dcChkLst_Altro07No As DataColumn
        Private dcChkLst_Altro08Cod As DataColumn
        Private dcChkLst_Altro08Dex As DataColumn
        Private dcChkLst_Altro08Yes As DataColumn
        Private dcChkLst_Altro08No As DataColumn
        Private dcChkLst_Altro09Cod As DataColumn
        Private dcChkLst_Altro09Dex As DataColumn
        Private dcChkLst_Altro09Yes As DataColumn
        Private dcChkLst_Altro09No As DataColumn
        Private dcChkLst_Altro10Cod As DataColumn
        Private dcChkLst_Altro10Dex As DataColumn
        Private dcChkLst_Altro10Yes As DataColumn
        Private dcChkLst_Altro10No As DataColumn
        ''' <summary>
        ''' TrasfDaF24Avvenuto and NoTrasfDaF24 are two separate columns rather than the Yes and No
        ''' pair used by the check-list triplets.
        ''' </summary>
        Private dcTrasfDaF24Avvenuto As DataColumn
        Private dcNoTrasfDaF24 As DataColumn
        ''' <summary>
        ''' There are twelve TRAS_ fields, from CONV to IMM, with one suffix each.
        ''' </summary>
        Private dcTRAS_CONV As DataColumn
        Private dcTRAS_740 As DataColumn
        Private dcTRAS_750 As DataColumn
        Private dcTRAS_760 As DataColumn
        Private dcTRAS_F24 As DataColumn
        Private dcTRAS_BIL As DataColumn
        Private dcTRAS_IVA As DataColumn
        Private dcTRAS_IMP As DataColumn
        Private dcTRAS_STS As DataColumn
        Private dcTRAS_CTB As DataColumn
        Private dcTRAS_ANA As DataColumn
        Private dcTRAS_IMM As DataColumn
        Private dcPeriodoUtDal As DataColumn
        Private dcPeriodoUtAl As DataColumn
        Private dcSoloUnico As DataColumn
        ''' <summary>
        ''' The C_Old series starts with Impostazioni and Anagrafica and includes IntPass, none of
        ''' which have a C_ or R_ field. Its remaining suffixes also appear in a different order
        ''' from the C_ series, with LeaseBack after CompNeg, for example. Code that pairs C_ and
        ''' C_Old fields must therefore match them by name, not by position.
        ''' </summary>
        Private dcC_OldImpostazioni As DataColumn
        Private dcC_OldAnagrafica As DataColumn
        Private dcC_OldPlusPatr As DataColumn
        Private dcC_OldSoprAtt As DataColumn
        Private dcC_OldSpeEs As DataColumn
        Private dcC_OldSpeStu As DataColumn
        Private dcC_OldManut As DataColumn
        Private dcC_OldContrLib As DataColumn
        Private dcC_OldCompAmm As DataColumn
        Private dcC_OldCompAmmCorr As DataColumn
        Private dcC_OldImpNoPag As DataColumn
        Private dcC_OldImpCompFut As DataColumn
        Private dcC_OldQuiescenza As DataColumn
        Private dcC_OldCompNeg As DataColumn
        Private dcC_OldLeaseBack As DataColumn
        Private dcC_OldRicGen As DataColumn
        Private dcC_OldUtPer As DataColumn
        Private dcC_OldAmmAnt As DataColumn
        Private dcC_OldPerdFis As DataColumn
        Private dcC_OldRivCiv As DataColumn
        Private dcC_OldSocNoOp As DataColumn
        Private dcC_OldIntPass As DataColumn
        Private dcC_OldFG As DataColumn
        Private dcC_OldAltroRS As DataColumn
        Private dcC_OldIrapUni As DataColumn
        Private dcC_OldRiepFin As DataColumn
        ''' <summary>
        ''' Filler numbers run from 01 to 26, but they are split over four separate blocks: 01 to 12
        ''' here, 13 after UnicoStp, 14 to 17 after the GetImmo triplet, and 18 to 26 after the Qua
        ''' series. Declaration order therefore does not follow the numbering.
        ''' </summary>
        Private dcFiller01 As DataColumn
        Private dcFiller02 As DataColumn
        Private dcFiller03 As DataColumn
        Private dcFiller04 As DataColumn
        Private dcFiller05 As DataColumn
        Private dcFiller06 As DataColumn
        Private dcFiller07 As DataColumn
        Private dcFiller08 As DataColumn
        Private dcFiller09 As DataColumn
        Private dcFiller10 As DataColumn
        Private dcFiller11 As DataColumn
        Private dcFiller12 As DataColumn
        Private dcRiepStp As DataColumn
        Private dcUnicoStp As DataColumn
        Private dcFiller13 As DataColumn
        ''' <summary>
        ''' Terreni and Fabbricati each have an R_, a C_ and a C_Old field, declared here rather
        ''' than inside the main R_, C_ and C_Old series.
        ''' </summary>
        Private dcR_Terreni As DataColumn
        Private dcR_Fabbricati As DataColumn
        Private dcC_Terreni As DataColumn
        Private dcC_Fabbricati As DataColumn
        Private dcC_OldTerreni As DataColumn
        Private dcC_OldFabbricati As DataColumn
        Private dcChkLst_GetImmoYes As DataColumn
        Private dcChkLst_GetImmoNo As DataColumn
        Private dcChkLst_GetImmoUnNec As DataColumn
        Private dcFiller14 As DataColumn
        Private dcFiller15 As DataColumn
        Private dcFiller16 As DataColumn
        Private dcFiller17 As DataColumn
        ''' <summary>
        ''' The Qua series uses eight suffixes, TR, RK, RU, CE, RH, RL, RT and RJ. The same eight
        ''' suffixes, in the same order, are used by the C_Qua fields just below and by the C_OldQua
        ''' fields further down.
        ''' </summary>
        Private dcR_QuaTR As DataColumn
        Private dcR_QuaRK As DataColumn
        Private dcR_QuaRU As DataColumn
        Private dcR_QuaCE As DataColumn
        Private dcR_QuaRH As DataColumn
        Private dcR_QuaRL As DataColumn
        Private dcR_QuaRT As DataColumn
        Private dcR_QuaRJ As DataColumn
        Private dcC_QuaTR As DataColumn
        Private dcC_QuaRK As DataColumn
        Private dcC_QuaRU As DataColumn
        Private dcC_QuaCE As DataColumn
        Private dcC_QuaRH As DataColumn
        Private dcC_QuaRL As DataColumn
        Private dcC_QuaRT As DataColumn
        Private dcC_QuaRJ As DataColumn
        Private dcFiller18 As DataColumn
        Private dcFiller19 As DataColumn
        Private dcFiller20 As DataColumn
        Private dcFiller21 As DataColumn
        Private dcFiller22 As DataColumn
        Private dcFiller23 As DataColumn
        Private dcFiller24 As DataColumn
        Private dcFiller25 As DataColumn
        Private dcFiller26 As DataColumn
        Private dcChkLst_PartYes As DataColumn
        Private dcChkLst_PartNo As DataColumn
        Private dcChkLst_PartUnNec As DataColumn
        ''' <summary>
        ''' StatoMessaggiRedd sits apart from the main StatoMessaggi block, which holds 36 fields
        ''' from IMP to ACE. Those suffixes are short codes that do not match the R_ and C_ suffixes
        ''' by spelling.
        ''' </summary>
        Private dcStatoMessaggiRedd As DataColumn
        Private dcChkLst_BilChiusYes As DataColumn
        Private dcChkLst_BilChiusNo As DataColumn
        Private dcChkLst_BilChiusUnNec As DataColumn
        Private dcVar_DataBilChius As DataColumn
        Private dcVar_OraBilChius As DataColumn
        Private dcDatImpCorr As DataColumn
        Private dcOraImpCorr As DataColumn
        Private dcSiglaOpImpCorr As DataColumn
        Private dcC_OldQuaTR As DataColumn
        Private dcC_OldQuaRK As DataColumn
        Private dcC_OldQuaRU As DataColumn
        Private dcC_OldQuaCE As DataColumn
        Private dcC_OldQuaRH As DataColumn
        Private dcC_OldQuaRL As DataColumn
        Private dcC_OldQuaRT As DataColumn
        Private dcC_OldQuaRJ As DataColumn
        Private dcStatoMessaggiIMP As DataColumn
        Private dcStatoMessaggiANA As DataColumn
        Private dcStatoMessaggiTER As DataColumn
        Private dcStatoMessaggiFAB As DataColumn
        Private dcStatoMessaggiFG As DataColumn
        Private dcStatoMessaggiPLU As DataColumn
        Private dcStatoMessaggiSOP As DataColumn
        Private dcStatoMessaggiSPE As DataColumn
        Private dcStatoMessaggiSPP As DataColumn
        Private dcStatoMessaggiSPS As DataColumn
        Private dcStatoMessaggiMAN As DataColumn
        Private dcStatoMessaggiCON As DataColumn
        Private dcStatoMessaggiLEA As DataColumn
        Private dcStatoMessaggiCA As DataColumn
        Private dcStatoMessaggiCAC As DataColumn
        Private dcStatoMessaggiINP As DataColumn
        Private dcStatoMessaggiICF As DataColumn
        Private dcStatoMessaggiQUI As DataColumn
        Private dcStatoMessaggiCN As DataColumn
        Private dcStatoMessaggiGEN As DataColumn
        Private dcStatoMessaggiUTP As DataColumn
        Private dcStatoMessaggiPER As DataColumn
        Private dcStatoMessaggiSOC As DataColumn
        Private dcStatoMessaggiRS As DataColumn
        Private dcStatoMessaggiRIE As DataColumn
        Private dcStatoMessaggiRIV As DataColumn
        Private dcStatoMessaggiCE As DataColumn
        Private dcStatoMessaggiRL As DataColumn
        Private dcStatoMessaggiIRA As DataColumn
        Private dcStatoMessaggiRK As DataColumn
        Private dcStatoMessaggiRJ As DataColumn
        Private dcStatoMessaggiTR As DataColumn
        Private dcStatoMessaggiRU As DataColumn
        Private dcStatoMessaggiRH As DataColumn
        Private dcStatoMessaggiRT As DataColumn
        Private dcStatoMessaggiACE As DataColumn
        ''' <summary>
        ''' In the ImpCaFi group, the DatVar and OraVar pair comes before its Yes, No and UnNec
        ''' triplet, whereas the ExpSc1N pair comes after its triplet.
        ''' </summary>
        Private dcDatVarImpCaFi As DataColumn
        Private dcOraVarImpCaFi As DataColumn
        Private dcChkLst_ImpCaFiYes As DataColumn
        Private dcChkLst_ImpCaFiNo As DataColumn
        Private dcChkLst_ImpCaFiUnNec As DataColumn
        Private dcImpCasFiscEseguito As DataColumn
        Private dcDichDaRedditi As DataColumn
        Private dcConsideraVersato As DataColumn
        Private dcTipoBilancio As DataColumn
        ''' <summary>
        ''' The three Sys_ fields close the column list.
        ''' </summary>
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
        ''' <summary>
        ''' Builds a new empty table named IMP_088 and prepares it through InitClass before the five
        ''' settings are applied.
        ''' </summary>
        Friend Sub New()
            ' Visual Basic requires MyBase.New to be the first statement in a constructor, so the
            ' fixed table name goes to DataTableBase before anything else runs. The literal
            ' IMP_088 matches the suffix of the class name.
            MyBase.New("IMP_088")
            ' InitClass runs after the base constructor and before the assignments below. If
            ' InitClass sets any of those five members, the lines that follow overwrite those
            ' values.
            InitClass()
            ' This literal and the YearForDbUnico literal also appear in the other constructor.
            ' Both copies must be changed together, or tables built the two ways will report
            ' different values.
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            ' The second constructor sets the same OrdineAggiornamento value, so both ways of
            ' building the table give it the same setting.
            Me.OrdineAggiornamento = 3
            ' Matches the daltadex segment of the enclosing namespace. Keep the two in step if either
            ' is renamed.
            Me.ProgramNs = "daltadex"
        End Sub
        ''' <summary>
        ''' Builds the typed table from an existing DataTable, but uses only that table's name: its
        ''' columns and rows are not read here. This constructor does not call InitClass, so
        ''' whatever InitClass sets up is not done on this path.
        ''' </summary>
        Friend Sub New(table As System.Data.DataTable)
            ' Reading TableName on a Nothing argument throws a NullReferenceException before the
            ' base constructor runs, so no partly built table results.
            MyBase.New(table.TableName)
            ' These five assignments repeat the parameterless constructor's values in the same
            ' order, so every setting besides the table name matches between the two ways of
            ' creating the table.
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 3
            Me.ProgramNs = "daltadex"
        End Sub
    End Class

End Class
