/*
 * Copies LM, RS and RX data from temporary transfer rows of dsTmpTraPF into the 740 declaration
 * tables. Each section loads the stored row for the current declaration through _objDsContanier,
 * or builds a new detached row holding the key fields, then assigns the values. Some fields are
 * written only on a new row, or when a re-import flag on the source is set. A row is added to its
 * table, and the _drQuadriCompilati740 flags are set, only when its AreaUpd is true after the
 * assignments. Saving a child row also adds its parent if the parent is still detached.
 */
using RALNELIA.Framework.CS.Base.Serv_Utility;
using RALNELIA.daltadex.Base.Serv_PerSysTracont;
using Bridator.daltadex.Base.Serv_Persistenza;
using Bridator.Framework.Base.Pres_Utenti;
using Bridator.Framework.Base.Serv_DefBase;
using Bridator.Framework.Base.Serv_Utility.Style;
using System;
using System.Data;

namespace RALNELIA.daltadex.Base.Doap_Tra740 {
    /// <summary>
    /// Classe di DOAP740 per effettuare la lettura/scrittura dei dati da CST.
    /// </summary>
    public partial class DoapTra740 {

        #region _QuaLM
        /// <summary>
        /// Fills tables 058 and its child 160 from an X815LM row, then table 035, and finally calls
        /// _WriteDataChkListContab once.
        /// </summary>
        private void _QuaLM(DataRow dr) {
            Conditions objBAcond;
            string strQuery4Ds;

            dsTmpTraPF.X815LMRow objLM = (dsTmpTraPF.X815LMRow)dr;

            #region LM

            #region 058

            ds740_058 ds058 = new ds740_058();
            ds740_058._740_058Row dr058;
            DataRow[] drA058;

            _PrepareCondition(ds058._740_058.TableName, out objBAcond, out strQuery4Ds);
            ds058 = (ds740_058)_objDsContanier.Load(ds058, ds058._740_058.TableName, objBAcond, strQuery4Ds, out drA058, true);

            // When no row is stored, a new row keyed by KeyDic and Sys_NumArc is created but left
            // detached; it is added later only if AreaUpd is true. Sys_NumDic is KeyDic parsed as
            // an int, so a non-numeric key throws FormatException.
            if (drA058 == null || drA058.Length == 0) {
                dr058 = ds058._740_058.New_740_058Row();
                dr058.ChiavePadre = _drAnagragrafica740.KeyDic;
                dr058.ChiaveCustom = "058";
                dr058.Sys_NumArc = _drAnagragrafica740.Sys_NumArc;
                dr058.Sys_NumDic = int.Parse(dr058.ChiavePadre);
                dr058.AreaUpd = false;
            } else
                dr058 = (ds740_058._740_058Row)drA058[0];

            // A detached row is a new one, so Impresa and Autonomo are set only on creation and
            // are kept on stored rows.
            if (dr058.RowState == DataRowState.Detached) {
                dr058.Impresa = objLM.X815_Impresa.OkBarr();
                dr058.Autonomo = objLM.X815_Autonomo.OkBarr();
            }
            // The handlers are attached before the writes and removed after the save block, so
            // every assignment in between goes through ColorId unless SuspendHandler is true.
            _objTrasferimentiEventHandler.ColorId.AddEventHandler(dr058);
            // On a stored row, LM1 and DesAt are overwritten only when X815_RipCodif is set and
            // X815_LM1 is not blank.
            if (dr058.RowState == DataRowState.Detached || (objLM.X815_RipCodif && !string.IsNullOrEmpty(objLM.X815_LM1.Trim()))) {
                dr058.LM1 = objLM.X815_LM1;
                dr058.DesAt = objLM.X815_DesAt;
            }
            // The suspension covers the cessation date and the new-row flags, and it is switched
            // off again before LM2.
            _objTrasferimentiEventHandler.ColorId.SuspendHandler = true;
            dr058.LM1DatCesAtt = objLM.X815_LM1DatCesAtt.DateTimeToString();
            if (dr058.RowState == DataRowState.Detached) {
                dr058.ImpFamBar = objLM.X815_ImpFamBar.OkBarr();
                dr058.BarCon = objLM.X815_BarCon.OkBarr();
            }
            _objTrasferimentiEventHandler.ColorId.SuspendHandler = false;
            dr058.LM2 = objLM.X815_LM2.ToString().ValLong();
            // On a stored row, LM3DaContab is refreshed only when X815_RipRimFin is set.
            if (dr058.RowState == DataRowState.Detached || objLM.X815_RipRimFin)
                dr058.LM3DaContab = objLM.X815_LM3DaContab.ToString().ValLong();
            dr058.LM5_AltCompNeg = objLM.X815_LM5_AltCompNeg.ToString().ValLong();
            dr058.LM5_L208 = objLM.X815_LM5_L208.ToString().ValLong();
            dr058.LM5_Comma8 = objLM.X815_LM5_Comma8.ToString().ValLong();
            dr058.LM5_Comma9 = objLM.X815_LM5_Comma9.ToString().ValLong();
            dr058.LM5_Comma10 = objLM.X815_LM5_Comma10.ToString().ValLong();
            dr058.LM07_Altri = objLM.X815_LM07_Altri.ToString().ValLong();
            // LM07_Flag is 1 when X815_LM07_Altri is non-zero and 0 otherwise.
            if (objLM.X815_LM07_Altri != 0)
                dr058.LM07_Flag = 1;
            else
                dr058.LM07_Flag = 0;
            // The second-form flags and the LM22 to LM27 column-1 values are written with the
            // handler suspended.
            _objTrasferimentiEventHandler.ColorId.SuspendHandler = true;
            if (dr058.RowState == DataRowState.Detached) {
                dr058.Impresa_II = objLM.X815_Impresa_II.OkBarr();
                dr058.Autonomo_II = objLM.X815_Autonomo_II.OkBarr();
                dr058.ImpFamBar_II = objLM.X815_ImpFamBar_II.OkBarr();
            }
            dr058.LM22c1 = objLM.X815_LM22c1;
            dr058.LM23c1 = objLM.X815_LM23c1;
            dr058.LM24c1 = objLM.X815_LM24c1;
            dr058.LM25c1 = objLM.X815_LM25c1;
            dr058.LM26c1 = objLM.X815_LM26c1;
            dr058.LM27c1 = objLM.X815_LM27c1;
            _objTrasferimentiEventHandler.ColorId.SuspendHandler = false;
            dr058.LM22c3 = objLM.X815_LM22c3.ToString().ValLong();
            dr058.LM22c4 = objLM.X815_LM22c4.ToString().ValLong();
            dr058.LM23c3 = objLM.X815_LM23c3.ToString().ValLong();
            dr058.LM23c4 = objLM.X815_LM23c4.ToString().ValLong();
            dr058.LM24c3 = objLM.X815_LM24c3.ToString().ValLong();
            dr058.LM24c4 = objLM.X815_LM24c4.ToString().ValLong();
            dr058.LM25c3 = objLM.X815_LM25c3.ToString().ValLong();
            dr058.LM25c4 = objLM.X815_LM25c4.ToString().ValLong();
            dr058.LM26c3 = objLM.X815_LM26c3.ToString().ValLong();
            dr058.LM26c4 = objLM.X815_LM26c4.ToString().ValLong();
            dr058.LM27c3 = objLM.X815_LM27c3.ToString().ValLong();
            dr058.LM27c4 = objLM.X815_LM27c4.ToString().ValLong();
            dr058.LM35_AltContr = objLM.X815_LM35_AltContr.ToString().ValLong();
            // LM35_CalcContrIVS is 1 when X815_LM35_AltContr is non-zero and 0 otherwise.
            if (objLM.X815_LM35_AltContr != 0)
                dr058.LM35_CalcContrIVS = 1;
            else
                dr058.LM35_CalcContrIVS = 0;
            // All LM40 manual fields are written with the handler suspended.
            _objTrasferimentiEventHandler.ColorId.SuspendHandler = true;
            dr058.LM40c2_Man = objLM.X815_LM40c2_Man.ToString().ValLong();
            dr058.LM40c3 = objLM.X815_LM40c3.ToString().ValLong();
            dr058.LM40c4_Man = objLM.X815_LM40c4_Man.ToString().ValLong();
            dr058.LM40c5_Man = objLM.X815_LM40c5_Man.ToString().ValLong();
            dr058.LM40c6_Man = objLM.X815_LM40c6_Man.ToString().ValLong();
            dr058.LM40c7_Man = objLM.X815_LM40c7_Man.ToString().ValLong();
            dr058.LM40c8_Man = objLM.X815_LM40c8_Man.ToString().ValLong();
            dr058.LM40c9_Man = objLM.X815_LM40c9_Man.ToString().ValLong();
            dr058.LM40c10_Man = objLM.X815_LM40c10_Man.ToString().ValLong();
            dr058.LM40c11_Man = objLM.X815_LM40c11_Man.ToString().ValLong();
            dr058.LM40c12_Man = objLM.X815_LM40c12_Man.ToString().ValLong();
            dr058.LM40c13_Man = objLM.X815_LM40c13_Man.ToString().ValLong();
            dr058.LM40c14_Man = objLM.X815_LM40c14_Man.ToString().ValLong();
            dr058.LM40c15_Man = objLM.X815_LM40c15_Man.ToString().ValLong();
            dr058.LM40c16_Man = objLM.X815_LM40c16_Man.ToString().ValLong();
            dr058.LM40c17_Man = objLM.X815_LM40c17_Man.ToString().ValLong();
            dr058.LM40c18_Man = objLM.X815_LM40c18_Man.ToString().ValLong();
            dr058.LM40c19_Man = objLM.X815_LM40c19_Man.ToString().ValLong();
            dr058.LM40c20_Man = objLM.X815_LM40c20_Man.ToString().ValLong();
            dr058.LM40c21_Man = objLM.X815_LM40c21_Man.ToString().ValLong();
            dr058.LM40c22_Man = objLM.X815_LM40c22_Man.ToString().ValLong();
            dr058.LM40c23_Man = objLM.X815_LM40c23_Man.ToString().ValLong();
            dr058.LM40c40_Man = objLM.X815_LM40c40_Man.ToString().ValLong();
           _objTrasferimentiEventHandler.ColorId.SuspendHandler = false;
           
            // Only a row marked AreaUpd is saved. A new row is added to the table, the
            // forced-table check runs, RichLM, CompRedditi and Ricalcola740 are set to "X", and
            // _shrmTipoDich is copied from _shrTipoDichiarazione before _WriteChkListContab is
            // called.
            if (dr058.AreaUpd) {
                if (dr058.RowState == DataRowState.Detached)
                    ds058._740_058.Add_740_058Row(dr058);
                _objTrasferimentiEventHandler.ColorId.ControllaForzaturaQuadro(dr058.ForzaQuadro, ds058);
                _drQuadriCompilati740.RichLM = "X";
                _drQuadriCompilati740.CompRedditi = "X";
                _drQuadriCompilati740.Ricalcola740 = "X";
                _shrmTipoDich = _shrTipoDichiarazione;
                _WriteChkListContab();
            } 
            // The handlers are removed even when nothing was saved, matching the earlier
            // AddEventHandler call.
            _objTrasferimentiEventHandler.ColorId.RemoveEventHandler(dr058);

            #endregion

            #region 160

            // Table 160 is a child of 058: it is filtered on ChiavePadreDic, tagged with parent
            // key 058, and gets no ColorId handlers.
            ds740_160 ds160 = new ds740_160();
            ds740_160._740_160Row dr160;
            DataRow[] drA160;

            _PrepareConditionSon(ds160._740_160.TableName, out objBAcond, out strQuery4Ds);
            ds160 = (ds740_160)_objDsContanier.Load(ds160, ds160._740_160.TableName, objBAcond, strQuery4Ds, out drA160, false);

            // A new 160 row follows the same rule as 058: its Sys_NumDic comes from parsing
            // KeyDic, and it stays detached until AreaUpd is true.
            if (drA160 == null || drA160.Length == 0) {
                dr160 = ds160._740_160.New_740_160Row();
                dr160.ChiavePadreDic = _drAnagragrafica740.KeyDic;
                dr160.ChiavePadreCustom = "058";
                dr160.ChiaveCustom = "160";
                dr160.Sys_NumArc = _drAnagragrafica740.Sys_NumArc;
                dr160.Sys_NumDic = int.Parse(dr160.ChiavePadreDic);
                dr160.AreaUpd = false;
            } else
                dr160 = (ds740_160._740_160Row)drA160[0];

            // As for 058, the second-form flags are taken from the _2 source fields only when the
            // 160 row is new.
            if (dr160.RowState == DataRowState.Detached) {
                dr160.Impresa_II = objLM.X815_Impresa_II_2.OkBarr();
                dr160.Autonomo_II = objLM.X815_Autonomo_II_2.OkBarr();
                dr160.ImpFamBar_II = objLM.X815_ImpFamBar_II_2.OkBarr();
            }
            dr160.LM22c1 = objLM.X815_LM22c1_2;
            dr160.LM23c1 = objLM.X815_LM23c1_2;
            dr160.LM24c1 = objLM.X815_LM24c1_2;
            dr160.LM25c1 = objLM.X815_LM25c1_2;
            dr160.LM26c1 = objLM.X815_LM26c1_2;
            dr160.LM27c1 = objLM.X815_LM27c1_2;
            dr160.LM22c3 = objLM.X815_LM22c3_2.ToString().ValLong();
            dr160.LM22c4 = objLM.X815_LM22c4_2.ToString().ValLong();
            dr160.LM23c3 = objLM.X815_LM23c3_2.ToString().ValLong();
            dr160.LM23c4 = objLM.X815_LM23c4_2.ToString().ValLong();
            dr160.LM24c3 = objLM.X815_LM24c3_2.ToString().ValLong();
            dr160.LM24c4 = objLM.X815_LM24c4_2.ToString().ValLong();
            dr160.LM25c3 = objLM.X815_LM25c3_2.ToString().ValLong();
            dr160.LM25c4 = objLM.X815_LM25c4_2.ToString().ValLong();
            dr160.LM26c3 = objLM.X815_LM26c3_2.ToString().ValLong();
            dr160.LM26c4 = objLM.X815_LM26c4_2.ToString().ValLong();
            dr160.LM27c3 = objLM.X815_LM27c3_2.ToString().ValLong();
            dr160.LM27c4 = objLM.X815_LM27c4_2.ToString().ValLong();
            dr160.LM35_AltContr = objLM.X815_LM35_AltContr_2.ToString().ValLong();
            // LM35_CalcContrIVS on the 160 row is 1 when X815_LM35_AltContr_2 is non-zero and 0
            // otherwise.
            if (objLM.X815_LM35_AltContr_2 != 0)
                dr160.LM35_CalcContrIVS = 1;
            else
                dr160.LM35_CalcContrIVS = 0;
            if (dr160.AreaUpd) {
                if (dr160.RowState == DataRowState.Detached)
                    ds160._740_160.Add_740_160Row(dr160);
                // A saved 160 row needs its 058 parent, so a 058 row that is still detached is
                // marked AreaUpd and added here.
                if (dr058.RowState == DataRowState.Detached) {
                    dr058.AreaUpd = true;
                    ds058._740_058.Add_740_058Row(dr058);
                }
                _drQuadriCompilati740.RichLM = "X";
                _drQuadriCompilati740.CompRedditi = "X";
                _drQuadriCompilati740.Ricalcola740 = "X";
                _shrmTipoDich = _shrTipoDichiarazione;
                _WriteChkListContab();
                // Only the 160 save path also calls _AggDatiUltVarQuaRERFRG.
                _AggDatiUltVarQuaRERFRG();
            }

            #endregion

            #endregion

            #region Reddimenti Causali Esonero

            #region 035

            // Section 035 repeats the same load-or-create pattern for the S fields, and it sets
            // RichS instead of RichLM when saved.
            ds740_035 ds035 = new ds740_035();
            ds740_035._740_035Row dr035;
            DataRow[] drA035;

            _PrepareCondition(ds035._740_035.TableName, out objBAcond, out strQuery4Ds);
            ds035 = (ds740_035)_objDsContanier.Load(ds035, ds035._740_035.TableName, objBAcond, strQuery4Ds, out drA035, true);

            if (drA035 == null || drA035.Length == 0) {
                dr035 = ds035._740_035.New_740_035Row();
                dr035.ChiavePadre = _drAnagragrafica740.KeyDic;
                dr035.ChiaveCustom = "035";
                dr035.Sys_NumArc = _drAnagragrafica740.Sys_NumArc;
                dr035.Sys_NumDic = int.Parse(dr035.ChiavePadre);
                dr035.AreaUpd = false;
            } else
                dr035 = (ds740_035._740_035Row)drA035[0];
            _objTrasferimentiEventHandler.ColorId.AddEventHandler(dr035);
            // Count fields are converted with ValShort and amounts with ValLong.
            dr035.S25_c1Num = objLM.X815_S25_c1Num.ValShort();
            dr035.S25_c2Imp = objLM.X815_S25_c2Imp.ToString().ValLong();
            dr035.S25_c3Num = objLM.X815_S25_c3Num.ValShort();
            dr035.S25_c4Imp = objLM.X815_S25_c4Imp.ToString().ValLong();
            dr035.S26_c1Num = objLM.X815_S26_c1Num.ValShort();
            dr035.S26_c2Imp = objLM.X815_S26_c2Imp.ToString().ValLong();
            dr035.S26_c3Num = objLM.X815_S26_c3Num.ValShort();
            dr035.S26_c4Imp = objLM.X815_S26_c4Imp.ToString().ValLong();
            // The S32 fields and S40TotRit are written with the handler suspended.
            _objTrasferimentiEventHandler.ColorId.SuspendHandler = true;
            dr035.S32PossessoDoc = objLM.X815_S32PossessoDoc.OkBarr();
            dr035.S32CompPositivi = objLM.X815_S32CompPositivi.ToString().ValLong();
            dr035.S32CompNegativi = objLM.X815_S32CompNegativi.ToString().ValLong();
            dr035.S40TotRit = objLM.X815_S40TotRit.ToString().ValLong();
           _objTrasferimentiEventHandler.ColorId.SuspendHandler = false;
            dr035.S376 = objLM.X815_S376.ToString().ValLong();
            dr035.S377 = objLM.X815_S377.ToString().ValLong();
            dr035.S378 = objLM.X815_S378.ToString().ValLong();
            dr035.S381 = objLM.X815_S381.ToString().ValLong();
            if (dr035.AreaUpd) {
                if (dr035.RowState == DataRowState.Detached)
                    ds035._740_035.Add_740_035Row(dr035);
               _objTrasferimentiEventHandler.ColorId.ControllaForzaturaQuadro(dr035.ForzaQuadro, ds035);
                _drQuadriCompilati740.RichS = "X";
                _drQuadriCompilati740.CompRedditi = "X";
                _drQuadriCompilati740.Ricalcola740 = "X";
                _shrmTipoDich = _shrTipoDichiarazione;
                _WriteChkListContab();
            }
           _objTrasferimentiEventHandler.ColorId.RemoveEventHandler(dr035);

            #endregion

            #endregion

            // Runs once, after all three sections, whether or not any of them saved a row.
            _WriteDataChkListContab();
        }
        #endregion
        #region _QuaRS_Obblighi
        /// <summary>
        /// Adds a 079 row under parent 035 from an X818RS row, then calls _WriteDataChkListContab.
        /// </summary>
        private void _QuaRS_Obblighi(DataRow dr) {
            Conditions objBAcond;
            string strQuery4Ds;

            dsTmpTraPF.X818RSRow objRS = (dsTmpTraPF.X818RSRow)dr;

            #region Redditi percepiti in via esclusiva (decurtato dei contributi)- Obblighi ancora in vita 

            #region 035

            ds740_035 ds035 = new ds740_035();
            ds740_035._740_035Row dr035;
            DataRow[] drA035;

            _PrepareCondition(ds035._740_035.TableName, out objBAcond, out strQuery4Ds);
            ds035 = (ds740_035)_objDsContanier.Load(ds035, ds035._740_035.TableName, objBAcond, strQuery4Ds, out drA035, true);

            if (drA035 == null || drA035.Length == 0) {
                dr035 = ds035._740_035.New_740_035Row();
                dr035.ChiavePadre = _drAnagragrafica740.KeyDic;
                dr035.ChiaveCustom = "035";
                dr035.Sys_NumArc = _drAnagragrafica740.Sys_NumArc;
                dr035.Sys_NumDic = int.Parse(dr035.ChiavePadre);
                dr035.AreaUpd = false;
            } else
                dr035 = (ds740_035._740_035Row)drA035[0];

            #region X818_Obblighi

            ds740_079 ds079 = new ds740_079();
            ds740_079._740_079Row dr079;
            DataRow[] drA079;

            _PrepareConditionSon(ds079._740_079.TableName, out objBAcond, out strQuery4Ds);
            // The rows returned in drA079 are not reused: a new 079 row is built every time, so
            // each call whose row ends with AreaUpd true adds another row.
            ds079 = (ds740_079)_objDsContanier.Load(ds079, ds079._740_079.TableName, objBAcond, strQuery4Ds, out drA079, false);

            dr079 = ds079._740_079.New_740_079Row();
            dr079.ChiavePadreDic = _drAnagragrafica740.KeyDic;
            dr079.ChiavePadreCustom = "035";
            dr079.ChiaveCustom = "079";
            dr079.Sys_NumArc = _drAnagragrafica740.Sys_NumArc;
            dr079.Sys_NumDic = int.Parse(dr079.ChiavePadreDic);
            dr079.AreaUpd = false;

            dr079.CodFis = objRS.X818_CodFiscale;
            dr079.Reddito = objRS.X818_Reddito.ToString().ValLong();

            #endregion

            // If AreaUpd is still false here, the new 079 row is never added and is dropped.
            if (dr079.AreaUpd) {
                // Tags the row as CTB_Terzi, the origin that _AzzeraFigliQua(818) deletes.
                dr079.Provenienza = (short)Provenienza.CTB_Terzi;
                if (dr079.RowState == DataRowState.Detached)
                    ds079._740_079.Add_740_079Row(dr079);
                // As with 160 and 058, a saved child row forces a detached 035 parent to be added
                // with AreaUpd set to true.
                if (dr035.RowState == DataRowState.Detached) {
                    dr035.AreaUpd = true;
                    ds035._740_035.Add_740_035Row(dr035);
                }
                _drQuadriCompilati740.RichS = "X";
                _drQuadriCompilati740.CompRedditi = "X";
                _drQuadriCompilati740.Ricalcola740 = "X";
                _shrmTipoDich = _shrTipoDichiarazione;
                _WriteChkListContab();
            }
            #endregion

            #endregion
            _WriteDataChkListContab();
        } 
        #endregion
        #region _QuaRX
        /// <summary>
        /// Only sets CompVO on _drQuadriCompilati740 from X817_CompVO through OkBarr. No table row
        /// is loaded or written, and _WriteDataChkListContab is not called.
        /// </summary>
        private void _QuaRX(DataRow dr) {
            dsTmpTraPF.X817RXRow objRX = (dsTmpTraPF.X817RXRow)dr;
            _drQuadriCompilati740.CompVO = objRX.X817_CompVO.OkBarr();
        } 
        #endregion
    }
}
