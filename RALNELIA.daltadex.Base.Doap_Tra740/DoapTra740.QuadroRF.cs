/*
 * Copies one source row of accounting totals into four stored form tables, keyed 072, 035, 302 and
 * 280, in a single pass of FillRfQuadro. Each section loads its table through
 * _objDsContanier.Load, using conditions from _PrepareCondition or _PrepareConditionSon. It then
 * reuses the first matching row, or builds a new detached row keyed on _drAnagragrafica740, and
 * writes the fields between an AddEventHandler and a RemoveEventHandler call on ColorId. A row is
 * added to its table, and the compiled-form flags and checklist are written, only when its AreaUpd
 * is true after the writes. The 302 and 280 rows are children of 072 and can push a still-detached
 * 072 row into its table, so 072 must be handled first; a closed 072 form ends the method before
 * anything else is touched.
 */
using System;
using System.Data;
using System.Windows.Forms;

using Bridator.Framework.Base.Serv_DefBase;
using RALNELIA.Framework.CS.Base.Serv_Utility;

using Bridator.daltadex.Base.Serv_Persistenza;

using RALNELIA.daltadex.Base.Serv_PerSysTracont;

namespace RALNELIA.daltadex.Base.Doap_Tra740
{
   public partial class DoapTra740
    {
        /// <summary>
        /// Quadri  RF - Riporto a nuovo contabile
        /// </summary>
        private void FillRfQuadro(System.Data.DataRow dr, string strProsp)
        {
            #region Def Quadri RF
            // The outer do/while(true) runs once. The break at its end exits it, and the only
            // other exit is the return on a closed 072 form, which also skips
            // _WriteDataChkListContab at the bottom.
            do
            {
                // The caller must pass a row of the X804RF table, because the cast throws
                // InvalidCastException for any other row type. Every field written below is read
                // from this one row; strProsp is used only to gate the correction block.
                RALNELIA.daltadex.Base.Serv_PerSysTracont.dsTmpTraPF.X804RFRow dr_QuaParam = (RALNELIA.daltadex.Base.Serv_PerSysTracont.dsTmpTraPF.X804RFRow)dr;
               
               
                #region Quadro RF-072

                // An empty typed dataset is handed to Load below, and the instance Load returns
                // replaces it. All later lookups and the Add calls in this section and in the 302
                // and 280 sections go to that returned dataset.
                Bridator.daltadex.Base.Serv_Persistenza.ds740_072 dsTra740RF072 = new Bridator.daltadex.Base.Serv_Persistenza.ds740_072();
                // Declared outside the single-pass loop so that the 302 and 280 sections can still
                // reach this row after the 072 block has ended.
                Bridator.daltadex.Base.Serv_Persistenza.ds740_072._740_072Row dr_Save740_072;
                // Like the outer loop, this do/while(true) is a single-pass block left by the
                // break at its end. Its locals exist only for the 072 section.
                do
                {
                    string _strChiave;
                    Conditions _objConditions;
                    DataRow[] drFind;
                    // _PrepareCondition produces the search conditions and key string for this
                    // table, and Load returns the matches through drFind. The last Load argument
                    // is true here and for 035, but false for the child tables 302 and 280.
                    _PrepareCondition(dsTra740RF072._740_072.TableName, out _objConditions, out _strChiave);
                    dsTra740RF072 = (Bridator.daltadex.Base.Serv_Persistenza.ds740_072)_objDsContanier.Load(dsTra740RF072, dsTra740RF072._740_072.TableName, _objConditions, _strChiave, out drFind, true);
                    // A null or empty match means the form does not exist yet. The new row is
                    // created but not added, so its RowState stays Detached. Several checks below
                    // treat Detached as "created in this call" and copy fields that an existing
                    // row would keep.
                    if (drFind == null || drFind.Length == 0)
                    {
                        dr_Save740_072 = dsTra740RF072._740_072.New_740_072Row();
                        // ChiavePadre takes the declaration key, and int.Parse on it yields
                        // Sys_NumDic. KeyDic must therefore hold a plain integer string; otherwise
                        // a FormatException stops the method before anything is written.
                        dr_Save740_072.ChiavePadre = _drAnagragrafica740.KeyDic;
                        // The custom key "072" is the same value that the 302 and 280 child rows
                        // later store as ChiavePadreCustom to point back at this form.
                        dr_Save740_072.ChiaveCustom = "072";

                        dr_Save740_072.Sys_NumArc = _drAnagragrafica740.Sys_NumArc;
                        dr_Save740_072.Sys_NumDic = int.Parse(dr_Save740_072.ChiavePadre);
                        // AreaUpd starts false on a new row. The closing block adds the row and
                        // writes flags only if AreaUpd is true by then, so a new row that nothing
                        // marked as updated is never added unless a child section forces it in.
                        dr_Save740_072.AreaUpd = false;
                    }
                    else
                        dr_Save740_072 = (Bridator.daltadex.Base.Serv_Persistenza.ds740_072._740_072Row)drFind[0];
                    // A closed form (QuadroChiuso equal to "X") is left untouched. The method
                    // stores 13 in _intFlagQuadroChiuso and returns at once, so 035, 302, 280 and
                    // the final checklist write are skipped as well. The handler has not been
                    // attached yet at this point, so nothing needs removing.
                    if (dr_Save740_072.QuadroChiuso == "X")
                    {
                        _intFlagQuadroChiuso = 13;
                        return;
                    }
                    //Aggiungo l'evento
                    _objTrasferimentiEventHandler.ColorId.AddEventHandler(dr_Save740_072);

                    #region Blocco 1
                    // The activity description and code are written for a new row. For an existing
                    // row they are written only when the source asks to carry the code over
                    // (X804_RipCodif) and the code is not blank after trimming. When RipCodif is
                    // false, Trim is never evaluated because && short-circuits.
                    if (dr_Save740_072.RowState == DataRowState.Detached || (dr_QuaParam.X804_RipCodif && !string.IsNullOrEmpty(dr_QuaParam.X804_F1Codif.Trim())))
                    {
                        dr_Save740_072.F1DesAt = dr_QuaParam.X804_F1DesAt;
                        dr_Save740_072.F1Codif = dr_QuaParam.X804_F1Codif;
                    }
                    // SuspendHandler is raised only around selected assignments and lowered
                    // straight after them. Writes placed in between run while the ColorId handler
                    // is suspended. Leaving the flag raised would extend that to every later write
                    // on this row and on the rows handled afterwards.
                    _objTrasferimentiEventHandler.ColorId.SuspendHandler = true;
                    // CausaEsclStudi is taken from the source only for a new row or when
                    // X804_TraStudi is set; otherwise the stored value stays. RegForfSucc on the
                    // next line is overwritten on every run, still under suspension.
                    if (dr_Save740_072.RowState == DataRowState.Detached || dr_QuaParam.X804_TraStudi)
                        dr_Save740_072.CausaEsclStudi = Calcoli.ValShort(dr_QuaParam.X804_CausaEsclStudi.ToString());
                    dr_Save740_072.RegForfSucc = Tracont.OkBarr(dr_QuaParam.X804_RegForfSucc);
                    _objTrasferimentiEventHandler.ColorId.SuspendHandler = false;
                    // BarArt, AzCong and ImpFam are set only for a new row, so an existing row
                    // keeps all three. Only BarArt is written with the handler suspended; AzCong
                    // and ImpFam are written with it active again.
                    if (dr_Save740_072.RowState == DataRowState.Detached)
                    {
                        _objTrasferimentiEventHandler.ColorId.SuspendHandler = true;
                        //Condizionamenti automatici disabilitati
                        dr_Save740_072.BarArt = Tracont.OkBarr(dr_QuaParam.X804_BarArt);
                        _objTrasferimentiEventHandler.ColorId.SuspendHandler = false;
                        dr_Save740_072.AzCong = Tracont.OkBarr(dr_QuaParam.X804_AzCong);
                        dr_Save740_072.ImpFam = Tracont.OkBarr(dr_QuaParam.X804_ImpFam);
                    }
                    // The five location fields, CodCom through CapAt, are refreshed for a new row
                    // or when X804_VarAttF is set. Otherwise an existing row keeps the stored
                    // values.
                    if (dr_Save740_072.RowState == DataRowState.Detached || dr_QuaParam.X804_VarAttF)
                    {
                        dr_Save740_072.CodCom = dr_QuaParam.X804_CodCom;
                        dr_Save740_072.ComAt = dr_QuaParam.X804_ComAt;
                        dr_Save740_072.ProAt = dr_QuaParam.X804_ProAt;
                        dr_Save740_072.IndAt = dr_QuaParam.X804_IndAt;
                        dr_Save740_072.CapAt = dr_QuaParam.X804_CapAt;
                    }
                    
                    // DatCessAtt is overwritten on every run with the text that
                    // Tracont.DateTimeToString produces from the source value.
                    dr_Save740_072.DatCessAtt = Tracont.DateTimeToString(dr_QuaParam.X804_DatCessAtt);

                    // The signed source result X804_F4F5 is split across two columns. For 2500 the
                    // first branch stores UtileEserc 2500 and PerditaEserc 0. For -1500 the else
                    // branch stores UtileEserc 0 and multiplies the converted -1500 by -1, so
                    // PerditaEserc becomes 1500. A zero value takes the else branch.
                    if (dr_QuaParam.X804_F4F5 > 0)
                    {
                        dr_Save740_072.UtileEserc = Calcoli.ValLong(dr_QuaParam.X804_F4F5.ToString());
                        dr_Save740_072.PerditaEserc = 0;
                    }
                    else
                    {
                        dr_Save740_072.UtileEserc = 0;
                        dr_Save740_072.PerditaEserc = Calcoli.ValLong(dr_QuaParam.X804_F4F5.ToString()) * -1;
                    }
                    // From here on, most amounts pass through ToString and then Calcoli.ValLong
                    // before being stored, so each column receives whatever that conversion
                    // yields. A few fields skip the conversion and copy the source value as is:
                    // RicVendPrest and AltriRicProv here, and every field of the 302 section.
                    dr_Save740_072.SpeImmobili = Calcoli.ValLong(dr_QuaParam.X804_SpeImmobili.ToString());
                    dr_Save740_072.AltriInt = Calcoli.ValLong(dr_QuaParam.X804_AltriInt.ToString());
                    dr_Save740_072.TotOnPas = Calcoli.ValLong(dr_QuaParam.X804_TotOnPas.ToString());
                    dr_Save740_072.TotRicComp = Calcoli.ValLong(dr_QuaParam.X804_TotRicComp.ToString());
                    dr_Save740_072.TotRicNoTas = Calcoli.ValLong(dr_QuaParam.X804_TotRicNoTas.ToString());
                    dr_Save740_072.ImpIndedTOT = Calcoli.ValLong(dr_QuaParam.X804_ImpIndedTOT.ToString());
                    dr_Save740_072.OneriAltro = Calcoli.ValLong(dr_QuaParam.X804_OneriAltro.ToString());
                    dr_Save740_072.OneriInded = Calcoli.ValLong(dr_QuaParam.X804_OneriInded.ToString());
                    dr_Save740_072.SpeseArt164 = Calcoli.ValLong(dr_QuaParam.X804_SpeseArt164.ToString());
                    dr_Save740_072.MinusvNeg = Calcoli.ValLong(dr_QuaParam.X804_MinusvNeg.ToString());
                    dr_Save740_072.AltreMinusv = Calcoli.ValLong(dr_QuaParam.X804_AltreMinusv.ToString());
                    dr_Save740_072.MinusvEsenti = Calcoli.ValLong(dr_QuaParam.X804_MinusvEsenti.ToString());
                    dr_Save740_072.AmmNoDedBeniMat = Calcoli.ValLong(dr_QuaParam.X804_AmmNoDedBeniMat.ToString());
                    dr_Save740_072.BeniInf516Euro = Calcoli.ValLong(dr_QuaParam.X804_BeniInf516Euro.ToString());
                    dr_Save740_072.AmmNoDedBeniNoMat = Calcoli.ValLong(dr_QuaParam.X804_AmmNoDedBeniNoMat.ToString());
                    dr_Save740_072.CostiInd = Calcoli.ValLong(dr_QuaParam.X804_CostiInd.ToString());
                    dr_Save740_072.SpeRappInded = Calcoli.ValLong(dr_QuaParam.X804_SpeRappInded.ToString());
                    dr_Save740_072.SpeRappDed100 = Calcoli.ValLong(dr_QuaParam.X804_SpeRappDed100.ToString());
                    dr_Save740_072.SpeDedParziale = Calcoli.ValLong(dr_QuaParam.X804_SpeDedParziale.ToString());
                    // These two assignments copy the source values directly, without the ValLong
                    // round trip used by their neighbours.
                    dr_Save740_072.RicVendPrest = dr_QuaParam.X804_RicVendPrest;
                    dr_Save740_072.AltriRicProv = dr_QuaParam.X804_AltriRicProv;
                    dr_Save740_072.SpeAlb = Calcoli.ValLong(dr_QuaParam.X804_SpeAlb.ToString());
                    dr_Save740_072.Art105_c1 = Calcoli.ValLong(dr_QuaParam.X804_Art105_c1.ToString());
                    dr_Save740_072.AltriAccSval = Calcoli.ValLong(dr_QuaParam.X804_AltriAccSval.ToString());
                    dr_Save740_072.SpEccQuotaDed = Calcoli.ValLong(dr_QuaParam.X804_SpEccQuotaDed.ToString());
                    dr_Save740_072.DiffCambiAum = Calcoli.ValLong(dr_QuaParam.X804_DiffCambiAum.ToString());
                    dr_Save740_072.VarDivAum = Calcoli.ValLong(dr_QuaParam.X804_VarDivAum.ToString());
                    dr_Save740_072.QuoLeaseBk_03 = Calcoli.ValLong(dr_QuaParam.X804_QuoLeaseBk_03.ToString());
                    dr_Save740_072.QuoPlusvCess = Calcoli.ValLong(dr_QuaParam.X804_QuoPlusvCess.ToString());
                    dr_Save740_072.AltriEsPrec = Calcoli.ValLong(dr_QuaParam.X804_AltriEsPrec.ToString());
                    dr_Save740_072.VarAumVal04 = Calcoli.ValLong(dr_QuaParam.X804_VarAumVal04.ToString());
                    dr_Save740_072.VarAumVal18 = Calcoli.ValLong(dr_QuaParam.X804_VarAumVal18.ToString());
                    // VarAumVal39 follows the CausaEsclStudi pattern. Only a new row or the
                    // X804_TraVal39 flag lets the source overwrite it, and the write happens with
                    // the handler suspended.
                    _objTrasferimentiEventHandler.ColorId.SuspendHandler = true;
                    if (dr_Save740_072.RowState == DataRowState.Detached || dr_QuaParam.X804_TraVal39)
                        dr_Save740_072.VarAumVal39 = Calcoli.ValLong(dr_QuaParam.X804_VarAumVal39.ToString());
                    _objTrasferimentiEventHandler.ColorId.SuspendHandler = false;
                    // These VarAumVal columns, unlike VarAumVal39, are replaced on every run for
                    // new and existing rows alike, with the handler active.
                    dr_Save740_072.VarAumVal41 = Calcoli.ValLong(dr_QuaParam.X804_VarAumVal41.ToString());
                    dr_Save740_072.VarAumVal47 = Calcoli.ValLong(dr_QuaParam.X804_VarAumVal47.ToString());
                    dr_Save740_072.VarAumVal53 = Calcoli.ValLong(dr_QuaParam.X804_VarAumVal53.ToString());
                    dr_Save740_072.VarAumVal54 = Calcoli.ValLong(dr_QuaParam.X804_VarAumVal54.ToString());
                    dr_Save740_072.VarAumVal56 = Calcoli.ValLong(dr_QuaParam.X804_VarAumVal56.ToString());
                    dr_Save740_072.VarAumVal57 = Calcoli.ValLong(dr_QuaParam.X804_VarAumVal57.ToString());
                    dr_Save740_072.VarAumVal58 = Calcoli.ValLong(dr_QuaParam.X804_VarAumVal58.ToString());
                    dr_Save740_072.VarAumVal59 = Calcoli.ValLong(dr_QuaParam.X804_VarAumVal59.ToString());
                    dr_Save740_072.VarAumVal62 = Calcoli.ValLong(dr_QuaParam.X804_VarAumVal62.ToString());
                    dr_Save740_072.VarAumVal63 = Calcoli.ValLong(dr_QuaParam.X804_VarAumVal63.ToString());
                    dr_Save740_072.VarAumVal66 = Calcoli.ValLong(dr_QuaParam.X804_VarAumVal66.ToString());
                    dr_Save740_072.VarAumVal67 = Calcoli.ValLong(dr_QuaParam.X804_VarAumVal67.ToString());
                    dr_Save740_072.VarAumVal68 = Calcoli.ValLong(dr_QuaParam.X804_VarAumVal68.ToString());
                    dr_Save740_072.VarAumVal69 = Calcoli.ValLong(dr_QuaParam.X804_VarAumVal69.ToString());
                    dr_Save740_072.UtiPar = Calcoli.ValLong(dr_QuaParam.X804_UtiPar.ToString());
                    dr_Save740_072.UtiTraspUnico = Calcoli.ValLong(dr_QuaParam.X804_UtiTraspUnico.ToString());
                    dr_Save740_072.ProvImmNoStrum = Calcoli.ValLong(dr_QuaParam.X804_ProvImmNoStrum.ToString());
                    dr_Save740_072.ProvNoCompAltro = Calcoli.ValLong(dr_QuaParam.X804_ProvNoCompAltro.ToString());
                    dr_Save740_072.DiffCambiDim = Calcoli.ValLong(dr_QuaParam.X804_DiffCambiDim.ToString());
                    dr_Save740_072.PlusvPartEs_DivSucc = Calcoli.ValLong(dr_QuaParam.X804_PlusvPartEs_DivSucc.ToString());
                    dr_Save740_072.DivIncassati = Calcoli.ValLong(dr_QuaParam.X804_DivIncassati.ToString());
                    dr_Save740_072.DivEsclusi_DivSucc = Calcoli.ValLong(dr_QuaParam.X804_DivEsclusi_DivSucc.ToString());
                    dr_Save740_072.DivInc_BlackList = Calcoli.ValLong(dr_QuaParam.X804_DivInc_BlackList.ToString());
                    dr_Save740_072.DivEscl_BlackList = Calcoli.ValLong(dr_QuaParam.X804_DivEscl_BlackList.ToString());
                    dr_Save740_072.BonusCapEsente = Calcoli.ValLong(dr_QuaParam.X804_BonusCapEsente.ToString());
                    dr_Save740_072.PatentBox_c2 = Calcoli.ValLong(dr_QuaParam.X804_PatentBox_c2.ToString());
                    dr_Save740_072.Documentazione = Calcoli.ValLong(dr_QuaParam.X804_Documentazione.ToString());
                    dr_Save740_072.EsNaviPescaC5 = Calcoli.ValLong(dr_QuaParam.X804_EsNaviPescaC5.ToString());
                    dr_Save740_072.NaviRegistroInt = Calcoli.ValLong(dr_QuaParam.X804_NaviRegistroInt.ToString());
                    dr_Save740_072.ImuVersata = Calcoli.ValLong(dr_QuaParam.X804_ImuVersata.ToString());
                    // A nonzero DedForfAut first sets FlagDedArt66c5 to 1 with the handler
                    // suspended, then writes the amount with the handler active. When the source
                    // amount is zero, neither the flag nor the amount is written, so an existing
                    // row keeps its earlier values for both.
                    if (dr_QuaParam.X804_DedForfAut != 0)
                    {
                        _objTrasferimentiEventHandler.ColorId.SuspendHandler = true;
                        dr_Save740_072.FlagDedArt66c5 = 1;
                        _objTrasferimentiEventHandler.ColorId.SuspendHandler = false;
                        dr_Save740_072.DedForfAut = Calcoli.ValLong(dr_QuaParam.X804_DedForfAut.ToString());
                    }
                    // The same pattern applies to DedAutoRegione and FlagDedRegione: both are
                    // written only when the source amount is nonzero, and the flag is set under
                    // suspension.
                    if (dr_QuaParam.X804_DedAutoRegione != 0)
                    {
                        _objTrasferimentiEventHandler.ColorId.SuspendHandler = true;
                        dr_Save740_072.FlagDedRegione = 1;
                        _objTrasferimentiEventHandler.ColorId.SuspendHandler = false;
                        dr_Save740_072.DedAutoRegione = Calcoli.ValLong(dr_QuaParam.X804_DedAutoRegione.ToString());
                    }
                    dr_Save740_072.VarDivSucc99 = Calcoli.ValLong(dr_QuaParam.X804_VarDivSucc99.ToString());
                    dr_Save740_072.ImpIndirEsPrec = Calcoli.ValLong(dr_QuaParam.X804_ImpIndirEsPrec.ToString());
                    dr_Save740_072.PlusvDedCessAz = Calcoli.ValLong(dr_QuaParam.X804_PlusvDedCessAz.ToString());
                    dr_Save740_072.CostiEsPrec = Calcoli.ValLong(dr_QuaParam.X804_CostiEsPrec.ToString());
                    dr_Save740_072.QuoLeaseBk_04 = Calcoli.ValLong(dr_QuaParam.X804_QuoLeaseBk_04.ToString());
                    // FlagCod03 is derived only from the source X804_VarDimVal03: 1 for any
                    // nonzero value and 0 otherwise. Unlike the two flags above, it is rewritten
                    // on every run. The amount itself is stored later, inside the suspended block,
                    // as VarDimVal03.
                    if (dr_QuaParam.X804_VarDimVal03 != 0) dr_Save740_072.FlagCod03 = 1;
                    else dr_Save740_072.FlagCod03 = 0;
                    // The VarDimVal columns in this run are written on every run with the handler
                    // active. The remaining VarDimVal columns are written further down with it
                    // suspended.
                    dr_Save740_072.VarDimVal04 = Calcoli.ValLong(dr_QuaParam.X804_VarDimVal04.ToString());
                    dr_Save740_072.VarDimVal21 = Calcoli.ValLong(dr_QuaParam.X804_VarDimVal21.ToString());
                    dr_Save740_072.VarDimVal24 = Calcoli.ValLong(dr_QuaParam.X804_VarDimVal24.ToString());
                    dr_Save740_072.VarDimVal25 = Calcoli.ValLong(dr_QuaParam.X804_VarDimVal25.ToString());
                    dr_Save740_072.VarDimVal29 = Calcoli.ValLong(dr_QuaParam.X804_VarDimVal29.ToString());
                    dr_Save740_072.VarDimVal47 = Calcoli.ValLong(dr_QuaParam.X804_VarDimVal47.ToString());
                    dr_Save740_072.VarDimVal50 = Calcoli.ValLong(dr_QuaParam.X804_VarDimVal50.ToString());
                    dr_Save740_072.VarDimVal53 = Calcoli.ValLong(dr_QuaParam.X804_VarDimVal53.ToString());
                    dr_Save740_072.VarDimVal55 = Calcoli.ValLong(dr_QuaParam.X804_VarDimVal55.ToString());
                    dr_Save740_072.VarDimVal56 = Calcoli.ValLong(dr_QuaParam.X804_VarDimVal56.ToString());
                    dr_Save740_072.VarDimVal57 = Calcoli.ValLong(dr_QuaParam.X804_VarDimVal57.ToString());
                    dr_Save740_072.VarDimVal58 = Calcoli.ValLong(dr_QuaParam.X804_VarDimVal58.ToString());
                    dr_Save740_072.VarDimVal59 = Calcoli.ValLong(dr_QuaParam.X804_VarDimVal59.ToString());
                    dr_Save740_072.VarDimVal60 = Calcoli.ValLong(dr_QuaParam.X804_VarDimVal60.ToString());
                    dr_Save740_072.VarDimVal61 = Calcoli.ValLong(dr_QuaParam.X804_VarDimVal61.ToString());
                    dr_Save740_072.VarDimVal62 = Calcoli.ValLong(dr_QuaParam.X804_VarDimVal62.ToString());
                    dr_Save740_072.VarDimVal63 = Calcoli.ValLong(dr_QuaParam.X804_VarDimVal63.ToString());
                    dr_Save740_072.VarDimVal67 = Calcoli.ValLong(dr_QuaParam.X804_VarDimVal67.ToString());
                    dr_Save740_072.VarDimVal68 = Calcoli.ValLong(dr_QuaParam.X804_VarDimVal68.ToString());
                    dr_Save740_072.VarDimVal69 = Calcoli.ValLong(dr_QuaParam.X804_VarDimVal69.ToString());
                    dr_Save740_072.VarDimVal71 = Calcoli.ValLong(dr_QuaParam.X804_VarDimVal71.ToString());
                    dr_Save740_072.VarDimVal75 = Calcoli.ValLong(dr_QuaParam.X804_VarDimVal75.ToString());
                    dr_Save740_072.VarDimVal76 = Calcoli.ValLong(dr_QuaParam.X804_VarDimVal76.ToString());
                    dr_Save740_072.VarDimVal77 = Calcoli.ValLong(dr_QuaParam.X804_VarDimVal77.ToString());
                    dr_Save740_072.VarDimVal79 = Calcoli.ValLong(dr_QuaParam.X804_VarDimVal79.ToString());
                    dr_Save740_072.VarDimVal80 = Calcoli.ValLong(dr_QuaParam.X804_VarDimVal80.ToString());
                    dr_Save740_072.VarDimVal81 = Calcoli.ValLong(dr_QuaParam.X804_VarDimVal81.ToString());
                    dr_Save740_072.VarDimVal82 = Calcoli.ValLong(dr_QuaParam.X804_VarDimVal82.ToString());
                    dr_Save740_072.VarDimVal85 = Calcoli.ValLong(dr_QuaParam.X804_VarDimVal85.ToString());
                    dr_Save740_072.VarDimVal86 = Calcoli.ValLong(dr_QuaParam.X804_VarDimVal86.ToString());
                    dr_Save740_072.VarDimVal89 = Calcoli.ValLong(dr_QuaParam.X804_VarDimVal89.ToString());
                    dr_Save740_072.AV_RitC1 = Calcoli.ValLong(dr_QuaParam.X804_AV_RitC1.ToString());

                    // Every assignment from RicAltro down to SpNewCostEsCorr is written with the
                    // handler suspended. SuspendHandler is lowered only after the last of them, so
                    // any line inserted in this stretch runs under the same suspension.
                    _objTrasferimentiEventHandler.ColorId.SuspendHandler = true;
                    dr_Save740_072.RicAltro = Calcoli.ValLong(dr_QuaParam.X804_RicAltro.ToString());
                    dr_Save740_072.Rim92_92b_93_94 = Calcoli.ValLong(dr_QuaParam.X804_Rim92_92b_93_94.ToString());
                    dr_Save740_072.AmmNoDed104 = Calcoli.ValLong(dr_QuaParam.X804_AmmNoDed104.ToString());
                    dr_Save740_072.AltriAmmoInded = Calcoli.ValLong(dr_QuaParam.X804_AltriAmmoInded.ToString());
                    dr_Save740_072.AltreSpese = Calcoli.ValLong(dr_QuaParam.X804_AltreSpese.ToString());
                    dr_Save740_072.AltreSpSost = Calcoli.ValLong(dr_QuaParam.X804_AltreSpSost.ToString());
                    dr_Save740_072.CompPosDivAltri = Calcoli.ValLong(dr_QuaParam.X804_CompPosDivAltri.ToString());
                    dr_Save740_072.SpeTrasfContab = Calcoli.ValLong(dr_QuaParam.X804_SpeTrasfContab.ToString());
                    dr_Save740_072.VarAumVal01 = Calcoli.ValLong(dr_QuaParam.X804_VarAumVal01.ToString());
                    dr_Save740_072.VarAumVal03 = Calcoli.ValLong(dr_QuaParam.X804_VarAumVal03.ToString());
                    dr_Save740_072.VarAumVal05 = Calcoli.ValLong(dr_QuaParam.X804_VarAumVal05.ToString());
                    dr_Save740_072.VarAumVal06 = Calcoli.ValLong(dr_QuaParam.X804_VarAumVal06.ToString());
                    dr_Save740_072.VarAumVal07 = Calcoli.ValLong(dr_QuaParam.X804_VarAumVal07.ToString());
                    dr_Save740_072.VarAumVal10 = Calcoli.ValLong(dr_QuaParam.X804_VarAumVal10.ToString());
                    dr_Save740_072.VarAumVal13 = Calcoli.ValLong(dr_QuaParam.X804_VarAumVal13.ToString());
                    dr_Save740_072.VarAumVal15 = Calcoli.ValLong(dr_QuaParam.X804_VarAumVal15.ToString());
                    dr_Save740_072.VarAumVal17 = Calcoli.ValLong(dr_QuaParam.X804_VarAumVal17.ToString());
                    dr_Save740_072.VarAumVal29 = Calcoli.ValLong(dr_QuaParam.X804_VarAumVal29.ToString());
                    dr_Save740_072.VarAumVal30 = Calcoli.ValLong(dr_QuaParam.X804_VarAumVal30.ToString());
                    dr_Save740_072.VarAumVal33 = Calcoli.ValLong(dr_QuaParam.X804_VarAumVal33.ToString());
                    dr_Save740_072.VarAumVal34 = Calcoli.ValLong(dr_QuaParam.X804_VarAumVal34.ToString());
                    dr_Save740_072.VarAumVal35 = Calcoli.ValLong(dr_QuaParam.X804_VarAumVal35.ToString());
                    dr_Save740_072.VarAumVal43 = Calcoli.ValLong(dr_QuaParam.X804_VarAumVal43.ToString());
                    dr_Save740_072.VarAumVal44 = Calcoli.ValLong(dr_QuaParam.X804_VarAumVal44.ToString());
                    dr_Save740_072.Util95c6 = Calcoli.ValLong(dr_QuaParam.X804_Util95c6.ToString());
                    dr_Save740_072.AltreSpeseDim = Calcoli.ValLong(dr_QuaParam.X804_AltreSpeseDim.ToString());
                    dr_Save740_072.PlusvPartEs_BlackLis = Calcoli.ValLong(dr_QuaParam.X804_PlusvPartEs_BlackLis.ToString());
                    dr_Save740_072.C10AltriCompNeg_PF = Calcoli.ValLong(dr_QuaParam.X804_C10AltriCompNeg_PF.ToString());
                    dr_Save740_072.BILANCI_Ric85 = Calcoli.ValLong(dr_QuaParam.X804_BILANCI_Ric85.ToString());
                    dr_Save740_072.CreImp99 = Calcoli.ValLong(dr_QuaParam.X804_CreImp99.ToString());
                    dr_Save740_072.VarDimVal01 = Calcoli.ValLong(dr_QuaParam.X804_VarDimVal01.ToString());
                    // VarDimVal03 is stored here, after FlagCod03 was already set above from the
                    // same source value.
                    dr_Save740_072.VarDimVal03 = Calcoli.ValLong(dr_QuaParam.X804_VarDimVal03.ToString());
                    dr_Save740_072.VarDimVal05 = Calcoli.ValLong(dr_QuaParam.X804_VarDimVal05.ToString());
                    dr_Save740_072.VarDimVal14 = Calcoli.ValLong(dr_QuaParam.X804_VarDimVal14.ToString());
                    dr_Save740_072.VarDimVal15 = Calcoli.ValLong(dr_QuaParam.X804_VarDimVal15.ToString());
                    dr_Save740_072.VarDimVal31 = Calcoli.ValLong(dr_QuaParam.X804_VarDimVal31.ToString());
                    dr_Save740_072.VarDimVal32 = Calcoli.ValLong(dr_QuaParam.X804_VarDimVal32.ToString());
                    dr_Save740_072.VarDimVal34 = Calcoli.ValLong(dr_QuaParam.X804_VarDimVal34.ToString());
                    dr_Save740_072.VarDimVal40 = Calcoli.ValLong(dr_QuaParam.X804_VarDimVal40.ToString());
                    dr_Save740_072.ReddPart_c1 = Calcoli.ValLong(dr_QuaParam.X804_ReddPart_c1.ToString());
                    dr_Save740_072.PerdPart_c1 = Calcoli.ValLong(dr_QuaParam.X804_PerdPart_c1.ToString());
                    dr_Save740_072.ProvEse_c1 = Calcoli.ValLong(dr_QuaParam.X804_ProvEse_c1.ToString());
                    dr_Save740_072.AV_CreFondC1 = Calcoli.ValLong(dr_QuaParam.X804_AV_CreFondC1.ToString());
                    dr_Save740_072.AV_CreEsteroC1 = Calcoli.ValLong(dr_QuaParam.X804_AV_CreEsteroC1.ToString());
                    dr_Save740_072.AV_CreAltriC1 = Calcoli.ValLong(dr_QuaParam.X804_AV_CreAltriC1.ToString());
                    dr_Save740_072.F52c5Man = Calcoli.ValLong(dr_QuaParam.X804_F52c5Man.ToString());
                    dr_Save740_072.AV_EccTrasC1 = Calcoli.ValLong(dr_QuaParam.X804_AV_EccTrasC1.ToString());
                    dr_Save740_072.AV_AccTrasC1 = Calcoli.ValLong(dr_QuaParam.X804_AV_AccTrasC1.ToString());
                    dr_Save740_072.AV_ImpEstereC1 = Calcoli.ValLong(dr_QuaParam.X804_AV_ImpEstereC1.ToString());
                    // While _bolFlagConversione is true, SpNewCostEsPrec keeps its stored value.
                    // The same flag also guards the CR_AmmComp pair and S107_c1PNIniz further
                    // down.
                    if (!_bolFlagConversione)
                        dr_Save740_072.SpNewCostEsPrec = Calcoli.ValLong(dr_QuaParam.X804_SpNewCostEsPrec.ToString());
                    dr_Save740_072.SpNewCostEsCorr = Calcoli.ValLong(dr_QuaParam.X804_SpNewCostEsCorr.ToString());
                    // The handler becomes active again here, before the correction block, which
                    // raises and lowers it again for its own fields.
                    _objTrasferimentiEventHandler.ColorId.SuspendHandler = false;

                    #region Prospetto di Bilancio Correttivo
                    // The correction block runs only when strProsp is exactly "1". Any other
                    // value, null included, leaves every CR_ field and the credit-loss fields
                    // below as they are stored.
                    if (strProsp == "1")
                    {
                        // The CR_AmmComp pair is written only when the row is new or
                        // X804_RipSvalEsPrec is set, and also _bolFlagConversione is false. Of the
                        // two, only CR_AmmCompC2 is written with the handler suspended.
                        if (dr_Save740_072.RowState == DataRowState.Detached || dr_QuaParam.X804_RipSvalEsPrec)
                        {
                            if (!_bolFlagConversione)
                            {
                                dr_Save740_072.CR_AmmCompC1 = Calcoli.ValLong(dr_QuaParam.X804_CR_AmmCompC1.ToString());
                                _objTrasferimentiEventHandler.ColorId.SuspendHandler = true;
                                dr_Save740_072.CR_AmmCompC2 = Calcoli.ValLong(dr_QuaParam.X804_CR_AmmCompC2.ToString());
                                _objTrasferimentiEventHandler.ColorId.SuspendHandler = false;
                            }
                        }
                        // CR_SvalC1, CR_RisFinC1 and CR_ValoreC1 are replaced whenever the block
                        // runs, whatever the row state or the conversion flag.
                        dr_Save740_072.CR_SvalC1 = Calcoli.ValLong(dr_QuaParam.X804_CR_SvalC1.ToString());
                        dr_Save740_072.CR_RisFinC1 = Calcoli.ValLong(dr_QuaParam.X804_CR_RisFinC1.ToString());
                        dr_Save740_072.CR_ValoreC1 = Calcoli.ValLong(dr_QuaParam.X804_CR_ValoreC1.ToString());
                        // CR_RivCreC1 and CR_ValoreC2 are written with the handler suspended.
                        _objTrasferimentiEventHandler.ColorId.SuspendHandler = true;
                        dr_Save740_072.CR_RivCreC1 = Calcoli.ValLong(dr_QuaParam.X804_CR_RivCreC1.ToString());
                        // The guard reads a flag from the saved row, not from the source. While
                        // CR_ValoreC2_Flag is nonzero, the stored CR_ValoreC2 is kept and the
                        // source value is ignored.
                        if (dr_Save740_072.CR_ValoreC2_Flag == 0)
                            dr_Save740_072.CR_ValoreC2 = Calcoli.ValLong(dr_QuaParam.X804_CR_ValoreC2.ToString());
                        _objTrasferimentiEventHandler.ColorId.SuspendHandler = false;
                        // The five credit-loss fields, in their _Bil and _Fis forms, are written
                        // on every run of the block with the handler active.
                        dr_Save740_072.PerditaCrediti_Bil = Calcoli.ValLong(dr_QuaParam.X804_PerditaCrediti_Bil.ToString());
                        dr_Save740_072.UtilFondo_Bil = Calcoli.ValLong(dr_QuaParam.X804_UtilFondo_Bil.ToString());
                        dr_Save740_072.PerdNoRil_Bil = Calcoli.ValLong(dr_QuaParam.X804_PerdNoRil_Bil.ToString());
                        dr_Save740_072.PerditaCrediti_Fis = Calcoli.ValLong(dr_QuaParam.X804_PerditaCrediti_Fis.ToString());
                        dr_Save740_072.PerdNoRil_Fis = Calcoli.ValLong(dr_QuaParam.X804_PerdNoRil_Fis.ToString());
                    }

                    #endregion
                    // Only an updated row is saved. Provenienza is set, a new row is added to its
                    // table (an existing row already belongs to it), the forcing check runs, and
                    // RichF, CompRedditi and Ricalcola740 are marked "X" before the checklist is
                    // written. If AreaUpd is false, none of this happens and the flags stay as
                    // they were.
                    if (dr_Save740_072.AreaUpd)
                    {
                        // Provenienza is set only on this path, so a 072 row that is not updated,
                        // or one that 302 or 280 later adds, keeps whatever value it had.
                        dr_Save740_072.Provenienza = (short)2;
                        // The row is added before the forcing check, so the dataset passed to
                        // ControllaForzaturaQuadro already contains a new row.
                        if (dr_Save740_072.RowState == DataRowState.Detached)
                            dsTra740RF072._740_072.Add_740_072Row(dr_Save740_072);
                        //Controllo forzatura quadro
                        _objTrasferimentiEventHandler.ColorId.ControllaForzaturaQuadro(dr_Save740_072.ForzaQuadro, dsTra740RF072);
                        _drQuadriCompilati740.RichF = "X";
                        _drQuadriCompilati740.CompRedditi = "X";
                        _drQuadriCompilati740.Ricalcola740 = "X";
                        // _shrmTipoDich is copied from _shrTipoDichiarazione just before each
                        // _WriteChkListContab call, here and in the 035, 302 and 280 sections.
                        _shrmTipoDich = _shrTipoDichiarazione;
                        _WriteChkListContab();
                        // _AggDatiUltVarQuaRERFRG runs after an updated 072, 302 or 280 row, but
                        // not after 035.
                        _AggDatiUltVarQuaRERFRG();
                    }
                    #endregion
                    //Tolgo l'evento
                    _objTrasferimentiEventHandler.ColorId.RemoveEventHandler(dr_Save740_072);
                    // The break ends the single-pass block after the handler is removed. Changes
                    // made to dr_Save740_072 later, in the 302 and 280 sections, happen with no
                    // handler attached.
                    break;
                }
                while (true);
                #endregion
                #region Quadro RF-035
                // dr_Save740_035 starts as null but is always assigned by one of the two branches
                // below before it is used.
                Bridator.daltadex.Base.Serv_Persistenza.ds740_035 _dsRF035= new Bridator.daltadex.Base.Serv_Persistenza.ds740_035();
                Bridator.daltadex.Base.Serv_Persistenza.ds740_035._740_035Row dr_Save740_035 = null;
                // The 035 section repeats the 072 load-or-create pattern with its own key "035".
                // It has no closed-form check of its own and runs only if the 072 check did not
                // return.
                do
                {
                    string _strChiave;
                    Conditions _objConditions;
                    DataRow[] drFind;
                    _PrepareCondition(_dsRF035._740_035.TableName, out _objConditions, out _strChiave);
                    // The final Load argument is true, as for 072, because 035 is looked up
                    // through _PrepareCondition rather than the child variant.
                    _dsRF035 = (Bridator.daltadex.Base.Serv_Persistenza.ds740_035)_objDsContanier.Load(_dsRF035, _dsRF035._740_035.TableName, _objConditions, _strChiave, out drFind, true);
                    if (drFind == null || drFind.Length == 0)
                    {
                        dr_Save740_035 = _dsRF035._740_035.New_740_035Row();
                        dr_Save740_035.ChiavePadre = _drAnagragrafica740.KeyDic;
                        dr_Save740_035.ChiaveCustom = "035";
                        dr_Save740_035.Sys_NumArc = _drAnagragrafica740.Sys_NumArc;
                        // The same rule as for 072 applies: int.Parse needs KeyDic to be an
                        // integer string.
                        dr_Save740_035.Sys_NumDic = int.Parse(dr_Save740_035.ChiavePadre);
                        dr_Save740_035.AreaUpd = false;
                    }
                    else
                        dr_Save740_035 = (Bridator.daltadex.Base.Serv_Persistenza.ds740_035._740_035Row)drFind[0];
                    //Aggiungo l'evento
                    _objTrasferimentiEventHandler.ColorId.AddEventHandler(dr_Save740_035);

                    #region Blocco S16
                    // The S25 and S26 counts go straight into Calcoli.ValShort, while the amounts
                    // beside them go through ToString and ValLong. All eight are written on every
                    // run.
                    dr_Save740_035.S25_c1Num = Calcoli.ValShort(dr_QuaParam.X804_S25_c1Num);
                    dr_Save740_035.S25_c2Imp = Calcoli.ValLong(dr_QuaParam.X804_S25_c2Imp.ToString());
                    dr_Save740_035.S25_c3Num = Calcoli.ValShort(dr_QuaParam.X804_S25_c3Num);
                    dr_Save740_035.S25_c4Imp = Calcoli.ValLong(dr_QuaParam.X804_S25_c4Imp.ToString());
                    dr_Save740_035.S26_c1Num = Calcoli.ValShort(dr_QuaParam.X804_S26_c1Num);
                    dr_Save740_035.S26_c2Imp = Calcoli.ValLong(dr_QuaParam.X804_S26_c2Imp.ToString());
                    dr_Save740_035.S26_c3Num = Calcoli.ValShort(dr_QuaParam.X804_S26_c3Num);
                    dr_Save740_035.S26_c4Imp = Calcoli.ValLong(dr_QuaParam.X804_S26_c4Imp.ToString());
                    // S32PossessoDoc, both S32 amounts and S40TotRit are written with the handler
                    // suspended; the rest of this block is written with it active.
                    _objTrasferimentiEventHandler.ColorId.SuspendHandler = true;
                    dr_Save740_035.S32PossessoDoc = Tracont.OkBarr(dr_QuaParam.X804_S32PossessoDoc);
                    dr_Save740_035.S32CompPositivi = Calcoli.ValLong(dr_QuaParam.X804_S32CompPositivi.ToString());
                    dr_Save740_035.S32CompNegativi = Calcoli.ValLong(dr_QuaParam.X804_S32CompNegativi.ToString());
                    dr_Save740_035.S40TotRit = Calcoli.ValLong(dr_QuaParam.X804_S40TotRit.ToString());
                    _objTrasferimentiEventHandler.ColorId.SuspendHandler = false;
                    // The balance-sheet style fields, from S97 through S105, are replaced on every
                    // run.
                    dr_Save740_035.S97ImmImmat = Calcoli.ValLong(dr_QuaParam.X804_S97ImmImmat.ToString());
                    dr_Save740_035.S98_c1FdoAmmort = Calcoli.ValLong(dr_QuaParam.X804_S98_c1FdoAmmort.ToString());
                    dr_Save740_035.S98_c2ImmMat = Calcoli.ValLong(dr_QuaParam.X804_S98_c2ImmMat.ToString());
                    dr_Save740_035.S99ImmFin = Calcoli.ValLong(dr_QuaParam.X804_S99ImmFin.ToString());
                    dr_Save740_035.S100Rimanenze = Calcoli.ValLong(dr_QuaParam.X804_S100Rimanenze.ToString());
                    dr_Save740_035.S101CrClienti = Calcoli.ValLong(dr_QuaParam.X804_S101CrClienti.ToString());
                    dr_Save740_035.S102AltriCred = Calcoli.ValLong(dr_QuaParam.X804_S102AltriCred.ToString());
                    dr_Save740_035.S103AttFinNoImm = Calcoli.ValLong(dr_QuaParam.X804_S103AttFinNoImm.ToString());
                    dr_Save740_035.S104DispLiq = Calcoli.ValLong(dr_QuaParam.X804_S104DispLiq.ToString());
                    dr_Save740_035.S105RatRiscAtt = Calcoli.ValLong(dr_QuaParam.X804_S105RatRiscAtt.ToString());
                    // S107_c1PNIniz is written only when both conditions hold: the row is new or
                    // X804_RipSalIni is set, and _bolFlagConversione is false. PNDaContab on the
                    // next line is written every time.
                    if (dr_Save740_035.RowState == DataRowState.Detached || dr_QuaParam.X804_RipSalIni)
                    {
                        if (!_bolFlagConversione)
                            dr_Save740_035.S107_c1PNIniz = Calcoli.ValLong(dr_QuaParam.X804_S107_c1PNIniz.ToString());
                    }
                    dr_Save740_035.PNDaContab = Calcoli.ValLong(dr_QuaParam.X804_PNDaContab.ToString());
                    dr_Save740_035.S108FdoRisc = Calcoli.ValLong(dr_QuaParam.X804_S108FdoRisc.ToString());
                    dr_Save740_035.S109TFR = Calcoli.ValLong(dr_QuaParam.X804_S109TFR.ToString());
                    dr_Save740_035.S110DebEntro12 = Calcoli.ValLong(dr_QuaParam.X804_S110DebEntro12.ToString());
                    dr_Save740_035.S111DebOltre12 = Calcoli.ValLong(dr_QuaParam.X804_S111DebOltre12.ToString());
                    dr_Save740_035.S112DebFor = Calcoli.ValLong(dr_QuaParam.X804_S112DebFor.ToString());
                    dr_Save740_035.S113AltriDeb = Calcoli.ValLong(dr_QuaParam.X804_S113AltriDeb.ToString());
                    dr_Save740_035.S114RatRiscPass = Calcoli.ValLong(dr_QuaParam.X804_S114RatRiscPass.ToString());
                    // The S116 through S119 income and cost fields are replaced on every run with
                    // the handler active.
                    dr_Save740_035.S116Ric = Calcoli.ValLong(dr_QuaParam.X804_S116Ric.ToString());
                    dr_Save740_035.S117_c1CostiDip = Calcoli.ValLong(dr_QuaParam.X804_S117_c1CostiDip.ToString());
                    dr_Save740_035.S117_c2Costi = Calcoli.ValLong(dr_QuaParam.X804_S117_c2Costi.ToString());
                    dr_Save740_035.S118_c2Minusv = Calcoli.ValLong(dr_QuaParam.X804_S118_c2Minusv.ToString());
                    dr_Save740_035.S119_c2Minusv = Calcoli.ValLong(dr_QuaParam.X804_S119_c2Minusv.ToString());
                    dr_Save740_035.S119_c4Minusv = Calcoli.ValLong(dr_QuaParam.X804_S119_c4Minusv.ToString());
                    dr_Save740_035.S119_c5Divid = Calcoli.ValLong(dr_QuaParam.X804_S119_c5Divid.ToString());
                    // S120VarCritVal is written, with the handler suspended, only for a new row or
                    // when X804_TraVariazione is set.
                    if (dr_Save740_035.RowState == DataRowState.Detached || (dr_QuaParam.X804_TraVariazione))
                    {
                        _objTrasferimentiEventHandler.ColorId.SuspendHandler = true;
                        dr_Save740_035.S120VarCritVal = Tracont.OkBarr(dr_QuaParam.X804_S120VarCritVal);
                        _objTrasferimentiEventHandler.ColorId.SuspendHandler = false;
                    }

                    
                    #endregion
                    // Compared with 072, this path marks RichS instead of RichF, sets no
                    // Provenienza and does not call _AggDatiUltVarQuaRERFRG.
                    if (dr_Save740_035.AreaUpd)
                    {
                        if (dr_Save740_035.RowState == DataRowState.Detached) 
                            _dsRF035._740_035.Add_740_035Row(dr_Save740_035);
                        //Controllo forzatura quadro
                        _objTrasferimentiEventHandler.ColorId.ControllaForzaturaQuadro(dr_Save740_035.ForzaQuadro, _dsRF035);
                        _drQuadriCompilati740.RichS = "X";
                        _drQuadriCompilati740.CompRedditi = "X";
                        _drQuadriCompilati740.Ricalcola740 = "X";
                        _shrmTipoDich = _shrTipoDichiarazione;
                        _WriteChkListContab();
                    }
                    //Tolgo l'evento
                    _objTrasferimentiEventHandler.ColorId.RemoveEventHandler(dr_Save740_035);
                    break;
                }
                while (true);
                #endregion
                #region Quadro RF-302
                // The 302 form is a child of 072. Its rows carry a pair of parent keys instead of
                // the single ChiavePadre used by 072 and 035.
                Bridator.daltadex.Base.Serv_Persistenza.ds740_302 _ds740_302RF = new Bridator.daltadex.Base.Serv_Persistenza.ds740_302();
                Bridator.daltadex.Base.Serv_Persistenza.ds740_302._740_302Row dr_Save740_302;
                do
                {
                    string _strChiave;
                    Conditions _objConditions;
                    DataRow[] drFind;
                    // The child lookup uses _PrepareConditionSon, and the Load flag is false. A
                    // new row is keyed by ChiavePadreDic together with ChiavePadreCustom "072",
                    // which links it to the 072 form handled above.
                    _PrepareConditionSon(_ds740_302RF._740_302.TableName, out _objConditions, out _strChiave);
                    _ds740_302RF = (Bridator.daltadex.Base.Serv_Persistenza.ds740_302)_objDsContanier.Load(_ds740_302RF, _ds740_302RF._740_302.TableName, _objConditions, _strChiave, out drFind, false);
                    if (drFind == null || drFind.Length == 0)
                    {
                        dr_Save740_302 = _ds740_302RF._740_302.New_740_302Row();
                        dr_Save740_302.ChiavePadreDic = _drAnagragrafica740.KeyDic;
                        dr_Save740_302.ChiavePadreCustom = "072";
                        dr_Save740_302.ChiaveCustom = "302";
                        dr_Save740_302.Sys_NumArc = _drAnagragrafica740.Sys_NumArc;
                        // ChiavePadreDic is parsed the same way, so the integer-string rule on
                        // KeyDic holds here too.
                        dr_Save740_302.Sys_NumDic = int.Parse(dr_Save740_302.ChiavePadreDic);
                        dr_Save740_302.AreaUpd = false;
                    }
                    else
                        dr_Save740_302 = (Bridator.daltadex.Base.Serv_Persistenza.ds740_302._740_302Row)drFind[0];
                    //Aggiungo l'evento
                    _objTrasferimentiEventHandler.ColorId.AddEventHandler(dr_Save740_302);

                    #region Blocco G
                    // All nine Erog fields are copied straight from the source with no ValLong
                    // conversion, and none of them is written under suspension.
                    dr_Save740_302.TotaleErog = dr_QuaParam.X804_TotaleErog;
                    dr_Save740_302.ErogLibLettA = dr_QuaParam.X804_ErogLibLettA;
                    dr_Save740_302.ErogLibLettB = dr_QuaParam.X804_ErogLibLettB;
                    dr_Save740_302.ErogLibLettD = dr_QuaParam.X804_ErogLibLettD;
                    dr_Save740_302.ErogLibLettG = dr_QuaParam.X804_ErogLibLettG;
                    dr_Save740_302.ErogLibLettH = dr_QuaParam.X804_ErogLibLettH;
                    dr_Save740_302.ErogLibLettO = dr_QuaParam.X804_ErogLibLettO;
                    dr_Save740_302.ErogLibLettO_ter = dr_QuaParam.X804_ErogLibLettO_ter;
                    dr_Save740_302.ErogLibLettDed = dr_QuaParam.X804_ErogLibLettDed;
                    #endregion
                    // An updated 302 row is added if it is new, and its forcing is checked. It
                    // then marks RichG, CompRedditi and Ricalcola740 and writes the checklist, as
                    // 072 does.
                    if (dr_Save740_302.AreaUpd)
                    {
                        if (dr_Save740_302.RowState == DataRowState.Detached) _ds740_302RF._740_302.Add_740_302Row(dr_Save740_302);
                        //Controllo forzatura quadro
                        _objTrasferimentiEventHandler.ColorId.ControllaForzaturaQuadro(dr_Save740_302.ForzaQuadro, _ds740_302RF);
                        // A saved child needs its parent row in the table. If the 072 row is still
                        // detached (new and never marked updated), it is set to AreaUpd and added
                        // here. This path sets no Provenienza and no RichF, and the row's event
                        // handler was already removed.
                        if (dr_Save740_072.RowState == DataRowState.Detached)
                        {
                            dr_Save740_072.AreaUpd = true;
                            dsTra740RF072._740_072.Add_740_072Row(dr_Save740_072);
                        }
                        _drQuadriCompilati740.RichG = "X";
                        _drQuadriCompilati740.CompRedditi = "X";
                        _drQuadriCompilati740.Ricalcola740 = "X";
                        _shrmTipoDich = _shrTipoDichiarazione;
                        _WriteChkListContab();
                        _AggDatiUltVarQuaRERFRG();
                    }
                    //Tolgo l'evento
                    _objTrasferimentiEventHandler.ColorId.RemoveEventHandler(dr_Save740_302);
                    // The break leaves the 302 block. If this section added the 072 row, that row
                    // is no longer detached when the 280 section checks it.
                    break;
                }
                while (true);
                #endregion
                #region Quadro RF-280
                // The 280 form is the second child of 072 and follows the same load-or-create
                // pattern, with ChiaveCustom "280".
                Bridator.daltadex.Base.Serv_Persistenza.ds740_280 _ds740_280RF = new Bridator.daltadex.Base.Serv_Persistenza.ds740_280();
                Bridator.daltadex.Base.Serv_Persistenza.ds740_280._740_280Row dr_Save740_280;
                do
                {
                    string _strChiave;
                    Conditions _objConditions;
                    DataRow[] drFind;
                    _PrepareConditionSon(_ds740_280RF._740_280.TableName, out _objConditions, out _strChiave);
                    // As for 302, the child conditions come from _PrepareConditionSon and the Load
                    // flag is false.
                    _ds740_280RF = (Bridator.daltadex.Base.Serv_Persistenza.ds740_280)_objDsContanier.Load(_ds740_280RF, _ds740_280RF._740_280.TableName, _objConditions, _strChiave, out drFind, false);
                    if (drFind == null || drFind.Length == 0)
                    {
                        dr_Save740_280 = _ds740_280RF._740_280.New_740_280Row();
                        dr_Save740_280.ChiavePadreDic = _drAnagragrafica740.KeyDic;
                        dr_Save740_280.ChiavePadreCustom = "072";
                        dr_Save740_280.ChiaveCustom = "280";
                        dr_Save740_280.Sys_NumArc = _drAnagragrafica740.Sys_NumArc;
                        dr_Save740_280.Sys_NumDic = int.Parse(dr_Save740_280.ChiavePadreDic);
                        dr_Save740_280.AreaUpd = false;
                    }
                    else
                        dr_Save740_280 = (Bridator.daltadex.Base.Serv_Persistenza.ds740_280._740_280Row)drFind[0];
                    //Aggiungo l'evento
                    _objTrasferimentiEventHandler.ColorId.AddEventHandler(dr_Save740_280);
                    #region Blocco G-3
                    // All amounts in this block are converted through ToString and ValLong and
                    // replaced on every run, except the four guarded by the IVA checklist flag
                    // below.
                    dr_Save740_280.Ricavi = Calcoli.ValLong(dr_QuaParam.X804_Ricavi.ToString());
                    dr_Save740_280.RicAggioFisso = Calcoli.ValLong(dr_QuaParam.X804_RicAggioFisso.ToString());
                    dr_Save740_280.RicaviLettF = Calcoli.ValLong(dr_QuaParam.X804_RicaviLettF.ToString());
                    dr_Save740_280.AltriProvRic = Calcoli.ValLong(dr_QuaParam.X804_AltriProvRic.ToString());
                    dr_Save740_280.IncrLavInt = Calcoli.ValLong(dr_QuaParam.X804_IncrLavInt.ToString());
                    dr_Save740_280.AltriCompPosImp = Calcoli.ValLong(dr_QuaParam.X804_AltriCompPosImp.ToString());
                    dr_Save740_280.EsIniOpere = Calcoli.ValLong(dr_QuaParam.X804_EsIniOpere.ToString());
                    dr_Save740_280.RimFinOpere = Calcoli.ValLong(dr_QuaParam.X804_RimFinOpere.ToString());
                    dr_Save740_280.EsIniAggFisso = Calcoli.ValLong(dr_QuaParam.X804_EsIniAggFisso.ToString());
                    dr_Save740_280.EsIniMerci_Tot = Calcoli.ValLong(dr_QuaParam.X804_EsIniMerci_Tot.ToString());
                    dr_Save740_280.EsIniMerci_Min = Calcoli.ValLong(dr_QuaParam.X804_EsIniMerci_Min.ToString());
                    dr_Save740_280.RimFinAggFisso = Calcoli.ValLong(dr_QuaParam.X804_RimFinAggFisso.ToString());
                    dr_Save740_280.RimFinMerci_Tot = Calcoli.ValLong(dr_QuaParam.X804_RimFinMerci_Tot.ToString());
                    dr_Save740_280.RimFinMerci_Min = Calcoli.ValLong(dr_QuaParam.X804_RimFinMerci_Min.ToString());
                    dr_Save740_280.CostiAggFisso = Calcoli.ValLong(dr_QuaParam.X804_CostiAggFisso.ToString());
                    dr_Save740_280.CostiMatPrime = Calcoli.ValLong(dr_QuaParam.X804_CostiMatPrime.ToString());
                    dr_Save740_280.BeniDistrAggio = Calcoli.ValLong(dr_QuaParam.X804_BeniDistrAggio.ToString());
                    dr_Save740_280.CostiProdServ = Calcoli.ValLong(dr_QuaParam.X804_CostiProdServ.ToString());
                    dr_Save740_280.AltriCostiServ = Calcoli.ValLong(dr_QuaParam.X804_AltriCostiServ.ToString());
                    dr_Save740_280.LeasingBeniMob = Calcoli.ValLong(dr_QuaParam.X804_LeasingBeniMob.ToString());
                    dr_Save740_280.GodBMobNoFin = Calcoli.ValLong(dr_QuaParam.X804_GodBMobNoFin.ToString());
                    dr_Save740_280.CanoniB_Strum = Calcoli.ValLong(dr_QuaParam.X804_CanoniB_Strum.ToString());
                    dr_Save740_280.AltriCostiGodBeni = Calcoli.ValLong(dr_QuaParam.X804_AltriCostiGodBeni.ToString());
                    dr_Save740_280.AltreSpProfEst = Calcoli.ValLong(dr_QuaParam.X804_AltreSpProfEst.ToString());
                    dr_Save740_280.AltreSpCoCoCo = Calcoli.ValLong(dr_QuaParam.X804_AltreSpCoCoCo.ToString());
                    dr_Save740_280.AltreSpLavDip = Calcoli.ValLong(dr_QuaParam.X804_AltreSpLavDip.ToString());
                    dr_Save740_280.AmmBeniStrum = Calcoli.ValLong(dr_QuaParam.X804_AmmBeniStrum.ToString());
                    dr_Save740_280.SpBeni516Euro = Calcoli.ValLong(dr_QuaParam.X804_SpBeni516Euro.ToString());
                    dr_Save740_280.AltreQuoteAmm = Calcoli.ValLong(dr_QuaParam.X804_AltreQuoteAmm.ToString());
                    dr_Save740_280.Accantonamenti = Calcoli.ValLong(dr_QuaParam.X804_Accantonamenti.ToString());
                    dr_Save740_280.AssSoloLavoro = Calcoli.ValLong(dr_QuaParam.X804_AssSoloLavoro.ToString());
                    dr_Save740_280.Trasferimenti = Calcoli.ValLong(dr_QuaParam.X804_Trasferimenti.ToString());
                    dr_Save740_280.MinusvalenzeF23 = Calcoli.ValLong(dr_QuaParam.X804_MinusvalenzeF23.ToString());
                    dr_Save740_280.AccTFRFondi = Calcoli.ValLong(dr_QuaParam.X804_AccTFRFondi.ToString());
                    dr_Save740_280.ImpIndirEsCorr = Calcoli.ValLong(dr_QuaParam.X804_ImpIndirEsCorr.ToString());
                    dr_Save740_280.ErogLibDaContab = Calcoli.ValLong(dr_QuaParam.X804_ErogLibDaContab.ToString());
                    dr_Save740_280.CostiEsCorr = Calcoli.ValLong(dr_QuaParam.X804_CostiEsCorr.ToString());
                    dr_Save740_280.AltriCompNeg = Calcoli.ValLong(dr_QuaParam.X804_AltriCompNeg.ToString());
                    dr_Save740_280.AltroGestFin = Calcoli.ValLong(dr_QuaParam.X804_AltroGestFin.ToString());
                    dr_Save740_280.AltriIntOneriFin = Calcoli.ValLong(dr_QuaParam.X804_AltriIntOneriFin.ToString());
                    dr_Save740_280.BeniLocFin = Calcoli.ValLong(dr_QuaParam.X804_BeniLocFin.ToString());
                    dr_Save740_280.AltriBeniStrum = Calcoli.ValLong(dr_QuaParam.X804_AltriBeniStrum.ToString());
                    // EsenteIva is passed through Tracont.OkBarr, the same conversion used for the
                    // other flag-like fields such as RegForfSucc and FlagCassa.
                    dr_Save740_280.EsenteIva = Tracont.OkBarr(dr_QuaParam.X804_EsenteIva);
                    // VolAff, AltreOp, Iva and AltraIva are written only while ChkLst_TraIvaYes is
                    // not "X". Once that checklist field holds "X", these four columns keep their
                    // stored values.
                    if (_drQuadriCompilati740.ChkLst_TraIvaYes!="X")
                    {
                        dr_Save740_280.VolAff = Calcoli.ValLong(dr_QuaParam.X804_VolAff.ToString());
                        dr_Save740_280.AltreOp = Calcoli.ValLong(dr_QuaParam.X804_AltreOp.ToString());
                        dr_Save740_280.Iva = Calcoli.ValLong(dr_QuaParam.X804_Iva.ToString());
                        dr_Save740_280.AltraIva = Calcoli.ValLong(dr_QuaParam.X804_AltraIva.ToString());
                    }
                    // The split-payment and year-split IVA fields are written on every run,
                    // whatever the checklist flag says.
                    dr_Save740_280.SplitPayment = Calcoli.ValLong(dr_QuaParam.X804_SplitPayment.ToString());
                    dr_Save740_280.IvaDiCuiAnniPrec = Calcoli.ValLong(dr_QuaParam.X804_IvaDiCuiAnniPrec.ToString());
                    dr_Save740_280.IvaDiCuiAnnoCorr = Calcoli.ValLong(dr_QuaParam.X804_IvaDiCuiAnnoCorr.ToString());
                    dr_Save740_280.IvaIntrattenimento = Calcoli.ValLong(dr_QuaParam.X804_IvaIntrattenimento.ToString());
                    dr_Save740_280.F32_StudiB = Calcoli.ValLong(dr_QuaParam.X804_F32_StudiB.ToString());
                    dr_Save740_280.F35_StudiC = Calcoli.ValLong(dr_QuaParam.X804_F35_StudiC.ToString());
                    // FlagCassa goes through Tracont.OkBarr, while the CompPosZ amounts that
                    // follow go through ValLong.
                    dr_Save740_280.FlagCassa = Tracont.OkBarr(dr_QuaParam.X804_FlagCassa);
                    dr_Save740_280.CompPosZ901 = Calcoli.ValLong(dr_QuaParam.X804_CompPosZ901.ToString());
                    dr_Save740_280.CompPosZ902 = Calcoli.ValLong(dr_QuaParam.X804_CompPosZ902.ToString());
                    dr_Save740_280.CompPosZ903 = Calcoli.ValLong(dr_QuaParam.X804_CompPosZ903.ToString());
                    dr_Save740_280.CompPosZ904 = Calcoli.ValLong(dr_QuaParam.X804_CompPosZ904.ToString());
                    #endregion
                    // This section passes ForzaDati rather than ForzaQuadro to the forcing check.
                    if (dr_Save740_280.AreaUpd)
                    {
                        if (dr_Save740_280.RowState == DataRowState.Detached) _ds740_280RF._740_280.Add_740_280Row(dr_Save740_280);
                        //Controllo forzatura quadro
                        _objTrasferimentiEventHandler.ColorId.ControllaForzaturaQuadro(dr_Save740_280.ForzaDati, _ds740_280RF);
                        // The Detached test ensures the 072 row is added only once. If 302 already
                        // added it, the row is attached now and is skipped here; adding the same
                        // DataRow a second time would throw.
                        if (dr_Save740_072.RowState == DataRowState.Detached)
                        {
                            dr_Save740_072.AreaUpd = true;
                            dsTra740RF072._740_072.Add_740_072Row(dr_Save740_072);
                        }
                        // 280 marks RichG, just as 302 does, so either child being updated sets
                        // it.
                        _drQuadriCompilati740.RichG = "X";
                        _drQuadriCompilati740.CompRedditi = "X";
                        _drQuadriCompilati740.Ricalcola740 = "X";
                        _shrmTipoDich = _shrTipoDichiarazione;
                        _WriteChkListContab();
                        _AggDatiUltVarQuaRERFRG();
                    }
                    //Tolgo l'evento
                    _objTrasferimentiEventHandler.ColorId.RemoveEventHandler(dr_Save740_280);
                    // The break leaves the 280 block. The handler has already been removed, so no
                    // ColorId handler stays attached to any of the four rows.
                    break;
                }
                while (true);
                #endregion
                // _WriteDataChkListContab runs once after all four sections. It is reached only on
                // the path that did not return at the closed 072 check.
                _WriteDataChkListContab();
                // The break leaves the outer single-pass loop, and the method ends.
                break;
            }while(true);
            #endregion
        }

    }
}
