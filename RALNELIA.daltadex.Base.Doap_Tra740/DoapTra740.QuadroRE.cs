/*
 * Transfers one RE source record into the 015 target row of the current declaration, then carries
 * part of the same record into the 035 target row. Each target row is loaded through the shared
 * dataset container, or built new from the header row's keys, and is registered with the ColorId
 * handler while it is filled. A closed 015 row stops the whole transfer and only sets
 * _intFlagQuadroChiuso. For each target, AreaUpd decides whether a new row is added, the
 * compiled-section markers are raised and the check list is written, and _WriteDataChkListContab
 * runs once at the end of an open transfer.
 */
namespace RALNELIA.daltadex.Base.Doap_Tra740 {
    using System;
    using System.Data;
    using Bridator.Framework.Base.Acda_Accesso;
    using Bridator.Framework.Base.Acda_AccessoBase;
    using Bridator.Framework.Base.Pres_Utenti;
    using Bridator.Framework.Base.Serv_DefBase;
    using Bridator.Framework.Base.Serv_Utility;
    using Bridator.daltadex.Base.Serv_Persistenza;
    using RALNELIA.Framework.CS.Base.Serv_Utility;
    using RALNELIA.daltadex.Base.Serv_PerSysTracont;
    
    
    public partial class DoapTra740 {

        /// <summary>
        /// Takes a DataRow that must be a dsTmpTraPF.X802RERow; objConditions and strFilter serve
        /// both target tables, and each _PrepareCondition call overwrites them.
        /// </summary>
        private void SaveQuadroRE(DataRow dr) {
            // Per Quadro: RE
            Conditions objConditions;
            string strFilter;
            dsTmpTraPF.X802RERow drREOrigine = ((dsTmpTraPF.X802RERow)(dr));
            ds740_015 dsREDestinazione = new ds740_015();
            ds740_015._740_015Row drREDestinazione = null;
            DataRow[] drsRE;
            this._PrepareCondition(dsREDestinazione._740_015.TableName, out objConditions, out strFilter);
            // Load returns the dataset and passes the matching rows out through drsRE, which may
            // be null or empty.
            dsREDestinazione = ((ds740_015)(this._objDsContanier.Load(dsREDestinazione, dsREDestinazione._740_015.TableName, objConditions, strFilter, out drsRE, true)));
            if (((drsRE == null) 
                        || (drsRE.Length == 0))) {
                // A new row is built but not added, so it stays Detached, and every Detached test
                // below treats it as new; KeyDic must be integer text or int.Parse throws.
                drREDestinazione = dsREDestinazione._740_015.New_740_015Row();
                drREDestinazione.ChiavePadre = this._drAnagragrafica740.KeyDic;
                drREDestinazione.ChiaveCustom = "015";
                drREDestinazione.Sys_NumArc = this._drAnagragrafica740.Sys_NumArc;
                drREDestinazione.Sys_NumDic = int.Parse(drREDestinazione.ChiavePadre);
                drREDestinazione.AreaUpd = false;
            }
            else {
                // When several rows match, only the first is used.
                drREDestinazione = ((ds740_015._740_015Row)(drsRE[0]));
            }
            // A 015 row with QuadroChiuso "X" is left untouched: the method sets the flag to 16
            // and ends without loading the 035 row or calling either check-list writer.
            if ((drREDestinazione.QuadroChiuso == "X")) {
                this._intFlagQuadroChiuso = 16;
            }
            else {
                // Associazione della Chiave al Composite ed alla propria DataRow
                this._objTrasferimentiEventHandler.ColorId.AddEventHandler(new DataRowBase[] {
                            drREDestinazione});
                // Description and code are taken into a new row, or into an existing one when
                // X802_RipCodif is true and the source code is not blank after trimming; for
                // example RipCodif true with a code of spaces keeps the stored values.
                if (((drREDestinazione.RowState == DataRowState.Detached) 
                            || (drREOrigine.X802_RipCodif 
                            && (string.IsNullOrEmpty(drREOrigine.X802_E1Codif.Trim()) == false)))) {
                    drREDestinazione.E1DesAt = drREOrigine.X802_E1DesAt;
                    drREDestinazione.E1Codif = drREOrigine.X802_E1Codif;
                }
                // Disabilito gli eventi
                this._objTrasferimentiEventHandler.ColorId.SuspendHandler = true;
                // ContrMin, E1CauseStu, E2Red and E5Altro are written with the handler suspended.
                drREDestinazione.ContrMin = Tracont.OkBarr(drREOrigine.X802_ContrMin);
                // On an existing row, E1CauseStu is overwritten only when X802_TraStudi is true.
                if (((drREDestinazione.RowState == DataRowState.Detached) 
                            || drREOrigine.X802_TraStudi)) {
                    drREDestinazione.E1CauseStu = Calcoli.ValShort(drREOrigine.X802_E1CauseStu.ToString());
                }
                // Redditi
                drREDestinazione.E2Red = Calcoli.ValLong(drREOrigine.X802_E2Red.ToString());
                drREDestinazione.E5Altro = Calcoli.ValLong(drREOrigine.X802_E5Altro.ToString());
                // The handler is re-enabled here, so the address fields and everything after them
                // are written with ColorId active.
                this._objTrasferimentiEventHandler.ColorId.SuspendHandler = false;
                // Variazione Attività
                if (((drREDestinazione.RowState == DataRowState.Detached) 
                            || drREOrigine.X802_VarAttE)) {
                    // The five activity address fields follow the same new-or-flag rule, gated by
                    // X802_VarAttE.
                    drREDestinazione.CodComAt = drREOrigine.X802_CodComAt;
                    drREDestinazione.ComAt = drREOrigine.X802_ComAt;
                    drREDestinazione.ProAt = drREOrigine.X802_ProAt;
                    drREDestinazione.IndAt = drREOrigine.X802_IndAt;
                    drREDestinazione.CapAt = drREOrigine.X802_CapAt;
                }
                // DatCessAtt is stored as the text returned by Tracont.DateTimeToString, and it is
                // written on every call.
                drREDestinazione.DatCessAtt = Tracont.DateTimeToString(drREOrigine.X802_DatCessAtt);
                // Quadro E - Immobilizz./Maxi amm.
                drREDestinazione.E2AltriComp = Calcoli.ValLong(drREOrigine.X802_E2.ToString());
                drREDestinazione.E3 = Calcoli.ValLong(drREOrigine.X802_E3.ToString());
                drREDestinazione.E4 = Calcoli.ValLong(drREOrigine.X802_E4.ToString());
                // Quadro E - Immobilizz. da clienti
                drREDestinazione.E7QuoteAmm = Calcoli.ValLong(drREOrigine.X802_E7QuoteAmm.ToString());
                drREDestinazione.E7Magg = Calcoli.ValLong(drREOrigine.X802_E7Magg.ToString());
                drREDestinazione.E7Magg_29 = Calcoli.ValLong(drREOrigine.X802_E7Magg_29.ToString());
                drREDestinazione.E8Oneri = Calcoli.ValLong(drREOrigine.X802_E8Oneri.ToString());
                drREDestinazione.E8Magg = Calcoli.ValLong(drREOrigine.X802_E8Magg.ToString());
                drREDestinazione.E8Magg_29 = Calcoli.ValLong(drREOrigine.X802_E8Magg_29.ToString());
                drREDestinazione.E9 = Calcoli.ValLong(drREOrigine.X802_E9.ToString());
                // Quadro E - Altre spese e costi
                drREDestinazione.E10AltreSpe = Calcoli.ValLong(drREOrigine.X802_E10AltreSpe.ToString());
                drREDestinazione.E10DiCuiBeni = Calcoli.ValLong(drREOrigine.X802_E10DiCuiBeni.ToString());
                drREDestinazione.E11 = Calcoli.ValLong(drREOrigine.X802_E11.ToString());
                drREDestinazione.E11CoCoCo = Calcoli.ValLong(drREOrigine.X802_E11CoCoCo.ToString());
                drREDestinazione.E12 = Calcoli.ValLong(drREOrigine.X802_E12.ToString());
                drREDestinazione.E13 = Calcoli.ValLong(drREOrigine.X802_E13.ToString());
                drREDestinazione.E14 = Calcoli.ValLong(drREOrigine.X802_E14.ToString());
                drREDestinazione.E15Altre = Calcoli.ValLong(drREOrigine.X802_E15Altre.ToString());
                drREDestinazione.E15SpeseAdd = Calcoli.ValLong(drREOrigine.X802_E15SpeseAdd.ToString());
                drREDestinazione.E16DiCui = Calcoli.ValLong(drREOrigine.X802_E16DiCui.ToString());
                drREDestinazione.E16Altre = Calcoli.ValLong(drREOrigine.X802_E16Altre.ToString());
                drREDestinazione.E17DiCui = Calcoli.ValLong(drREOrigine.X802_E17DiCui.ToString());
                drREDestinazione.E17AltreSpeForm = Calcoli.ValLong(drREOrigine.X802_E17AltreSpeForm.ToString());
                drREDestinazione.E17Altre = Calcoli.ValLong(drREOrigine.X802_E17Altre.ToString());
                drREDestinazione.E18 = Calcoli.ValLong(drREOrigine.X802_E18.ToString());
                drREDestinazione.E19Div = Calcoli.ValLong(drREOrigine.X802_E19Div.ToString());
                drREDestinazione.E19Costi = Calcoli.ValLong(drREOrigine.X802_E19Costi.ToString());
                drREDestinazione.E19c3 = Calcoli.ValLong(drREOrigine.X802_E19c3.ToString());
                drREDestinazione.E26AltreRit = Calcoli.ValLong(drREOrigine.X802_E26.ToString());
                // X802_C_TipoTras chooses how the C period block is copied. A value of 0 copies
                // nothing and 1 copies only slot 22 into slot 6. A value of 2 handles the five
                // period slots and then slot 6, and any other value copies nothing.
                switch (Calcoli.ValShort(drREOrigine.X802_C_TipoTras.ToString())) {
                    case 0:
                        break;
                    case 1:
                        drREDestinazione.C_Cos5_6 = drREOrigine.X802_C_Cos5_22;
                        drREDestinazione.C_Spe5_6 = drREOrigine.X802_C_Spe5_22;
                        break;
                    case 2:
                        // Source slots 17 to 21 map to target slots 1 to 5. For each slot, GGCalc
                        // 0 copies the source GGPeriodo, GGCalc 1 writes a fixed value only into a
                        // new row, and any other value leaves the target as it is.
                        switch (Calcoli.ValShort(drREOrigine.X802_C_GGCalc_17.ToString())) {
                            case 0:
                                drREDestinazione.C_GGPeriodo_1 = Calcoli.ValShort(drREOrigine.X802_C_GGPeriodo_17);
                                break;
                            case 1:
                                if ((drREDestinazione.RowState == DataRowState.Detached)) {
                                    drREDestinazione.C_GGPeriodo_1 = ((short)(365));
                                }
                                break;
                        }
                        switch (Calcoli.ValShort(drREOrigine.X802_C_GGCalc_18.ToString())) {
                            case 0:
                                drREDestinazione.C_GGPeriodo_2 = Calcoli.ValShort(drREOrigine.X802_C_GGPeriodo_18);
                                break;
                            case 1:
                                if ((drREDestinazione.RowState == DataRowState.Detached)) {
                                    drREDestinazione.C_GGPeriodo_2 = ((short)(365));
                                }
                                break;
                        }
                        switch (Calcoli.ValShort(drREOrigine.X802_C_GGCalc_19.ToString())) {
                            case 0:
                                drREDestinazione.C_GGPeriodo_3 = Calcoli.ValShort(drREOrigine.X802_C_GGPeriodo_19);
                                break;
                            case 1:
                                if ((drREDestinazione.RowState == DataRowState.Detached)) {
                                    // The third slot gets 366, where the other four get 365.
                                    drREDestinazione.C_GGPeriodo_3 = ((short)(366));
                                }
                                break;
                        }
                        switch (Calcoli.ValShort(drREOrigine.X802_C_GGCalc_20.ToString())) {
                            case 0:
                                drREDestinazione.C_GGPeriodo_4 = Calcoli.ValShort(drREOrigine.X802_C_GGPeriodo_20);
                                break;
                            case 1:
                                if ((drREDestinazione.RowState == DataRowState.Detached)) {
                                    drREDestinazione.C_GGPeriodo_4 = ((short)(365));
                                }
                                break;
                        }
                        switch (Calcoli.ValShort(drREOrigine.X802_C_GGCalc_21.ToString())) {
                            case 0:
                                drREDestinazione.C_GGPeriodo_5 = Calcoli.ValShort(drREOrigine.X802_C_GGPeriodo_21);
                                break;
                            case 1:
                                if ((drREDestinazione.RowState == DataRowState.Detached)) {
                                    drREDestinazione.C_GGPeriodo_5 = ((short)(365));
                                }
                                break;
                        }
                        if ((((this._bolFlagConversione == false) 
                                    || this._bolFlagConvDaFileTelem) 
                                    == true)) {
                            // Sovrascrive i dati con quelli presenti nel tracciato
                            drREDestinazione.C_GGPeriodo_1 = Calcoli.ValShort(drREOrigine.X802_C_GGPeriodo_17);
                            drREDestinazione.C_GGPeriodo_2 = Calcoli.ValShort(drREOrigine.X802_C_GGPeriodo_18);
                            drREDestinazione.C_GGPeriodo_3 = Calcoli.ValShort(drREOrigine.X802_C_GGPeriodo_19);
                            drREDestinazione.C_GGPeriodo_4 = Calcoli.ValShort(drREOrigine.X802_C_GGPeriodo_20);
                            drREDestinazione.C_GGPeriodo_5 = Calcoli.ValShort(drREOrigine.X802_C_GGPeriodo_21);
                            drREDestinazione.C_Cos5_1 = drREOrigine.X802_C_Cos5_17;
                            drREDestinazione.C_Cos5_2 = drREOrigine.X802_C_Cos5_18;
                            drREDestinazione.C_Cos5_3 = drREOrigine.X802_C_Cos5_19;
                            drREDestinazione.C_Cos5_4 = drREOrigine.X802_C_Cos5_20;
                            drREDestinazione.C_Cos5_5 = drREOrigine.X802_C_Cos5_21;
                            drREDestinazione.C_Spe5_1 = drREOrigine.X802_C_Spe5_17;
                            drREDestinazione.C_Spe5_2 = drREOrigine.X802_C_Spe5_18;
                            drREDestinazione.C_Spe5_3 = drREOrigine.X802_C_Spe5_19;
                            drREDestinazione.C_Spe5_4 = drREOrigine.X802_C_Spe5_20;
                            drREDestinazione.C_Spe5_5 = drREOrigine.X802_C_Spe5_21;
                        }
                        // Slot 6 is copied from slot 22 on every type 2 transfer, just as in case
                        // 1.
                        drREDestinazione.C_Cos5_6 = drREOrigine.X802_C_Cos5_22;
                        drREDestinazione.C_Spe5_6 = drREOrigine.X802_C_Spe5_22;
                        break;
                }
                // Quadro E - Variazioni IVA
                drREDestinazione.H_ValBeniStr = Calcoli.ValLong(drREOrigine.X802_H_ValBeniStr.ToString());
                drREDestinazione.EsenteIva = Tracont.OkBarr(drREOrigine.X802_EsenteIva);
                // VolAff, AltreOp, Iva and AltraIva keep their stored values when ChkLst_TraIvaYes
                // in the compiled-sections row is "X"; the fields after this block are copied in
                // every case.
                if ((this._drQuadriCompilati740.ChkLst_TraIvaYes != "X")) {
                    drREDestinazione.VolAff = Calcoli.ValLong(drREOrigine.X802_VolAff.ToString());
                    drREDestinazione.AltreOp = Calcoli.ValLong(drREOrigine.X802_AltreOp.ToString());
                    drREDestinazione.Iva = Calcoli.ValLong(drREOrigine.X802_Iva.ToString());
                    drREDestinazione.AltraIva = Calcoli.ValLong(drREOrigine.X802_AltraIva.ToString());
                }
                drREDestinazione.SplitPayment = Calcoli.ValLong(drREOrigine.X802_SplitPayment.ToString());
                drREDestinazione.IvaDiCuiAnniPrec = Calcoli.ValLong(drREOrigine.X802_IvaDiCuiAnniPrec.ToString());
                drREDestinazione.IvaDiCuiAnnoCorr = Calcoli.ValLong(drREOrigine.X802_IvaDiCuiAnnoCorr.ToString());
                drREDestinazione.G17_StudiB = Calcoli.ValLong(drREOrigine.X802_G17_StudiB.ToString());
                drREDestinazione.G19_StudiC = Calcoli.ValLong(drREOrigine.X802_G19_StudiC.ToString());
                // As in the EC transfer, the row is kept only if AreaUpd is true by this point,
                // since this method sets it only to false, on a new row.
                if (drREDestinazione.AreaUpd) {
                    if ((drREDestinazione.RowState == DataRowState.Detached)) {
                        // Aggiungo la riga al DataTable
                        dsREDestinazione._740_015.Add_740_015Row(drREDestinazione);
                    }
                    // Controllo la forzatura di annotazione
                    this._objTrasferimentiEventHandler.ColorId.ControllaForzaturaQuadro(drREDestinazione.ForzaQuadro, dsREDestinazione);
                    // Modifica dell'indicatore di compilazione del quadro
                    this._drQuadriCompilati740.RichE = "X";
                    // RichE belongs to this section only, while CompRedditi and Ricalcola740 are
                    // also raised by the 035 block below and by the EC transfer.
                    this._drQuadriCompilati740.CompRedditi = "X";
                    this._drQuadriCompilati740.Ricalcola740 = "X";
                    // Passaggio del tipo dich di partenza
                    this._shrmTipoDich = this._shrTipoDichiarazione;
                    //DataCheckListContabile del quadro
                    this._WriteChkListContab();
                    //DataCheckListContabile dei frontalini
                    this._AggDatiUltVarQuaRERFRG();
                }
                // Ripristino gli eventi
                this._objTrasferimentiEventHandler.ColorId.RemoveEventHandler(new DataRowBase[] {
                            drREDestinazione});
                // Per Quadro: VO
                ds740_035 dsVODestinazione = new ds740_035();
                ds740_035._740_035Row drVODestinazione = null;
                DataRow[] drsVO;
                // The 035 target is handled whenever the 015 row is open, whether or not that row
                // was stored; _PrepareCondition overwrites the reused condition and filter for the
                // 035 table.
                this._PrepareCondition(dsVODestinazione._740_035.TableName, out objConditions, out strFilter);
                dsVODestinazione = ((ds740_035)(this._objDsContanier.Load(dsVODestinazione, dsVODestinazione._740_035.TableName, objConditions, strFilter, out drsVO, true)));
                if (((drsVO == null) 
                            || (drsVO.Length == 0))) {
                    // A new 035 row is built as the 015 one was, with ChiaveCustom "035" and the
                    // same integer parse of KeyDic.
                    drVODestinazione = dsVODestinazione._740_035.New_740_035Row();
                    drVODestinazione.ChiavePadre = this._drAnagragrafica740.KeyDic;
                    drVODestinazione.ChiaveCustom = "035";
                    drVODestinazione.Sys_NumArc = this._drAnagragrafica740.Sys_NumArc;
                    drVODestinazione.Sys_NumDic = int.Parse(drVODestinazione.ChiavePadre);
                    drVODestinazione.AreaUpd = false;
                }
                else {
                    // Only the first matching 035 row is updated.
                    drVODestinazione = ((ds740_035._740_035Row)(drsVO[0]));
                }
                // Associazione della Chiave al Composite ed alla propria DataRow
                this._objTrasferimentiEventHandler.ColorId.AddEventHandler(new DataRowBase[] {
                            drVODestinazione});
                // Per sezione I
                drVODestinazione.S25_c1Num = Calcoli.ValShort(drREOrigine.X802_S25_c1Num);
                // The Num fields go through ValShort and the Imp fields through ValLong; none of
                // the eight fields is written with the handler suspended.
                drVODestinazione.S25_c2Imp = Calcoli.ValLong(drREOrigine.X802_S25_c2Imp.ToString());
                drVODestinazione.S25_c3Num = Calcoli.ValShort(drREOrigine.X802_S25_c3Num);
                drVODestinazione.S25_c4Imp = Calcoli.ValLong(drREOrigine.X802_S25_c4Imp.ToString());
                // Per sezione II
                drVODestinazione.S26_c1Num = Calcoli.ValShort(drREOrigine.X802_S26_c1Num);
                drVODestinazione.S26_c2Imp = Calcoli.ValLong(drREOrigine.X802_S26_c2Imp.ToString());
                drVODestinazione.S26_c3Num = Calcoli.ValShort(drREOrigine.X802_S26_c3Num);
                drVODestinazione.S26_c4Imp = Calcoli.ValLong(drREOrigine.X802_S26_c4Imp.ToString());
                // Same storing rule as for 015, but it raises RichS instead of RichE and skips
                // _AggDatiUltVarQuaRERFRG.
                if (drVODestinazione.AreaUpd) {
                    if ((drVODestinazione.RowState == DataRowState.Detached)) {
                        // Aggiungo la riga al DataTable
                        dsVODestinazione._740_035.Add_740_035Row(drVODestinazione);
                    }
                    // Controllo la forzatura di annotazione
                    this._objTrasferimentiEventHandler.ColorId.ControllaForzaturaQuadro(drVODestinazione.ForzaQuadro, dsVODestinazione);
                    // Modifica dell'indicatore di compilazione del quadro
                    this._drQuadriCompilati740.RichS = "X";
                    this._drQuadriCompilati740.CompRedditi = "X";
                    this._drQuadriCompilati740.Ricalcola740 = "X";
                    // Passaggio del tipo dich di partenza
                    this._shrmTipoDich = this._shrTipoDichiarazione;
                    //DataCheckListContabile del quadro
                    this._WriteChkListContab();
                }
                // Ripristino gli eventi
                this._objTrasferimentiEventHandler.ColorId.RemoveEventHandler(new DataRowBase[] {
                            drVODestinazione});
                // Written once, after both targets, whether or not either row was stored.
                this._WriteDataChkListContab();
            }
        }
    }
}
