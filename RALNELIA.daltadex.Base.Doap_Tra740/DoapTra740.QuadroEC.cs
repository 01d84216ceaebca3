/*
 * Transfers one EC source record from the temporary transfer dataset into the 031 target row of
 * the current declaration. The target row is loaded through the shared dataset container, or built
 * new from the keys of the declaration's header row. Values are converted through Tracont.OkBarr
 * or Calcoli.ValLong before they are stored. The ColorId handler stays attached to the row for the
 * whole copy and is suspended around some groups of fields, and three section comparisons decide
 * TipoInsSezI. The row is added and the compiled-section markers and check list are written only
 * when AreaUpd is true, while _WriteDataChkListContab runs every time.
 */
using System;
using System.Data;
using System.Windows.Forms;
using RALNELIA.Framework.CS.Base.Serv_Utility;
using RALNELIA.daltadex.Base.Serv_PerSysTracont;
using Bridator.Framework.Base.Pres_Utenti;
using Bridator.Framework.Base.Serv_DefBase;
using Bridator.daltadex.Base.Serv_Persistenza;

namespace RALNELIA.daltadex.Base.Doap_Tra740
{
     public partial class DoapTra740
    {
       /// <summary>
       /// Takes a DataRow that must be a dsTmpTraPF.X810ECRow, since the cast throws
       /// InvalidCastException otherwise, and updates the 031 row in place; it needs
       /// _drAnagragrafica740, the two conversion flags and _drQuadriCompilati740 set beforehand.
       /// </summary>
       private void ConvertEcRow(DataRow dr)
        {
            dsTmpTraPF.X810ECRow drX810EC = (dsTmpTraPF.X810ECRow)dr;
            Conditions objCond = null; String strCond = "";

            ds740_031 ds031 = new ds740_031();
            ds740_031._740_031Row dr031 = null;

            DataRow[] drc;
            // _PrepareCondition fills the condition object and filter string for the 031 table;
            // Load then returns the dataset and hands back the matching rows through drc, which
            // may be null or empty.
            _PrepareCondition(ds031._740_031.TableName, out objCond, out strCond);
            ds031 = (ds740_031)_objDsContanier.Load(ds031, ds031._740_031.TableName, objCond, strCond, out drc, true);
            // With no stored row a new one is built but not added, so its RowState stays Detached
            // until the AreaUpd branch; Sys_NumDic is parsed from KeyDic, so a key that is not
            // integer text makes Int32.Parse throw.
            if (drc == null || drc.Length == 0)
            {
                dr031 = ds031._740_031.New_740_031Row();
                dr031.ChiavePadre = _drAnagragrafica740.KeyDic;
                dr031.ChiaveCustom = "031";
                dr031.Sys_NumArc = _drAnagragrafica740.Sys_NumArc;
                dr031.Sys_NumDic = Int32.Parse(dr031.ChiavePadre);
                dr031.AreaUpd = false;
            }
            else
                dr031 = (ds740_031._740_031Row)drc[0];

            // Registered here and released only by RemoveEventHandler at the end, so every
            // assignment below runs with ColorId attached unless SuspendHandler is set.
            _objTrasferimentiEventHandler.ColorId.AddEventHandler(dr031);

            dr031.EC1_Bar = Tracont.OkBarr(drX810EC.X810_EC1_Bar);
            dr031.EC2_Bar = Tracont.OkBarr(drX810EC.X810_EC2_Bar);
            dr031.EC3_Bar = Tracont.OkBarr(drX810EC.X810_EC3_Bar);
            dr031.EC4_Bar = Tracont.OkBarr(drX810EC.X810_EC4_Bar);
            dr031.EC5_Bar = Tracont.OkBarr(drX810EC.X810_EC5_Bar);
            dr031.EC6_Bar = Tracont.OkBarr(drX810EC.X810_EC6_Bar);   
            // The EccPreg values go only into a new row, and only when _bolFlagConversione is
            // false or _bolFlagConvDaFileTelem is true; for example a new row with the flags true
            // and false keeps its defaults, and an existing row never gets them here.
            if (dr031.RowState == DataRowState.Detached)
            {
                    if (_bolFlagConversione == false || _bolFlagConvDaFileTelem)
                    {
                        dr031.EC1_EccPreg = Calcoli.ValLong(drX810EC.X810_EC1_EccPreg.ToString());
                        dr031.EC2_EccPreg = Calcoli.ValLong(drX810EC.X810_EC2_EccPreg.ToString());
                        dr031.EC3_EccPreg = Calcoli.ValLong(drX810EC.X810_EC3_EccPreg.ToString());
                        dr031.EC4_EccPreg = Calcoli.ValLong(drX810EC.X810_EC4_EccPreg.ToString());
                        dr031.EC5_EccPreg = Calcoli.ValLong(drX810EC.X810_EC5_EccPreg.ToString());
                        dr031.EC6_EccPreg = Calcoli.ValLong(drX810EC.X810_EC6_EccPreg.ToString());
                        // The EC8 to EC17 EccPreg values are assigned with the handler suspended;
                        // each true must be matched by false so the fields that follow run with
                        // the handler active again.
                        _objTrasferimentiEventHandler.ColorId.SuspendHandler = true;
                        dr031.EC8_EccPreg = Calcoli.ValLong(drX810EC.X810_EC8_EccPreg.ToString());
                        dr031.EC9_EccPreg = Calcoli.ValLong(drX810EC.X810_EC9_EccPreg.ToString());
                        dr031.EC10_EccPreg = Calcoli.ValLong(drX810EC.X810_EC10_EccPreg.ToString());
                        dr031.EC11_EccPreg = Calcoli.ValLong(drX810EC.X810_EC11_EccPreg.ToString());
                        dr031.EC13_EccPreg = Calcoli.ValLong(drX810EC.X810_EC13_EccPreg.ToString());
                        dr031.EC14_EccPreg = Calcoli.ValLong(drX810EC.X810_EC14_EccPreg.ToString());
                        dr031.EC15_EccPreg = Calcoli.ValLong(drX810EC.X810_EC15_EccPreg.ToString());
                        dr031.EC16_EccPreg = Calcoli.ValLong(drX810EC.X810_EC16_EccPreg.ToString());
                        dr031.EC17_EccPreg = Calcoli.ValLong(drX810EC.X810_EC17_EccPreg.ToString());
                        _objTrasferimentiEventHandler.ColorId.SuspendHandler = false;
                    }
            }
            // The Dec values for EC1 to EC6 are copied on every call, into new and existing rows
            // alike, with the handler active.
            dr031.EC1_Dec = Calcoli.ValLong(drX810EC.X810_EC1_Dec.ToString());
            dr031.EC2_Dec = Calcoli.ValLong(drX810EC.X810_EC2_Dec.ToString());
            dr031.EC3_Dec = Calcoli.ValLong(drX810EC.X810_EC3_Dec.ToString());
            dr031.EC4_Dec = Calcoli.ValLong(drX810EC.X810_EC4_Dec.ToString());
            dr031.EC5_Dec = Calcoli.ValLong(drX810EC.X810_EC5_Dec.ToString());
            dr031.EC6_Dec = Calcoli.ValLong(drX810EC.X810_EC6_Dec.ToString());
            // The Bar and Dec fields for EC8 to EC11 and EC13 to EC17 are written with the handler
            // suspended.
            _objTrasferimentiEventHandler.ColorId.SuspendHandler = true;
            dr031.EC8_Bar = Tracont.OkBarr(drX810EC.X810_EC8_Bar);
            dr031.EC9_Bar = Tracont.OkBarr(drX810EC.X810_EC9_Bar);
            dr031.EC10_Bar = Tracont.OkBarr(drX810EC.X810_EC10_Bar);
            dr031.EC11_Bar = Tracont.OkBarr(drX810EC.X810_EC11_Bar);
            dr031.EC8_Dec = Calcoli.ValLong(drX810EC.X810_EC8_Dec.ToString());
            dr031.EC9_Dec = Calcoli.ValLong(drX810EC.X810_EC9_Dec.ToString());
            dr031.EC10_Dec = Calcoli.ValLong(drX810EC.X810_EC10_Dec.ToString());
            dr031.EC11_Dec = Calcoli.ValLong(drX810EC.X810_EC11_Dec.ToString());
            dr031.EC13_Bar = Tracont.OkBarr(drX810EC.X810_EC13_Bar);		
            dr031.EC14_Bar = Tracont.OkBarr(drX810EC.X810_EC14_Bar);		
            dr031.EC15_Bar = Tracont.OkBarr(drX810EC.X810_EC15_Bar);		
            dr031.EC16_Bar = Tracont.OkBarr(drX810EC.X810_EC16_Bar);		
            dr031.EC17_Bar = Tracont.OkBarr(drX810EC.X810_EC17_Bar);	
            dr031.EC13_Dec = Calcoli.ValLong(drX810EC.X810_EC13_Dec.ToString());		
            dr031.EC14_Dec = Calcoli.ValLong(drX810EC.X810_EC14_Dec.ToString());		
            dr031.EC15_Dec = Calcoli.ValLong(drX810EC.X810_EC15_Dec.ToString());		
            dr031.EC16_Dec = Calcoli.ValLong(drX810EC.X810_EC16_Dec.ToString());		
            dr031.EC17_Dec = Calcoli.ValLong(drX810EC.X810_EC17_Dec.ToString());	
            _objTrasferimentiEventHandler.ColorId.SuspendHandler = false;

            // ValCiv and ValFis for EC1 to EC6, and EC8_Man after them, are assigned with the
            // handler active.
            dr031.EC1_ValCiv = Calcoli.ValLong(drX810EC.X810_EC1_ValCiv.ToString());
            dr031.EC1_ValFis = Calcoli.ValLong(drX810EC.X810_EC1_ValFis.ToString());
            dr031.EC2_ValCiv = Calcoli.ValLong(drX810EC.X810_EC2_ValCiv.ToString());
            dr031.EC2_ValFis = Calcoli.ValLong(drX810EC.X810_EC2_ValFis.ToString());
            dr031.EC3_ValCiv = Calcoli.ValLong(drX810EC.X810_EC3_ValCiv.ToString());
            dr031.EC3_ValFis = Calcoli.ValLong(drX810EC.X810_EC3_ValFis.ToString());
            dr031.EC4_ValCiv = Calcoli.ValLong(drX810EC.X810_EC4_ValCiv.ToString());
            dr031.EC4_ValFis = Calcoli.ValLong(drX810EC.X810_EC4_ValFis.ToString());
            dr031.EC5_ValCiv = Calcoli.ValLong(drX810EC.X810_EC5_ValCiv.ToString());
            dr031.EC5_ValFis = Calcoli.ValLong(drX810EC.X810_EC5_ValFis.ToString());
            dr031.EC6_ValCiv = Calcoli.ValLong(drX810EC.X810_EC6_ValCiv.ToString());
            dr031.EC6_ValFis = Calcoli.ValLong(drX810EC.X810_EC6_ValFis.ToString());
            dr031.EC8_Man = Calcoli.ValLong(drX810EC.X810_EC8_Man.ToString());
            // Suspension changes field by field here: EC8 to EC11 ValFis and Man are written
            // suspended, EC13_Man is written active, and the rest of EC13 to EC17 is written
            // suspended again.
            _objTrasferimentiEventHandler.ColorId.SuspendHandler = true;
            dr031.EC8_ValFis = Calcoli.ValLong(drX810EC.X810_EC8_ValFis.ToString());
            dr031.EC9_Man = Calcoli.ValLong(drX810EC.X810_EC9_Man.ToString());
            dr031.EC9_ValFis = Calcoli.ValLong(drX810EC.X810_EC9_ValFis.ToString());
            dr031.EC10_Man = Calcoli.ValLong(drX810EC.X810_EC10_Man.ToString());
            dr031.EC10_ValFis = Calcoli.ValLong(drX810EC.X810_EC10_ValFis.ToString());
            dr031.EC11_Man = Calcoli.ValLong(drX810EC.X810_EC11_Man.ToString());
            dr031.EC11_ValFis = Calcoli.ValLong(drX810EC.X810_EC11_ValFis.ToString());
            _objTrasferimentiEventHandler.ColorId.SuspendHandler = false;
            dr031.EC13_Man = Calcoli.ValLong(drX810EC.X810_EC13_Man.ToString());
            _objTrasferimentiEventHandler.ColorId.SuspendHandler = true;
            dr031.EC13_ValFis = Calcoli.ValLong(drX810EC.X810_EC13_ValFis.ToString());
            dr031.EC14_Man = Calcoli.ValLong(drX810EC.X810_EC14_Man.ToString());
            dr031.EC14_ValFis = Calcoli.ValLong(drX810EC.X810_EC14_ValFis.ToString());
            dr031.EC15_Man = Calcoli.ValLong(drX810EC.X810_EC15_Man.ToString());
            dr031.EC15_ValFis = Calcoli.ValLong(drX810EC.X810_EC15_ValFis.ToString());
            dr031.EC16_Man = Calcoli.ValLong(drX810EC.X810_EC16_Man.ToString());
            dr031.EC16_ValFis = Calcoli.ValLong(drX810EC.X810_EC16_ValFis.ToString());
            dr031.EC17_Man = Calcoli.ValLong(drX810EC.X810_EC17_Man.ToString());
            dr031.EC17_ValFis = Calcoli.ValLong(drX810EC.X810_EC17_ValFis.ToString());
            _objTrasferimentiEventHandler.ColorId.SuspendHandler = false;

            // Each CompSezione call checks one span of the source record in the X810EC table,
            // given by the two numbers. All three calls always run, and any single true marks a
            // difference; for example false, true, false gives TipoInsSezI 2, and three falses
            // give 0.
            Boolean bolDiff = false;
            if (Utils.CompSezione(_dsTmpTraPF, _dsTmpTraPF.X810EC.TableName, drX810EC, 10, 39)) bolDiff = true;
            if (Utils.CompSezione(_dsTmpTraPF, _dsTmpTraPF.X810EC.TableName, drX810EC, 40, 59)) bolDiff = true;
            if (Utils.CompSezione(_dsTmpTraPF, _dsTmpTraPF.X810EC.TableName, drX810EC, 60, 84)) bolDiff = true;

            if (bolDiff) dr031.TipoInsSezI = (Int16)2;
            else dr031.TipoInsSezI = (Int16)0;


            // This method only ever sets AreaUpd to false, on a new row. The row is stored and the
            // markers raised only if AreaUpd is true by this point; otherwise a new row never
            // joins its table.
            if (dr031.AreaUpd == true)
            {
                //se sto inserendo il record
                if (dr031.RowState == DataRowState.Detached) ds031._740_031.Add_740_031Row(dr031);

                // Runs after the add, so the dataset passed in already holds a new row.
                _objTrasferimentiEventHandler.ColorId.ControllaForzaturaQuadro(dr031.ForzaQuadro, ds031);

                // CompRedditi and Ricalcola740 are also set by the RE and VO transfers, so they do
                // not identify which section changed.
                _drQuadriCompilati740.CompRedditi = "X";
                _drQuadriCompilati740.Ricalcola740 = "X";
                _shrmTipoDich = _shrTipoDichiarazione;

                _WriteChkListContab();

            }

            // Runs whether or not the row was stored, before the handler is released.
            _WriteDataChkListContab();
            // Pairs with the AddEventHandler call above and takes the same row.
            _objTrasferimentiEventHandler.ColorId.RemoveEventHandler(dr031);

        }
    }
}
