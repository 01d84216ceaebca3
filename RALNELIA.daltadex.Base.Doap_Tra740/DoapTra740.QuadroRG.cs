/*
 * Copies the fields of one dsTmpTraPF.X803RGRow into four tables: _740_044, _740_035, and the
 * _740_315 and _740_244 rows keyed under "044". For each table, MapRgRow loads the matching row
 * through _objDsContanier.Load or builds a detached one keyed from _drAnagragrafica740. It
 * registers the row with _objTrasferimentiEventHandler.ColorId, assigns its fields, and adds it to
 * the table only when AreaUpd is true. Some fields are written with ColorId.SuspendHandler set,
 * and others only on new rows or when a source flag allows it. Each accepted table sets markers on
 * _drQuadriCompilati740 and calls the check-list writers, and a closed 044 row stops all of this.
 */
#region Using directives

using System;
using System.Data;

using Bridator.daltadex.Base.Serv_Persistenza;

using RALNELIA.daltadex.Base.Serv_PerSysTracont;

using RALNELIA.Framework.CS.Base.Serv_Utility;
using Bridator.Framework.Base.Acda_Accesso;
using Bridator.Framework.Base.Serv_DefBase;


#endregion
namespace RALNELIA.daltadex.Base.Doap_Tra740
{
    public partial class DoapTra740
    {
        /// <summary>
        /// Maps one source row in a fixed order, with 740_044 first, because the 740_315 and
        /// 740_244 blocks later add the same dr044 row as their parent when it is still detached.
        /// Every block after the closed check sits inside the else branch opened there, including
        /// the final _WriteDataChkListContab call. So a closed 044 row ends the method before any
        /// field of the four rows is written. The conditions, condition and foundRows locals are
        /// reused and overwritten by each table's lookup.
        /// </summary>
        private void MapRgRow(DataRow dr)
        {
            // The cast throws InvalidCastException unless the caller passes a row of the
            // dsTmpTraPF.X803RGRow type; every value written below is read from this row.
            dsTmpTraPF.X803RGRow drX803RG = (dsTmpTraPF.X803RGRow )dr;
            // Filled by each Load call; null and an empty array both mean no stored row matched,
            // and only the first element is used when several rows match.
            DataRow[] foundRows;

            // Output pair from _PrepareCondition or _PrepareConditionSon, recomputed for each
            // table name and passed unchanged into the matching Load call.
            Conditions conditions;
            string condition;     

              
            //inserimento nuovo record 
            ds740_044 dsds740_044 = new ds740_044();

            // _PrepareCondition is used for the 044 and 035 tables, while the 315 and 244 child
            // tables use _PrepareConditionSon; the Load calls for the first pair pass true as the
            // last argument and those for the child pair pass false.
            this._PrepareCondition(dsds740_044._740_044.TableName, out conditions, out condition);
            // The dataset returned by Load replaces the freshly built instance, so a new row
            // created below is added to the returned dataset's table, not to the object created
            // just above.
            dsds740_044 = ( ds740_044) _objDsContanier.Load(dsds740_044, dsds740_044._740_044.TableName, conditions, condition,
                out foundRows, true);           
            // Holds either the first matching stored row or a new detached row; later blocks test
            // its RowState to tell these two cases apart.
            ds740_044._740_044Row dr044;
            // A new row is built only when the lookup found nothing. It stays detached, belonging
            // to no table, until an Add_740_044Row call, which is why RowState == Detached means
            // "created in this call" throughout the method.
            if (foundRows == null || foundRows.Length == 0){
                dr044 = dsds740_044._740_044.New_740_044Row();
                // ChiavePadre takes the key from _drAnagragrafica740 and ChiaveCustom the fixed
                // "044" code, the same pair the 315 and 244 child rows reference through
                // ChiavePadreDic and ChiavePadreCustom.
                dr044.ChiavePadre = _drAnagragrafica740.KeyDic;
                dr044.ChiaveCustom = "044";
                dr044.Sys_NumArc = _drAnagragrafica740.Sys_NumArc;
                // Int32.Parse needs KeyDic to be a plain integer string: a KeyDic of "1250" gives
                // Sys_NumDic 1250, while a non-numeric key throws FormatException and aborts the
                // whole mapping.
                dr044.Sys_NumDic = Int32.Parse(dr044.ChiavePadre);
                // A new row starts with AreaUpd false, so the AreaUpd test at the end of this
                // block adds it only if the flag has become true by then. Otherwise it stays
                // detached unless an accepted 315 or 244 row adds it later.
                dr044.AreaUpd = false;

            }
            else
                dr044 = ( ds740_044._740_044Row) foundRows[0];
            //blocca la scrittura se il quadro e' gia' stato chiuso
            if (dr044.QuadroChiuso == "X"){
                // Reached when QuadroChiuso holds "X": the method records 14 in
                // _intFlagQuadroChiuso and writes nothing to any of the four rows, since the rest
                // of the method lies in the else branch below.
                this._intFlagQuadroChiuso = 14;

                }
            else{    //imposta il colore
                // Registers dr044 with the ColorId handler before any field is assigned. The
                // matching RemoveEventHandler runs after the AreaUpd test, so every assignment and
                // the conditional add happen between the two calls.
                _objTrasferimentiEventHandler.ColorId.AddEventHandler(dr044);

                //_X444

                if (dr044.RowState == DataRowState.Detached || drX803RG.X803_RipCodif == true && string.IsNullOrEmpty(drX803RG.X803_G1Codif.Trim()) == false){
                    // The condition groups as Detached || (X803_RipCodif && code not blank),
                    // because && binds tighter than ||. A new row always takes G1DesAt and
                    // G1Codif, while a stored row takes them only when X803_RipCodif is true and
                    // the trimmed X803_G1Codif is non-empty. A code made only of spaces therefore
                    // leaves the stored pair untouched.
                    dr044.G1DesAt = drX803RG.X803_G1DesAt;
                    dr044.G1Codif = drX803RG.X803_G1Codif;
                }
        
                //forzo a falso l'evento
                _objTrasferimentiEventHandler.ColorId.SuspendHandler = true;

                //G13
                if (dr044.RowState == DataRowState.Detached || drX803RG.X803_TraStudi == true){
                    // CausaEsclStudi is overwritten on a stored row only when X803_TraStudi is
                    // true, while new rows always take it. The value is turned into text and read
                    // back with Calcoli.ValShort; most amounts below go through the same ToString
                    // step with Calcoli.ValLong.
                    dr044.CausaEsclStudi = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValShort(drX803RG.X803_CausaEsclStudi.ToString());
                }
                //G14
                dr044.RegForfSucc = Tracont.OkBarr(drX803RG.X803_RegForfSucc);
                //ripristino l'evento
                _objTrasferimentiEventHandler.ColorId.SuspendHandler = false;
                //_X447

                //G20
                if (dr044.RowState == DataRowState.Detached){
                    //forzo a falso l'evento
                    _objTrasferimentiEventHandler.ColorId.SuspendHandler = true;
                    //campo non editabile per la dichiarazione di inizio attivita
                    dr044.BarArt = Tracont.OkBarr(drX803RG.X803_BarArt);
                    //ripristino l'evento
                    _objTrasferimentiEventHandler.ColorId.SuspendHandler = false;

                    //G21
                    dr044.AzCong = Tracont.OkBarr(drX803RG.X803_AzCong);

                    //G22  
                    dr044.ImpFam = Tracont.OkBarr(drX803RG.X803_ImpFam);
                }
                
                //G23
                dr044.DatCessAtt = Tracont.DateTimeToString(drX803RG.X803_DatCessAtt);

                // CodCom, ComAt, ProAt, IndAt and CapAt are replaced as a group: always on a new
                // row, and on a stored row only when X803_VarAttG is true, so this block never
                // writes only part of a stored address. Just above, BarArt, AzCong and ImpFam are
                // set only on a new row, while DatCessAtt is rewritten on every run through
                // Tracont.DateTimeToString.
                if (dr044.RowState == DataRowState.Detached || drX803RG.X803_VarAttG == true){
                    //G17    
                    dr044.CodCom = drX803RG.X803_CodCom;
                    dr044.ComAt = drX803RG.X803_ComAt;
                    dr044.ProAt = drX803RG.X803_ProAt;
                    dr044.IndAt = drX803RG.X803_IndAt;
                    dr044.CapAt = drX803RG.X803_CapAt;
                }
                //_X452
                //forzo a falso l'evento
                _objTrasferimentiEventHandler.ColorId.SuspendHandler = true;

                //G24 - Forfettaria
                dr044.RicArt85_FlagDed = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValShort(drX803RG.X803_RicArt85_FlagDed.ToString());
                // RicArt85_FlagDed, this field and everything down to SpeTrasCorr run with
                // SuspendHandler set to true. The flag goes back to false before RicArt85_DedForf,
                // so the related RicArt85_DedForf and RicArt85_c2 further down are written with it
                // false.
                dr044.RicArt85_c1 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_RicArt85_c1.ToString());

                //G26
                dr044.RicAltro = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_RicAltro.ToString());

                //G27
                dr044.PlusvRamoAz_c1 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_PlusvRamoAz_c1.ToString());

                //G25
                dr044.CompPosDivAltriPF = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_CompPosDivAltriPF.ToString());
                
                //versione 2007
                //G28
                dr044.RedditoDaTrust = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_RedditoDaTrust.ToString());
                //nuovo rigo
                dr044.RecRetiImprese = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_RecRetiImprese.ToString());
            
            
                //riga54
                dr044.VarAumVal12 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_VarAumVal12.ToString());
                // Each VarAumVal column is copied from the source column with the same suffix.
                // Nothing here maps fields by name, so a column added on either side needs its own
                // assignment.
                dr044.VarAumVal13 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_VarAumVal13.ToString());
                dr044.VarAumVal14 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_VarAumVal14.ToString());
                dr044.VarAumVal15 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_VarAumVal15.ToString());
                //G69
                dr044.SpeTrasCorr = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_SpeTrasCorr.ToString());
                //ripristino l'evento
                _objTrasferimentiEventHandler.ColorId.SuspendHandler = false;

                //G24 - analitica
                dr044.RicArt85_DedForf = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_RicArt85_DedForf.ToString());

                //G26 
                dr044.RicaviAggio = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_RicaviAggio.ToString());

                //G24
                dr044.RicArt85_c2 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_RicArt85_c2.ToString());

                //G26 
                dr044.AltriRicavi = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_AltriRicavi.ToString());

                //G27
                dr044.PlusvCessPartecip = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_PlusvCessPartecip.ToString());

                //G28 
                dr044.AltriRicArt85c1 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_AltriRicArt85c1.ToString());
            
                //verione 2007
                //G29
                dr044.IncrLavInterni = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_IncrLavInterni.ToString());
                //nuovo rigo
                dr044.UtPerdLeaseBack = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_UtPerdLeaseBack.ToString());
            
                //G30
                dr044.PlusvPartImp = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_PlusvPartImp.ToString());

                //G31
                dr044.AltriCompPos = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_AltriCompPos.ToString());
                //G75
                dr044.VarAumVal01 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_VarAumVal01.ToString());

                //G78
                dr044.VarAumVal04 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_VarAumVal04.ToString());
                // VarAumVal01, 04 and 06 are written with SuspendHandler false.
                // PlusvResidenzaEstero just below is written with it true and, on a stored row,
                // only when X803_TraPlusv is true.
                dr044.VarAumVal06 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_VarAumVal06.ToString());

                //forzo a falso l'evento
                _objTrasferimentiEventHandler.ColorId.SuspendHandler = true;
                //G85
                if (dr044.RowState == DataRowState.Detached || drX803RG.X803_TraPlusv == true)
                    dr044.PlusvResidenzaEstero = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_PlusvResidenzaEstero.ToString());

                //ripristino l'evento
                _objTrasferimentiEventHandler.ColorId.SuspendHandler = false;

                // After SuspendHandler is reset to false, this group of VarAumVal fields is
                // written with it false and overwritten on every run, on new and stored rows
                // alike.
                dr044.VarAumVal20 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_VarAumVal20.ToString());
                dr044.VarAumVal21 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_VarAumVal21.ToString());
                dr044.VarAumVal22 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_VarAumVal22.ToString());
                dr044.VarAumVal24 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_VarAumVal24.ToString());
                dr044.VarAumVal25 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_VarAumVal25.ToString());
            
                //riga98
                dr044.EsistInizialiArt92 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_EsistInizialiArt92.ToString());
                dr044.EsistInizialiArt93 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_EsistInizialiArt93.ToString());
                dr044.EsistInizialiArt94 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_EsistInizialiArt94.ToString());
                dr044.CostiMatPrime = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_CostiMatPrime.ToString());
                //riga03
                dr044.CostiAggFisso = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_CostiAggFisso.ToString());
                dr044.CostiAggDistr = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_CostiAggDistr.ToString());
                dr044.CostiDistr = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_CostiDistr.ToString());
                dr044.CompNoAff = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_CompNoAff.ToString());
                dr044.CompNoAffNoAmm = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_CompNoAffNoAmm.ToString());
                dr044.FondiPrev = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_FondiPrev.ToString());
                dr044.AltreSpLavDip = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_AltreSpLavDip.ToString());
                dr044.DedComplessiva = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_DedComplessiva.ToString());
                // FlagDedArt95c4 is derived from the raw source amount, not the converted one: an
                // X803_DedComplessiva of 1500 gives flag 1, and 0 gives flag 0. Unlike
                // FlagDedArt66c5 and FlagDedRegione further down, this flag is also reset to 0 on
                // a stored row.
                if (drX803RG.X803_DedComplessiva != 0)
                    dr044.FlagDedArt95c4 = 1;
                else
                    dr044.FlagDedArt95c4 = 0;

                dr044.G15DiCuiProf = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_G15DiCuiProf.ToString());
                dr044.G15CoCoCo = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_G15CoCoCo.ToString());
                dr044.UtiliAssociati = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_UtiliAssociati.ToString());
            
                //riga 110
                dr044.QuoteAmmortamento = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_QuoteAmmortamento.ToString());
                dr044.AmmBeniMobili = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_AmmBeniMobili.ToString());
                dr044.BeniNoSupEuro516 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_BeniNoSupEuro516.ToString());
                dr044.CanoniLocFinanziaria = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_CanoniLocFinanziaria.ToString());

                //forzo a falso l'evento
                _objTrasferimentiEventHandler.ColorId.SuspendHandler = true;
                //G37
                dr044.NumAutoMoto = Calcoli.ValShort(drX803RG.X803_NumAutoMoto);
                //ripristino l'evento
                _objTrasferimentiEventHandler.ColorId.SuspendHandler = false;

                //G38
                dr044.CostiGodiTerzi = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_CostiGodiTerzi.ToString());
                dr044.CanoniImmobili = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_CanoniImmobili.ToString());
                dr044.BeniLocNoFin = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_BeniLocNoFin.ToString());
                dr044.MinusvOrd = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_MinusvOrd.ToString());
            
                //verione 2007
                //G36
                dr044.MinusvCessPart = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_MinusvCessPart.ToString());
                // FlagDedArt66c5 and DedForfAut change only when X803_DedForfAut is nonzero. With
                // 0, a stored row keeps both earlier values and a new row leaves them unassigned.
                // The flag is set while SuspendHandler is true, but the amount is written after
                // the reset to false.
                if (drX803RG.X803_DedForfAut != 0){
                    _objTrasferimentiEventHandler.ColorId.SuspendHandler = true;
                    dr044.FlagDedArt66c5 = 1;
                    _objTrasferimentiEventHandler.ColorId.SuspendHandler = false;

                    dr044.DedForfAut = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_DedForfAut.ToString());     
                }

                // Same pattern for the regional pair: FlagDedRegione becomes 1 and DedAutoRegione
                // is copied only for a nonzero X803_DedAutoRegione, so an amount of 0 never clears
                // a stored value.
                if (drX803RG.X803_DedAutoRegione != 0){
                    _objTrasferimentiEventHandler.ColorId.SuspendHandler = true;
                    dr044.FlagDedRegione = 1;
                    _objTrasferimentiEventHandler.ColorId.SuspendHandler = false;

                    dr044.DedAutoRegione = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_DedAutoRegione.ToString());
                }

                //riga148
                dr044.SpeRappDed100 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_SpeRappDed100.ToString());
                dr044.SpeDedParziale = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_SpeDedParziale.ToString());

                //verione 2007
                //G39

                dr044.RicVendPrest = drX803RG.X803_RicVendPrest;
                // RicVendPrest and AltriRicProv are assigned straight from the source with no
                // Calcoli conversion, so the source and target columns must stay of compatible
                // types for this to compile.
                dr044.AltriRicProv = drX803RG.X803_AltriRicProv;

                dr044.SpeAlb = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_SpeAlb.ToString());
                dr044.SpManutDedEs = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_SpManutDedEs.ToString());

                //nuovo rigo
                dr044.ManFabImmob= RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_ManFabImmob.ToString());

                //riga 180
                dr044.SpAcqServizi = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_SpAcqServizi.ToString());
                dr044.AltriCostiServ = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_AltriCostiServ.ToString());
                dr044.CostiGodBeniTerzi = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_CostiGodBeniTerzi.ToString());
                dr044.ContributiSoloLav = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_ContributiSoloLav.ToString());
                dr044.AmmCostiPlur = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_AmmCostiPlur.ToString());

                dr044.AccOneriDiv = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_AccOneriDiv.ToString());
                //verione 2007
                //G52
                dr044.UtiPerdCambiDed = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_UtiPerdCambiDed.ToString());
                //nuovo rigo
                dr044.PerdCreditiDed = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_PerdCreditiDed.ToString());
            
                dr044.RivGiornaliCanc = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_RivGiornaliCanc.ToString());
            
                //riga197            
                dr044.SpPromozionali = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_SpPromozionali.ToString());

                dr044.CompNegTrasf = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_CompNegTrasf.ToString());

                dr044.MinConvProd = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_MinConvProd.ToString());

                dr044.ImposteTasse = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_ImposteTasse.ToString());

                dr044.OneriDivGest = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_OneriDivGest.ToString());

                dr044.AltriCompNeg = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_AltriCompNeg.ToString());
                //G79
                dr044.VarDimVal04 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_VarDimVal04.ToString());
                dr044.VarDimVal06 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_VarDimVal06.ToString());
                dr044.ImuDed = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_ImuDed.ToString());

                // VarDimVal27 onward are written with SuspendHandler false, while VarDimVal02, 12,
                // 20, 22 and 26 further down are written with it true.
                dr044.VarDimVal27 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_VarDimVal27.ToString());
                dr044.VarDimVal28 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_VarDimVal28.ToString());
                dr044.VarDimVal29 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_VarDimVal29.ToString());
                dr044.VarDimVal30 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_VarDimVal30.ToString());
                dr044.VarDimVal34 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_VarDimVal34.ToString());
                dr044.VarDimVal35 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_VarDimVal35.ToString());
                dr044.VarDimVal36 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_VarDimVal36.ToString());
                dr044.VarDimVal37 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_VarDimVal37.ToString());
                dr044.VarDimVal38 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_VarDimVal38.ToString());
                dr044.VarDimVal41 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_VarDimVal41.ToString());
                dr044.VarDimVal42 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_VarDimVal42.ToString());
                dr044.VarDimVal43 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_VarDimVal43.ToString());
                dr044.VarDimVal44 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_VarDimVal44.ToString());
                dr044.VarDimVal45 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_VarDimVal45.ToString());
                dr044.VarDimVal46 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_VarDimVal46.ToString());
                dr044.VarDimVal47 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_VarDimVal47.ToString());

                //riga247
                dr044.BonusCap = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_BonusCap.ToString());
                dr044.PatentBox_c2 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_PatentBox_c2.ToString());
                
                //menu a discesa
                dr044.Documentazione = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_Documentazione.ToString());

                dr044.EsNaviPescaC3 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_EsNaviPescaC3.ToString());
                dr044.NaviRegrInt = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_NaviRegrInt.ToString());
                
                //forzo a falso l'evento
                _objTrasferimentiEventHandler.ColorId.SuspendHandler = true;

                //G40
                dr044.AltreSpPiuEsDed = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_AltreSpPiuEsDed.ToString());
                // From AltreSpPiuEsDed down to ProvEse_c1, every field is written with
                // SuspendHandler true, including the ReddPart_c1 and PerdPart_c1 pair; the reset
                // to false follows ProvEse_c1.
                dr044.AltreSpDedRicavi = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_AltreSpDedRicavi.ToString());
                dr044.CompNegDivAltriPF = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_CompNegDivAltriPF.ToString());
                dr044.VarDimVal02 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_VarDimVal02.ToString());
                dr044.VarDimVal12 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_VarDimVal12.ToString());
                dr044.VarDimVal20 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_VarDimVal20.ToString());
                dr044.VarDimVal22 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_VarDimVal22.ToString());
                dr044.VarDimVal26 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_VarDimVal26.ToString());
                dr044.ReddPart_c1 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_ReddPart_c1.ToString());
                dr044.PerdPart_c1 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_PerdPart_c1.ToString());
                dr044.ProvEse_c1 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_ProvEse_c1.ToString());
                //ripristino l'evento
                _objTrasferimentiEventHandler.ColorId.SuspendHandler = false;
        
                //verione 2007
                //riga534
                dr044.PlusvAziendaTit = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_PlusvAziendaTit.ToString());
                //riga547
                dr044.AV_RitC1 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_AV_RitC1.ToString());
                //riga899
                dr044.InsusRimanenze = RALNELIA.Framework.CS.Base.Serv_Utility.Tracont.OkBarr(drX803RG.X803_InsusRimanenze);
                // InsusRimanenze just above goes through Tracont.OkBarr, like RegForfSucc and
                // BarArt, while the RimFinali amounts here go through ToString and
                // Calcoli.ValLong.
                dr044.RimFinaliArt92 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_RimFinaliArt92.ToString());
                dr044.RimFinaliArt93 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_RimFinaliArt93.ToString());
                dr044.RimFinaliArt94 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_RimFinaliArt94.ToString());
                dr044.RimFinAggi = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_RimFinAggi.ToString());;

                //forzo a falso l'evento
                _objTrasferimentiEventHandler.ColorId.SuspendHandler = true;
                //riga 910
                dr044.AV_CreFondC1 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_AV_CreFondC1.ToString());
                // The AV_ credit fields, G35c5Man and the SpNewCost pair below are all written
                // with SuspendHandler true, which is reset only after SpNewCostEsCorr.
                dr044.AV_CreEsteroC1 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_AV_CreEsteroC1.ToString());
                dr044.AV_CreAltriC1 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_AV_CreAltriC1.ToString());
                //riga 775
                dr044.G35c5Man = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_G35c5Man.ToString());
                dr044.AV_EccTrasC1 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_AV_EccTrasC1.ToString());
                dr044.AV_AccTrasC1 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_AV_AccTrasC1.ToString());
                dr044.AV_ImpEstereC1 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_AV_ImpEstereC1.ToString());

                //riga1006
                if (_bolFlagConversione == false)
                    dr044.SpNewCostEsPrec = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_SpNewCostEsPrec.ToString());
                // SpNewCostEsPrec above is copied only while _bolFlagConversione is false, so with
                // the flag true a stored value is kept; SpNewCostEsCorr is copied in both cases.
                dr044.SpNewCostEsCorr = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_SpNewCostEsCorr.ToString());

                //ripristino l'evento
                _objTrasferimentiEventHandler.ColorId.SuspendHandler = false;



                // When AreaUpd is false, nothing below runs. A stored row keeps the values just
                // assigned, but Provenienza, the markers and the check-list writers are skipped. A
                // new row stays detached unless the 315 or 244 block adds it.
                if (dr044.AreaUpd == true){
                    // Sets Provenienza to the ftp member of ds740_044.Provenienza, cast to short
                    // for the column; only the 044 row gets this value in this method.
                    dr044.Provenienza = (short)ds740_044.Provenienza.ftp;
                    // The Detached test keeps a stored row, which already belongs to the table,
                    // from being added again; DataRowCollection.Add throws for a row that already
                    // belongs to a table.
                    if (dr044.RowState == DataRowState.Detached)
                        dsds740_044._740_044.Add_740_044Row(dr044);

                    // Called after the add, so a new row is already part of dsds740_044 when the
                    // dataset is passed along with the row's ForzaQuadro value.
                    _objTrasferimentiEventHandler.ColorId.ControllaForzaturaQuadro(dr044.ForzaQuadro, dsds740_044);

                    // Sets RichG, CompRedditi and Ricalcola740 on _drQuadriCompilati740 to "X";
                    // the 315 and 244 blocks set the same three, while the 035 block sets RichS
                    // instead of RichG.
                    _drQuadriCompilati740.RichG = "X";
                    _drQuadriCompilati740.CompRedditi = "X";
                    _drQuadriCompilati740.Ricalcola740 = "X";
                    // _shrmTipoDich is copied from _shrTipoDichiarazione right before every
                    // _WriteChkListContab call in this method. That call can run up to four times
                    // per mapping, once per accepted table.
                    _shrmTipoDich = _shrTipoDichiarazione;
                    _WriteChkListContab();

                    //aggiorna la data dell'ultima variazione quadri RE,RF,RG
                    _AggDatiUltVarQuaRERFRG();
                }
                // Unregisters dr044 whether or not it was stored. The 315 and 244 blocks may still
                // set its AreaUpd and add it after this call.
                _objTrasferimentiEventHandler.ColorId.RemoveEventHandler(dr044);


            #region NResidenti
            //inserimento nuovo record 
            ds740_035 dsds740_035 = new ds740_035();


            // The 035 table has no QuadroChiuso check of its own; it is processed whenever the 044
            // row was not closed.
            this._PrepareCondition(dsds740_035._740_035.TableName, out conditions, out condition);
            // As with the 044 table, the dataset returned by Load replaces the new instance, and a
            // new row is added to that returned dataset.
            dsds740_035 = ( ds740_035) _objDsContanier.Load(dsds740_035, dsds740_035._740_035.TableName, conditions, condition,
                out foundRows, true);           
            ds740_035._740_035Row dr035;
            // A new 035 row gets the same key fields as a new 044 row, with ChiaveCustom "035",
            // and Int32.Parse again throws if KeyDic is not numeric.
            if (foundRows == null || foundRows.Length == 0){
                dr035 = dsds740_035._740_035.New_740_035Row();
                dr035.ChiavePadre = _drAnagragrafica740.KeyDic;
                dr035.ChiaveCustom = "035";
                dr035.Sys_NumArc = _drAnagragrafica740.Sys_NumArc;
                dr035.Sys_NumDic = Int32.Parse(dr035.ChiavePadre);
                dr035.AreaUpd = false;

            }
            else
                dr035 = ( ds740_035._740_035Row) foundRows[0];

            //imposta il colore
            _objTrasferimentiEventHandler.ColorId.AddEventHandler(dr035);

            //campo X153
            dr035.S25_c1Num = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValShort(drX803RG.X803_S25_c1Num);
            // The count fields S25_c1Num, S25_c3Num, S26_c1Num and S26_c3Num go to
            // Calcoli.ValShort without a ToString step, while the amounts between them use
            // ToString and Calcoli.ValLong.
            dr035.S25_c2Imp = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_S25_c2Imp.ToString());
            dr035.S25_c3Num = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValShort(drX803RG.X803_S25_c3Num);
            dr035.S25_c4Imp = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_S25_c4Imp.ToString());
            //campo X157
            dr035.S26_c1Num = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValShort(drX803RG.X803_S26_c1Num);
            dr035.S26_c2Imp = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_S26_c2Imp.ToString());
            dr035.S26_c3Num = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValShort(drX803RG.X803_S26_c3Num);
            dr035.S26_c4Imp = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_S26_c4Imp.ToString());
                
            //forzo a falso l'evento
            _objTrasferimentiEventHandler.ColorId.SuspendHandler = true;          
                //riga168
                dr035.S32PossessoDoc = RALNELIA.Framework.CS.Base.Serv_Utility.Tracont.OkBarr(drX803RG.X803_S32PossessoDoc);
                // S32PossessoDoc just above and the amounts down to S40TotRit are written with
                // SuspendHandler true, reset to false after S40TotRit.
                dr035.S32CompPositivi = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_S32CompPositivi.ToString());
                dr035.S32CompNegativi = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_S32CompNegativi.ToString());
                dr035.S40TotRit = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_S40TotRit.ToString());
            //ripristino l'evento
            _objTrasferimentiEventHandler.ColorId.SuspendHandler = false;

            

            //X99
            dr035.S118_c2Minusv = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_S118_c2Minusv.ToString());
            //X140
            dr035.S119_c2Minusv = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_S119_c2Minusv.ToString());
            // S118_c2Minusv and the S119 fields are written with SuspendHandler false and
            // overwritten on every run, on both new and stored rows.
            dr035.S119_c4Minusv = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_S119_c4Minusv.ToString());
            dr035.S119_c5Divid = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_S119_c5Divid.ToString());

            
            //X168
            if (dr035.RowState == DataRowState.Detached || drX803RG.X803_TraVariazione == true){
                //forzo a falso l'evento
                _objTrasferimentiEventHandler.ColorId.SuspendHandler = true;
                // S120VarCritVal is written with SuspendHandler true, always on a new row and on a
                // stored row only when X803_TraVariazione is true.
                dr035.S120VarCritVal = RALNELIA.Framework.CS.Base.Serv_Utility.Tracont.OkBarr(drX803RG.X803_S120VarCritVal);
                //ripristino l'evento
                _objTrasferimentiEventHandler.ColorId.SuspendHandler = false;
            }
            // Follows the 044 acceptance step without the Provenienza assignment or the
            // _AggDatiUltVarQuaRERFRG call, and marks RichS rather than RichG.
            if (dr035.AreaUpd == true){
                if (dr035.RowState == DataRowState.Detached)
                    dsds740_035._740_035.Add_740_035Row(dr035);

                _objTrasferimentiEventHandler.ColorId.ControllaForzaturaQuadro(dr035.ForzaQuadro, dsds740_035);

                _drQuadriCompilati740.RichS = "X";
                _drQuadriCompilati740.CompRedditi = "X";
                _drQuadriCompilati740.Ricalcola740 = "X";
                _shrmTipoDich = _shrTipoDichiarazione;
                _WriteChkListContab();
            }
            // Unregisters dr035 after the acceptance test, pairing with the AddEventHandler call
            // made before its first assignment.
            _objTrasferimentiEventHandler.ColorId.RemoveEventHandler(dr035);

            #endregion

            #region G45

            //inserimento nuovo record 
            ds740_315 dsds740_315 = new ds740_315();


            // The 315 row is looked up with _PrepareConditionSon. A new one is keyed by
            // ChiavePadreDic plus ChiavePadreCustom "044", linking it to the 044 row with the same
            // KeyDic.
            this._PrepareConditionSon(dsds740_315._740_315.TableName, out conditions, out condition);
            dsds740_315 = ( ds740_315) _objDsContanier.Load(dsds740_315, dsds740_315._740_315.TableName, conditions, condition,
                out foundRows, false);           
            ds740_315._740_315Row dr315;
            if (foundRows == null || foundRows.Length == 0){
                dr315 = dsds740_315._740_315.New_740_315Row();
                dr315.ChiavePadreDic = _drAnagragrafica740.KeyDic;
                dr315.ChiavePadreCustom = "044";
                dr315.ChiaveCustom = "315";
                dr315.Sys_NumArc = _drAnagragrafica740.Sys_NumArc;
                // Sys_NumDic is parsed from ChiavePadreDic, which holds the same KeyDic value used
                // for the 044 row, so the same FormatException case applies.
                dr315.Sys_NumDic = Int32.Parse(dr315.ChiavePadreDic);
                dr315.AreaUpd = false;

            }
            else
                dr315 = ( ds740_315._740_315Row) foundRows[0];

            //imposta il colore
            _objTrasferimentiEventHandler.ColorId.AddEventHandler(dr315);
            //campo X841 - G45
            dr315.TotaleErog = drX803RG.X803_TotaleErog;
            // TotaleErog above and every ErogLib field are assigned straight from the source
            // columns, with no Calcoli conversion and no RowState or flag condition, so each run
            // overwrites them.
            dr315.ErogLibLettA = drX803RG.X803_ErogLibLettA;
            dr315.ErogLibLettB = drX803RG.X803_ErogLibLettB;
            dr315.ErogLibLettD = drX803RG.X803_ErogLibLettD;
            dr315.ErogLibLettG = drX803RG.X803_ErogLibLettG;
            dr315.ErogLibLettH = drX803RG.X803_ErogLibLettH;
            dr315.ErogLibLettO = drX803RG.X803_ErogLibLettO;
            dr315.ErogLibLettO_ter = drX803RG.X803_ErogLibLettO_ter;
            dr315.ErogLibLettDed = drX803RG.X803_ErogLibLettDed;

            // Accepting a 315 row can also store its parent. If dr044 is still detached because
            // its own AreaUpd test failed, the block below sets its AreaUpd to true and adds it.
            // After this block an accepted 315 row always has its 044 parent in dsds740_044.
            if (dr315.AreaUpd == true){
                if (dr315.RowState == DataRowState.Detached)
                    dsds740_315._740_315.Add_740_315Row(dr315);

                _objTrasferimentiEventHandler.ColorId.ControllaForzaturaQuadro(dr315.ForzaQuadro, dsds740_315);
                //l'erogazione liberalita' aggiorna anche il 044
                if (dr044.RowState == DataRowState.Detached){
                    // Once dr044 is added here it is no longer detached, so the same test in the
                    // 244 block does not try to add it a second time.
                    dr044.AreaUpd = true;
                    dsds740_044._740_044.Add_740_044Row(dr044);
                }
                // Same three markers as for the 044 row, since the 315 row is keyed under "044".
                _drQuadriCompilati740.RichG = "X";
                _drQuadriCompilati740.CompRedditi = "X";
                _drQuadriCompilati740.Ricalcola740 = "X";
                _shrmTipoDich = _shrTipoDichiarazione;
                _WriteChkListContab();

                //aggiorna la data dell'ultima variazione quadri RE,RF,RG
                _AggDatiUltVarQuaRERFRG();
            }
            // Unregisters dr315 after its acceptance test, whether or not the row was added.
            _objTrasferimentiEventHandler.ColorId.RemoveEventHandler(dr315);

            #endregion

            #region G34

            //inserimento nuovo record 
            ds740_244 dsds740_244 = new ds740_244();


            // The 244 row is found and, if missing, keyed exactly like the 315 row under the "044"
            // parent, with ChiaveCustom "244".
            this._PrepareConditionSon(dsds740_244._740_244.TableName, out conditions, out condition);
            dsds740_244 = ( ds740_244) _objDsContanier.Load(dsds740_244, dsds740_244._740_244.TableName, conditions, condition,
                out foundRows, false);           
            ds740_244._740_244Row dr244;
            if (foundRows == null || foundRows.Length == 0){
                dr244 = dsds740_244._740_244.New_740_244Row();
                dr244.ChiavePadreDic = _drAnagragrafica740.KeyDic;
                dr244.ChiavePadreCustom = "044";
                dr244.ChiaveCustom = "244";
                dr244.Sys_NumArc = _drAnagragrafica740.Sys_NumArc;
                dr244.Sys_NumDic = Int32.Parse(dr244.ChiavePadreDic);
                dr244.AreaUpd = false;

            }
            else
                dr244 = ( ds740_244._740_244Row) foundRows[0];


            //imposta il colore
            _objTrasferimentiEventHandler.ColorId.AddEventHandler(dr244);
            //G34A
            dr244.EsIniOpere = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_EsIniOpere.ToString());
            // EsIniOpere above through AltriBeniStrum are long amounts copied on every run;
            // EsenteIva below goes through Tracont.OkBarr.
            dr244.EsistenzeIniAggi = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_EsistenzeIniAggi.ToString());
            dr244.EsIniMerci_Tot = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_EsIniMerci_Tot.ToString());
            dr244.BeniLocFin = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_BeniLocFin.ToString());
            dr244.AltriBeniStrum = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_AltriBeniStrum.ToString());
            dr244.EsenteIva = RALNELIA.Framework.CS.Base.Serv_Utility.Tracont.OkBarr(drX803RG.X803_EsenteIva);
            // VolAff, AltreOp, Iva and AltraIva are copied only when ChkLst_TraIvaYes on
            // _drQuadriCompilati740 is anything other than "X". When it holds "X", a stored row
            // keeps its four values and a new row leaves them unassigned.
            if (_drQuadriCompilati740.ChkLst_TraIvaYes != "X"){
                dr244.VolAff = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_VolAff.ToString());
                dr244.AltreOp = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_AltreOp.ToString());
                dr244.Iva = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_Iva.ToString());
                dr244.AltraIva = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_AltraIva.ToString());
            }
            // SplitPayment and the fields after it are outside that condition and are rewritten on
            // every run.
            dr244.SplitPayment = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_SplitPayment.ToString());
            dr244.IvaDiCuiAnniPrec = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_IvaDiCuiAnniPrec.ToString());
            dr244.IvaDiCuiAnnoCorr = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_IvaDiCuiAnnoCorr.ToString());
            dr244.IvaIntrattenimento = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_IvaIntrattenimento.ToString());
            dr244.F32_StudiB = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_F32_StudiB.ToString());
            dr244.F35_StudiC = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_F35_StudiC.ToString());
            dr244.FlagComp = RALNELIA.Framework.CS.Base.Serv_Utility.Tracont.OkBarr(drX803RG.X803_FlagComp);
            // CompPosZ901 through CompPosZ904 are four separate columns, each filled from the
            // source column with the same name suffix.
            dr244.CompPosZ901 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_CompPosZ901.ToString());
            dr244.CompPosZ902 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_CompPosZ902.ToString());
            dr244.CompPosZ903 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_CompPosZ903.ToString());
            dr244.CompPosZ904 = RALNELIA.Framework.CS.Base.Serv_Utility.Calcoli.ValLong(drX803RG.X803_CompPosZ904.ToString());


            // Same acceptance pattern as the 315 block, including the parent check for dr044, with
            // the lookup of the forcing value taken from a different column.
            if (dr244.AreaUpd == true){
                if (dr244.RowState == DataRowState.Detached)
                    dsds740_244._740_244.Add_740_244Row(dr244);

                // ControllaForzaturaQuadro receives ForzaDati here, not the ForzaQuadro column
                // passed for the other three tables.
                _objTrasferimentiEventHandler.ColorId.ControllaForzaturaQuadro(dr244.ForzaDati, dsds740_244);

                //modificato da quadro X444
                if (dr044.RowState == DataRowState.Detached){
                    // Reached only if neither the 044 test nor the 315 block stored dr044. It is
                    // then added with AreaUpd true, so an accepted 244 row also gets its parent.
                    dr044.AreaUpd = true;
                    dsds740_044._740_044.Add_740_044Row(dr044);
                }
                _drQuadriCompilati740.RichG = "X";
                _drQuadriCompilati740.CompRedditi = "X";
                _drQuadriCompilati740.Ricalcola740 = "X";
                _shrmTipoDich = _shrTipoDichiarazione;
                // _WriteChkListContab, and _AggDatiUltVarQuaRERFRG just below, can each run more
                // than once in a single call, once per accepted table.
                _WriteChkListContab();

                //aggiorna la data dell'ultima variazione quadri RE,RF,RG
                _AggDatiUltVarQuaRERFRG();
            }
            // After this last RemoveEventHandler, the method ends with one _WriteDataChkListContab
            // call, still inside the else of the closed check. It runs once per mapping of a
            // non-closed row, whether or not any table was accepted.
            _objTrasferimentiEventHandler.ColorId.RemoveEventHandler(dr244);
            #endregion



            

            //aggiorna la data della chk list contabilita'
            this._WriteDataChkListContab();           
            }
}
	}
}
